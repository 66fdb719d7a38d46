' Handles the option buttons that choose which of three stored variants of the procedure, NRB and
' MOD values is active. Each handler stores the chosen number (1 to 3) in the matching txt*Use
' box, copies that variant's text into the working txtCBR box, and enables the save button so the
' choice can be saved.
Option Strict Off
Option Explicit On
Imports VB = Microsoft.VisualBasic
Imports Microsoft.Win32
Imports CrystalDecisions.CrystalReports.Engine
Imports VB6 = Microsoft.VisualBasic.Compatibility
Partial Public Class frmTestCBR
	Inherits System.Windows.Forms.Form
    Private Sub optUseProc3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles optUseProc3.Click
        'Setting the procedure variables used
        txtProcUse.Text = 3
        ' The text is copied at the moment of the click, so later edits to txtCBRProc3 do not
        ' reach txtCBRproc unless the option is clicked again.
        txtCBRproc.Text = txtCBRProc3.Text
        ' Any change of selection turns on saving.
        BindNavSaveItem.Enabled = True
    End Sub
    Private Sub optUseNRB1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles optUseNRB1.Click
        'Setting the NRB variables used
        txtNRBUse.Text = 1
        ' NRB handlers follow the same pattern, with txtNRBUse holding 1, 2 or 3.
        txtCBRnrb.Text = txtCBRnrb1.Text
        BindNavSaveItem.Enabled = True
    End Sub
    Private Sub optUseNRB2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles optUseNRB2.Click
        'Setting the NRB variables used
        txtNRBUse.Text = 2
        txtCBRnrb.Text = txtCBRnrb2.Text
        BindNavSaveItem.Enabled = True
    End Sub
    Private Sub optUseNRB3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles optUseNRB3.Click
        'Setting the NRB variables used
        txtNRBUse.Text = 3
        txtCBRnrb.Text = txtCBRnrb3.Text
        BindNavSaveItem.Enabled = True
    End Sub
    Private Sub optUseMOD1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles optUseMOD1.Click
        'Setting the MOD variables used
        txtModUse.Text = 1
        ' MOD handlers repeat the pattern for txtModUse and txtCBRmod.
        txtCBRmod.Text = txtCBRmod1.Text
        BindNavSaveItem.Enabled = True
    End Sub
    Private Sub optUseMOD2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles optUseMOD2.Click
        'Setting the MOD variables used
        txtModUse.Text = 2
        txtCBRmod.Text = txtCBRmod2.Text
        BindNavSaveItem.Enabled = True
    End Sub
    Private Sub optUseMOD3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles optUseMOD3.Click
        'Setting the MOD variables used
        txtModUse.Text = 3
        ' Choosing variant 3 puts the number 3 in txtModUse and copies txtCBRmod3 into the working
        ' box.
        txtCBRmod.Text = txtCBRmod3.Text
        BindNavSaveItem.Enabled = True
    End Sub
End Class
