' Holds five values for one client entry, each property reading and writing its own private field
' directly with no validation or conversion, so values return exactly as set and unset strings
' stay Nothing.
Option Explicit On

Public Class clsClient
    Private BatchIDs As Integer
    Private Clients As String
    Private WhyR As String
    Private ClientIXs As String
    Private CLients2 As String

    Public Property WhyRej() As String
        Get
            WhyRej = WhyR
        End Get
        Set(ByVal value As String)
            WhyR = value
        End Set
    End Property

    Public Property Client() As String
        Get
            Client = Clients
        End Get
        Set(ByVal value As String)
            Clients = value
        End Set
    End Property



    Public Property ClientBatch() As String
        Get
            ' ClientBatch has its own field, separate from the one behind Client, so setting one
            ' never changes the other.
            ClientBatch = CLients2
        End Get
        Set(ByVal value As String)
            CLients2 = value
        End Set
    End Property

    Public Property BatchID() As Integer
        Get
            ' BatchID is the only Integer property and reads 0 until set.
            BatchID = BatchIDs
        End Get
        Set(ByVal value As Integer)
            BatchIDs = value
        End Set
    End Property
    Public Property ClientIX() As String
        Get
            ClientIX = ClientIXs
        End Get
        Set(ByVal value As String)
            ClientIXs = value
        End Set
    End Property

End Class
