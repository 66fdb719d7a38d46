Namespace LabbieDataSet2TableAdapters
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    Public Class ProjectsTableAdapter
        Inherits TableAdapterBase(Of LabbieDataSet2.ProjectsDataTable)
        
        '''<summary>The active projects.</summary>
        Public Overridable Function FillBy1(ByVal dataTable As LabbieDataSet2.ProjectsDataTable) As Integer
            Return Me.FillWith(dataTable, "WHERE [Active?] = True ORDER BY [ClientIX], [ProjectNo]")
        End Function
    End Class
    
End Namespace
