Namespace LabbieDataSet2TableAdapters
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    Public Class DCPReadingsTableAdapter
        Inherits TableAdapterBase(Of LabbieDataSet2.DCPReadingsDataTable)
    End Class
    
End Namespace
