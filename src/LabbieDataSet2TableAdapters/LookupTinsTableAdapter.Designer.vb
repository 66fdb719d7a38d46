Namespace LabbieDataSet2TableAdapters
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    Public Class LookupTinsTableAdapter
        Inherits TableAdapterBase(Of LabbieDataSet2.LookupTinsDataTable)
    End Class
    
End Namespace
