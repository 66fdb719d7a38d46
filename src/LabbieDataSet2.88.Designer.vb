Option Strict Off
Option Explicit On

Partial Public Class LabbieDataSet2
    Inherits Global.System.Data.DataSet
    
    Partial Public Class qrySoilSummaryRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLSNull() As Boolean
            Return Me.IsNull(Me.tableqrySoilSummary.LSColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLSNull()
            Me(Me.tableqrySoilSummary.LSColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsExpanChartNull() As Boolean
            Return Me.IsNull(Me.tableqrySoilSummary.ExpanChartColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetExpanChartNull()
            Me(Me.tableqrySoilSummary.ExpanChartColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMDDNull() As Boolean
            Return Me.IsNull(Me.tableqrySoilSummary.MDDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMDDNull()
            Me(Me.tableqrySoilSummary.MDDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsOMCNull() As Boolean
            Return Me.IsNull(Me.tableqrySoilSummary.OMCColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetOMCNull()
            Me(Me.tableqrySoilSummary.OMCColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCBR100Null() As Boolean
            Return Me.IsNull(Me.tableqrySoilSummary.CBR100Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCBR100Null()
            Me(Me.tableqrySoilSummary.CBR100Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCBR98Null() As Boolean
            Return Me.IsNull(Me.tableqrySoilSummary.CBR98Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCBR98Null()
            Me(Me.tableqrySoilSummary.CBR98Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCBR97Null() As Boolean
            Return Me.IsNull(Me.tableqrySoilSummary.CBR97Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCBR97Null()
            Me(Me.tableqrySoilSummary.CBR97Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCBR95Null() As Boolean
            Return Me.IsNull(Me.tableqrySoilSummary.CBR95Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCBR95Null()
            Me(Me.tableqrySoilSummary.CBR95Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCBR93Null() As Boolean
            Return Me.IsNull(Me.tableqrySoilSummary.CBR93Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCBR93Null()
            Me(Me.tableqrySoilSummary.CBR93Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCBR90Null() As Boolean
            Return Me.IsNull(Me.tableqrySoilSummary.CBR90Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCBR90Null()
            Me(Me.tableqrySoilSummary.CBR90Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSwellNull() As Boolean
            Return Me.IsNull(Me.tableqrySoilSummary.SwellColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSwellNull()
            Me(Me.tableqrySoilSummary.SwellColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUCS100Null() As Boolean
            Return Me.IsNull(Me.tableqrySoilSummary.UCS100Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUCS100Null()
            Me(Me.tableqrySoilSummary.UCS100Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUCS98Null() As Boolean
            Return Me.IsNull(Me.tableqrySoilSummary.UCS98Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUCS98Null()
            Me(Me.tableqrySoilSummary.UCS98Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUCS97Null() As Boolean
            Return Me.IsNull(Me.tableqrySoilSummary.UCS97Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUCS97Null()
            Me(Me.tableqrySoilSummary.UCS97Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUCS95Null() As Boolean
            Return Me.IsNull(Me.tableqrySoilSummary.UCS95Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUCS95Null()
            Me(Me.tableqrySoilSummary.UCS95Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUCS93Null() As Boolean
            Return Me.IsNull(Me.tableqrySoilSummary.UCS93Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUCS93Null()
            Me(Me.tableqrySoilSummary.UCS93Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUCS90Null() As Boolean
            Return Me.IsNull(Me.tableqrySoilSummary.UCS90Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUCS90Null()
            Me(Me.tableqrySoilSummary.UCS90Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDateGotSamplesNull() As Boolean
            Return Me.IsNull(Me.tableqrySoilSummary.DateGotSamplesColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDateGotSamplesNull()
            Me(Me.tableqrySoilSummary.DateGotSamplesColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPositionNull() As Boolean
            Return Me.IsNull(Me.tableqrySoilSummary.PositionColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPositionNull()
            Me(Me.tableqrySoilSummary.PositionColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSampledByNull() As Boolean
            Return Me.IsNull(Me.tableqrySoilSummary.SampledByColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSampledByNull()
            Me(Me.tableqrySoilSummary.SampledByColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAASHTONull() As Boolean
            Return Me.IsNull(Me.tableqrySoilSummary.AASHTOColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAASHTONull()
            Me(Me.tableqrySoilSummary.AASHTOColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUnifiedNull() As Boolean
            Return Me.IsNull(Me.tableqrySoilSummary.UnifiedColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUnifiedNull()
            Me(Me.tableqrySoilSummary.UnifiedColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTRH14Null() As Boolean
            Return Me.IsNull(Me.tableqrySoilSummary.TRH14Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTRH14Null()
            Me(Me.tableqrySoilSummary.TRH14Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCOLTONull() As Boolean
            Return Me.IsNull(Me.tableqrySoilSummary.COLTOColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCOLTONull()
            Me(Me.tableqrySoilSummary.COLTOColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsGraphNull() As Boolean
            Return Me.IsNull(Me.tableqrySoilSummary.GraphColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetGraphNull()
            Me(Me.tableqrySoilSummary.GraphColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLogoNull() As Boolean
            Return Me.IsNull(Me.tableqrySoilSummary.LogoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLogoNull()
            Me(Me.tableqrySoilSummary.LogoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLogo1Null() As Boolean
            Return Me.IsNull(Me.tableqrySoilSummary.Logo1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLogo1Null()
            Me(Me.tableqrySoilSummary.Logo1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSieve_Pass02000Null() As Boolean
            Return Me.IsNull(Me.tableqrySoilSummary.Sieve_Pass02000Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSieve_Pass02000Null()
            Me(Me.tableqrySoilSummary.Sieve_Pass02000Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSieve_Pass00425Null() As Boolean
            Return Me.IsNull(Me.tableqrySoilSummary.Sieve_Pass00425Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSieve_Pass00425Null()
            Me(Me.tableqrySoilSummary.Sieve_Pass00425Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMech_Pass02000Null() As Boolean
            Return Me.IsNull(Me.tableqrySoilSummary.Mech_Pass02000Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMech_Pass02000Null()
            Me(Me.tableqrySoilSummary.Mech_Pass02000Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMech_Pass00425Null() As Boolean
            Return Me.IsNull(Me.tableqrySoilSummary.Mech_Pass00425Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMech_Pass00425Null()
            Me(Me.tableqrySoilSummary.Mech_Pass00425Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsITS1Null() As Boolean
            Return Me.IsNull(Me.tableqrySoilSummary.ITS1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetITS1Null()
            Me(Me.tableqrySoilSummary.ITS1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsITS2Null() As Boolean
            Return Me.IsNull(Me.tableqrySoilSummary.ITS2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetITS2Null()
            Me(Me.tableqrySoilSummary.ITS2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsITSComp1Null() As Boolean
            Return Me.IsNull(Me.tableqrySoilSummary.ITSComp1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetITSComp1Null()
            Me(Me.tableqrySoilSummary.ITSComp1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsITSComp2Null() As Boolean
            Return Me.IsNull(Me.tableqrySoilSummary.ITSComp2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetITSComp2Null()
            Me(Me.tableqrySoilSummary.ITSComp2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsReqTRH14Null() As Boolean
            Return Me.IsNull(Me.tableqrySoilSummary.ReqTRH14Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetReqTRH14Null()
            Me(Me.tableqrySoilSummary.ReqTRH14Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsReqCOLTONull() As Boolean
            Return Me.IsNull(Me.tableqrySoilSummary.ReqCOLTOColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetReqCOLTONull()
            Me(Me.tableqrySoilSummary.ReqCOLTOColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFootNotesNull() As Boolean
            Return Me.IsNull(Me.tableqrySoilSummary.FootNotesColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFootNotesNull()
            Me(Me.tableqrySoilSummary.FootNotesColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsProjectRefNull() As Boolean
            Return Me.IsNull(Me.tableqrySoilSummary.ProjectRefColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetProjectRefNull()
            Me(Me.tableqrySoilSummary.ProjectRefColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCHNull() As Boolean
            Return Me.IsNull(Me.tableqrySoilSummary.CHColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCHNull()
            Me(Me.tableqrySoilSummary.CHColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLayerNull() As Boolean
            Return Me.IsNull(Me.tableqrySoilSummary.LayerColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLayerNull()
            Me(Me.tableqrySoilSummary.LayerColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCemMixTypeNull() As Boolean
            Return Me.IsNull(Me.tableqrySoilSummary.CemMixTypeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCemMixTypeNull()
            Me(Me.tableqrySoilSummary.CemMixTypeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetInvoiceItemsRows() As InvoiceItemsRow()
            If (Me.Table.ChildRelations("{073ACBF7-9BC0-4ED4-9ABB-915AB0246848}") Is Nothing) Then
                Return New InvoiceItemsRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("{073ACBF7-9BC0-4ED4-9ABB-915AB0246848}")),InvoiceItemsRow())
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetSamplesRows() As SamplesRow()
            If (Me.Table.ChildRelations("{0F61AD35-FC88-437F-A5A0-9EBDC9A312EE}") Is Nothing) Then
                Return New SamplesRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("{0F61AD35-FC88-437F-A5A0-9EBDC9A312EE}")),SamplesRow())
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetDocumentNosRows() As DocumentNosRow()
            If (Me.Table.ChildRelations("qrySoilSummary_DocumentNos") Is Nothing) Then
                Return New DocumentNosRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("qrySoilSummary_DocumentNos")),DocumentNosRow())
            End If
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class DCPTestsRow
        Inherits Global.System.Data.DataRow
        
        Private tableDCPTests As DCPTestsDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableDCPTests = CType(Me.Table,DCPTestsDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SampleIX() As String
            Get
                Return CType(Me(Me.tableDCPTests.SampleIXColumn),String)
            End Get
            Set
                Me(Me.tableDCPTests.SampleIXColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PrIX() As String
            Get
                Try 
                    Return CType(Me(Me.tableDCPTests.PrIXColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PrIX' in table 'DCPTests' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDCPTests.PrIXColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Tester() As String
            Get
                Try 
                    Return CType(Me(Me.tableDCPTests.TesterColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Tester' in table 'DCPTests' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDCPTests.TesterColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TestDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableDCPTests.TestDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TestDate' in table 'DCPTests' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDCPTests.TestDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DCPType() As String
            Get
                Try 
                    Return CType(Me(Me.tableDCPTests.DCPTypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DCPType' in table 'DCPTests' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDCPTests.DCPTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NoBlows() As Single
            Get
                Try 
                    Return CType(Me(Me.tableDCPTests.NoBlowsColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NoBlows' in table 'DCPTests' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDCPTests.NoBlowsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property StartDepth() As Single
            Get
                Try 
                    Return CType(Me(Me.tableDCPTests.StartDepthColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'StartDepth' in table 'DCPTests' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDCPTests.StartDepthColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DCPChart() As Byte()
            Get
                Try 
                    Return CType(Me(Me.tableDCPTests.DCPChartColumn),Byte())
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DCPChart' in table 'DCPTests' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDCPTests.DCPChartColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SamplesRow() As SamplesRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_Samples_DCPTests")),SamplesRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_Samples_DCPTests"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPrIXNull() As Boolean
            Return Me.IsNull(Me.tableDCPTests.PrIXColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPrIXNull()
            Me(Me.tableDCPTests.PrIXColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTesterNull() As Boolean
            Return Me.IsNull(Me.tableDCPTests.TesterColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTesterNull()
            Me(Me.tableDCPTests.TesterColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTestDateNull() As Boolean
            Return Me.IsNull(Me.tableDCPTests.TestDateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTestDateNull()
            Me(Me.tableDCPTests.TestDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDCPTypeNull() As Boolean
            Return Me.IsNull(Me.tableDCPTests.DCPTypeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDCPTypeNull()
            Me(Me.tableDCPTests.DCPTypeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNoBlowsNull() As Boolean
            Return Me.IsNull(Me.tableDCPTests.NoBlowsColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNoBlowsNull()
            Me(Me.tableDCPTests.NoBlowsColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsStartDepthNull() As Boolean
            Return Me.IsNull(Me.tableDCPTests.StartDepthColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetStartDepthNull()
            Me(Me.tableDCPTests.StartDepthColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDCPChartNull() As Boolean
            Return Me.IsNull(Me.tableDCPTests.DCPChartColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDCPChartNull()
            Me(Me.tableDCPTests.DCPChartColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetDCPReadingsRows() As DCPReadingsRow()
            If (Me.Table.ChildRelations("Rel_DCPTest_Readings") Is Nothing) Then
                Return New DCPReadingsRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("Rel_DCPTest_Readings")),DCPReadingsRow())
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetqryDCPTestRows() As qryDCPTestRow()
            If (Me.Table.ChildRelations("Rel_DCP_qryDCP") Is Nothing) Then
                Return New qryDCPTestRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("Rel_DCP_qryDCP")),qryDCPTestRow())
            End If
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class DCPReadingsRow
        Inherits Global.System.Data.DataRow
        
        Private tableDCPReadings As DCPReadingsDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableDCPReadings = CType(Me.Table,DCPReadingsDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SampleIX() As String
            Get
                Return CType(Me(Me.tableDCPReadings.SampleIXColumn),String)
            End Get
            Set
                Me(Me.tableDCPReadings.SampleIXColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TotalBlows() As Single
            Get
                Return CType(Me(Me.tableDCPReadings.TotalBlowsColumn),Single)
            End Get
            Set
                Me(Me.tableDCPReadings.TotalBlowsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Reading() As Single
            Get
                Try 
                    Return CType(Me(Me.tableDCPReadings.ReadingColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Reading' in table 'DCPReadings' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDCPReadings.ReadingColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
