' Works out where the variable number sits inside the project, job and sample reference format
' strings, then builds the job reference for the chosen client and project. Each parse routine
' scans its format one character at a time and leaves the results in form fields: the start
' position, a run length held in the "...NoEnd" field, the literal number run and a bracketed
' character mask. Client (CCC) and project (PPP) placeholders are first widened to their real
' lengths so positions line up with finished references, then put back. JobReference reads the
' project and job fields, so the matching parse routines must run before it.
Option Compare Text
Option Explicit On
Imports System.Data.OleDb
Partial Public Class frmSampleRegister
    Inherits System.Windows.Forms.Form

    Private Sub ParseProjectFormat()
        '------Check Contents of Project Format-------
        If ProjectFormat.Contains("CCC") Then 'Need Client Length
            ClientRefSize = LabbieDataSet2.Setup(0).ClientRefNoOfLetters + LabbieDataSet2.Setup(0).ClientRefNoOfNumbers
            ClientLength = Strings.Left("CCCCCCCCCCCCCCCCCCCC", ClientRefSize)
            ProjectFormat = Replace(ProjectFormat, "CCC", ClientLength)
        End If
        Try
            ' The upper bound is read once, and each case moves Counter2 to the last character of
            ' the run it consumed, so Next resumes just after that run. Positions refer to the
            ' widened string. With Option Compare Text, the Select Case and = tests treat
            ' lowercase letters as their uppercase forms.
            For Counter2 = 1 To ProjectFormat.Length 'checks for variables for project number and project variable codes
                Select Case Mid$(ProjectFormat, Counter2, 1)
                    ' Example: "CCC-0000" with a client size of 5 becomes "CCCCC-0000". The run
                    ' starts at 7, the scan stops at 11, and 11 - 7 gives a length of 4. ProjNum
                    ' is "0000" and ProjMask is four "[0-9]" groups.
                    Case "0"
                        ProjTag = "0"
                        ProjNoStart = Counter2
                        ' Mid past the end returns an empty string, so the loop stops at the end
                        ' of the format.
                        Do While Mid(ProjectFormat, Counter2, 1) = "0"
                            Counter2 = Counter2 + 1
                        Loop
                        ProjNoEnd = Counter2
                        Counter2 = Counter2 - 1
                        ProjNoEnd = ProjNoEnd - ProjNoStart
                        ProjNum = Mid$(ProjectFormat, ProjNoStart, ProjNoEnd)
                        ProjMask = Replace(ProjNum, "0", "[0-9]")
                    Case "#"
                        ProjTag = "#"
                        ProjNoStart = Counter2
                        Do While Mid$(ProjectFormat, Counter2, 1) = "#"
                            Counter2 = Counter2 + 1
                        Loop
                        ProjNoEnd = Counter2
                        Counter2 = Counter2 - 1
                        ProjNoEnd = ProjNoEnd - ProjNoStart
                        ProjNum = Mid$(ProjectFormat, ProjNoStart, ProjNoEnd)
                        ProjMask = Replace(ProjNum, "#", "[0-9]")
                    Case "A"
                        ' A lone "A" followed by anything else is treated as literal text and left
                        ' unparsed.
                        If Mid$(ProjectFormat, Counter2 + 1, 1) = "A" Or Mid$(ProjectFormat, Counter2 + 1, 1) = "0" Or Mid$(ProjectFormat, Counter2 + 1, 1) = "#" Then
                            ProjNoStart = Counter2
                            Do While Mid$(ProjectFormat, Counter2, 1) = "A"
                                Counter2 = Counter2 + 1
                            Loop
                            ProjNoEnd = Counter2
                            If Mid$(ProjectFormat, Counter2, 1) = "0" Then
                                ProjTag = "A0"
                                Do While Mid$(ProjectFormat, Counter2, 1) = "0"
                                    Counter2 = Counter2 + 1
                                Loop
                                ProjNoEnd = Counter2
                                Counter2 = Counter2 - 1
                                ProjNoEnd = ProjNoEnd - ProjNoStart
                                ProjNum = Mid$(ProjectFormat, ProjNoStart, ProjNoEnd)
                                ProjMask = Replace(ProjNum, "A", "[A-Z]")
                                ProjMask = Replace(ProjMask, "0", "[0-9]")
                            ElseIf Mid$(ProjectFormat, Counter2, 1) = "#" Then
                                ProjTag = "A#"
                                Do While Mid$(ProjectFormat, Counter2, 1) = "#"
                                    Counter2 = Counter2 + 1
                                Loop
                                ProjNoEnd = Counter2
                                Counter2 = Counter2 - 1
                                ' Every "#" in the whole format becomes "0", so ProjNum is made
                                ' only of A and 0 (for example "AA000"). JobReference tests for
                                ' that "A0" pattern, and callers see the altered format.
                                ProjectFormat = Replace(ProjectFormat, "#", "0")
                                ProjNoEnd = ProjNoEnd - ProjNoStart
                                ProjNum = Mid$(ProjectFormat, ProjNoStart, ProjNoEnd)
                                ProjMask = Replace(ProjNum, "A", "[A-Z]")
                                ProjMask = Replace(ProjMask, "0", "[0-9]")
                            Else 'Project format contains 'A' only
                                ProjNoEnd = ProjNoEnd - ProjNoStart
                                Counter2 = Counter2 - 1
                            End If
                        End If
                End Select
            Next
            ' Total2 is the widened length, 10 in the "CCC-0000" example, even though the next
            ' line shrinks the stored format back to 8 characters.
            Total2 = ProjectFormat.Length
            ProjectFormat = Replace(ProjectFormat, ClientLength, "CCC")
        Catch ex As Exception
            MsgBox("Error in format string in Sub ParseProjectFormat")
        End Try
    End Sub

    Sub ParseJobFormat()
        Try
            '------Check Contents of Job Format-------
            If JobFormat.Contains("PPP") Then
                If ProjectFormat.Contains("CCC") Then 'Need Client Length here
                    ClientRefSize = LabbieDataSet2.Setup(0).ClientRefNoOfLetters + LabbieDataSet2.Setup(0).ClientRefNoOfNumbers
                    ClientLength = Strings.Left("CCCCCCCCCCCCCCCCCCCC", ClientRefSize)
                    ProjectFormat = Replace(ProjectFormat, "CCC", ClientLength)
                End If
                ProjectRefSize = ProjectFormat.Length
                ProjectFormat = Replace(ProjectFormat, ClientLength, "CCC")
                ProjectLength = Strings.Left("PPPPPPPPPPPPPPPPPPPPPPP", ProjectRefSize)
                JobFormat = Replace(JobFormat, "PPP", ProjectLength)
            End If
            If JobFormat.Contains("CCC") Then 'Need Client Length
                ClientRefSize = LabbieDataSet2.Setup(0).ClientRefNoOfLetters + LabbieDataSet2.Setup(0).ClientRefNoOfNumbers
                ClientLength = Strings.Left("CCCCCCCCCCCCCCCCCCCC", ClientRefSize)
                JobFormat = Replace(JobFormat, "CCC", ClientLength)
            End If
            ' This uses the same scan as ParseProjectFormat, with Counter and the Job fields. The
            ' tag it records goes into the shared ProjTag field.
            For Counter = 1 To JobFormat.Length 'checks for variables for job number and job variable codes
                Select Case Mid$(JobFormat, Counter, 1)
                    Case "0"
                        ProjTag = "0"
                        JobNoStart = Counter
                        Do While Mid(JobFormat, Counter, 1) = "0"
                            Counter = Counter + 1
                        Loop
                        JobNoEnd = Counter
                        Counter = Counter - 1
                        JobNoEnd = JobNoEnd - JobNoStart
                        JobNum = Mid(JobFormat, JobNoStart, JobNoEnd)
                        JobMask = Replace(JobNum, "0", "[0-9]")
                    Case "#"
                        ProjTag = "#"
                        JobNoStart = Counter
                        Do While Mid(JobFormat, Counter, 1) = "#"
                            Counter = Counter + 1
                        Loop
                        JobNoEnd = Counter
                        Counter = Counter - 1
                        JobNoEnd = JobNoEnd - JobNoStart
                        JobNum = Mid(JobFormat, JobNoStart, JobNoEnd)
                        JobMask = Replace(JobNum, "#", "[0-9]")
                    Case "A"
                        If Mid$(JobFormat, Counter + 1, 1) = "A" Or Mid$(JobFormat, Counter + 1, 1) = "0" Or Mid$(JobFormat, Counter + 1, 1) = "#" Then
                            JobNoStart = Counter
                            Do While Mid$(JobFormat, Counter, 1) = "A"
                                Counter = Counter + 1
                            Loop
                            JobNoEnd = Counter
                            If Mid$(JobFormat, Counter, 1) = "0" Then
                                ProjTag = "A0"
                                Do While Mid$(JobFormat, Counter, 1) = "0"
                                    Counter = Counter + 1
                                Loop
                                JobNoEnd = Counter
                                Counter = Counter - 1
                                JobNoEnd = JobNoEnd - JobNoStart
                                JobNum = Mid$(JobFormat, JobNoStart, JobNoEnd)
                                JobMask = Replace(JobNum, "A", "[A-Z]")
                                JobMask = Replace(JobMask, "0", "[0-9]")
                            ElseIf Mid$(JobFormat, Counter, 1) = "#" Then
                                ProjTag = "A#"
                                Do While Mid$(JobFormat, Counter, 1) = "#"
                                    Counter = Counter + 1
                                Loop
                                JobNoEnd = Counter
                                Counter = Counter - 1
                                ' As in the project parse, every "#" in the job format becomes
                                ' "0", so JobNum and JobMask contain only A and 0 forms.
                                JobFormat = Replace(JobFormat, "#", "0")
                                JobNoEnd = JobNoEnd - JobNoStart
                                JobNum = Mid$(JobFormat, JobNoStart, JobNoEnd)
                                JobMask = Replace(JobNum, "A", "[A-Z]")
                                JobMask = Replace(JobMask, "0", "[0-9]")
                            Else 'Job format contains 'A' only
                                JobNoEnd = JobNoEnd - JobNoStart
                                Counter = Counter - 1
                            End If
                        End If
                End Select
            Next
            Total = JobFormat.Length
            ' Total keeps the widened length, while the stored job format gets its CCC and PPP
            ' placeholders back.
            JobFormat = Replace(JobFormat, ClientLength, "CCC")
            JobFormat = Replace(JobFormat, ProjectLength, "PPP")
        Catch ex As Exception
            ' Both formats are shown because a bad project format also breaks the widened job
            ' format.
            Msg = "Job Format='" & JobFormat & "'"
            Msg &= vbLf & "Project Format='" & ProjectFormat & "'"
            MsgBox(Msg, MsgBoxStyle.Exclamation, "Labbie Error in format string in Sub ParseJobFormat")
        End Try
    End Sub

    Sub ParseSampleFormat()
        Dim NumberLength As Long
        Dim tmpNumber As String
        Try
            ErrMsg = "Working out Sample Reference: 1"
            NumberLength = SampleFormat.Length
            tmpNumber = Strings.Left("___________________________", NumberLength)
            ' The length is measured before trimming, so surrounding spaces count toward the
            ' underscore run but not toward the scan.
            SampleFormat = Trim(SampleFormat)
            'Sample No can be number or alpha number.
            'One character in from the left, strip out the numeric part, and define the mask to be used for numeric portion.

            For Counter3 = 1 To SampleFormat.Length 'checks for variables for sample number and sample variable codes
                ' ErrMsg records the current position, for example "Counter3=3/8", so a failure
                ' can be traced to a character.
                ErrMsg = "Working out Sample Reference: 1, Counter3=" & Counter3 & "/" & SampleFormat.Length
                ' Sample formats have no placeholder widening and no "#" case. Only runs of "0",
                ' or of "A" followed by "0", set the number fields.
                Select Case Mid(SampleFormat, Counter3, 1)
                    Case "0"
                        SampleNoStart = Counter3
                        Do While Mid(SampleFormat, Counter3, 1) = "0"
                            Counter3 = Counter3 + 1
                        Loop
                        SampleNoEnd = Counter3
                        Counter3 = Counter3 - 1
                        SampleNoEnd = SampleNoEnd - SampleNoStart
                        SampleNum = Mid(SampleFormat, SampleNoStart, SampleNoEnd)
                        SampleMask = Replace(SampleNum, "0", "[0-9]")
                    Case "A"
                        If Mid$(SampleFormat, Counter3 + 1, 1) = "A" Or Mid$(SampleFormat, Counter3 + 1, 1) = "0" Then
                            SampleNoStart = Counter3
                            Do While Mid$(SampleFormat, Counter3, 1) = "A"
                                Counter3 = Counter3 + 1
                            Loop
                            SampleNoEnd = Counter3
                            If Mid$(SampleFormat, Counter3, 1) = "0" Then
                                Do While Mid$(SampleFormat, Counter3, 1) = "0"
                                    Counter3 = Counter3 + 1
                                Loop
                                SampleNoEnd = Counter3
                                Counter3 = Counter3 - 1
                                SampleNoEnd = SampleNoEnd - SampleNoStart
                                ' NumberPart and SampleNum receive the same letters-plus-digits
                                ' run.
                                NumberPart = Mid$(SampleFormat, SampleNoStart, SampleNoEnd)
                                SampleNum = Mid$(SampleFormat, SampleNoStart, SampleNoEnd)
                                SampleMask = Replace(SampleNum, "0", "[0-9]")
                                SampleMask = Replace(SampleMask, "A", "[A-Z]")
                            Else 'Sample format contains 'A' only
                                SampleNoEnd = SampleNoEnd - SampleNoStart
                                Counter3 = Counter3 - 1
                            End If
                        End If
                End Select
            Next
            SampleTotal = SampleFormat.Length
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, "Error in format string in Sub ParseSampleFormat")
        End Try
    End Sub

    Private Sub JobReference()
        On Error GoTo ErrHand
        ' The routine returns without touching the connection or controls while the current cursor
        ' is AppStarting.
        If Cursor.Current Is Cursors.AppStarting Then Exit Sub
        Dim Projects As New OleDb.OleDbConnection(ConStr)
        Dim ourRef, newProj, projkey As String
        Dim cmdCheck As OleDb.OleDbCommand
        ourRef = "" : projkey = ""
        EnableControls(True)
        Projects.Open()

        'Need to handle error where no ClientIX and/or no ProjectNo
        If IsNothing(cboClient.SelectedValue) Then GoTo ExitHand
        If IsNothing(cboProject.SelectedValue) Then GoTo ExitHand
        cmdCheck = New OleDbCommand("SELECT ProjectRef FROM Projects WHERE ClientIX=? AND ProjectNo=?", Projects)
        ' OleDb binds "?" markers by position, so these values must be added in the order the
        ' markers appear in the SQL. Their names are not used.
        cmdCheck.Parameters.AddWithValue("@ClientIX", CStr(cboClient.SelectedValue))
        cmdCheck.Parameters.AddWithValue("@ProjectNo", cboProject.SelectedValue)
        ' The query runs twice. When no row matches, ExecuteScalar returns Nothing, which is not
        ' DBNull, so ourRef becomes Nothing. VB treats Nothing as equal to "" in the next test, so
        ' a missing project row is also offered a new reference.
        If Not IsDBNull(cmdCheck.ExecuteScalar()) Then ourRef = cmdCheck.ExecuteScalar()
        If ourRef = "" Then
            ' The next free project number comes from the start, length, widened total, format and
            ' mask left by ParseProjectFormat.
            newProj = RefMaxProject(ProjNoStart, ProjNoEnd, Total2, ProjectFormat, cboClient.SelectedValue, ProjMask)
            ' ProjNum contains "A0" after an "A0" or "A#" parse, because "#" was rewritten to "0".
            ' Those formats take the alphanumeric increment path.
            If InStr(ProjNum, "A#") > 0 Or InStr(ProjNum, "A0") > 0 Then
                ourRef = IncrementAlphaNumeric(newProj, ProjectFormat, ProjNum, dtpDateGotSamples.Value, cboClient.SelectedValue, "")
            Else 'Is standard numeric.
                ' Val reads the leading numeric part of newProj, and CInt turns it into the
                ' integer that RefFormat lays into the format.
                ourRef = RefFormat(CInt(Val(newProj)), ProjectFormat, dtpDateGotSamples.Value, cboClient.SelectedValue, "")
            End If
            Msg = "Project '" & cboProject.Text & "' does not have a Project Reference."
            Msg &= vbLf & "Please edit or accept this default Project Reference:"
            projkey = InputBox(Msg, "Labbie Project Reference?", ourRef)
            ' InputBox returns an empty string when cancelled or cleared, so the update runs only
            ' for a non-empty answer. The job reference below is built either way.
            If projkey > "" Then
                SQL = "UPDATE Projects SET ProjectRef=? WHERE ClientIX=? AND ProjectNo=?"
                Dim cmdUpdate As New OleDbCommand(SQL, Projects)
                cmdUpdate.Parameters.AddWithValue("@ProjectRef", projkey)
                cmdUpdate.Parameters.AddWithValue("@ClientIX", CStr(cboClient.SelectedValue))
                cmdUpdate.Parameters.AddWithValue("@ProjectNo", cboProject.SelectedValue)
                cmdUpdate.ExecuteNonQuery()
            End If
        End If
        ' The job reference is built from the fields left by ParseJobFormat, and the result is
        ' placed straight into txtOurRef.
        txtOurRef.Text = RefOurJob(JobNoStart, JobNoEnd, JobFormat, JobResetEvery, dtpDateGotSamples.Value, cboClient.SelectedValue, cboProject.SelectedValue, JobNum, JobMask)
ExitHand:
        ' Every exit closes the connection here: the normal path, the two empty-selection jumps
        ' and Abort.
        If Projects IsNot Nothing Then Projects.Close()
        ErrMsg = ""
        Exit Sub
ErrHand:
        Hed = "Error in Sub JobReference in " & Me.Name
        Msg = "Error " & Err.Number & vbLf & ErrorToString()
        ' Abort leaves through ExitHand, Retry runs the failing statement again, and Ignore
        ' continues with the statement after it.
        Select Case MsgBox(Msg, MsgBoxStyle.AbortRetryIgnore + MsgBoxStyle.Question, Hed)
            Case MsgBoxResult.Abort
                Resume ExitHand
            Case MsgBoxResult.Retry
                Resume
            Case MsgBoxResult.Ignore
                Resume Next
        End Select
    End Sub

    ''' <summary>
    ''' The toolbar Save button passes straight to SaveDataChanges.
    ''' </summary>
    Private Sub BindNavSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BindNavSaveItem.Click
        SaveDataChanges()
    End Sub
End Class
