Namespace LabbieDataSet2TableAdapters
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    Public Class InvoicesTableAdapter
        Inherits TableAdapterBase(Of LabbieDataSet2.InvoicesDataTable)
    End Class
    
End Namespace
