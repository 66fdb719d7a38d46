Namespace LabbieDataSet2TableAdapters
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    Public Class SamplesTableAdapter
        Inherits TableAdapterBase(Of LabbieDataSet2.SamplesDataTable)
    End Class
    
End Namespace
