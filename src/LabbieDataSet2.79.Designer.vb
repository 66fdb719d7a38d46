Option Strict Off
Option Explicit On

Partial Public Class LabbieDataSet2
    Inherits Global.System.Data.DataSet
    
    Partial Public Class SetupRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetArchivedNull()
            Me(Me.tableSetup.ArchivedColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsJobRefNull() As Boolean
            Return Me.IsNull(Me.tableSetup.JobRefColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetJobRefNull()
            Me(Me.tableSetup.JobRefColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsJobResetEveryNull() As Boolean
            Return Me.IsNull(Me.tableSetup.JobResetEveryColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetJobResetEveryNull()
            Me(Me.tableSetup.JobResetEveryColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTypeRefsNull() As Boolean
            Return Me.IsNull(Me.tableSetup.TypeRefsColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTypeRefsNull()
            Me(Me.tableSetup.TypeRefsColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCoIDNull() As Boolean
            Return Me.IsNull(Me.tableSetup.CoIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCoIDNull()
            Me(Me.tableSetup.CoIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAsphaltRefNull() As Boolean
            Return Me.IsNull(Me.tableSetup.AsphaltRefColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAsphaltRefNull()
            Me(Me.tableSetup.AsphaltRefColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAsphaltResetNull() As Boolean
            Return Me.IsNull(Me.tableSetup.AsphaltResetColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAsphaltResetNull()
            Me(Me.tableSetup.AsphaltResetColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRemarksSoilNull() As Boolean
            Return Me.IsNull(Me.tableSetup.RemarksSoilColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRemarksSoilNull()
            Me(Me.tableSetup.RemarksSoilColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRemarksAsphaltNull() As Boolean
            Return Me.IsNull(Me.tableSetup.RemarksAsphaltColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRemarksAsphaltNull()
            Me(Me.tableSetup.RemarksAsphaltColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNewDBNull() As Boolean
            Return Me.IsNull(Me.tableSetup.NewDBColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNewDBNull()
            Me(Me.tableSetup.NewDBColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLicence1Null() As Boolean
            Return Me.IsNull(Me.tableSetup.Licence1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLicence1Null()
            Me(Me.tableSetup.Licence1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLicence2Null() As Boolean
            Return Me.IsNull(Me.tableSetup.Licence2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLicence2Null()
            Me(Me.tableSetup.Licence2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLicence3Null() As Boolean
            Return Me.IsNull(Me.tableSetup.Licence3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLicence3Null()
            Me(Me.tableSetup.Licence3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLicence4Null() As Boolean
            Return Me.IsNull(Me.tableSetup.Licence4Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLicence4Null()
            Me(Me.tableSetup.Licence4Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLicence5Null() As Boolean
            Return Me.IsNull(Me.tableSetup.Licence5Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLicence5Null()
            Me(Me.tableSetup.Licence5Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetClientsRows() As ClientsRow()
            If (Me.Table.ChildRelations("Setup_Clients") Is Nothing) Then
                Return New ClientsRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("Setup_Clients")),ClientsRow())
            End If
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class MODsRow
        Inherits Global.System.Data.DataRow
        
        Private tableMODs As MODsDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableMODs = CType(Me.Table,MODsDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SampleIX() As String
            Get
                Return CType(Me(Me.tableMODs.SampleIXColumn),String)
            End Get
            Set
                Me(Me.tableMODs.SampleIXColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PrIX() As String
            Get
                Try 
                    Return CType(Me(Me.tableMODs.PrIXColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PrIX' in table 'MODs' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMODs.PrIXColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Tester() As String
            Get
                Try 
                    Return CType(Me(Me.tableMODs.TesterColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Tester' in table 'MODs' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMODs.TesterColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TestDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableMODs.TestDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TestDate' in table 'MODs' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMODs.TestDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NatStab() As String
            Get
                Try 
                    Return CType(Me(Me.tableMODs.NatStabColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NatStab' in table 'MODs' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMODs.NatStabColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Description() As String
            Get
                Try 
                    Return CType(Me(Me.tableMODs.DescriptionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Description' in table 'MODs' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMODs.DescriptionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CompEffort() As String
            Get
                Try 
                    Return CType(Me(Me.tableMODs.CompEffortColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CompEffort' in table 'MODs' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMODs.CompEffortColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property GuessMC() As Single
            Get
                Try 
                    Return CType(Me(Me.tableMODs.GuessMCColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'GuessMC' in table 'MODs' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMODs.GuessMCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property GuessDD() As Single
            Get
                Try 
                    Return CType(Me(Me.tableMODs.GuessDDColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'GuessDD' in table 'MODs' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMODs.GuessDDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MDD() As Single
            Get
                Try 
                    Return CType(Me(Me.tableMODs.MDDColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MDD' in table 'MODs' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMODs.MDDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property OMC() As Single
            Get
                Try 
                    Return CType(Me(Me.tableMODs.OMCColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OMC' in table 'MODs' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMODs.OMCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MDDChart() As Byte()
            Get
                Try 
                    Return CType(Me(Me.tableMODs.MDDChartColumn),Byte())
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MDDChart' in table 'MODs' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMODs.MDDChartColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SamplesRow() As SamplesRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("Rel_A432B30A_384D_4199")),SamplesRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("Rel_A432B30A_384D_4199"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPrIXNull() As Boolean
            Return Me.IsNull(Me.tableMODs.PrIXColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPrIXNull()
            Me(Me.tableMODs.PrIXColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTesterNull() As Boolean
            Return Me.IsNull(Me.tableMODs.TesterColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTesterNull()
            Me(Me.tableMODs.TesterColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTestDateNull() As Boolean
            Return Me.IsNull(Me.tableMODs.TestDateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTestDateNull()
            Me(Me.tableMODs.TestDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNatStabNull() As Boolean
            Return Me.IsNull(Me.tableMODs.NatStabColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNatStabNull()
            Me(Me.tableMODs.NatStabColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDescriptionNull() As Boolean
            Return Me.IsNull(Me.tableMODs.DescriptionColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDescriptionNull()
            Me(Me.tableMODs.DescriptionColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCompEffortNull() As Boolean
            Return Me.IsNull(Me.tableMODs.CompEffortColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCompEffortNull()
            Me(Me.tableMODs.CompEffortColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsGuessMCNull() As Boolean
            Return Me.IsNull(Me.tableMODs.GuessMCColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetGuessMCNull()
            Me(Me.tableMODs.GuessMCColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsGuessDDNull() As Boolean
            Return Me.IsNull(Me.tableMODs.GuessDDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetGuessDDNull()
            Me(Me.tableMODs.GuessDDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMDDNull() As Boolean
            Return Me.IsNull(Me.tableMODs.MDDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMDDNull()
            Me(Me.tableMODs.MDDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsOMCNull() As Boolean
            Return Me.IsNull(Me.tableMODs.OMCColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetOMCNull()
            Me(Me.tableMODs.OMCColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMDDChartNull() As Boolean
            Return Me.IsNull(Me.tableMODs.MDDChartColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMDDChartNull()
            Me(Me.tableMODs.MDDChartColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetMODdataRows() As MODdataRow()
            If (Me.Table.ChildRelations("MODs_MODdata") Is Nothing) Then
                Return New MODdataRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("MODs_MODdata")),MODdataRow())
            End If
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class qrySoilMODRow
        Inherits Global.System.Data.DataRow
        
        Private tableqrySoilMOD As qrySoilMODDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableqrySoilMOD = CType(Me.Table,qrySoilMODDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Client() As String
            Get
                Try 
                    Return CType(Me(Me.tableqrySoilMOD.ClientColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Client' in table 'qrySoilMOD' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqrySoilMOD.ClientColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Project() As String
            Get
                Try 
                    Return CType(Me(Me.tableqrySoilMOD.ProjectColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Project' in table 'qrySoilMOD' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqrySoilMOD.ProjectColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property JobNo() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableqrySoilMOD.JobNoColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'JobNo' in table 'qrySoilMOD' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqrySoilMOD.JobNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RefYour() As String
            Get
                Try 
                    Return CType(Me(Me.tableqrySoilMOD.RefYourColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RefYour' in table 'qrySoilMOD' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqrySoilMOD.RefYourColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RefOur() As String
            Get
                Try 
                    Return CType(Me(Me.tableqrySoilMOD.RefOurColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RefOur' in table 'qrySoilMOD' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqrySoilMOD.RefOurColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property JobDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableqrySoilMOD.JobDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'JobDate' in table 'qrySoilMOD' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqrySoilMOD.JobDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SampleIX() As String
            Get
                Try 
                    Return CType(Me(Me.tableqrySoilMOD.SampleIXColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SampleIX' in table 'qrySoilMOD' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqrySoilMOD.SampleIXColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Tester() As String
            Get
                Try 
                    Return CType(Me(Me.tableqrySoilMOD.TesterColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Tester' in table 'qrySoilMOD' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqrySoilMOD.TesterColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TestDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableqrySoilMOD.TestDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TestDate' in table 'qrySoilMOD' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqrySoilMOD.TestDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NatStab() As String
            Get
                Try 
                    Return CType(Me(Me.tableqrySoilMOD.NatStabColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NatStab' in table 'qrySoilMOD' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqrySoilMOD.NatStabColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Description() As String
            Get
                Try 
                    Return CType(Me(Me.tableqrySoilMOD.DescriptionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Description' in table 'qrySoilMOD' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqrySoilMOD.DescriptionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CompEffort() As String
            Get
                Try 
                    Return CType(Me(Me.tableqrySoilMOD.CompEffortColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CompEffort' in table 'qrySoilMOD' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqrySoilMOD.CompEffortColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MDD() As Single
            Get
                Try 
                    Return CType(Me(Me.tableqrySoilMOD.MDDColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MDD' in table 'qrySoilMOD' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqrySoilMOD.MDDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property OMC() As Single
            Get
                Try 
                    Return CType(Me(Me.tableqrySoilMOD.OMCColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OMC' in table 'qrySoilMOD' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqrySoilMOD.OMCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MDDChart() As Byte()
            Get
                Try 
                    Return CType(Me(Me.tableqrySoilMOD.MDDChartColumn),Byte())
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MDDChart' in table 'qrySoilMOD' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqrySoilMOD.MDDChartColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Logo() As Byte()
            Get
                Try 
                    Return CType(Me(Me.tableqrySoilMOD.LogoColumn),Byte())
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Logo' in table 'qrySoilMOD' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqrySoilMOD.LogoColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
