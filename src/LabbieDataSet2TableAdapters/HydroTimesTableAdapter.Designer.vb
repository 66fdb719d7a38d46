Namespace LabbieDataSet2TableAdapters
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    Public Class HydroTimesTableAdapter
        Inherits TableAdapterBase(Of LabbieDataSet2.HydroTimesDataTable)
    End Class
    
End Namespace
