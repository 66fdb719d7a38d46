Namespace LabbieDataSet2TableAdapters
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    Public Class ComponentsTableAdapter
        Inherits TableAdapterBase(Of LabbieDataSet2.ComponentsDataTable)
    End Class
    
End Namespace
