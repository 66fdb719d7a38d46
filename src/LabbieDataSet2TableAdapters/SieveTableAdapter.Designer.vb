Namespace LabbieDataSet2TableAdapters
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    Public Class SieveTableAdapter
        Inherits TableAdapterBase(Of LabbieDataSet2.SieveDataTable)
    End Class
    
End Namespace
