Namespace LabbieDataSet2TableAdapters
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    Public Class MODsTableAdapter
        Inherits TableAdapterBase(Of LabbieDataSet2.MODsDataTable)
    End Class
    
End Namespace
