Namespace LabbieDataSet2TableAdapters
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    Public Class CubeBathTempsTableAdapter
        Inherits TableAdapterBase(Of LabbieDataSet2.CubeBathTempsDataTable)
    End Class
    
End Namespace
