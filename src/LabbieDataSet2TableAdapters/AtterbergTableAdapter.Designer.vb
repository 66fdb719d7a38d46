Namespace LabbieDataSet2TableAdapters
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    Public Class AtterbergTableAdapter
        Inherits TableAdapterBase(Of LabbieDataSet2.AtterbergDataTable)
    End Class
    
End Namespace
