Option Compare Text

''' <summary>
''' The toolbar Reason button: the reason for rejecting the batch that the approval report shows.
''' The reason goes into the batch's WhyRejected on the report's navigator, which the report saves
''' with the approvals when it closes.
''' </summary>
Public Class frmComment
    Dim Batch As New clsClient

    Private Sub frmComment_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        On Error GoTo L1
        Dim Current As DataRowView = frmReports.AnyReport.NaviBindingSource.Current
        Batch.BatchID = Current("BatchID")
        Batch.ClientIX = Current("ClientIX").ToString
        Batch.Client = Current("Client").ToString
        Batch.WhyRej = Current("WhyRejected").ToString
        lblBatch.Text = "Batch " & Batch.BatchID & " for " & Batch.Client & " (" & Batch.ClientIX & ")"
        txtWhyRej.Text = Batch.WhyRej
        cmdOK.Enabled = True
        Exit Sub
L1:
        lblBatch.Text = "There is no batch to reject: open Cubes > Approve Cube Results first."
        txtWhyRej.Text = ""
        cmdOK.Enabled = False
    End Sub

    Private Sub cmdOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdOK.Click
        Batch.WhyRej = Trim(txtWhyRej.Text)
        With frmReports.AnyReport.NaviBindingSource
            .Current("WhyRejected") = Batch.WhyRej
            .EndEdit()
        End With
        Me.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

End Class
