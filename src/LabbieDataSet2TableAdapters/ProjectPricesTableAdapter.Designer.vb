Namespace LabbieDataSet2TableAdapters
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    Public Class ProjectPricesTableAdapter
        Inherits TableAdapterBase(Of LabbieDataSet2.ProjectPricesDataTable)
    End Class
    
End Namespace
