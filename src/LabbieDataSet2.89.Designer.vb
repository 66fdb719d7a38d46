Partial Public Class LabbieDataSet2
    Inherits Global.System.Data.DataSet
    
    Partial Public Class DCPReadingsRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property mmDepth() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDCPReadings.mmDepthColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'mmDepth' in table 'DCPReadings' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDCPReadings.mmDepthColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IncrDepth() As Single
            Get
                Try 
                    Return CType(Me(Me.tableDCPReadings.IncrDepthColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IncrDepth' in table 'DCPReadings' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDCPReadings.IncrDepthColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property mmPerBlow() As Single
            Get
                Try 
                    Return CType(Me(Me.tableDCPReadings.mmPerBlowColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'mmPerBlow' in table 'DCPReadings' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDCPReadings.mmPerBlowColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CBR() As String
            Get
                Try 
                    Return CType(Me(Me.tableDCPReadings.CBRColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CBR' in table 'DCPReadings' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDCPReadings.CBRColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property UCS() As Single
            Get
                Try 
                    Return CType(Me(Me.tableDCPReadings.UCSColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UCS' in table 'DCPReadings' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDCPReadings.UCSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DCPTestsRow() As DCPTestsRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("Rel_DCPTest_Readings")),DCPTestsRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("Rel_DCPTest_Readings"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsReadingNull() As Boolean
            Return Me.IsNull(Me.tableDCPReadings.ReadingColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetReadingNull()
            Me(Me.tableDCPReadings.ReadingColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsmmDepthNull() As Boolean
            Return Me.IsNull(Me.tableDCPReadings.mmDepthColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetmmDepthNull()
            Me(Me.tableDCPReadings.mmDepthColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIncrDepthNull() As Boolean
            Return Me.IsNull(Me.tableDCPReadings.IncrDepthColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIncrDepthNull()
            Me(Me.tableDCPReadings.IncrDepthColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsmmPerBlowNull() As Boolean
            Return Me.IsNull(Me.tableDCPReadings.mmPerBlowColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetmmPerBlowNull()
            Me(Me.tableDCPReadings.mmPerBlowColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCBRNull() As Boolean
            Return Me.IsNull(Me.tableDCPReadings.CBRColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCBRNull()
            Me(Me.tableDCPReadings.CBRColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUCSNull() As Boolean
            Return Me.IsNull(Me.tableDCPReadings.UCSColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUCSNull()
            Me(Me.tableDCPReadings.UCSColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class qryDCPTestRow
        Inherits Global.System.Data.DataRow
        
        Private tableqryDCPTest As qryDCPTestDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableqryDCPTest = CType(Me.Table,qryDCPTestDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SampleIX() As String
            Get
                Try 
                    Return CType(Me(Me.tableqryDCPTest.SampleIXColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SampleIX' in table 'qryDCPTest' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryDCPTest.SampleIXColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Tester() As String
            Get
                Try 
                    Return CType(Me(Me.tableqryDCPTest.TesterColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Tester' in table 'qryDCPTest' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryDCPTest.TesterColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TestDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableqryDCPTest.TestDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TestDate' in table 'qryDCPTest' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryDCPTest.TestDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DCPType() As String
            Get
                Try 
                    Return CType(Me(Me.tableqryDCPTest.DCPTypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DCPType' in table 'qryDCPTest' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryDCPTest.DCPTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DCPChart() As Byte()
            Get
                Try 
                    Return CType(Me(Me.tableqryDCPTest.DCPChartColumn),Byte())
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DCPChart' in table 'qryDCPTest' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryDCPTest.DCPChartColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property StartDepth() As Single
            Get
                Try 
                    Return CType(Me(Me.tableqryDCPTest.StartDepthColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'StartDepth' in table 'qryDCPTest' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryDCPTest.StartDepthColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Project() As String
            Get
                Try 
                    Return CType(Me(Me.tableqryDCPTest.ProjectColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Project' in table 'qryDCPTest' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryDCPTest.ProjectColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TotalBlows() As Single
            Get
                Try 
                    Return CType(Me(Me.tableqryDCPTest.TotalBlowsColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TotalBlows' in table 'qryDCPTest' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryDCPTest.TotalBlowsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Reading() As Single
            Get
                Try 
                    Return CType(Me(Me.tableqryDCPTest.ReadingColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Reading' in table 'qryDCPTest' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryDCPTest.ReadingColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property mmPerBlow() As Single
            Get
                Try 
                    Return CType(Me(Me.tableqryDCPTest.mmPerBlowColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'mmPerBlow' in table 'qryDCPTest' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryDCPTest.mmPerBlowColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property mmDepth() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableqryDCPTest.mmDepthColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'mmDepth' in table 'qryDCPTest' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryDCPTest.mmDepthColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CBR() As String
            Get
                Try 
                    Return CType(Me(Me.tableqryDCPTest.CBRColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CBR' in table 'qryDCPTest' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryDCPTest.CBRColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property UCS() As Single
            Get
                Try 
                    Return CType(Me(Me.tableqryDCPTest.UCSColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UCS' in table 'qryDCPTest' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryDCPTest.UCSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Logo() As Byte()
            Get
                Try 
                    Return CType(Me(Me.tableqryDCPTest.LogoColumn),Byte())
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Logo' in table 'qryDCPTest' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryDCPTest.LogoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Client() As String
            Get
                Try 
                    Return CType(Me(Me.tableqryDCPTest.ClientColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Client' in table 'qryDCPTest' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryDCPTest.ClientColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property JobID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableqryDCPTest.JobIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'JobID' in table 'qryDCPTest' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryDCPTest.JobIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Logo1() As Byte()
            Get
                Try 
                    Return CType(Me(Me.tableqryDCPTest.Logo1Column),Byte())
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Logo1' in table 'qryDCPTest' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryDCPTest.Logo1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RefOur() As String
            Get
                Try 
                    Return CType(Me(Me.tableqryDCPTest.RefOurColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RefOur' in table 'qryDCPTest' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryDCPTest.RefOurColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RefYour() As String
            Get
                Try 
                    Return CType(Me(Me.tableqryDCPTest.RefYourColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RefYour' in table 'qryDCPTest' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryDCPTest.RefYourColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DCPTestsRow() As DCPTestsRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("Rel_DCP_qryDCP")),DCPTestsRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("Rel_DCP_qryDCP"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSampleIXNull() As Boolean
            Return Me.IsNull(Me.tableqryDCPTest.SampleIXColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSampleIXNull()
            Me(Me.tableqryDCPTest.SampleIXColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTesterNull() As Boolean
            Return Me.IsNull(Me.tableqryDCPTest.TesterColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTesterNull()
            Me(Me.tableqryDCPTest.TesterColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTestDateNull() As Boolean
            Return Me.IsNull(Me.tableqryDCPTest.TestDateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTestDateNull()
            Me(Me.tableqryDCPTest.TestDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDCPTypeNull() As Boolean
            Return Me.IsNull(Me.tableqryDCPTest.DCPTypeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDCPTypeNull()
            Me(Me.tableqryDCPTest.DCPTypeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDCPChartNull() As Boolean
            Return Me.IsNull(Me.tableqryDCPTest.DCPChartColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDCPChartNull()
            Me(Me.tableqryDCPTest.DCPChartColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsStartDepthNull() As Boolean
            Return Me.IsNull(Me.tableqryDCPTest.StartDepthColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetStartDepthNull()
            Me(Me.tableqryDCPTest.StartDepthColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsProjectNull() As Boolean
            Return Me.IsNull(Me.tableqryDCPTest.ProjectColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetProjectNull()
            Me(Me.tableqryDCPTest.ProjectColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTotalBlowsNull() As Boolean
            Return Me.IsNull(Me.tableqryDCPTest.TotalBlowsColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTotalBlowsNull()
            Me(Me.tableqryDCPTest.TotalBlowsColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsReadingNull() As Boolean
            Return Me.IsNull(Me.tableqryDCPTest.ReadingColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetReadingNull()
            Me(Me.tableqryDCPTest.ReadingColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsmmPerBlowNull() As Boolean
            Return Me.IsNull(Me.tableqryDCPTest.mmPerBlowColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetmmPerBlowNull()
            Me(Me.tableqryDCPTest.mmPerBlowColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsmmDepthNull() As Boolean
            Return Me.IsNull(Me.tableqryDCPTest.mmDepthColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetmmDepthNull()
            Me(Me.tableqryDCPTest.mmDepthColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCBRNull() As Boolean
            Return Me.IsNull(Me.tableqryDCPTest.CBRColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCBRNull()
            Me(Me.tableqryDCPTest.CBRColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUCSNull() As Boolean
            Return Me.IsNull(Me.tableqryDCPTest.UCSColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUCSNull()
            Me(Me.tableqryDCPTest.UCSColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLogoNull() As Boolean
            Return Me.IsNull(Me.tableqryDCPTest.LogoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLogoNull()
            Me(Me.tableqryDCPTest.LogoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsClientNull() As Boolean
            Return Me.IsNull(Me.tableqryDCPTest.ClientColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetClientNull()
            Me(Me.tableqryDCPTest.ClientColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsJobIDNull() As Boolean
            Return Me.IsNull(Me.tableqryDCPTest.JobIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetJobIDNull()
            Me(Me.tableqryDCPTest.JobIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLogo1Null() As Boolean
            Return Me.IsNull(Me.tableqryDCPTest.Logo1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLogo1Null()
            Me(Me.tableqryDCPTest.Logo1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRefOurNull() As Boolean
            Return Me.IsNull(Me.tableqryDCPTest.RefOurColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRefOurNull()
            Me(Me.tableqryDCPTest.RefOurColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRefYourNull() As Boolean
            Return Me.IsNull(Me.tableqryDCPTest.RefYourColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRefYourNull()
            Me(Me.tableqryDCPTest.RefYourColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class DocumentNosRow
        Inherits Global.System.Data.DataRow
        
        Private tableDocumentNos As DocumentNosDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableDocumentNos = CType(Me.Table,DocumentNosDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DocNo() As Integer
            Get
                Return CType(Me(Me.tableDocumentNos.DocNoColumn),Integer)
            End Get
            Set
                Me(Me.tableDocumentNos.DocNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Report_Section() As String
            Get
                Try 
                    Return CType(Me(Me.tableDocumentNos.Report_SectionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Report Section' in table 'DocumentNos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocumentNos.Report_SectionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Report_Name() As String
            Get
                Try 
                    Return CType(Me(Me.tableDocumentNos.Report_NameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Report Name' in table 'DocumentNos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocumentNos.Report_NameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Document_Number() As String
            Get
                Try 
                    Return CType(Me(Me.tableDocumentNos.Document_NumberColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Document Number' in table 'DocumentNos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocumentNos.Document_NumberColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
