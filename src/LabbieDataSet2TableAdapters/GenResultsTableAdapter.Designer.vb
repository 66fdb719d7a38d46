Namespace LabbieDataSet2TableAdapters
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    Public Class GenResultsTableAdapter
        Inherits TableAdapterBase(Of LabbieDataSet2.GenResultsDataTable)
    End Class
    
End Namespace
