Namespace LabbieDataSet2TableAdapters
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    Public Class InvoiceItemsTableAdapter
        Inherits TableAdapterBase(Of LabbieDataSet2.InvoiceItemsDataTable)
    End Class
    
End Namespace
