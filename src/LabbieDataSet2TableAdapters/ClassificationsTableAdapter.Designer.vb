Namespace LabbieDataSet2TableAdapters
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    Public Class ClassificationsTableAdapter
        Inherits TableAdapterBase(Of LabbieDataSet2.ClassificationsDataTable)
        
        Public Sub New()
            ' Notes was dropped from the table (database version 27); the DataTable still has it.
            MyBase.New("Notes")
        End Sub
    End Class
    
End Namespace
