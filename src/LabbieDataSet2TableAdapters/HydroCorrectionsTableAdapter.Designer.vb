Namespace LabbieDataSet2TableAdapters
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    Public Class HydroCorrectionsTableAdapter
        Inherits TableAdapterBase(Of LabbieDataSet2.HydroCorrectionsDataTable)
    End Class
    
End Namespace
