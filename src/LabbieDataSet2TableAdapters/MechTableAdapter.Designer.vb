Namespace LabbieDataSet2TableAdapters
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    Public Class MechTableAdapter
        Inherits TableAdapterBase(Of LabbieDataSet2.MechDataTable)
    End Class
    
End Namespace
