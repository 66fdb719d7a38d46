Namespace LabbieDataSet2TableAdapters
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    Public Class MODdataTableAdapter
        Inherits TableAdapterBase(Of LabbieDataSet2.MODdataDataTable)
    End Class
    
End Namespace
