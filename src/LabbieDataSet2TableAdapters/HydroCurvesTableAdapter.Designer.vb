Namespace LabbieDataSet2TableAdapters
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    Public Class HydroCurvesTableAdapter
        Inherits TableAdapterBase(Of LabbieDataSet2.HydroCurvesDataTable)
    End Class
    
End Namespace
