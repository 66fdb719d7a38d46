' Gives qryCubeStrenghDataTable a handler for its own RowChanged event; the empty body adds no
' behavior.
Partial Class LabbieDataSet2
    Partial Public Class qryCubeStrenghDataTable

        Private Sub qryCubeStrenghDataTable_RowChanged(ByVal sender As Object, ByVal e As Global.System.Data.DataRowChangeEventArgs) Handles Me.RowChanged

        End Sub

    End Class

End Class
