Option Strict Off
Option Explicit On

Partial Public Class LabbieDataSet2
    Inherits Global.System.Data.DataSet
    
    Partial Public Class ComponentsRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PricesRowByFK_PrIX() As PricesRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_PrIX")),PricesRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_PrIX"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PricesRowByFK_PrIX2() As PricesRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_PrIX2")),PricesRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_PrIX2"))
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class SamplesRow
        Inherits Global.System.Data.DataRow
        
        Private tableSamples As SamplesDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableSamples = CType(Me.Table,SamplesDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SampleIX() As String
            Get
                Return CType(Me(Me.tableSamples.SampleIXColumn),String)
            End Get
            Set
                Me(Me.tableSamples.SampleIXColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property JobID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableSamples.JobIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'JobID' in table 'Samples' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSamples.JobIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ClientRef() As String
            Get
                Try 
                    Return CType(Me(Me.tableSamples.ClientRefColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ClientRef' in table 'Samples' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSamples.ClientRefColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CH() As String
            Get
                Try 
                    Return CType(Me(Me.tableSamples.CHColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CH' in table 'Samples' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSamples.CHColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Layer() As String
            Get
                Try 
                    Return CType(Me(Me.tableSamples.LayerColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Layer' in table 'Samples' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSamples.LayerColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Description() As String
            Get
                Try 
                    Return CType(Me(Me.tableSamples.DescriptionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Description' in table 'Samples' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSamples.DescriptionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CemMixType() As String
            Get
                Try 
                    Return CType(Me(Me.tableSamples.CemMixTypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CemMixType' in table 'Samples' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSamples.CemMixTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LabSite() As Byte
            Get
                Try 
                    Return CType(Me(Me.tableSamples.LabSiteColumn),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LabSite' in table 'Samples' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSamples.LabSiteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TruckNo() As String
            Get
                Try 
                    Return CType(Me(Me.tableSamples.TruckNoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TruckNo' in table 'Samples' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSamples.TruckNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Lane() As String
            Get
                Try 
                    Return CType(Me(Me.tableSamples.LaneColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Lane' in table 'Samples' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSamples.LaneColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DateMade() As Date
            Get
                Try 
                    Return CType(Me(Me.tableSamples.DateMadeColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DateMade' in table 'Samples' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSamples.DateMadeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Road() As String
            Get
                Try 
                    Return CType(Me(Me.tableSamples.RoadColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Road' in table 'Samples' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSamples.RoadColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _OK2Test_() As Byte
            Get
                Try 
                    Return CType(Me(Me.tableSamples._OK2Test_Column),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OK2Test?' in table 'Samples' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSamples._OK2Test_Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property WhyNotOK() As String
            Get
                Try 
                    Return CType(Me(Me.tableSamples.WhyNotOKColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'WhyNotOK' in table 'Samples' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSamples.WhyNotOKColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TempC() As Byte
            Get
                Try 
                    Return CType(Me(Me.tableSamples.TempCColumn),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TempC' in table 'Samples' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSamples.TempCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CemPerc() As String
            Get
                Try 
                    Return CType(Me(Me.tableSamples.CemPercColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CemPerc' in table 'Samples' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSamples.CemPercColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property JobsRow() As JobsRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_Jobs_Samples")),JobsRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_Jobs_Samples"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property qrySoilSummaryRow() As qrySoilSummaryRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("{0F61AD35-FC88-437F-A5A0-9EBDC9A312EE}")),qrySoilSummaryRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("{0F61AD35-FC88-437F-A5A0-9EBDC9A312EE}"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsJobIDNull() As Boolean
            Return Me.IsNull(Me.tableSamples.JobIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetJobIDNull()
            Me(Me.tableSamples.JobIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsClientRefNull() As Boolean
            Return Me.IsNull(Me.tableSamples.ClientRefColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetClientRefNull()
            Me(Me.tableSamples.ClientRefColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCHNull() As Boolean
            Return Me.IsNull(Me.tableSamples.CHColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCHNull()
            Me(Me.tableSamples.CHColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLayerNull() As Boolean
            Return Me.IsNull(Me.tableSamples.LayerColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLayerNull()
            Me(Me.tableSamples.LayerColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDescriptionNull() As Boolean
            Return Me.IsNull(Me.tableSamples.DescriptionColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDescriptionNull()
            Me(Me.tableSamples.DescriptionColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCemMixTypeNull() As Boolean
            Return Me.IsNull(Me.tableSamples.CemMixTypeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCemMixTypeNull()
            Me(Me.tableSamples.CemMixTypeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLabSiteNull() As Boolean
            Return Me.IsNull(Me.tableSamples.LabSiteColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLabSiteNull()
            Me(Me.tableSamples.LabSiteColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTruckNoNull() As Boolean
            Return Me.IsNull(Me.tableSamples.TruckNoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTruckNoNull()
            Me(Me.tableSamples.TruckNoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLaneNull() As Boolean
            Return Me.IsNull(Me.tableSamples.LaneColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLaneNull()
            Me(Me.tableSamples.LaneColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDateMadeNull() As Boolean
            Return Me.IsNull(Me.tableSamples.DateMadeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDateMadeNull()
            Me(Me.tableSamples.DateMadeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRoadNull() As Boolean
            Return Me.IsNull(Me.tableSamples.RoadColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRoadNull()
            Me(Me.tableSamples.RoadColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is_OK2Test_Null() As Boolean
            Return Me.IsNull(Me.tableSamples._OK2Test_Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set_OK2Test_Null()
            Me(Me.tableSamples._OK2Test_Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsWhyNotOKNull() As Boolean
            Return Me.IsNull(Me.tableSamples.WhyNotOKColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetWhyNotOKNull()
            Me(Me.tableSamples.WhyNotOKColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTempCNull() As Boolean
            Return Me.IsNull(Me.tableSamples.TempCColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTempCNull()
            Me(Me.tableSamples.TempCColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCemPercNull() As Boolean
            Return Me.IsNull(Me.tableSamples.CemPercColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCemPercNull()
            Me(Me.tableSamples.CemPercColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetGenResultsRows() As GenResultsRow()
            If (Me.Table.ChildRelations("FK_GenResults") Is Nothing) Then
                Return New GenResultsRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("FK_GenResults")),GenResultsRow())
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetHydroRows() As HydroRow()
            If (Me.Table.ChildRelations("Rel_DF598A1E_0008_43DD") Is Nothing) Then
                Return New HydroRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("Rel_DF598A1E_0008_43DD")),HydroRow())
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetCBRRows() As CBRRow()
            If (Me.Table.ChildRelations("Rel_DAD2910D_2252_4D9D") Is Nothing) Then
                Return New CBRRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("Rel_DAD2910D_2252_4D9D")),CBRRow())
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetUCSRows() As UCSRow()
            If (Me.Table.ChildRelations("Rel_BFF79A3F_39A8_4E7C") Is Nothing) Then
                Return New UCSRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("Rel_BFF79A3F_39A8_4E7C")),UCSRow())
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetFieldDataRows() As FieldDataRow()
            If (Me.Table.ChildRelations("Rel_91AEC43B_DAA8_4424") Is Nothing) Then
                Return New FieldDataRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("Rel_91AEC43B_DAA8_4424")),FieldDataRow())
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetClassificationsRows() As ClassificationsRow()
            If (Me.Table.ChildRelations("Rel_8FAEE50C_9A0F_4BB4") Is Nothing) Then
                Return New ClassificationsRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("Rel_8FAEE50C_9A0F_4BB4")),ClassificationsRow())
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetAtterbergRows() As AtterbergRow()
            If (Me.Table.ChildRelations("Rel_6E8216D9_A911_4954") Is Nothing) Then
                Return New AtterbergRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("Rel_6E8216D9_A911_4954")),AtterbergRow())
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetSieveRows() As SieveRow()
            If (Me.Table.ChildRelations("Rel_744B70E9_5DD4_45A9") Is Nothing) Then
                Return New SieveRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("Rel_744B70E9_5DD4_45A9")),SieveRow())
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetMODsRows() As MODsRow()
            If (Me.Table.ChildRelations("Rel_A432B30A_384D_4199") Is Nothing) Then
                Return New MODsRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("Rel_A432B30A_384D_4199")),MODsRow())
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetAsphaltBinderRows() As AsphaltBinderRow()
            If (Me.Table.ChildRelations("Rel_9518B610_1367_4DE5") Is Nothing) Then
                Return New AsphaltBinderRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("Rel_9518B610_1367_4DE5")),AsphaltBinderRow())
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetSampleTestsRows() As SampleTestsRow()
            If (Me.Table.ChildRelations("FK_Samples_SampleTests") Is Nothing) Then
                Return New SampleTestsRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("FK_Samples_SampleTests")),SampleTestsRow())
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetAsphaltTestsRows() As AsphaltTestsRow()
            If (Me.Table.ChildRelations("Rel_172B108B_7E18_44DF") Is Nothing) Then
                Return New AsphaltTestsRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("Rel_172B108B_7E18_44DF")),AsphaltTestsRow())
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetAsphaltSieveRows() As AsphaltSieveRow()
            If (Me.Table.ChildRelations("Rel_0E65E2E2_2092_4EFB") Is Nothing) Then
                Return New AsphaltSieveRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("Rel_0E65E2E2_2092_4EFB")),AsphaltSieveRow())
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetMechRows() As MechRow()
            If (Me.Table.ChildRelations("Rel_E97E4728_F686_48FE") Is Nothing) Then
                Return New MechRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("Rel_E97E4728_F686_48FE")),MechRow())
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetqrySoilSummaryRows() As qrySoilSummaryRow()
            If (Me.Table.ChildRelations("{F3BF70E5-4BD2-4269-A80B-6BBB55D383DE}1") Is Nothing) Then
                Return New qrySoilSummaryRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("{F3BF70E5-4BD2-4269-A80B-6BBB55D383DE}1")),qrySoilSummaryRow())
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetDCPTestsRows() As DCPTestsRow()
            If (Me.Table.ChildRelations("FK_Samples_DCPTests") Is Nothing) Then
                Return New DCPTestsRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("FK_Samples_DCPTests")),DCPTestsRow())
            End If
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class AsphaltTestsRow
        Inherits Global.System.Data.DataRow
        
        Private tableAsphaltTests As AsphaltTestsDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableAsphaltTests = CType(Me.Table,AsphaltTestsDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SampleIX() As String
            Get
                Return CType(Me(Me.tableAsphaltTests.SampleIXColumn),String)
            End Get
            Set
                Me(Me.tableAsphaltTests.SampleIXColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PrIX() As String
            Get
                Try 
                    Return CType(Me(Me.tableAsphaltTests.PrIXColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PrIX' in table 'AsphaltTests' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAsphaltTests.PrIXColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TestDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableAsphaltTests.TestDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TestDate' in table 'AsphaltTests' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAsphaltTests.TestDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TesterBRD() As String
            Get
                Try 
                    Return CType(Me(Me.tableAsphaltTests.TesterBRDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TesterBRD' in table 'AsphaltTests' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAsphaltTests.TesterBRDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MassDry1() As Single
            Get
                Try 
                    Return CType(Me(Me.tableAsphaltTests.MassDry1Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MassDry1' in table 'AsphaltTests' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAsphaltTests.MassDry1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MassDry2() As Single
            Get
                Try 
                    Return CType(Me(Me.tableAsphaltTests.MassDry2Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MassDry2' in table 'AsphaltTests' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAsphaltTests.MassDry2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MassDry3() As Single
            Get
                Try 
                    Return CType(Me(Me.tableAsphaltTests.MassDry3Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MassDry3' in table 'AsphaltTests' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAsphaltTests.MassDry3Column) = value
            End Set
        End Property
        
    End Class
    
End Class
