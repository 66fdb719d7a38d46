Namespace LabbieDataSet2TableAdapters
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    Public Class DictionaryTableAdapter
        Inherits TableAdapterBase(Of LabbieDataSet2.DictionaryDataTable)
    End Class
    
End Namespace
