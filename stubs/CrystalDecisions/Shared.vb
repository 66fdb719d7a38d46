' Stand-in for CrystalDecisions.Shared (SAP Crystal Reports): the report's data source connection, which
' SetConnection points at the database file.
Namespace Global.CrystalDecisions.Shared

    Public Class DataSourceConnections
        ''' <summary>
        ''' This stub always holds exactly one connection, and any index but 0 throws, whatever
        ''' tables the report uses.
        ''' </summary>
        Private ReadOnly Items As New List(Of ConnectionInfo) From {New ConnectionInfo}

        Default Public ReadOnly Property Item(ByVal index As Integer) As ConnectionInfo
            Get
                Return Items(index)
            End Get
        End Property
    End Class

    Public Class ConnectionInfo
        Public Property ServerName() As String = ""
        Public Property DatabaseName() As String = ""
        Public Property IntegratedSecurity() As Boolean

        Public Sub SetConnection(ByVal server As String, ByVal database As String, ByVal useIntegratedSecurity As Boolean)
            ServerName = server
            DatabaseName = database
            IntegratedSecurity = useIntegratedSecurity
        End Sub
    End Class

End Namespace
