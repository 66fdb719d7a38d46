Namespace LabbieDataSet2TableAdapters
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    Public Class PricesTableAdapter
        Inherits TableAdapterBase(Of LabbieDataSet2.PricesDataTable)
    End Class
    
End Namespace
