Namespace LabbieDataSet2TableAdapters
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    Public Class qryCubeMonthStatsTableAdapter
        Inherits TableAdapterBase(Of LabbieDataSet2.qryCubeMonthStatsDataTable)
    End Class
    
End Namespace
