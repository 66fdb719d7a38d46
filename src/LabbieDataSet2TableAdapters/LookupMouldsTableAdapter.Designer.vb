Namespace LabbieDataSet2TableAdapters
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    Public Class LookupMouldsTableAdapter
        Inherits TableAdapterBase(Of LabbieDataSet2.LookupMouldsDataTable)
    End Class
    
End Namespace
