Namespace LabbieDataSet2TableAdapters
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    Public Class HydroTableAdapter
        Inherits TableAdapterBase(Of LabbieDataSet2.HydroDataTable)
    End Class
    
End Namespace
