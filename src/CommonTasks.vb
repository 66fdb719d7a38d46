''' <summary>
''' Opening the forms of the program inside MDImain, and the messages and help common to all.
''' </summary>
Module CommonTasks

    ''' <summary>Shows the form as a child of the main window and brings it to the front.</summary>
    Public Sub ShowChildForm(ByVal Parent As Form, ByVal Child As Form)
        ' Mono deactivates the former child before the new one loads (.NET loads it first), and the
        ' former's Deactivate clears the search and report types that the new one's Load reads.
        Dim Former = Parent.ActiveMdiChild, Kept() As String = {gSearchType, gReportType}
        Dim Keep As EventHandler = Sub() If Not Child.Created Then gSearchType = Kept(0) : gReportType = Kept(1)
        If Former IsNot Nothing AndAlso Former IsNot Child Then AddHandler Former.Deactivate, Keep
        If Child.MdiParent IsNot Parent Then Child.MdiParent = Parent
        ' Before Load fills the lists: a Null that an unformatted binding cannot show stops their later events.
        FormatBindings(Child)
        CheckStateBindings(Child)
        Child.Show()
        If Former IsNot Nothing Then RemoveHandler Former.Deactivate, Keep
        If Child.WindowState = FormWindowState.Minimized Then Child.WindowState = FormWindowState.Normal
        Child.BringToFront()
        Child.Activate()
    End Sub

    ''' <summary>Shows a newly made form (one of several of its kind) as a child of the main window.</summary>
    Public Sub ShowChildFormNew(ByVal Parent As Form, ByVal Child As Form)
        ShowChildForm(Parent, Child)
    End Sub

    ''' <summary>
    ''' Runs frmSearch for the search type first (titled SearchTitle when given), with the report
    ''' type that the child then shows; only when the search ends with OK is the child shown.
    ''' </summary>
    Public Sub ShowChildFormSearch(ByVal Parent As Form, ByVal Child As Form, ByVal SearchTitle As String, _
                                   ByVal SearchType As String, ByVal ReportType As String)
        If SearchTitle > "" Then gSearch = SearchTitle
        gSearchType = SearchType
        gReportType = ReportType
        If frmSearch.ShowDialog(Parent) = DialogResult.OK Then ShowChildForm(Parent, Child)
    End Sub

    ''' <summary>Tells the user that something cannot be done (yet), and how instead.</summary>
    Public Sub Sorry(ByVal Message As String)
        MsgBox(Message, MsgBoxStyle.Information, "Sorry!")
    End Sub

    ''' <summary>Opens the help file at a topic such as "::/05.03 References.htm#CubeRef".</summary>
    Public Sub ShowHelp(ByVal frm As Form, ByVal Topic As String)
        Help.ShowHelp(frm, HelpFile, Replace(Topic, "::/", ""))
    End Sub

End Module
