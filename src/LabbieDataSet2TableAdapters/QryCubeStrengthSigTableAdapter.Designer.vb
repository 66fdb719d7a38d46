Namespace LabbieDataSet2TableAdapters
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    Public Class QryCubeStrengthSigTableAdapter
        Inherits TableAdapterBase(Of LabbieDataSet2.QryCubeStrengthSigDataTable)
    End Class
    
End Namespace
