Namespace LabbieDataSet2TableAdapters
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    Public Class CubePressChecksTableAdapter
        Inherits TableAdapterBase(Of LabbieDataSet2.CubePressChecksDataTable)
    End Class
    
End Namespace
