Namespace LabbieDataSet2TableAdapters
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    Public Class AsphaltSieveTableAdapter
        Inherits TableAdapterBase(Of LabbieDataSet2.AsphaltSieveDataTable)
    End Class
    
End Namespace
