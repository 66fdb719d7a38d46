Namespace LabbieDataSet2TableAdapters
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    Public Class CubeHumidityTableAdapter
        Inherits TableAdapterBase(Of LabbieDataSet2.CubeHumidityDataTable)
    End Class
    
End Namespace
