' Part of the main MDI window: it builds the sample-register menu captions and tags from the
' RefNumbers table, handles label-printer settings and opens test and report child forms.
' CustomiseMenus must run before StartUpForm cases 6 to 8, because those read the menu Tag values
' it assigns. The handlers share global state (gWhere, gSearch, gReportType, Msg, tmp, ErrMsg)
' with the forms they open. Label settings are kept through GetSetting, SaveSetting and
' DeleteSetting under a "Settings" section.
Option Compare Text
Option Strict Off
Option Explicit On
Imports CrystalDecisions.CrystalReports.Engine
Partial Public Class MDImain
	Inherits System.Windows.Forms.Form
#Region "Define Menu Items"
#End Region
	
    ''' <summary>
    ''' Fills up to three register items for each of the soil, asphalt and other categories. Each
    ''' Parse call reads RefList again, so the items get distinct names only if Parse removes the
    ''' item it returns. Item 1 is never hidden, while items 2 and 3 are hidden once the list is
    ''' empty.
    ''' </summary>
    Public Sub CustomiseMenus()

        On Error GoTo ErrHandler
        ErrMsg = "Setting Custom Menu Items "
        Dim RefList As String
        ' With Option Compare Text in force, the test RefList > "" is true for any non-empty list.
        RefList = ListValues("SELECT RefName FROM RefNumbers WHERE [Soil?]=True ORDER BY RefName")
        If RefList > "" Then mnuTestsReg1.Text = "Register " & Parse(RefList, ",")
        If RefList > "" Then
            mnuTestsReg2.Text = "Register " & Parse(RefList, ",")
            mnuTestsReg2.Visible = True
        Else
            mnuTestsReg2.Visible = False
        End If
        If RefList > "" Then
            mnuTestsReg3.Text = "Register " & Parse(RefList, ",")
            mnuTestsReg3.Visible = True
        Else
            mnuTestsReg3.Visible = False
        End If

        RefList = ListValues("SELECT RefName FROM RefNumbers WHERE [Asph?]=True ORDER BY RefName")
        If RefList > "" Then mnuAsphaltReg1.Text = "Register " & Parse(RefList, ",")
        If RefList > "" Then
            mnuAsphaltReg2.Text = "Register " & Parse(RefList, ",")
            mnuAsphaltReg2.Visible = True
        Else
            mnuAsphaltReg2.Visible = False
        End If
        If RefList > "" Then
            mnuAsphaltReg3.Text = "Register " & Parse(RefList, ",")
            mnuAsphaltReg3.Visible = True
        Else
            mnuAsphaltReg3.Visible = False
        End If

        RefList = ListValues("SELECT RefName FROM RefNumbers WHERE [Othr?]=True ORDER BY RefName")
        If RefList > "" Then mnuOtherReg1.Text = "Register " & Parse(RefList, ",")
        If RefList > "" Then
            mnuOtherReg2.Text = "Register " & Parse(RefList, ",")
            mnuOtherReg2.Visible = True
        Else
            mnuOtherReg2.Visible = False
        End If
        If RefList > "" Then
            mnuOtherReg3.Text = "Register " & Parse(RefList, ",")
            mnuOtherReg3.Visible = True
        Else
            mnuOtherReg3.Visible = False
        End If

        ' The RefID queries repeat the WHERE and ORDER BY of the name queries, so the nth tag
        ' matches the nth caption.
        ErrMsg = "Setting Custom Menu Tags "
        RefList = ListValues("SELECT RefID FROM RefNumbers WHERE [Soil?]=True ORDER BY RefName")
        ' The tag is a RefID plus a category suffix (2 soil, 4 asphalt, 8 other). For example, if
        ' the first soil RefID were 5, this would give "5:2".
        mnuTestsReg1.Tag = Parse(RefList, ",") & ":2"
        mnuTestsReg2.Tag = Parse(RefList, ",") & ":2"
        mnuTestsReg3.Tag = Parse(RefList, ",") & ":2"
        RefList = ListValues("SELECT RefID FROM RefNumbers WHERE [Asph?]=True ORDER BY RefName")
        mnuAsphaltReg1.Tag = Parse(RefList, ",") & ":4"
        mnuAsphaltReg2.Tag = Parse(RefList, ",") & ":4"
        mnuAsphaltReg3.Tag = Parse(RefList, ",") & ":4"
        RefList = ListValues("SELECT RefID FROM RefNumbers WHERE [Othr?]=True ORDER BY RefName")
        mnuOtherReg1.Tag = Parse(RefList, ",") & ":8"
        mnuOtherReg2.Tag = Parse(RefList, ",") & ":8"
        mnuOtherReg3.Tag = Parse(RefList, ",") & ":8"


ExitSub:
        Exit Sub
ErrHandler:
        ' RefList is appended so the message shows what was left of the list when the failure
        ' happened.
        ErrMsg = ErrorToString() & vbLf & ErrMsg & RefList
        MsgBox(ErrMsg, MsgBoxStyle.Exclamation, "Error in Sub CustomiseMenus")
        Resume ExitSub
        Resume
    End Sub
    Private Sub mnuToolsLabelPrinter_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnuToolsLabelPrinter.Click
        ' gWhere carries the setting name into the printer dialog and is cleared afterwards so
        ' later code does not see a stale value.
        gWhere = "Label Printer"
        frmPrinterDialog.ShowDialog()
        gWhere = ""
    End Sub
    ''' <summary>
    ''' Forgets the saved label printer after the user confirms. The printer itself is left
    ''' installed.
    ''' </summary>
    Private Sub mnuToolsLabelPrinterNone_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnuToolsLabelPrinterNone.Click
        gWhere = "Label Printer"
        tmp = GetSetting("Labbie", "Settings", gWhere, "")
        If tmp = "" Then
            Msg = "There is NO " & gWhere & " set!"
            MsgBox(Msg, MsgBoxStyle.Exclamation, "Nothing to Cancel!")
        Else
            Msg = "Remove Setting of " & gWhere & " = " & tmp & " ?"
            Msg = Msg & vbLf
            Msg = Msg & vbLf & "The printer is not uninstalled, it just won't be used to print labels."
            If MsgBox(Msg, MsgBoxStyle.YesNo Or MsgBoxStyle.Question, "Cancel Label Printer?") = vbYes Then
                DeleteSetting("Labbie", "Settings", gWhere)
            End If
        End If
        gWhere = ""
    End Sub
    Private Sub mnuToolsLabelsSoilView_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnuToolsLabelsSoilView.Click
        On Error GoTo ErrHandler
        gSearch = "Search - Labels"
        ' A fresh report form is stored in the shared AnyReport field before the search form opens
        ' over it.
        frmReports.AnyReport = New frmReports
        frmReports.AnyReport.Text = "Sample Labels"
        ShowChildFormSearch(Me, frmReports.AnyReport, gSearch, "JobSamples", "SoilLabels")

ExitSub:
        Exit Sub
ErrHandler:
        ErrMsg = ErrorToString() & vbLf & ErrMsg
        MsgBox(ErrMsg, MsgBoxStyle.Exclamation, "Error in Sub mnuResultMDD_Click")
        Resume ExitSub
        Resume
    End Sub
    Private Sub mnuToolsLabelNrCopies_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnuToolsLabelNrCopies.Click
        ' The current saved value is offered as the default answer.
        tmp = GetSetting("Labbie", "Settings", "Label Copies", "")
        Msg = "Number of Copies of Each Label to Print?"
        tmp = InputBox(Msg, "Label Quantity?", tmp, -1, -1)
        ' A cancelled or empty InputBox returns "", so nothing is saved. Any text that IsNumeric
        ' accepts is stored as typed.
        If tmp = "" Then Exit Sub
        If IsNumeric(tmp) = False Then Exit Sub
        SaveSetting("Labbie", "Settings", "Label Copies", tmp)
    End Sub
    ''' <summary>
    ''' Opens the child form matching a startup number, where 0 means none.
    ''' </summary>
    Sub StartUpForm(ByVal StartUp As Integer)
        Select Case StartUp
            Case 0
                'Start With No Forms Open - This is default from menu
            Case 1
                CubeReceive_Click()
            Case 2
                CubeCrushDiary_Click()
            Case 3
                CubeEnterResults_Click()
            Case 4
                ' The approve screen opens only when its menu item is enabled.
                If mnuCubeApprove.Enabled Then CubeApprove_Click()
            Case 5
                'Invoice Batch Register
                ShowChildForm(Me, frmInvoiceSummary)
            Case 6
                ' This depends on the tags from CustomiseMenus. For example, a tag of "5:2" gives
                ' gReportType "EnterSamples 5:2".
                gReportType = "EnterSamples " & mnuTestsReg1.Tag
                ' Each call creates a new register instance, so repeated startups do not reuse a
                ' form.
                Dim dlgEnter As New frmSampleRegister

                ShowChildFormNew(Me, dlgEnter)
            Case 7
                gReportType = "EnterSamples " & mnuAsphaltReg1.Tag
                Dim dlgEnter As New frmSampleRegister

                ShowChildFormNew(Me, dlgEnter)
            Case 8
                gReportType = "EnterSamples " & mnuOtherReg1.Tag
                Dim dlgEnter As New frmSampleRegister

                ShowChildFormNew(Me, dlgEnter)

            Case Else
                ' Unknown numbers are reported to the user rather than ignored.
                Msg = "StartUp form number '" & StartUp & "' has not been programmed for!"
                Msg = Msg & vbLf & "Please report this Program Error to support@vendor.example!"
                Msg = Msg & vbLf & "(Press Ctrl+Insert to put this message on the Clipboard)"
                MsgBox(Msg, MsgBoxStyle.Exclamation, "Program Error in Sub StartUpForm in " & Name)
        End Select
    End Sub
    Private Sub mnuDCP_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnuDCP.Click
        ' A new instance on each click lets several DCP test forms be open at once.
        Dim DynConePen As New frmTestDCP
        ShowChildFormNew(Me, DynConePen)
    End Sub
    Private Sub mnuResultDCP_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnuResultDCP.Click
        On Error GoTo ErrHandler
        ErrMsg = "Opening Dynamic Cone Penetration Report"
        ' eventSender.text is bound at run time under Option Strict Off. For example, a menu
        ' caption of "DCP" gives "Search - DCP Report".
        gSearch = "Search - " & eventSender.text & " Report"
        frmReports.AnyReport = New frmReports
        frmReports.AnyReport.Text = "Dynamic Cone Penetration"
        ShowChildFormSearch(Me, frmReports.AnyReport, gSearch, "JobSamples", "DCPTest 0:2")

ExitSub:
        Exit Sub
ErrHandler:
        ErrMsg = ErrorToString() & vbLf & ErrMsg
        MsgBox(ErrMsg, MsgBoxStyle.Exclamation, "Error in Sub mnuResultMDD_Click")
        Resume ExitSub
        Resume
    End Sub

End Class
