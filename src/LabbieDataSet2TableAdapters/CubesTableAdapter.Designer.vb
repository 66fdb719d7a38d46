Namespace LabbieDataSet2TableAdapters
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    Public Class CubesTableAdapter
        Inherits TableAdapterBase(Of LabbieDataSet2.CubesDataTable)
    End Class
    
End Namespace
