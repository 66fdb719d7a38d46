Option Strict Off
Option Explicit On

Partial Public Class LabbieDataSet2
    Inherits Global.System.Data.DataSet
    
    Partial Public Class AsphaltSieveRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRet06700Null() As Boolean
            Return Me.IsNull(Me.tableAsphaltSieve.Ret06700Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRet06700Null()
            Me(Me.tableAsphaltSieve.Ret06700Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRet04750Null() As Boolean
            Return Me.IsNull(Me.tableAsphaltSieve.Ret04750Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRet04750Null()
            Me(Me.tableAsphaltSieve.Ret04750Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRet02360Null() As Boolean
            Return Me.IsNull(Me.tableAsphaltSieve.Ret02360Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRet02360Null()
            Me(Me.tableAsphaltSieve.Ret02360Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRet01180Null() As Boolean
            Return Me.IsNull(Me.tableAsphaltSieve.Ret01180Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRet01180Null()
            Me(Me.tableAsphaltSieve.Ret01180Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRet00600Null() As Boolean
            Return Me.IsNull(Me.tableAsphaltSieve.Ret00600Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRet00600Null()
            Me(Me.tableAsphaltSieve.Ret00600Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRet00300Null() As Boolean
            Return Me.IsNull(Me.tableAsphaltSieve.Ret00300Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRet00300Null()
            Me(Me.tableAsphaltSieve.Ret00300Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRet00150Null() As Boolean
            Return Me.IsNull(Me.tableAsphaltSieve.Ret00150Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRet00150Null()
            Me(Me.tableAsphaltSieve.Ret00150Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRet00075Null() As Boolean
            Return Me.IsNull(Me.tableAsphaltSieve.Ret00075Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRet00075Null()
            Me(Me.tableAsphaltSieve.Ret00075Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRetPanNull() As Boolean
            Return Me.IsNull(Me.tableAsphaltSieve.RetPanColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRetPanNull()
            Me(Me.tableAsphaltSieve.RetPanColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPass26500Null() As Boolean
            Return Me.IsNull(Me.tableAsphaltSieve.Pass26500Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPass26500Null()
            Me(Me.tableAsphaltSieve.Pass26500Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPass19000Null() As Boolean
            Return Me.IsNull(Me.tableAsphaltSieve.Pass19000Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPass19000Null()
            Me(Me.tableAsphaltSieve.Pass19000Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPass13200Null() As Boolean
            Return Me.IsNull(Me.tableAsphaltSieve.Pass13200Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPass13200Null()
            Me(Me.tableAsphaltSieve.Pass13200Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPass09500Null() As Boolean
            Return Me.IsNull(Me.tableAsphaltSieve.Pass09500Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPass09500Null()
            Me(Me.tableAsphaltSieve.Pass09500Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPass06700Null() As Boolean
            Return Me.IsNull(Me.tableAsphaltSieve.Pass06700Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPass06700Null()
            Me(Me.tableAsphaltSieve.Pass06700Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPass04750Null() As Boolean
            Return Me.IsNull(Me.tableAsphaltSieve.Pass04750Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPass04750Null()
            Me(Me.tableAsphaltSieve.Pass04750Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPass02360Null() As Boolean
            Return Me.IsNull(Me.tableAsphaltSieve.Pass02360Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPass02360Null()
            Me(Me.tableAsphaltSieve.Pass02360Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPass01180Null() As Boolean
            Return Me.IsNull(Me.tableAsphaltSieve.Pass01180Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPass01180Null()
            Me(Me.tableAsphaltSieve.Pass01180Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPass00600Null() As Boolean
            Return Me.IsNull(Me.tableAsphaltSieve.Pass00600Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPass00600Null()
            Me(Me.tableAsphaltSieve.Pass00600Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPass00300Null() As Boolean
            Return Me.IsNull(Me.tableAsphaltSieve.Pass00300Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPass00300Null()
            Me(Me.tableAsphaltSieve.Pass00300Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPass00150Null() As Boolean
            Return Me.IsNull(Me.tableAsphaltSieve.Pass00150Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPass00150Null()
            Me(Me.tableAsphaltSieve.Pass00150Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPass00075Null() As Boolean
            Return Me.IsNull(Me.tableAsphaltSieve.Pass00075Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPass00075Null()
            Me(Me.tableAsphaltSieve.Pass00075Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMethodNull() As Boolean
            Return Me.IsNull(Me.tableAsphaltSieve.MethodColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMethodNull()
            Me(Me.tableAsphaltSieve.MethodColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class RefNumbersRow
        Inherits Global.System.Data.DataRow
        
        Private tableRefNumbers As RefNumbersDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableRefNumbers = CType(Me.Table,RefNumbersDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RefID() As Integer
            Get
                Return CType(Me(Me.tableRefNumbers.RefIDColumn),Integer)
            End Get
            Set
                Me(Me.tableRefNumbers.RefIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RefName() As String
            Get
                Try 
                    Return CType(Me(Me.tableRefNumbers.RefNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RefName' in table 'RefNumbers' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRefNumbers.RefNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RefFormat() As String
            Get
                Try 
                    Return CType(Me(Me.tableRefNumbers.RefFormatColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RefFormat' in table 'RefNumbers' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRefNumbers.RefFormatColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ResetAt() As Byte
            Get
                Try 
                    Return CType(Me(Me.tableRefNumbers.ResetAtColumn),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ResetAt' in table 'RefNumbers' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRefNumbers.ResetAtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _Cube_() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableRefNumbers._Cube_Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Cube?' in table 'RefNumbers' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRefNumbers._Cube_Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _Soil_() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableRefNumbers._Soil_Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Soil?' in table 'RefNumbers' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRefNumbers._Soil_Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _Aggr_() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableRefNumbers._Aggr_Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Aggr?' in table 'RefNumbers' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRefNumbers._Aggr_Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _Asph_() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableRefNumbers._Asph_Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Asph?' in table 'RefNumbers' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRefNumbers._Asph_Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _Bitu_() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableRefNumbers._Bitu_Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Bitu?' in table 'RefNumbers' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRefNumbers._Bitu_Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _Rubb_() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableRefNumbers._Rubb_Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Rubb?' in table 'RefNumbers' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRefNumbers._Rubb_Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _Core_() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableRefNumbers._Core_Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Core?' in table 'RefNumbers' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRefNumbers._Core_Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _Othr_() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableRefNumbers._Othr_Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Othr?' in table 'RefNumbers' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRefNumbers._Othr_Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property InCentre() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableRefNumbers.InCentreColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'InCentre' in table 'RefNumbers' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRefNumbers.InCentreColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRefNameNull() As Boolean
            Return Me.IsNull(Me.tableRefNumbers.RefNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRefNameNull()
            Me(Me.tableRefNumbers.RefNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRefFormatNull() As Boolean
            Return Me.IsNull(Me.tableRefNumbers.RefFormatColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRefFormatNull()
            Me(Me.tableRefNumbers.RefFormatColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsResetAtNull() As Boolean
            Return Me.IsNull(Me.tableRefNumbers.ResetAtColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetResetAtNull()
            Me(Me.tableRefNumbers.ResetAtColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is_Cube_Null() As Boolean
            Return Me.IsNull(Me.tableRefNumbers._Cube_Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set_Cube_Null()
            Me(Me.tableRefNumbers._Cube_Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is_Soil_Null() As Boolean
            Return Me.IsNull(Me.tableRefNumbers._Soil_Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set_Soil_Null()
            Me(Me.tableRefNumbers._Soil_Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is_Aggr_Null() As Boolean
            Return Me.IsNull(Me.tableRefNumbers._Aggr_Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set_Aggr_Null()
            Me(Me.tableRefNumbers._Aggr_Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is_Asph_Null() As Boolean
            Return Me.IsNull(Me.tableRefNumbers._Asph_Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set_Asph_Null()
            Me(Me.tableRefNumbers._Asph_Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is_Bitu_Null() As Boolean
            Return Me.IsNull(Me.tableRefNumbers._Bitu_Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set_Bitu_Null()
            Me(Me.tableRefNumbers._Bitu_Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is_Rubb_Null() As Boolean
            Return Me.IsNull(Me.tableRefNumbers._Rubb_Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set_Rubb_Null()
            Me(Me.tableRefNumbers._Rubb_Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is_Core_Null() As Boolean
            Return Me.IsNull(Me.tableRefNumbers._Core_Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set_Core_Null()
            Me(Me.tableRefNumbers._Core_Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is_Othr_Null() As Boolean
            Return Me.IsNull(Me.tableRefNumbers._Othr_Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set_Othr_Null()
            Me(Me.tableRefNumbers._Othr_Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsInCentreNull() As Boolean
            Return Me.IsNull(Me.tableRefNumbers.InCentreColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetInCentreNull()
            Me(Me.tableRefNumbers.InCentreColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetJobsRows() As JobsRow()
            If (Me.Table.ChildRelations("FK_RefID") Is Nothing) Then
                Return New JobsRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("FK_RefID")),JobsRow())
            End If
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class HolidaysRow
        Inherits Global.System.Data.DataRow
        
        Private tableHolidays As HolidaysDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableHolidays = CType(Me.Table,HolidaysDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Holidate() As Date
            Get
                Return CType(Me(Me.tableHolidays.HolidateColumn),Date)
            End Get
            Set
                Me(Me.tableHolidays.HolidateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Holiday() As String
            Get
                Try 
                    Return CType(Me(Me.tableHolidays.HolidayColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Holiday' in table 'Holidays' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableHolidays.HolidayColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _DayOff_() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableHolidays._DayOff_Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DayOff?' in table 'Holidays' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableHolidays._DayOff_Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _FixedDate_() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableHolidays._FixedDate_Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FixedDate?' in table 'Holidays' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableHolidays._FixedDate_Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ModifiedBy() As String
            Get
                Try 
                    Return CType(Me(Me.tableHolidays.ModifiedByColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ModifiedBy' in table 'Holidays' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableHolidays.ModifiedByColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ModifiedOn() As Date
            Get
                Try 
                    Return CType(Me(Me.tableHolidays.ModifiedOnColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ModifiedOn' in table 'Holidays' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableHolidays.ModifiedOnColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsHolidayNull() As Boolean
            Return Me.IsNull(Me.tableHolidays.HolidayColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetHolidayNull()
            Me(Me.tableHolidays.HolidayColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is_DayOff_Null() As Boolean
            Return Me.IsNull(Me.tableHolidays._DayOff_Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set_DayOff_Null()
            Me(Me.tableHolidays._DayOff_Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is_FixedDate_Null() As Boolean
            Return Me.IsNull(Me.tableHolidays._FixedDate_Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set_FixedDate_Null()
            Me(Me.tableHolidays._FixedDate_Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsModifiedByNull() As Boolean
            Return Me.IsNull(Me.tableHolidays.ModifiedByColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetModifiedByNull()
            Me(Me.tableHolidays.ModifiedByColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsModifiedOnNull() As Boolean
            Return Me.IsNull(Me.tableHolidays.ModifiedOnColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetModifiedOnNull()
            Me(Me.tableHolidays.ModifiedOnColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class qrySoilSummaryRow
        Inherits Global.System.Data.DataRow
        
        Private tableqrySoilSummary As qrySoilSummaryDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableqrySoilSummary = CType(Me.Table,qrySoilSummaryDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Client() As String
            Get
                Try 
                    Return CType(Me(Me.tableqrySoilSummary.ClientColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Client' in table 'qrySoilSummary' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqrySoilSummary.ClientColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
