' Shows one Jobs record at a time with its field test diagram in a picture box bound to
' JobsBindingSource; rows are filled from JobsTableAdapter on load and written back through
' SaveAllOK by OK or the navigator's Save button. Pictures come in from the clipboard or are
' blanked, and each such change enables Save. When the current job changes, or when the form is
' first shown, CurrentChanged looks up the client and project and builds the caption from them.
' While the shared fLoading flag is set, the job combo does not move the record. Option Compare
' Text makes every string test here case-insensitive.
Option Compare Text

Imports System.Runtime.InteropServices

Public Class frmTestFieldDiag
    <DllImport("user32.dll", EntryPoint:="SendMessage", CharSet:=CharSet.Auto)> _
    Private Shared Function SendMessage(ByVal hWnd As IntPtr, ByVal Msg As UInt32, ByVal wParam As IntPtr, ByVal lParam As IntPtr) As IntPtr
        ' Passes messages to windows.
    End Function
    <DllImport("USER32.DLL", EntryPoint:="FindWindow", CharSet:=CharSet.Auto)> _
    Private Shared Function FindWindow(ByVal lpClassName As String, ByVal lpWindowName As String) As IntPtr
    End Function
    <DllImport("user32.dll", EntryPoint:="SetParent", CharSet:=CharSet.Auto, SetLastError:=True)> _
    Public Shared Function SetParent(ByVal hWndChild As IntPtr, ByVal hWndNewParent As IntPtr) As IntPtr
    End Function
    ''' <summary>
    ''' Killed in form_Closed, where any error from the call is ignored.
    ''' </summary>
    Private MyProcess As Process
    ''' <summary>
    ''' While True, cboJobGoTo_SelectedIndexChanged exits at once; the load, save, cancel and OK
    ''' paths set it.
    ''' </summary>
    Private fLoading As Boolean
    Private MyTitle As String = "Field Test Diagram"
    ''' <summary>
    ''' Instance number shown in the caption; with 0 or 1 the settings section in form_Closed is the
    ''' form's Name alone.
    ''' </summary>
    Private myFormNo As Integer = 0

    Private Sub form_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Activated
        SetWindowState(Me, FormWindowState.Normal, "", myFormNo)
        ' Caption is Parse's result, then the instance number, client and project, e.g. number 0,
        ' client "A1", project "P7" ends in ": 0 - A1 P7".
        Me.Text = Parse(Me.Text, ":") & ": " & myFormNo & " - " & txtClient.Text & " " & txtProject.Text
    End Sub

    Private Sub form_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        On Error GoTo Err_Load

        ErrMsg = "Loading data"
        ' The connection string must be set before Fill, or the adapter would not use ConStr.
        JobsTableAdapter.Connection.ConnectionString = ConStr
        Me.JobsTableAdapter.Fill(Me.LabbieDataSet2.Jobs)

        fLoading = True                 'Stop CurrentChanged etc
        BindNavSaveItem.Enabled = False

' Both success and the error path reach this point, so fLoading is reset to False either way.
Exit_Sub:
        ErrMsg = ""
        fLoading = False                 'Now allow CurrentChanged etc to do their thing
        Cursor.Current = Cursors.Default
        Exit Sub

Err_Load:
        Hed = "Error in Sub form_Load in " & Me.Name
        Msg = ErrorToString() & vbLf & ErrMsg
        MsgBox(Msg, MsgBoxStyle.Exclamation, Hed)
        Resume Exit_Sub
        Resume
    End Sub

    Private Sub form_Closed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles MyBase.FormClosed
        On Error GoTo Err_Closing

        ' Removes the InUse value for this instance, e.g. myFormNo 3 gives section Name & "3",
        ' while 0 or 1 gives Name.
        DeleteSetting("Labbie", Me.Name & IIf(myFormNo > 1, myFormNo, ""), "InUse")
        gReportType = ""

Exit_Sub:
        ErrMsg = ""
        ' Errors from Kill are ignored, so closing always finishes.
        On Error Resume Next    'MUST BE IN FORCE!
        MyProcess.Kill()
        Exit Sub

Err_Closing:
        Hed = "Error in Sub form_Closing in " & Me.Name
        Msg = ErrorToString()
        MsgBox(Msg, MsgBoxStyle.Exclamation, Hed)
        Resume Exit_Sub
        Resume
    End Sub

    Private Sub cmdCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCancel.Click
        fLoading = True
        ' A blank job id marks an unsaved new row, which is dropped before closing.
        If txtJobIX.Text = "" Then
            JobsBindingSource.CancelEdit()
        End If
        Me.Close()
    End Sub

    Private Sub cmdOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdOK.Click
        If SaveAllOK() Then
            fLoading = True
            Me.Close()
        End If
    End Sub

    ''' <summary>
    ''' Returns True only if every step runs without error; on failure ErrMsg names the step reached
    ''' and False is returned. Order: drop a blank new row, validate, write bound values, end the
    ''' edit, then send changes to the database.
    ''' </summary>
    Public Function SaveAllOK() As Boolean
        On Error GoTo Err_Save
        fLoading = True

        ErrMsg = "Starting Function SaveAllOK"
        If txtJobIX.Text = "" Then
            JobsBindingSource.CancelEdit()
        End If

        ' Validate commits the focused control's value before the binding edit is ended.
        Me.Validate()

        ErrMsg = "JobsBindingSource.EndEdit"
        ' Runs before EndEdit, so the values it writes are in the row when the edit is committed.
        WriteBoundValues(JobsBindingSource)
        JobsBindingSource.EndEdit()

        ErrMsg = "JobsTableAdapter.Update"
        Me.JobsTableAdapter.Update(LabbieDataSet2.Jobs)

        SaveAllOK = True

Exit_Function:
        ErrMsg = ""
        fLoading = False
        Exit Function

Err_Save:
        Hed = "Failed to Save - Function SaveAllOK in " & Me.Name
        Msg = ErrorToString() & vbLf & ErrMsg
        MsgBox(Msg, MsgBoxStyle.Exclamation, Hed)
        SaveAllOK = False
        Resume Exit_Function
        Resume
    End Function

    Private Sub BindNavSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BindNavSaveItem.Click
        ' Save is greyed only after a successful save, so after a failure it stays available for a
        ' retry.
        If SaveAllOK() Then
            BindNavSaveItem.Enabled = False
        End If
    End Sub

    Private Sub BindNavMove(ByVal sender As Object, ByVal e As System.EventArgs) Handles BindNavMoveFirst.Click, BindNavMovePrevious.Click, BindNavNewItem.Click
        If txtJobIX.Text = "" Then ' cancel Add, etc
            ' Drops a blank new row before the navigator moves or adds.
            JobsBindingSource.CancelEdit()
        End If
    End Sub

    Private Sub CurrentChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles JobsBindingSource.CurrentChanged, MyBase.Shown
        On Error GoTo Err_CurrentChanged

        Select Case txtJobIX.Text
            ' Any non-empty job id matches, since any text compares greater than "".
            Case Is > ""
                SQL = "SELECT Client FROM Clients INNER JOIN Jobs ON Clients.ClientIX=Jobs.ClientIX"
                SQL &= " WHERE Jobs.JobID=" & txtJobIX.Text
                txtClient.Text = LookupString(SQL)
                ' Projects are matched on both ClientIX and ProjectNo, so a project number counts
                ' only within the job's client.
                SQL = "SELECT Project FROM Projects INNER JOIN Jobs ON Projects.ClientIX=Jobs.ClientIX"
                SQL &= " AND Projects.ProjectNo=Jobs.ProjectNo WHERE Jobs.JobID=" & txtJobIX.Text
                txtProject.Text = LookupString(SQL)
                ' E.g. job 42, number 0, client "A1", project "P7" gives "Field Test Diagram - Job
                ' 42: 0 - A1 P7".
                Me.Text = MyTitle & " - Job " & txtJobIX.Text & ": " & myFormNo & " - " & txtClient.Text & " " & txtProject.Text
            Case Else
                Me.Text = MyTitle
        End Select

Exit_Sub:
        Exit Sub

Err_CurrentChanged:
        Hed = "Error in Sub CurrentChanged in " & Me.Name
        Msg = ErrorToString()
        MsgBox(Msg, MsgBoxStyle.Exclamation, Hed)
        Resume Exit_Sub
        Resume
    End Sub

    Private Sub cboJobGoTo_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboJobGoTo.SelectedIndexChanged
        On Error GoTo L1
        If fLoading Then Exit Sub
        If cboJobGoTo.Text = "" Then Exit Sub

        ' Find gives the row index of the matching JobID, or -1 when no row matches.
        Dim Job As Integer = JobsBindingSource.Find("JobID", cboJobGoTo.Text)
        Select Case Job
            Case Is = -1   ' not found
                Msg = "Job " & cboJobGoTo.Text & " is not in the List."
                Msg &= vbLf & "Try Searching for it using the Binoculars button."
                MsgBox(Msg, MsgBoxStyle.Information, "Job Not Found")
            Case Else
                ' A blank new row is cancelled first so that moving away does not leave it
                ' pending.
                If txtJobIX.Text = "" Then
                    JobsBindingSource.CancelEdit()
                End If
                JobsBindingSource.Position = Job
        End Select

L0:
        Exit Sub

L1:
        Hed = "Error in Sub cboJobGoTo_SelectedIndexChanged in " & Me.Name
        Msg = ErrorToString()
        MsgBox(Msg, MsgBoxStyle.Exclamation, Hed)
        Resume L0
        Resume
    End Sub

    Private Sub cboSizeMode_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboSizeMode.SelectedIndexChanged
        ' Text compare means "zoom" matches the "Zoom" case as well.
        Select Case cboSizeMode.Text
            Case Is = "Normal"
                pbxDiagram.SizeMode = PictureBoxSizeMode.Normal
                SetStatus("Picture Size Mode = Normal")
            Case Is = "AutoSize"
                pbxDiagram.SizeMode = PictureBoxSizeMode.AutoSize
                SetStatus("Picture Size Mode = AutoSize")
            Case Is = "Zoom"
                pbxDiagram.SizeMode = PictureBoxSizeMode.Zoom
                SetStatus("Picture Size Mode = Zoom")
            Case Is = "Centre"
                pbxDiagram.SizeMode = PictureBoxSizeMode.CenterImage
                SetStatus("Picture Size Mode = Centre Image")
            Case Is = "Stretch"
                pbxDiagram.SizeMode = PictureBoxSizeMode.StretchImage
                SetStatus("Picture Size Mode = Stretch Image")
            ' Unknown text leaves the size mode unchanged, but the box is still refreshed.
            Case Else
                Msg = "Unknown SizeMode = '" & cboSizeMode.Text & "'"
                Msg &= vbLf & "Please report this Program Error to support@vendor.example!"
                MsgBox(Msg, MsgBoxStyle.Exclamation, "Program Error in Sub cboSizeMode_SelectedIndexChanged")
        End Select
        pbxDiagram.Refresh()
    End Sub

    Private Sub cmdCopyPic_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCopyPic.Click
        On Error GoTo L1

        If pbxDiagram.Image Is Nothing Then
            Msg = "No Image on this record!"
            MsgBox(Msg, MsgBoxStyle.Exclamation, "Can't Copy Picture!")
        Else
            Dim M As Bitmap = pbxDiagram.Image
            ' True keeps the picture on the clipboard after this program exits.
            Clipboard.SetDataObject(M, True)    'IDataObject wants them... so convert!
        End If
L0:
        ErrMsg = ""
        Exit Sub

L1:
        Msg = ErrorToString() & vbLf & ErrMsg
        MsgBox(Msg, MsgBoxStyle.Exclamation, "Error in Sub cmdCopyPic_Click")
        Resume L0
        Resume
    End Sub

    Private Sub cmdPastePic_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdPastePic.Click
        On Error GoTo L1

        Dim DataOK As IDataObject = Clipboard.GetDataObject()
        ' Only the Bitmap format is accepted; any other clipboard content leads to the offer to
        ' start the paint program.
        If DataOK.GetDataPresent("Bitmap") Then
            ErrMsg = "Pasting"
            Dim MyBitMap As Bitmap = Clipboard.GetDataObject.GetData("Bitmap") 'IDataObject wants them... so convert!
            pbxDiagram.Image = MyBitMap
            ' Into the row now: under Mono no save writes a picture (WriteBoundValues skips it).
            pbxDiagram.DataBindings("Image").WriteValue()
            ' The pasted picture is now in the row, so Save is enabled.
            BindNavSaveItem.Enabled = True
        Else
            ErrMsg = "Not Pasting"
            Msg = "There is no Bitmap Image on the Clipboard."
            Msg &= vbLf
            Msg &= vbLf & "Run Paint, draw your Image,"
            Msg &= vbLf & "press Ctrl+A to select all and Ctrl+C to Copy,"
            Msg &= vbLf & "then swap here and click 'Paste Pic' again."
            Msg &= vbLf
            Msg &= vbLf & "Do you want to Run MS Paint now?"
            If MsgBox(Msg, MsgBoxStyle.OkCancel Or MsgBoxStyle.Question, "Can't Paste Picture: Run Paint?") = MsgBoxResult.Ok Then
                ErrMsg = "Running MS Paint"
                ' Shell starts the program without waiting; the user copies a drawing there and
                ' clicks Paste again.
                Shell("MSPaint", AppWinStyle.NormalFocus)
            End If
        End If
        ErrMsg = "Finishing Page "
L0:
        ErrMsg = ""
        Exit Sub

L1:
        Msg = ErrorToString() & vbLf & ErrMsg
        MsgBox(Msg, MsgBoxStyle.Exclamation, "Error in Sub cmdPastePic_Click")
        Resume L0
        Resume
    End Sub

    Private Sub BindNavDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BindNavDelete.Click
        ' Nothing to clear when no picture is shown.
        If pbxDiagram.Image Is Nothing Then
            MsgBox("This Diagram is already blank.", MsgBoxStyle.Exclamation, "Can't Blank Picture!")
            Exit Sub
        End If
        If MsgBox("Clear this Diagram?", MsgBoxStyle.Question Or MsgBoxStyle.OkCancel, "Blank Picture?") = MsgBoxResult.Ok Then
            ' Only the control is cleared here; the row changes when the user saves with the now
            ' enabled Save button.
            pbxDiagram.Image = Nothing
            BindNavSaveItem.Enabled = True
        End If
    End Sub

    Private Sub frmTestFieldDiag_Deactivate(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Deactivate
        ' Stores the window state whenever the form loses focus; form_Activated passes the same
        ' empty string and instance number to SetWindowState.
        SaveWindowState(Me, "", myFormNo)
    End Sub

    Private Sub ChangeCaption_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtClient.TextChanged, txtProject.TextChanged
        ' Same caption formula as form_Activated, rerun whenever CurrentChanged's lookups change
        ' the client or project text.
        Me.Text = Parse(Me.Text, ":") & ": " & myFormNo & " - " & txtClient.Text & " " & txtProject.Text
    End Sub

End Class
