Partial Public Class LabbieDataSet2
    Inherits Global.System.Data.DataSet
    
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema"),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class AsphaltTestsDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnSampleIX As Global.System.Data.DataColumn
        
        Private columnPrIX As Global.System.Data.DataColumn
        
        Private columnTestDate As Global.System.Data.DataColumn
        
        Private columnTesterBRD As Global.System.Data.DataColumn
        
        Private columnMassDry1 As Global.System.Data.DataColumn
        
        Private columnMassDry2 As Global.System.Data.DataColumn
        
        Private columnMassDry3 As Global.System.Data.DataColumn
        
        Private columnMassDry4 As Global.System.Data.DataColumn
        
        Private columnMassDry5 As Global.System.Data.DataColumn
        
        Private columnMassDry6 As Global.System.Data.DataColumn
        
        Private columnMassWet1 As Global.System.Data.DataColumn
        
        Private columnMassWet2 As Global.System.Data.DataColumn
        
        Private columnMassWet3 As Global.System.Data.DataColumn
        
        Private columnMassWet4 As Global.System.Data.DataColumn
        
        Private columnMassWet5 As Global.System.Data.DataColumn
        
        Private columnMassWet6 As Global.System.Data.DataColumn
        
        Private columnMassSubm1 As Global.System.Data.DataColumn
        
        Private columnMassSubm2 As Global.System.Data.DataColumn
        
        Private columnMassSubm3 As Global.System.Data.DataColumn
        
        Private columnMassSubm4 As Global.System.Data.DataColumn
        
        Private columnMassSubm5 As Global.System.Data.DataColumn
        
        Private columnMassSubm6 As Global.System.Data.DataColumn
        
        Private columnBRD As Global.System.Data.DataColumn
        
        Private columnTesterMarsh As Global.System.Data.DataColumn
        
        Private columnGroup1 As Global.System.Data.DataColumn
        
        Private columnGroup2 As Global.System.Data.DataColumn
        
        Private columnGroup3 As Global.System.Data.DataColumn
        
        Private columnGroup4 As Global.System.Data.DataColumn
        
        Private columnGroup5 As Global.System.Data.DataColumn
        
        Private columnGroup6 As Global.System.Data.DataColumn
        
        Private columnHeight1 As Global.System.Data.DataColumn
        
        Private columnHeight2 As Global.System.Data.DataColumn
        
        Private columnHeight3 As Global.System.Data.DataColumn
        
        Private columnHeight4 As Global.System.Data.DataColumn
        
        Private columnHeight5 As Global.System.Data.DataColumn
        
        Private columnHeight6 As Global.System.Data.DataColumn
        
        Private columnCorr1 As Global.System.Data.DataColumn
        
        Private columnCorr2 As Global.System.Data.DataColumn
        
        Private columnCorr3 As Global.System.Data.DataColumn
        
        Private columnCorr4 As Global.System.Data.DataColumn
        
        Private columnCorr5 As Global.System.Data.DataColumn
        
        Private columnCorr6 As Global.System.Data.DataColumn
        
        Private columnSDial1 As Global.System.Data.DataColumn
        
        Private columnSDial2 As Global.System.Data.DataColumn
        
        Private columnSDial3 As Global.System.Data.DataColumn
        
        Private columnSDial4 As Global.System.Data.DataColumn
        
        Private columnSDial5 As Global.System.Data.DataColumn
        
        Private columnSDial6 As Global.System.Data.DataColumn
        
        Private columnLoadKN1 As Global.System.Data.DataColumn
        
        Private columnLoadKN2 As Global.System.Data.DataColumn
        
        Private columnLoadKN3 As Global.System.Data.DataColumn
        
        Private columnLoadKN4 As Global.System.Data.DataColumn
        
        Private columnLoadKN5 As Global.System.Data.DataColumn
        
        Private columnLoadKN6 As Global.System.Data.DataColumn
        
        Private columnFlow1 As Global.System.Data.DataColumn
        
        Private columnFlow2 As Global.System.Data.DataColumn
        
        Private columnFlow3 As Global.System.Data.DataColumn
        
        Private columnFlow4 As Global.System.Data.DataColumn
        
        Private columnFlow5 As Global.System.Data.DataColumn
        
        Private columnFlow6 As Global.System.Data.DataColumn
        
        Private columnStabFlow1 As Global.System.Data.DataColumn
        
        Private columnStabFlow2 As Global.System.Data.DataColumn
        
        Private columnStabS1 As Global.System.Data.DataColumn
        
        Private columnStabS2 As Global.System.Data.DataColumn
        
        Private columnImmIdxC5 As Global.System.Data.DataColumn
        
        Private columnTesterRice As Global.System.Data.DataColumn
        
        Private columnMassA As Global.System.Data.DataColumn
        
        Private columnMassB As Global.System.Data.DataColumn
        
        Private columnMassC As Global.System.Data.DataColumn
        
        Private columnMassD As Global.System.Data.DataColumn
        
        Private columnMassX As Global.System.Data.DataColumn
        
        Private columnVolY As Global.System.Data.DataColumn
        
        Private columnMTRD As Global.System.Data.DataColumn
        
        Private columnVoids As Global.System.Data.DataColumn
        
        Private columnTesterITS As Global.System.Data.DataColumn
        
        Private columnLoadP As Global.System.Data.DataColumn
        
        Private columnLength As Global.System.Data.DataColumn
        
        Private columnDiam As Global.System.Data.DataColumn
        
        Private columnITS As Global.System.Data.DataColumn
        
        Private columnSerialScale As Global.System.Data.DataColumn
        
        Private columnSerialHammer As Global.System.Data.DataColumn
        
        Private columnSerialVernier As Global.System.Data.DataColumn
        
        Private columnSerialMould1 As Global.System.Data.DataColumn
        
        Private columnSerialMould2 As Global.System.Data.DataColumn
        
        Private columnSerialMould3 As Global.System.Data.DataColumn
        
        Private columnSerialMould4 As Global.System.Data.DataColumn
        
        Private columnSerialMould5 As Global.System.Data.DataColumn
        
        Private columnSerialMould6 As Global.System.Data.DataColumn
        
        Private columnSerialPress As Global.System.Data.DataColumn
        
        Private columnSerialMarshall As Global.System.Data.DataColumn
        
        Private columnSerialITS As Global.System.Data.DataColumn
        
        Private columnSerialBath60 As Global.System.Data.DataColumn
        
        Private columnSerialBath25 As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "AsphaltTests"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SampleIXColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSampleIX
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PrIXColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPrIX
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TestDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTestDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TesterBRDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTesterBRD
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MassDry1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnMassDry1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MassDry2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnMassDry2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MassDry3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnMassDry3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MassDry4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnMassDry4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MassDry5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnMassDry5
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MassDry6Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnMassDry6
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MassWet1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnMassWet1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MassWet2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnMassWet2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MassWet3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnMassWet3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MassWet4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnMassWet4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MassWet5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnMassWet5
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MassWet6Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnMassWet6
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MassSubm1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnMassSubm1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MassSubm2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnMassSubm2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MassSubm3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnMassSubm3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MassSubm4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnMassSubm4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MassSubm5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnMassSubm5
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MassSubm6Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnMassSubm6
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property BRDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBRD
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TesterMarshColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTesterMarsh
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Group1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnGroup1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Group2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnGroup2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Group3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnGroup3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Group4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnGroup4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Group5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnGroup5
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Group6Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnGroup6
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Height1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnHeight1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Height2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnHeight2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Height3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnHeight3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Height4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnHeight4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Height5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnHeight5
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Height6Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnHeight6
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Corr1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCorr1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Corr2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCorr2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Corr3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCorr3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Corr4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCorr4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Corr5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCorr5
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Corr6Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCorr6
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SDial1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSDial1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SDial2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSDial2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SDial3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSDial3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SDial4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSDial4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SDial5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSDial5
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SDial6Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSDial6
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property LoadKN1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnLoadKN1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property LoadKN2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnLoadKN2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property LoadKN3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnLoadKN3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property LoadKN4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnLoadKN4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property LoadKN5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnLoadKN5
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property LoadKN6Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnLoadKN6
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Flow1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFlow1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Flow2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFlow2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Flow3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFlow3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Flow4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFlow4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Flow5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFlow5
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Flow6Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFlow6
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property StabFlow1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnStabFlow1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property StabFlow2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnStabFlow2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property StabS1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnStabS1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property StabS2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnStabS2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ImmIdxC5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnImmIdxC5
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TesterRiceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTesterRice
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MassAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMassA
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MassBColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMassB
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MassCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMassC
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MassDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMassD
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MassXColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMassX
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property VolYColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVolY
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MTRDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMTRD
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property VoidsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVoids
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TesterITSColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTesterITS
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property LoadPColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLoadP
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property LengthColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLength
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DiamColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDiam
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ITSColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnITS
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SerialScaleColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSerialScale
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SerialHammerColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSerialHammer
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SerialVernierColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSerialVernier
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SerialMould1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSerialMould1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SerialMould2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSerialMould2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SerialMould3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSerialMould3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SerialMould4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSerialMould4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SerialMould5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSerialMould5
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SerialMould6Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSerialMould6
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SerialPressColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSerialPress
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SerialMarshallColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSerialMarshall
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SerialITSColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSerialITS
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SerialBath60Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSerialBath60
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SerialBath25Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSerialBath25
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As AsphaltTestsRow
            Get
                Return CType(Me.Rows(index),AsphaltTestsRow)
            End Get
        End Property
        
        Public Event AsphaltTestsRowChanging As AsphaltTestsRowChangeEventHandler
        
        Public Event AsphaltTestsRowChanged As AsphaltTestsRowChangeEventHandler
        
        Public Event AsphaltTestsRowDeleting As AsphaltTestsRowChangeEventHandler
        
        Public Event AsphaltTestsRowDeleted As AsphaltTestsRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddAsphaltTestsRow(ByVal row As AsphaltTestsRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddAsphaltTestsRow( _
                    ByVal parentSamplesRowByRel_172B108B_7E18_44DF As SamplesRow,  _
                    ByVal PrIX As String,  _
                    ByVal TestDate As Date,  _
                    ByVal TesterBRD As String,  _
                    ByVal MassDry1 As Single,  _
                    ByVal MassDry2 As Single,  _
                    ByVal MassDry3 As Single,  _
                    ByVal MassDry4 As Single,  _
                    ByVal MassDry5 As Single,  _
                    ByVal MassDry6 As Single,  _
                    ByVal MassWet1 As Single,  _
                    ByVal MassWet2 As Single,  _
                    ByVal MassWet3 As Single,  _
                    ByVal MassWet4 As Single,  _
                    ByVal MassWet5 As Single,  _
                    ByVal MassWet6 As Single,  _
                    ByVal MassSubm1 As Single,  _
                    ByVal MassSubm2 As Single,  _
                    ByVal MassSubm3 As Single,  _
                    ByVal MassSubm4 As Single,  _
                    ByVal MassSubm5 As Single,  _
                    ByVal MassSubm6 As Single,  _
                    ByVal BRD As Single,  _
                    ByVal TesterMarsh As String,  _
                    ByVal Group1 As Byte,  _
                    ByVal Group2 As Byte,  _
                    ByVal Group3 As Byte,  _
                    ByVal Group4 As Byte,  _
                    ByVal Group5 As Byte,  _
                    ByVal Group6 As Byte,  _
                    ByVal Height1 As Single,  _
                    ByVal Height2 As Single,  _
                    ByVal Height3 As Single,  _
                    ByVal Height4 As Single,  _
                    ByVal Height5 As Single,  _
                    ByVal Height6 As Single,  _
                    ByVal Corr1 As Single,  _
                    ByVal Corr2 As Single,  _
                    ByVal Corr3 As Single,  _
                    ByVal Corr4 As Single,  _
                    ByVal Corr5 As Single,  _
                    ByVal Corr6 As Single,  _
                    ByVal SDial1 As Single,  _
                    ByVal SDial2 As Single,  _
                    ByVal SDial3 As Single,  _
                    ByVal SDial4 As Single,  _
                    ByVal SDial5 As Single,  _
                    ByVal SDial6 As Single,  _
                    ByVal LoadKN1 As Single,  _
                    ByVal LoadKN2 As Single,  _
                    ByVal LoadKN3 As Single,  _
                    ByVal LoadKN4 As Single,  _
                    ByVal LoadKN5 As Single,  _
                    ByVal LoadKN6 As Single,  _
                    ByVal Flow1 As Single,  _
                    ByVal Flow2 As Single,  _
                    ByVal Flow3 As Single,  _
                    ByVal Flow4 As Single,  _
                    ByVal Flow5 As Single,  _
                    ByVal Flow6 As Single,  _
                    ByVal StabFlow1 As Single,  _
                    ByVal StabFlow2 As Single,  _
                    ByVal StabS1 As Single,  _
                    ByVal StabS2 As Single,  _
                    ByVal ImmIdxC5 As Single,  _
                    ByVal TesterRice As String,  _
                    ByVal MassA As Single,  _
                    ByVal MassB As Single,  _
                    ByVal MassC As Single,  _
                    ByVal MassD As Single,  _
                    ByVal MassX As Single,  _
                    ByVal VolY As Single,  _
                    ByVal MTRD As Single,  _
                    ByVal Voids As Single,  _
                    ByVal TesterITS As String,  _
                    ByVal LoadP As Single,  _
                    ByVal Length As Single,  _
                    ByVal Diam As Single,  _
                    ByVal ITS As Single,  _
                    ByVal SerialScale As String,  _
                    ByVal SerialHammer As String,  _
                    ByVal SerialVernier As String,  _
                    ByVal SerialMould1 As String,  _
                    ByVal SerialMould2 As String,  _
                    ByVal SerialMould3 As String,  _
                    ByVal SerialMould4 As String,  _
                    ByVal SerialMould5 As String,  _
                    ByVal SerialMould6 As String,  _
                    ByVal SerialPress As String,  _
                    ByVal SerialMarshall As String,  _
                    ByVal SerialITS As String,  _
                    ByVal SerialBath60 As String,  _
                    ByVal SerialBath25 As String) As AsphaltTestsRow
            Dim rowAsphaltTestsRow As AsphaltTestsRow = CType(Me.NewRow,AsphaltTestsRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, PrIX, TestDate, TesterBRD, MassDry1, MassDry2, MassDry3, MassDry4, MassDry5, MassDry6, MassWet1, MassWet2, MassWet3, MassWet4, MassWet5, MassWet6, MassSubm1, MassSubm2, MassSubm3, MassSubm4, MassSubm5, MassSubm6, BRD, TesterMarsh, Group1, Group2, Group3, Group4, Group5, Group6, Height1, Height2, Height3, Height4, Height5, Height6, Corr1, Corr2, Corr3, Corr4, Corr5, Corr6, SDial1, SDial2, SDial3, SDial4, SDial5, SDial6, LoadKN1, LoadKN2, LoadKN3, LoadKN4, LoadKN5, LoadKN6, Flow1, Flow2, Flow3, Flow4, Flow5, Flow6, StabFlow1, StabFlow2, StabS1, StabS2, ImmIdxC5, TesterRice, MassA, MassB, MassC, MassD, MassX, VolY, MTRD, Voids, TesterITS, LoadP, Length, Diam, ITS, SerialScale, SerialHammer, SerialVernier, SerialMould1, SerialMould2, SerialMould3, SerialMould4, SerialMould5, SerialMould6, SerialPress, SerialMarshall, SerialITS, SerialBath60, SerialBath25}
            If (Not (parentSamplesRowByRel_172B108B_7E18_44DF) Is Nothing) Then
                columnValuesArray(0) = parentSamplesRowByRel_172B108B_7E18_44DF(0)
            End If
            rowAsphaltTestsRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowAsphaltTestsRow)
            Return rowAsphaltTestsRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindBySampleIX(ByVal SampleIX As String) As AsphaltTestsRow
            Return CType(Me.Rows.Find(New Object() {SampleIX}),AsphaltTestsRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As AsphaltTestsDataTable = CType(MyBase.Clone,AsphaltTestsDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New AsphaltTestsDataTable()
        End Function
        
    End Class
    
End Class
