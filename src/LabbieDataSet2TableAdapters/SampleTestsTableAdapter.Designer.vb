Namespace LabbieDataSet2TableAdapters
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    Public Class SampleTestsTableAdapter
        Inherits TableAdapterBase(Of LabbieDataSet2.SampleTestsDataTable)
    End Class
    
End Namespace
