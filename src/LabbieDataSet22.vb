' Hooks the soil columnar table's column-changing event, whose empty body leaves every proposed
' value unchanged.
Partial Class LabbieDataSet2
    Partial Class tblSoilColumnarDataTable

        Private Sub tblSoilColumnardataTable_ColumnChanging(ByVal sender As Object, ByVal e As System.Data.DataColumnChangeEventArgs) Handles Me.ColumnChanging

        End Sub

    End Class

End Class
