Namespace LabbieDataSet2TableAdapters
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    Public Class UCSTableAdapter
        Inherits TableAdapterBase(Of LabbieDataSet2.UCSDataTable)
    End Class
    
End Namespace
