Namespace LabbieDataSet2TableAdapters
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    Public Class qryCubeMonthStatsTableAdapter
        Inherits TableAdapterBase(Of LabbieDataSet2.qryCubeMonthStatsDataTable)
        
        Public Sub New()
            MyBase.New(true)
        End Sub
    End Class
    
End Namespace
