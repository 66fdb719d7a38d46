Option Strict Off
Option Explicit On

Partial Public Class LabbieDataSet2
    Inherits Global.System.Data.DataSet
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class UCSRow
        Inherits Global.System.Data.DataRow
        
        Private tableUCS As UCSDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableUCS = CType(Me.Table,UCSDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SampleIX() As String
            Get
                Return CType(Me(Me.tableUCS.SampleIXColumn),String)
            End Get
            Set
                Me(Me.tableUCS.SampleIXColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PrIX() As String
            Get
                Try 
                    Return CType(Me(Me.tableUCS.PrIXColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PrIX' in table 'UCS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUCS.PrIXColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Tester() As String
            Get
                Try 
                    Return CType(Me(Me.tableUCS.TesterColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Tester' in table 'UCS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUCS.TesterColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TestDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableUCS.TestDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TestDate' in table 'UCS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUCS.TestDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property UCS1() As Single
            Get
                Try 
                    Return CType(Me(Me.tableUCS.UCS1Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UCS1' in table 'UCS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUCS.UCS1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property UCS2() As Single
            Get
                Try 
                    Return CType(Me(Me.tableUCS.UCS2Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UCS2' in table 'UCS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUCS.UCS2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property UCS3() As Single
            Get
                Try 
                    Return CType(Me(Me.tableUCS.UCS3Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UCS3' in table 'UCS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUCS.UCS3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property UCS4() As Single
            Get
                Try 
                    Return CType(Me(Me.tableUCS.UCS4Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UCS4' in table 'UCS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUCS.UCS4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Comp1() As Single
            Get
                Try 
                    Return CType(Me(Me.tableUCS.Comp1Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Comp1' in table 'UCS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUCS.Comp1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Comp2() As Single
            Get
                Try 
                    Return CType(Me(Me.tableUCS.Comp2Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Comp2' in table 'UCS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUCS.Comp2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Comp3() As Single
            Get
                Try 
                    Return CType(Me(Me.tableUCS.Comp3Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Comp3' in table 'UCS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUCS.Comp3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Comp4() As Single
            Get
                Try 
                    Return CType(Me(Me.tableUCS.Comp4Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Comp4' in table 'UCS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUCS.Comp4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property UCS100() As Single
            Get
                Try 
                    Return CType(Me(Me.tableUCS.UCS100Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UCS100' in table 'UCS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUCS.UCS100Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property UCS98() As Single
            Get
                Try 
                    Return CType(Me(Me.tableUCS.UCS98Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UCS98' in table 'UCS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUCS.UCS98Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property UCS97() As Single
            Get
                Try 
                    Return CType(Me(Me.tableUCS.UCS97Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UCS97' in table 'UCS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUCS.UCS97Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property UCS95() As Single
            Get
                Try 
                    Return CType(Me(Me.tableUCS.UCS95Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UCS95' in table 'UCS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUCS.UCS95Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property UCS93() As Single
            Get
                Try 
                    Return CType(Me(Me.tableUCS.UCS93Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UCS93' in table 'UCS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUCS.UCS93Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property UCS90() As Single
            Get
                Try 
                    Return CType(Me(Me.tableUCS.UCS90Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UCS90' in table 'UCS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUCS.UCS90Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Remarks() As String
            Get
                Try 
                    Return CType(Me(Me.tableUCS.RemarksColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Remarks' in table 'UCS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUCS.RemarksColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ITS1() As Single
            Get
                Try 
                    Return CType(Me(Me.tableUCS.ITS1Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ITS1' in table 'UCS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUCS.ITS1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ITS2() As Single
            Get
                Try 
                    Return CType(Me(Me.tableUCS.ITS2Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ITS2' in table 'UCS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUCS.ITS2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ITSComp1() As Single
            Get
                Try 
                    Return CType(Me(Me.tableUCS.ITSComp1Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ITSComp1' in table 'UCS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUCS.ITSComp1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ITSComp2() As Single
            Get
                Try 
                    Return CType(Me(Me.tableUCS.ITSComp2Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ITSComp2' in table 'UCS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUCS.ITSComp2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SamplesRow() As SamplesRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("Rel_BFF79A3F_39A8_4E7C")),SamplesRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("Rel_BFF79A3F_39A8_4E7C"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPrIXNull() As Boolean
            Return Me.IsNull(Me.tableUCS.PrIXColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPrIXNull()
            Me(Me.tableUCS.PrIXColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTesterNull() As Boolean
            Return Me.IsNull(Me.tableUCS.TesterColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTesterNull()
            Me(Me.tableUCS.TesterColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTestDateNull() As Boolean
            Return Me.IsNull(Me.tableUCS.TestDateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTestDateNull()
            Me(Me.tableUCS.TestDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUCS1Null() As Boolean
            Return Me.IsNull(Me.tableUCS.UCS1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUCS1Null()
            Me(Me.tableUCS.UCS1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUCS2Null() As Boolean
            Return Me.IsNull(Me.tableUCS.UCS2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUCS2Null()
            Me(Me.tableUCS.UCS2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUCS3Null() As Boolean
            Return Me.IsNull(Me.tableUCS.UCS3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUCS3Null()
            Me(Me.tableUCS.UCS3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUCS4Null() As Boolean
            Return Me.IsNull(Me.tableUCS.UCS4Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUCS4Null()
            Me(Me.tableUCS.UCS4Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsComp1Null() As Boolean
            Return Me.IsNull(Me.tableUCS.Comp1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetComp1Null()
            Me(Me.tableUCS.Comp1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsComp2Null() As Boolean
            Return Me.IsNull(Me.tableUCS.Comp2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetComp2Null()
            Me(Me.tableUCS.Comp2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsComp3Null() As Boolean
            Return Me.IsNull(Me.tableUCS.Comp3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetComp3Null()
            Me(Me.tableUCS.Comp3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsComp4Null() As Boolean
            Return Me.IsNull(Me.tableUCS.Comp4Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetComp4Null()
            Me(Me.tableUCS.Comp4Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUCS100Null() As Boolean
            Return Me.IsNull(Me.tableUCS.UCS100Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUCS100Null()
            Me(Me.tableUCS.UCS100Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUCS98Null() As Boolean
            Return Me.IsNull(Me.tableUCS.UCS98Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUCS98Null()
            Me(Me.tableUCS.UCS98Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUCS97Null() As Boolean
            Return Me.IsNull(Me.tableUCS.UCS97Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUCS97Null()
            Me(Me.tableUCS.UCS97Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUCS95Null() As Boolean
            Return Me.IsNull(Me.tableUCS.UCS95Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUCS95Null()
            Me(Me.tableUCS.UCS95Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUCS93Null() As Boolean
            Return Me.IsNull(Me.tableUCS.UCS93Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUCS93Null()
            Me(Me.tableUCS.UCS93Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUCS90Null() As Boolean
            Return Me.IsNull(Me.tableUCS.UCS90Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUCS90Null()
            Me(Me.tableUCS.UCS90Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRemarksNull() As Boolean
            Return Me.IsNull(Me.tableUCS.RemarksColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRemarksNull()
            Me(Me.tableUCS.RemarksColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsITS1Null() As Boolean
            Return Me.IsNull(Me.tableUCS.ITS1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetITS1Null()
            Me(Me.tableUCS.ITS1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsITS2Null() As Boolean
            Return Me.IsNull(Me.tableUCS.ITS2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetITS2Null()
            Me(Me.tableUCS.ITS2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsITSComp1Null() As Boolean
            Return Me.IsNull(Me.tableUCS.ITSComp1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetITSComp1Null()
            Me(Me.tableUCS.ITSComp1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsITSComp2Null() As Boolean
            Return Me.IsNull(Me.tableUCS.ITSComp2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetITSComp2Null()
            Me(Me.tableUCS.ITSComp2Column) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class FieldDataRow
        Inherits Global.System.Data.DataRow
        
        Private tableFieldData As FieldDataDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableFieldData = CType(Me.Table,FieldDataDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SampleIX() As String
            Get
                Return CType(Me(Me.tableFieldData.SampleIXColumn),String)
            End Get
            Set
                Me(Me.tableFieldData.SampleIXColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PrIX() As String
            Get
                Try 
                    Return CType(Me(Me.tableFieldData.PrIXColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PrIX' in table 'FieldData' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFieldData.PrIXColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Tester() As String
            Get
                Try 
                    Return CType(Me(Me.tableFieldData.TesterColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Tester' in table 'FieldData' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFieldData.TesterColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TestDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableFieldData.TestDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TestDate' in table 'FieldData' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFieldData.TestDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property WetDens() As Single
            Get
                Try 
                    Return CType(Me(Me.tableFieldData.WetDensColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'WetDens' in table 'FieldData' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFieldData.WetDensColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DryDens() As Single
            Get
                Try 
                    Return CType(Me(Me.tableFieldData.DryDensColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DryDens' in table 'FieldData' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFieldData.DryDensColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Moist() As Single
            Get
                Try 
                    Return CType(Me(Me.tableFieldData.MoistColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Moist' in table 'FieldData' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFieldData.MoistColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MDD() As Single
            Get
                Try 
                    Return CType(Me(Me.tableFieldData.MDDColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MDD' in table 'FieldData' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFieldData.MDDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property OMC() As Single
            Get
                Try 
                    Return CType(Me(Me.tableFieldData.OMCColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OMC' in table 'FieldData' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFieldData.OMCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Compact() As Single
            Get
                Try 
                    Return CType(Me(Me.tableFieldData.CompactColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Compact' in table 'FieldData' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFieldData.CompactColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SamplesRow() As SamplesRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("Rel_91AEC43B_DAA8_4424")),SamplesRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("Rel_91AEC43B_DAA8_4424"))
            End Set
        End Property
        
    End Class
    
End Class
