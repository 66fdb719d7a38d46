Imports System.Data.OleDb
''' <summary>
''' Set all three properties before reading CubesDataset, because they are only read there.
''' </summary>
Public Class ConfigCrushingDiary
#Region "Members"
    Private Connection_String As String
    Private DataTable_Name As String
    Private Query_String As String
#End Region

    Public WriteOnly Property TableName() As String
        Set(ByVal Value As String)
            DataTable_Name = Value
        End Set
    End Property

    Public WriteOnly Property SQLQuery() As String
        Set(ByVal Value As String)
            Query_String = Value
        End Set
    End Property

    Public WriteOnly Property ConectString() As String
        Set(ByVal Value As String)
            Connection_String = Value
        End Set
    End Property

    ''' <summary>
    ''' Every read reruns the query into a new dataset, so keep the result instead of reading it
    ''' repeatedly.
    ''' </summary>
    Public ReadOnly Property CubesDataset() As System.Data.DataSet
        Get

            'Create the dataset that will hold the fields and information from the database
            Dim objdset As New LabbieDataSet2
            ' Turned off so rows from a join that break the typed set's keys or relations don't
            ' make Fill throw.
            objdset.EnforceConstraints = False

            'Create the objects necessary to populate the dataset
            Dim objconnection As OleDbConnection
            Dim objadapter As OleDbDataAdapter

            'Create the connection by passing the connection string which is a class level
            'variable to the connection object. Note: The connection is not opened
            objconnection = New OleDbConnection(Me.Connection_String)

            'Create the data adapter by passing the connection and the sql string 
            'to the data adapter object. This also defines the set of filters and criteria
            'that will define the data within the dataset.  Be sure to include appropriate
            'join models to handle all of the necessary fields.

            'The third step to filling the dataset is fill the data adapter with the connection
            'object. The connection to the db is opened, select and fill the data adapter
            'and then close the connection. 

            objadapter = New OleDbDataAdapter(Me.Query_String, objconnection)
            ' Fill opens and closes the closed connection itself. A name that matches no typed
            ' table adds an untyped one.
            objadapter.Fill(objdset, Me.DataTable_Name)
            'Return the data set property to the user
            Return objdset
        End Get
    End Property
End Class
