Namespace LabbieDataSet2TableAdapters
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    Public Class GenFieldsTableAdapter
        Inherits TableAdapterBase(Of LabbieDataSet2.GenFieldsDataTable)
    End Class
    
End Namespace
