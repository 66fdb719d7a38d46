Partial Public Class LabbieDataSet2
    Inherits Global.System.Data.DataSet
    
    Partial Public Class qrySoilMODRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Logo1() As Byte()
            Get
                Try 
                    Return CType(Me(Me.tableqrySoilMOD.Logo1Column),Byte())
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Logo1' in table 'qrySoilMOD' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqrySoilMOD.Logo1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsClientNull() As Boolean
            Return Me.IsNull(Me.tableqrySoilMOD.ClientColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetClientNull()
            Me(Me.tableqrySoilMOD.ClientColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsProjectNull() As Boolean
            Return Me.IsNull(Me.tableqrySoilMOD.ProjectColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetProjectNull()
            Me(Me.tableqrySoilMOD.ProjectColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsJobNoNull() As Boolean
            Return Me.IsNull(Me.tableqrySoilMOD.JobNoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetJobNoNull()
            Me(Me.tableqrySoilMOD.JobNoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRefYourNull() As Boolean
            Return Me.IsNull(Me.tableqrySoilMOD.RefYourColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRefYourNull()
            Me(Me.tableqrySoilMOD.RefYourColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRefOurNull() As Boolean
            Return Me.IsNull(Me.tableqrySoilMOD.RefOurColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRefOurNull()
            Me(Me.tableqrySoilMOD.RefOurColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsJobDateNull() As Boolean
            Return Me.IsNull(Me.tableqrySoilMOD.JobDateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetJobDateNull()
            Me(Me.tableqrySoilMOD.JobDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSampleIXNull() As Boolean
            Return Me.IsNull(Me.tableqrySoilMOD.SampleIXColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSampleIXNull()
            Me(Me.tableqrySoilMOD.SampleIXColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTesterNull() As Boolean
            Return Me.IsNull(Me.tableqrySoilMOD.TesterColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTesterNull()
            Me(Me.tableqrySoilMOD.TesterColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTestDateNull() As Boolean
            Return Me.IsNull(Me.tableqrySoilMOD.TestDateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTestDateNull()
            Me(Me.tableqrySoilMOD.TestDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNatStabNull() As Boolean
            Return Me.IsNull(Me.tableqrySoilMOD.NatStabColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNatStabNull()
            Me(Me.tableqrySoilMOD.NatStabColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDescriptionNull() As Boolean
            Return Me.IsNull(Me.tableqrySoilMOD.DescriptionColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDescriptionNull()
            Me(Me.tableqrySoilMOD.DescriptionColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCompEffortNull() As Boolean
            Return Me.IsNull(Me.tableqrySoilMOD.CompEffortColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCompEffortNull()
            Me(Me.tableqrySoilMOD.CompEffortColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMDDNull() As Boolean
            Return Me.IsNull(Me.tableqrySoilMOD.MDDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMDDNull()
            Me(Me.tableqrySoilMOD.MDDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsOMCNull() As Boolean
            Return Me.IsNull(Me.tableqrySoilMOD.OMCColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetOMCNull()
            Me(Me.tableqrySoilMOD.OMCColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMDDChartNull() As Boolean
            Return Me.IsNull(Me.tableqrySoilMOD.MDDChartColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMDDChartNull()
            Me(Me.tableqrySoilMOD.MDDChartColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLogoNull() As Boolean
            Return Me.IsNull(Me.tableqrySoilMOD.LogoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLogoNull()
            Me(Me.tableqrySoilMOD.LogoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLogo1Null() As Boolean
            Return Me.IsNull(Me.tableqrySoilMOD.Logo1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLogo1Null()
            Me(Me.tableqrySoilMOD.Logo1Column) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class HydroCorrectionsRow
        Inherits Global.System.Data.DataRow
        
        Private tableHydroCorrections As HydroCorrectionsDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableHydroCorrections = CType(Me.Table,HydroCorrectionsDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Hydrometer() As String
            Get
                Return CType(Me(Me.tableHydroCorrections.HydrometerColumn),String)
            End Get
            Set
                Me(Me.tableHydroCorrections.HydrometerColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Cylinder() As String
            Get
                Return CType(Me(Me.tableHydroCorrections.CylinderColumn),String)
            End Get
            Set
                Me(Me.tableHydroCorrections.CylinderColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Correction() As Single
            Get
                Try 
                    Return CType(Me(Me.tableHydroCorrections.CorrectionColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Correction' in table 'HydroCorrections' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableHydroCorrections.CorrectionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Tester() As String
            Get
                Try 
                    Return CType(Me(Me.tableHydroCorrections.TesterColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Tester' in table 'HydroCorrections' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableHydroCorrections.TesterColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TestDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableHydroCorrections.TestDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TestDate' in table 'HydroCorrections' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableHydroCorrections.TestDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCorrectionNull() As Boolean
            Return Me.IsNull(Me.tableHydroCorrections.CorrectionColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCorrectionNull()
            Me(Me.tableHydroCorrections.CorrectionColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTesterNull() As Boolean
            Return Me.IsNull(Me.tableHydroCorrections.TesterColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTesterNull()
            Me(Me.tableHydroCorrections.TesterColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTestDateNull() As Boolean
            Return Me.IsNull(Me.tableHydroCorrections.TestDateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTestDateNull()
            Me(Me.tableHydroCorrections.TestDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetHydroCurvesRows() As HydroCurvesRow()
            If (Me.Table.ChildRelations("HydroCorrections_HydroCurves") Is Nothing) Then
                Return New HydroCurvesRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("HydroCorrections_HydroCurves")),HydroCurvesRow())
            End If
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class HydroCurvesRow
        Inherits Global.System.Data.DataRow
        
        Private tableHydroCurves As HydroCurvesDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableHydroCurves = CType(Me.Table,HydroCurvesDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property HyCurID() As Integer
            Get
                Return CType(Me(Me.tableHydroCurves.HyCurIDColumn),Integer)
            End Get
            Set
                Me(Me.tableHydroCurves.HyCurIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Hydrometer() As String
            Get
                Try 
                    Return CType(Me(Me.tableHydroCurves.HydrometerColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Hydrometer' in table 'HydroCurves' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableHydroCurves.HydrometerColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Cylinder() As String
            Get
                Try 
                    Return CType(Me(Me.tableHydroCurves.CylinderColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Cylinder' in table 'HydroCurves' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableHydroCurves.CylinderColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property HydReading() As Single
            Get
                Try 
                    Return CType(Me(Me.tableHydroCurves.HydReadingColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'HydReading' in table 'HydroCurves' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableHydroCurves.HydReadingColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Temper() As Single
            Get
                Try 
                    Return CType(Me(Me.tableHydroCurves.TemperColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Temper' in table 'HydroCurves' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableHydroCurves.TemperColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property HydroCorrectionsRowParent() As HydroCorrectionsRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("HydroCorrections_HydroCurves")),HydroCorrectionsRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("HydroCorrections_HydroCurves"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsHydrometerNull() As Boolean
            Return Me.IsNull(Me.tableHydroCurves.HydrometerColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetHydrometerNull()
            Me(Me.tableHydroCurves.HydrometerColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCylinderNull() As Boolean
            Return Me.IsNull(Me.tableHydroCurves.CylinderColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCylinderNull()
            Me(Me.tableHydroCurves.CylinderColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsHydReadingNull() As Boolean
            Return Me.IsNull(Me.tableHydroCurves.HydReadingColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetHydReadingNull()
            Me(Me.tableHydroCurves.HydReadingColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTemperNull() As Boolean
            Return Me.IsNull(Me.tableHydroCurves.TemperColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTemperNull()
            Me(Me.tableHydroCurves.TemperColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class AsphaltBinderRow
        Inherits Global.System.Data.DataRow
        
        Private tableAsphaltBinder As AsphaltBinderDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableAsphaltBinder = CType(Me.Table,AsphaltBinderDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SampleIX() As String
            Get
                Return CType(Me(Me.tableAsphaltBinder.SampleIXColumn),String)
            End Get
            Set
                Me(Me.tableAsphaltBinder.SampleIXColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PrIX() As String
            Get
                Try 
                    Return CType(Me(Me.tableAsphaltBinder.PrIXColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PrIX' in table 'AsphaltBinder' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAsphaltBinder.PrIXColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Tube() As String
            Get
                Try 
                    Return CType(Me(Me.tableAsphaltBinder.TubeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Tube' in table 'AsphaltBinder' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAsphaltBinder.TubeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MassSampA() As Single
            Get
                Try 
                    Return CType(Me(Me.tableAsphaltBinder.MassSampAColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MassSampA' in table 'AsphaltBinder' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAsphaltBinder.MassSampAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MassSampB() As Single
            Get
                Try 
                    Return CType(Me(Me.tableAsphaltBinder.MassSampBColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MassSampB' in table 'AsphaltBinder' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAsphaltBinder.MassSampBColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MassTubeC() As Single
            Get
                Try 
                    Return CType(Me(Me.tableAsphaltBinder.MassTubeCColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MassTubeC' in table 'AsphaltBinder' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAsphaltBinder.MassTubeCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MassTubeD() As Single
            Get
                Try 
                    Return CType(Me(Me.tableAsphaltBinder.MassTubeDColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MassTubeD' in table 'AsphaltBinder' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAsphaltBinder.MassTubeDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PercBinder() As Single
            Get
                Try 
                    Return CType(Me(Me.tableAsphaltBinder.PercBinderColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PercBinder' in table 'AsphaltBinder' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAsphaltBinder.PercBinderColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Tester() As String
            Get
                Try 
                    Return CType(Me(Me.tableAsphaltBinder.TesterColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Tester' in table 'AsphaltBinder' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAsphaltBinder.TesterColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TestDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableAsphaltBinder.TestDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TestDate' in table 'AsphaltBinder' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAsphaltBinder.TestDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SamplesRow() As SamplesRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("Rel_9518B610_1367_4DE5")),SamplesRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("Rel_9518B610_1367_4DE5"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPrIXNull() As Boolean
            Return Me.IsNull(Me.tableAsphaltBinder.PrIXColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPrIXNull()
            Me(Me.tableAsphaltBinder.PrIXColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTubeNull() As Boolean
            Return Me.IsNull(Me.tableAsphaltBinder.TubeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTubeNull()
            Me(Me.tableAsphaltBinder.TubeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMassSampANull() As Boolean
            Return Me.IsNull(Me.tableAsphaltBinder.MassSampAColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMassSampANull()
            Me(Me.tableAsphaltBinder.MassSampAColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMassSampBNull() As Boolean
            Return Me.IsNull(Me.tableAsphaltBinder.MassSampBColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMassSampBNull()
            Me(Me.tableAsphaltBinder.MassSampBColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMassTubeCNull() As Boolean
            Return Me.IsNull(Me.tableAsphaltBinder.MassTubeCColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMassTubeCNull()
            Me(Me.tableAsphaltBinder.MassTubeCColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMassTubeDNull() As Boolean
            Return Me.IsNull(Me.tableAsphaltBinder.MassTubeDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMassTubeDNull()
            Me(Me.tableAsphaltBinder.MassTubeDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPercBinderNull() As Boolean
            Return Me.IsNull(Me.tableAsphaltBinder.PercBinderColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPercBinderNull()
            Me(Me.tableAsphaltBinder.PercBinderColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTesterNull() As Boolean
            Return Me.IsNull(Me.tableAsphaltBinder.TesterColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTesterNull()
            Me(Me.tableAsphaltBinder.TesterColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTestDateNull() As Boolean
            Return Me.IsNull(Me.tableAsphaltBinder.TestDateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTestDateNull()
            Me(Me.tableAsphaltBinder.TestDateColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class ComponentsRow
        Inherits Global.System.Data.DataRow
        
        Private tableComponents As ComponentsDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableComponents = CType(Me.Table,ComponentsDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PrIX() As String
            Get
                Return CType(Me(Me.tableComponents.PrIXColumn),String)
            End Get
            Set
                Me(Me.tableComponents.PrIXColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PrIX2() As String
            Get
                Return CType(Me(Me.tableComponents.PrIX2Column),String)
            End Get
            Set
                Me(Me.tableComponents.PrIX2Column) = value
            End Set
        End Property
        
    End Class
    
End Class
