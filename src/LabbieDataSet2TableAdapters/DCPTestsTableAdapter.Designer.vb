Namespace LabbieDataSet2TableAdapters
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    Public Class DCPTestsTableAdapter
        Inherits TableAdapterBase(Of LabbieDataSet2.DCPTestsDataTable)
    End Class
    
End Namespace
