Namespace LabbieDataSet2TableAdapters
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    Public Class UsersTableAdapter
        Inherits TableAdapterBase(Of LabbieDataSet2.UsersDataTable)
    End Class
    
End Namespace
