Namespace LabbieDataSet2TableAdapters
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    Public Class InvoiceRptQryTableAdapter
        Inherits TableAdapterBase(Of LabbieDataSet2.InvoiceRptQryDataTable)
    End Class
    
End Namespace
