' On activation, re-enables the main search button, sets the search globals, restores normal
' window state, retitles with form number and sample, and clears fLoading.
Partial Public Class frmTestAtterberg
    Inherits System.Windows.Forms.Form

    Private Sub frmTestAtterberg_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Activated
        MDImain.tsbSearch.Enabled = True
        gSearchType = "Samples"
        gSearch = "Search - " & Me.Text
        SetWindowState(Me, FormWindowState.Normal, "", myFormNo)
        Me.Text = Parse(Me.Text, ":") & ": " & myFormNo & " - " & txtSampleIX.Text
        MDImain.tsbSearch.Enabled = True
        ' Overrides the values set above, so searching uses the rebuilt title and the Tests type.
        gSearch = "Search " & Me.Text
        gSearchType = "Tests"
        fLoading = False
    End Sub
End Class
