Namespace LabbieDataSet2TableAdapters
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    Public Class AsphaltBinderTableAdapter
        Inherits TableAdapterBase(Of LabbieDataSet2.AsphaltBinderDataTable)
    End Class
    
End Namespace
