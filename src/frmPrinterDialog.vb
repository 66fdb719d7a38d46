' Lets the user choose, per PC, which installed printer prints invoices or labels, keyed by the
' global gWhere, which must be set before the form loads. Load fills the list and preselects the
' saved choice. OK stores the selection under gWhere and, for invoices, removes a "NO PRINT" entry
' from a saved extras list. Reset deletes the saved choice.
Option Compare Text

Imports System.Drawing.Printing

Public Class frmPrinterDialog

    Private Sub frmPrinterDialog_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        On Error GoTo Err_Handler

        Dim ps As New PrinterSettings
        ' The system default printer is the fallback when no choice has been saved.
        Dim Printer As String = ps.PrinterName.ToString

        ' Option Compare Text makes these matches case-insensitive. An unknown gWhere only warns,
        ' and the list still loads with the default printer preselected.
        Select Case gWhere
            Case "Invoice Printer"
                lblDirections.Text = "Please select the Printer to Print Invoices from this PC:"
                Printer = CStr(GetSetting("Labbie", "Settings", gWhere, Printer))
            Case "Label Printer"
                lblDirections.Text = "Please select the Printer to Print Labels from this PC:"
                Printer = CStr(GetSetting("Labbie", "Settings", gWhere, Printer))
            Case Else
                Msg = "Unknown Printer to set: '" & gWhere & "'"
                Msg = Msg & vbLf & "Please report this Program Error to support@helpdesk.example!"
                Msg = Msg & vbLf & "(Press Ctrl+Insert to put this message on the Clipboard)"
                MsgBox(Msg, MsgBoxStyle.Critical, "Program Error!")
        End Select

        lstPrinters.Items.Clear()
        Dim PrinterName As String
        For Each PrinterName In PrinterSettings.InstalledPrinters
            lstPrinters.Items.Add(PrinterName)
        Next

        ' IndexOf gives -1 when the saved printer is no longer installed, leaving nothing
        ' selected.
        lstPrinters.SelectedIndex = lstPrinters.Items.IndexOf(Printer)

Exit_Sub:
        Exit Sub

Err_Handler:
        Hed = "Error in Function ListValues$"
        ErrMsg = ErrorToString()
        MsgBox(ErrMsg, MsgBoxStyle.Exclamation, Hed)
        ErrMsg = Hed & ": " & ErrMsg
        Resume Exit_Sub
        Resume
    End Sub

    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdOK.Click
        'save the selected printer
        If gWhere > "" Then
            ' With nothing selected, Text is empty and an empty name is saved.
            SaveSetting("Labbie", "Settings", gWhere, Me.lstPrinters.Text)

            'If extras field has NO PRINT specific for this PC, remove it!
            If gWhere = "Invoice Printer" Then
                tmp = GetSetting("Labbie", "frmInvoiceSummary", "PasExtras", "")
                If InStr(tmp, "NO PRINT", CompareMethod.Text) Then
                    ' For example, "A, NO PRINT, B" becomes "A, , B", then "A, B". "NO PRINT, A"
                    ' becomes ", A", and the trims reduce it to "A".
                    tmp = Replace(tmp, "NO PRINT", "", , , CompareMethod.Text)
                    tmp = Replace(tmp, ", ,", ",", , , CompareMethod.Text)
                    tmp = Replace(tmp, ",,", ",", , , CompareMethod.Text)
                    If tmp Is Nothing Then tmp = ""
                    tmp = tmp.TrimEnd(Chr(32), Chr(44))
                    tmp = tmp.TrimStart(Chr(32), Chr(44))
                    SaveSetting("Labbie", "frmInvoiceSummary", "PasExtras", tmp)
                End If
            End If
        End If
        Me.Close()
    End Sub

    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCancel.Click
        Me.Close()
    End Sub

    Private Sub cmdReset_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdReset.Click
        ' DeleteSetting raises an error when the key is absent, so that error is ignored.
        On Error Resume Next
        DeleteSetting("Labbie", "Settings", gWhere)
        Me.Close()
    End Sub
End Class
