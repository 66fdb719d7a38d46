Namespace LabbieDataSet2TableAdapters
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    Public Class JobsTableAdapter
        Inherits TableAdapterBase(Of LabbieDataSet2.JobsDataTable)
    End Class
    
End Namespace
