Namespace LabbieDataSet2TableAdapters
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    Public Class QryCubeStrengthSigTableAdapter
        Inherits TableAdapterBase(Of LabbieDataSet2.QryCubeStrengthSigDataTable)
        
        Public Sub New()
            MyBase.New(true)
        End Sub
    End Class
    
End Namespace
