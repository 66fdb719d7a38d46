' Validates and completes aggregate classification input on the classification form.
' ValidateRequiredFields picks the test fields that must be filled for a given COLTO class and
' stops at the first blank one with a message. COLTO_C takes a stabilised sample, finds the
' nearest earlier natural sample in the same job and reads that sample's saved COLTO G-class,
' offering to create or load the classification when it is missing. Both functions return False
' after telling the user why, and both depend on form-level state: the text boxes, and shared
' fields such as SQL, Msg, Sample and gWhere. Option Compare Text makes the class names in the
' Select Case match regardless of letter case.
Option Compare Text
Partial Public Class frmTestClassify3
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Returns True only when every field required for ReqColto is filled, because each Exit
    ''' Function before the final Return leaves the default False. Fields are checked in the listed
    ''' order, so one call shows one message, for the first blank field. A class name that matches
    ''' none of the cases needs no fields and returns True. Matl changes only for the G4 to G7
    ''' groups, and only after all their checks pass.
    ''' </summary>
    Public Function ValidateRequiredFields(ByVal ReqColto As String, ByVal RockType As Integer, ByVal RockGroup As Integer, ByRef Matl As String) As Boolean

        Select Case ReqColto

            ' G1 to G3 need dry and wet 10% FACT, ACV, flakiness and a rock type; a negative
            ' RockType counts as no selection.
            Case "G1", "G2", "G3 (26.5)", "G3 (37.5)"
                If txtFACT.Text = "" Then
                    MsgBox("Please enter 10% FACT(Dry) to proceed", MsgBoxStyle.Exclamation, "10% FACT(Dry) Missing")
                    Exit Function
                ElseIf txtFACTWet.Text = "" Then
                    MsgBox("Please enter 10% FACT(Wet) to proceed", MsgBoxStyle.Exclamation, "10% FACT(Wet) Missing")
                    Exit Function
                ElseIf txtACV.Text = "" Then
                    MsgBox("Please enter ACV to proceed", MsgBoxStyle.Exclamation, "ACV Missing")
                    Exit Function
                ElseIf txtFlakiness.Text = "" Then
                    MsgBox("Please enter Flakiness Index to proceed", MsgBoxStyle.Exclamation, "Flakiness Index Missing")
                    Exit Function
                ElseIf RockType < 0 Then
                    MsgBox("Please select Rock Type to proceed", MsgBoxStyle.Exclamation, "Rock Type Missing")
                    Exit Function
                End If


            ' G4 classes need the durability mill results and a rock group instead of the FACT and
            ' ACV values.
            Case "G4 (26.5 Crushed)", "G4 (37.5 Crushed)", "G4 (Uncrushed)"
                If txtDurabalityMill.Text = "" Then
                    MsgBox("Please enter Durability Mill Index to proceed", MsgBoxStyle.Exclamation, "Durability Mill Index Missing")
                    Exit Function
                ElseIf txtPerPassAfterDMT.Text = "" Then
                    MsgBox("Please enter % Pasing 0,425 mm Sieve After Durability Mill Test to proceed", MsgBoxStyle.Exclamation, "% Pasing After Durability Mill Test Missing")
                    Exit Function
                ElseIf txtFlakiness.Text = "" Then
                    MsgBox("Please enter Flakiness Index to proceed", MsgBoxStyle.Exclamation, "Flakiness Index Missing")
                    Exit Function
                ElseIf RockGroup < 0 Then
                    MsgBox("Please select Rock Group to proceed", MsgBoxStyle.Exclamation, "Rock Group Missing")
                    Exit Function
                Else
                    ' Reached only when all G4 fields are present; the new Matl goes back to the
                    ' caller through ByRef.
                    Matl = CrushingStatus(Matl)
                End If

            ' G5 to G7 need only a rock group and wet 10% FACT, and the rock group is checked
            ' first here.
            Case "G5 (63 Uncrushed)", "G5 (53 Crushed)", "G6 (Uncrushed)", "G6 (63 Crushed)", "G7 (Uncrushed)", "G7 (75 Crushed)", " G7 (75 Crushed)"
                If RockGroup < 0 Then
                    MsgBox("Please select Rock Group to proceed", MsgBoxStyle.Exclamation, "Rock Group Missing")
                    Exit Function
                ElseIf txtFACTWet.Text = "" Then
                    MsgBox("Please enter 10% FACT(Wet) to proceed", MsgBoxStyle.Exclamation, "10% FACT(Wet) Missing")
                    Exit Function
                Else
                    Matl = CrushingStatus(Matl)
                End If

            ' G8 and G9 need only a rock group, and Matl is left as it was passed in.
            Case "G8", "G9"
                If RockGroup < 0 Then
                    MsgBox("Please select Rock Group to proceed", MsgBoxStyle.Exclamation, "Rock Group Missing")
                    Exit Function
                End If

            ' With no class chosen, every field used by the groups above is required: FACT and ACV
            ' first, then rock type and rock group, then the durability mill values.
            Case ""
                If txtFACT.Text = "" Then
                    MsgBox("Please enter 10% FACT(Dry) to proceed", MsgBoxStyle.Exclamation, "10% FACT(Dry) Missing")
                    Exit Function
                ElseIf txtFACTWet.Text = "" Then
                    MsgBox("Please enter 10% FACT(Wet) to proceed", MsgBoxStyle.Exclamation, "10% FACT(Wet) Missing")
                    Exit Function
                ElseIf txtACV.Text = "" Then
                    MsgBox("Please enter ACV to proceed", MsgBoxStyle.Exclamation, "ACV Missing")
                    Exit Function
                ElseIf txtFlakiness.Text = "" Then
                    MsgBox("Please enter Flakiness Index to proceed", MsgBoxStyle.Exclamation, "Flakiness Index Missing")
                    Exit Function
                ElseIf RockType < 0 Then
                    MsgBox("Please select Rock Type to proceed", MsgBoxStyle.Exclamation, "Rock Type Missing")
                    Exit Function
                ElseIf RockGroup < 0 Then
                    MsgBox("Please select Rock Group to proceed", MsgBoxStyle.Exclamation, "Rock Group Missing")
                    Exit Function
                ElseIf txtDurabalityMill.Text = "" Then
                    MsgBox("Please enter Durability Mill Index to proceed", MsgBoxStyle.Exclamation, "Durability Mill Index Missing")
                    Exit Function
                ElseIf txtPerPassAfterDMT.Text = "" Then
                    MsgBox("Please enter % Pasing 0,425 mm Sieve After Durability Mill Test to proceed", MsgBoxStyle.Exclamation, "% Pasing After Durability Mill Test Missing")
                    Exit Function
                ElseIf txtFlakiness.Text = "" Then
                    MsgBox("Please enter Flakiness Index to proceed", MsgBoxStyle.Exclamation, "Flakiness Index Missing")
                    Exit Function
                ElseIf txtFACTWet.Text = "" Then
                    MsgBox("Please enter 10% FACT(Wet) to proceed", MsgBoxStyle.Exclamation, "10% FACT(Wet) Missing")
                    Exit Function
                End If
        End Select
        Return True


    End Function
    ''' <summary>
    ''' Returns True once the preceding natural sample's classification row is reached, with its
    ''' COLTO class copied into GClass. When that class is empty, GClass stays blank and the result
    ''' is still True, whether or not the user chose to load it. Returns False when the sample is
    ''' not stabilised, when no preceding sample exists, or when the preceding sample has no
    ''' classification row.
    ''' </summary>
    Public Function COLTO_C(ByVal Stabilised As Boolean, ByRef GClass As String) As Boolean
        On Error GoTo ErrorHandler
        ' Set first so that every Exit Function, and the error handler's resume, returns False.
        COLTO_C = False

        If Stabilised = True Then

            ' The current sample's JobID limits the search to the same job; quotes in the sample
            ' text are doubled so the SQL literal stays intact.
            SQL = "SELECT JobID FROM Samples"
            SQL = SQL & " WHERE SampleIX='" & Replace(txtSampleIX.Text, "'", "''") & "'"
            Dim CurJobID As Integer = LookupInt(SQL, 0)
            Dim SampleIX As String
            SQL = "SELECT SampleIX FROM Samples"
            ' SampleIX is compared as text, so in a job with A01 and A03 and a current sample of
            ' A05, both qualify and the descending sort puts A03 first. Only samples with LabSite
            ' 0 or null are considered.
            SQL = SQL & " WHERE SampleIX<'" & Replace(txtSampleIX.Text, "'", "''") & "' AND JobID=" & CurJobID & " AND (LabSite=0 OR Labsite Is NULL)"
            'now sort so that the last preceding SampleIX is first
            SQL &= " ORDER BY SampleIX DESC"
            SampleIX = LookupString(SQL)
            ' An empty result means no earlier natural sample exists in this job.
            If SampleIX = "" Then
                Msg = "No preceding Unstabilised Sample found to complete C-Classification."
                msg = msg & vbLf & "JobID " & CurJobID & " does not contain a Natural Sample numbered before Sample " & txtSampleIX.Text & "."
                msg = msg & vbLf & "The COLTO G-Classification for the preceding Natural Sample is needed to complete the C-Classification for this Sample."
                MsgBox(msg, MsgBoxStyle.Exclamation, "No preceding Unstabilised Sample Found in JobID=" & CurJobID)
                Exit Function
            Else
                ' This lookup only checks that a classification row exists; the found key is
                ' stored in the shared Sample field, which the later queries and messages use.
                SQL = "SELECT SampleIX from Classifications WHERE SampleIX='" & Replace(SampleIX, "'", "''") & "'"
                'if not classified then still return ""
                Sample = LookupString(SQL)
                If Sample = "" Then
                    Msg = "No Classification has been saved for Unstabilised Sample " & SampleIX & " in Job " & CurJobID & "."
                    Msg = Msg & " The COLTO G-Classification for the preceding Natural Sample is needed to complete the C-Classification for Sample " & txtSampleIX.Text
                    'ask if they want to do this now (can't continue if no.  Return False)
                    Msg = Msg & " Would You like to do the Classification first before proceeding?"
                    Select Case MsgBox(Msg, MsgBoxStyle.Question + MsgBoxStyle.YesNo, Title:="Classify Sample?")
                        ' Adds a blank classification pointed at the preceding sample so the user
                        ' can classify it first. This call still returns False, so the stabilised
                        ' sample must be classified again afterwards.
                        Case MsgBoxResult.Yes
                            AddNewRow(ClassificationsBindingSource)
                            txtSampleIX.Text = SampleIX
                            MsgBox("Added New Classification for Sample " & SampleIX, MsgBoxStyle.Information, "New Classification.")
                            Exit Function
                        Case MsgBoxResult.No
                            Exit Function
                    End Select
                Else
                    SQL = "SELECT COLTO from Classifications WHERE SampleIX='" & Replace(Sample, "'", "''") & "'"
                    ' GClass is ByRef, so the caller receives the G-class here, or an empty string
                    ' when none is saved.
                    GClass = LookupString(SQL)
                    If GClass = "" Then
                        Msg = "The Classification for the preceding Natural Sample: " & Sample & " is incomplete or unsaved."
                        Msg = Msg & "That COLTO G-Classification is needed to complete the C-Classification for Sample " & txtSampleIX.Text & ". "
                        msg = msg & "Would you like to complete the G-Classification for SampleIX: " & Sample & " now?"
                        Select Case MsgBox(Msg, MsgBoxStyle.Question + MsgBoxStyle.YesNo, Title:="Complete Natural Sample Classification?")
                            Case MsgBoxResult.Yes
                                ' Sets the shared gWhere filter before LoadDataExt, then moves the
                                ' binding source to that sample's row so it is shown for
                                ' completion.
                                gWhere = "SampleIX='" & Replace(Sample, "'", "''") & "'"
                                LoadDataExt()
                                StatusBarSet("Loaded Existing Classification for Natural Sample " & Sample & " from Database.")
                                Dim currentRow As Integer = ClassificationsBindingSource.Find("SampleIX", Sample)
                                ClassificationsBindingSource.Position = currentRow
                            Case MsgBoxResult.No
                                'do nothing - return the COLTO class going in = ""
                        End Select
                    End If
                End If
            End If
        Else
            ' Only a stabilised sample can get a C-class, so this branch returns False.
            Msg = "SampleIX: " & txtSampleIX.Text & " is Not Stabilised. You cannot Complete a C-Classification on a Unstabilised Sample."
            MsgBox(Msg, MsgBoxStyle.Exclamation, "Not Stabilised Sample. Cannot Complete C-Classification!")
            Exit Function
        End If
        ' Reached on every path that did not exit early, including those where GClass stayed
        ' empty.
        COLTO_C = True
Exit_Line:
        Exit Function

' Any runtime error above shows its text, is recorded in Msg and resumes at Exit_Line; COLTO_C is
' still False at that point, so the function returns False.
ErrorHandler:
        MsgBox(ErrorToString(), MsgBoxStyle.Information, "Error in Function COLTO_C!")
        Msg = "Error " & Err.ToString & ": " & ErrorToString()
        Resume Exit_Line
    End Function

End Class
