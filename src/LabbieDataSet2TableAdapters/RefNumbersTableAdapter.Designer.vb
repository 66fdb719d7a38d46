Namespace LabbieDataSet2TableAdapters
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    Public Class RefNumbersTableAdapter
        Inherits TableAdapterBase(Of LabbieDataSet2.RefNumbersDataTable)
    End Class
    
End Namespace
