Namespace LabbieDataSet2TableAdapters
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    Public Class ScaleChecksTableAdapter
        Inherits TableAdapterBase(Of LabbieDataSet2.ScaleChecksDataTable)
    End Class
    
End Namespace
