Namespace LabbieDataSet2TableAdapters
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    Public Class ClientsTableAdapter
        Inherits TableAdapterBase(Of LabbieDataSet2.ClientsDataTable)
        
        '''<summary>The clients that have invoices (the invoice summary's client list).</summary>
        Public Overridable Function FillBy(ByVal dataTable As LabbieDataSet2.ClientsDataTable) As Integer
            Return Me.FillWith(dataTable, "WHERE [ClientIX] IN (SELECT [ClientIX] FROM [Invoices]) ORDER BY [Client]")
        End Function
        
        '''<summary>The clients that have invoices (the search for invoices).</summary>
        Public Overridable Function FillBy1(ByVal dataTable As LabbieDataSet2.ClientsDataTable) As Integer
            Return Me.FillWith(dataTable, "WHERE [ClientIX] IN (SELECT [ClientIX] FROM [Invoices]) ORDER BY [Client]")
        End Function
        
        '''<summary>The clients that have projects, each once.</summary>
        Public Overridable Function FillByDistinct(ByVal dataTable As LabbieDataSet2.ClientsDataTable) As Integer
            Return Me.FillWith(dataTable, "WHERE [ClientIX] IN (SELECT DISTINCT [ClientIX] FROM [Projects]) ORDER BY [Client]")
        End Function
    End Class
    
End Namespace
