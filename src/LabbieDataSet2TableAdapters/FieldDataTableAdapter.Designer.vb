Namespace LabbieDataSet2TableAdapters
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    Public Class FieldDataTableAdapter
        Inherits TableAdapterBase(Of LabbieDataSet2.FieldDataDataTable)
    End Class
    
End Namespace
