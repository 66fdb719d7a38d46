Namespace LabbieDataSet2TableAdapters
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    Public Class HolidaysTableAdapter
        Inherits TableAdapterBase(Of LabbieDataSet2.HolidaysDataTable)
    End Class
    
End Namespace
