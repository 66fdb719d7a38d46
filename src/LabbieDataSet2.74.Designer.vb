Option Strict Off
Option Explicit On

Partial Public Class LabbieDataSet2
    Inherits Global.System.Data.DataSet
    
    Public Partial Class AtterbergRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PI2MassWet() As Single
            Get
                Try 
                    Return CType(Me(Me.tableAtterberg.PI2MassWetColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PI2MassWet' in table 'Atterberg' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAtterberg.PI2MassWetColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PI2MassDry() As Single
            Get
                Try 
                    Return CType(Me(Me.tableAtterberg.PI2MassDryColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PI2MassDry' in table 'Atterberg' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAtterberg.PI2MassDryColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PI2MassTin() As Single
            Get
                Try 
                    Return CType(Me(Me.tableAtterberg.PI2MassTinColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PI2MassTin' in table 'Atterberg' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAtterberg.PI2MassTinColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PI2NoTaps() As Single
            Get
                Try 
                    Return CType(Me(Me.tableAtterberg.PI2NoTapsColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PI2NoTaps' in table 'Atterberg' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAtterberg.PI2NoTapsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LS1TinNo() As Single
            Get
                Try 
                    Return CType(Me(Me.tableAtterberg.LS1TinNoColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LS1TinNo' in table 'Atterberg' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAtterberg.LS1TinNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LS1Shrink() As Single
            Get
                Try 
                    Return CType(Me(Me.tableAtterberg.LS1ShrinkColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LS1Shrink' in table 'Atterberg' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAtterberg.LS1ShrinkColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LS2TinNo() As Single
            Get
                Try 
                    Return CType(Me(Me.tableAtterberg.LS2TinNoColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LS2TinNo' in table 'Atterberg' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAtterberg.LS2TinNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LS2Shrink() As Single
            Get
                Try 
                    Return CType(Me(Me.tableAtterberg.LS2ShrinkColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LS2Shrink' in table 'Atterberg' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAtterberg.LS2ShrinkColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LS3TinNo() As Single
            Get
                Try 
                    Return CType(Me(Me.tableAtterberg.LS3TinNoColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LS3TinNo' in table 'Atterberg' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAtterberg.LS3TinNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LS3Shrink() As Single
            Get
                Try 
                    Return CType(Me(Me.tableAtterberg.LS3ShrinkColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LS3Shrink' in table 'Atterberg' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAtterberg.LS3ShrinkColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LL1pt() As Single
            Get
                Try 
                    Return CType(Me(Me.tableAtterberg.LL1ptColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LL1pt' in table 'Atterberg' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAtterberg.LL1ptColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PL() As Single
            Get
                Try 
                    Return CType(Me(Me.tableAtterberg.PLColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PL' in table 'Atterberg' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAtterberg.PLColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LL() As String
            Get
                Try 
                    Return CType(Me(Me.tableAtterberg.LLColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LL' in table 'Atterberg' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAtterberg.LLColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PI() As String
            Get
                Try 
                    Return CType(Me(Me.tableAtterberg.PIColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PI' in table 'Atterberg' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAtterberg.PIColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LS() As String
            Get
                Try 
                    Return CType(Me(Me.tableAtterberg.LSColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LS' in table 'Atterberg' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAtterberg.LSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Pas00020() As Single
            Get
                Try 
                    Return CType(Me(Me.tableAtterberg.Pas00020Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Pas00020' in table 'Atterberg' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAtterberg.Pas00020Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ExpanChart() As Byte()
            Get
                Try 
                    Return CType(Me(Me.tableAtterberg.ExpanChartColumn),Byte())
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ExpanChart' in table 'Atterberg' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAtterberg.ExpanChartColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SamplesRow() As SamplesRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("Rel_6E8216D9_A911_4954")),SamplesRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("Rel_6E8216D9_A911_4954"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPrIXNull() As Boolean
            Return Me.IsNull(Me.tableAtterberg.PrIXColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPrIXNull()
            Me(Me.tableAtterberg.PrIXColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTesterNull() As Boolean
            Return Me.IsNull(Me.tableAtterberg.TesterColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTesterNull()
            Me(Me.tableAtterberg.TesterColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTestDateNull() As Boolean
            Return Me.IsNull(Me.tableAtterberg.TestDateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTestDateNull()
            Me(Me.tableAtterberg.TestDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLL1TinNoNull() As Boolean
            Return Me.IsNull(Me.tableAtterberg.LL1TinNoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLL1TinNoNull()
            Me(Me.tableAtterberg.LL1TinNoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLL1MassWetNull() As Boolean
            Return Me.IsNull(Me.tableAtterberg.LL1MassWetColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLL1MassWetNull()
            Me(Me.tableAtterberg.LL1MassWetColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLL1MassDryNull() As Boolean
            Return Me.IsNull(Me.tableAtterberg.LL1MassDryColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLL1MassDryNull()
            Me(Me.tableAtterberg.LL1MassDryColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLL1MassTinNull() As Boolean
            Return Me.IsNull(Me.tableAtterberg.LL1MassTinColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLL1MassTinNull()
            Me(Me.tableAtterberg.LL1MassTinColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLL1NoTapsNull() As Boolean
            Return Me.IsNull(Me.tableAtterberg.LL1NoTapsColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLL1NoTapsNull()
            Me(Me.tableAtterberg.LL1NoTapsColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLL2TinNoNull() As Boolean
            Return Me.IsNull(Me.tableAtterberg.LL2TinNoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLL2TinNoNull()
            Me(Me.tableAtterberg.LL2TinNoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLL2MassWetNull() As Boolean
            Return Me.IsNull(Me.tableAtterberg.LL2MassWetColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLL2MassWetNull()
            Me(Me.tableAtterberg.LL2MassWetColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLL2MassDryNull() As Boolean
            Return Me.IsNull(Me.tableAtterberg.LL2MassDryColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLL2MassDryNull()
            Me(Me.tableAtterberg.LL2MassDryColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLL2MassTinNull() As Boolean
            Return Me.IsNull(Me.tableAtterberg.LL2MassTinColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLL2MassTinNull()
            Me(Me.tableAtterberg.LL2MassTinColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLL2NoTapsNull() As Boolean
            Return Me.IsNull(Me.tableAtterberg.LL2NoTapsColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLL2NoTapsNull()
            Me(Me.tableAtterberg.LL2NoTapsColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLL3TinNoNull() As Boolean
            Return Me.IsNull(Me.tableAtterberg.LL3TinNoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLL3TinNoNull()
            Me(Me.tableAtterberg.LL3TinNoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLL3MassWetNull() As Boolean
            Return Me.IsNull(Me.tableAtterberg.LL3MassWetColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLL3MassWetNull()
            Me(Me.tableAtterberg.LL3MassWetColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLL3MassDryNull() As Boolean
            Return Me.IsNull(Me.tableAtterberg.LL3MassDryColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLL3MassDryNull()
            Me(Me.tableAtterberg.LL3MassDryColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLL3MassTinNull() As Boolean
            Return Me.IsNull(Me.tableAtterberg.LL3MassTinColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLL3MassTinNull()
            Me(Me.tableAtterberg.LL3MassTinColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLL3NoTapsNull() As Boolean
            Return Me.IsNull(Me.tableAtterberg.LL3NoTapsColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLL3NoTapsNull()
            Me(Me.tableAtterberg.LL3NoTapsColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPI1TinNoNull() As Boolean
            Return Me.IsNull(Me.tableAtterberg.PI1TinNoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPI1TinNoNull()
            Me(Me.tableAtterberg.PI1TinNoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPI1MassWetNull() As Boolean
            Return Me.IsNull(Me.tableAtterberg.PI1MassWetColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPI1MassWetNull()
            Me(Me.tableAtterberg.PI1MassWetColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPI1MassDryNull() As Boolean
            Return Me.IsNull(Me.tableAtterberg.PI1MassDryColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPI1MassDryNull()
            Me(Me.tableAtterberg.PI1MassDryColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPI1MassTinNull() As Boolean
            Return Me.IsNull(Me.tableAtterberg.PI1MassTinColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPI1MassTinNull()
            Me(Me.tableAtterberg.PI1MassTinColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPI1NoTapsNull() As Boolean
            Return Me.IsNull(Me.tableAtterberg.PI1NoTapsColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPI1NoTapsNull()
            Me(Me.tableAtterberg.PI1NoTapsColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPI2TinNoNull() As Boolean
            Return Me.IsNull(Me.tableAtterberg.PI2TinNoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPI2TinNoNull()
            Me(Me.tableAtterberg.PI2TinNoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPI2MassWetNull() As Boolean
            Return Me.IsNull(Me.tableAtterberg.PI2MassWetColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPI2MassWetNull()
            Me(Me.tableAtterberg.PI2MassWetColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPI2MassDryNull() As Boolean
            Return Me.IsNull(Me.tableAtterberg.PI2MassDryColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPI2MassDryNull()
            Me(Me.tableAtterberg.PI2MassDryColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPI2MassTinNull() As Boolean
            Return Me.IsNull(Me.tableAtterberg.PI2MassTinColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPI2MassTinNull()
            Me(Me.tableAtterberg.PI2MassTinColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPI2NoTapsNull() As Boolean
            Return Me.IsNull(Me.tableAtterberg.PI2NoTapsColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPI2NoTapsNull()
            Me(Me.tableAtterberg.PI2NoTapsColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLS1TinNoNull() As Boolean
            Return Me.IsNull(Me.tableAtterberg.LS1TinNoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLS1TinNoNull()
            Me(Me.tableAtterberg.LS1TinNoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLS1ShrinkNull() As Boolean
            Return Me.IsNull(Me.tableAtterberg.LS1ShrinkColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLS1ShrinkNull()
            Me(Me.tableAtterberg.LS1ShrinkColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLS2TinNoNull() As Boolean
            Return Me.IsNull(Me.tableAtterberg.LS2TinNoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLS2TinNoNull()
            Me(Me.tableAtterberg.LS2TinNoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLS2ShrinkNull() As Boolean
            Return Me.IsNull(Me.tableAtterberg.LS2ShrinkColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLS2ShrinkNull()
            Me(Me.tableAtterberg.LS2ShrinkColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLS3TinNoNull() As Boolean
            Return Me.IsNull(Me.tableAtterberg.LS3TinNoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLS3TinNoNull()
            Me(Me.tableAtterberg.LS3TinNoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLS3ShrinkNull() As Boolean
            Return Me.IsNull(Me.tableAtterberg.LS3ShrinkColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLS3ShrinkNull()
            Me(Me.tableAtterberg.LS3ShrinkColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLL1ptNull() As Boolean
            Return Me.IsNull(Me.tableAtterberg.LL1ptColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLL1ptNull()
            Me(Me.tableAtterberg.LL1ptColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPLNull() As Boolean
            Return Me.IsNull(Me.tableAtterberg.PLColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPLNull()
            Me(Me.tableAtterberg.PLColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLLNull() As Boolean
            Return Me.IsNull(Me.tableAtterberg.LLColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLLNull()
            Me(Me.tableAtterberg.LLColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPINull() As Boolean
            Return Me.IsNull(Me.tableAtterberg.PIColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPINull()
            Me(Me.tableAtterberg.PIColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLSNull() As Boolean
            Return Me.IsNull(Me.tableAtterberg.LSColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLSNull()
            Me(Me.tableAtterberg.LSColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPas00020Null() As Boolean
            Return Me.IsNull(Me.tableAtterberg.Pas00020Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPas00020Null()
            Me(Me.tableAtterberg.Pas00020Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsExpanChartNull() As Boolean
            Return Me.IsNull(Me.tableAtterberg.ExpanChartColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetExpanChartNull()
            Me(Me.tableAtterberg.ExpanChartColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class qryCubeMonthStatsRow
        Inherits Global.System.Data.DataRow
        
        Private tableqryCubeMonthStats As qryCubeMonthStatsDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableqryCubeMonthStats = CType(Me.Table,qryCubeMonthStatsDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Yr() As Short
            Get
                Try 
                    Return CType(Me(Me.tableqryCubeMonthStats.YrColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Yr' in table 'qryCubeMonthStats' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryCubeMonthStats.YrColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
