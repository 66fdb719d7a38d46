Option Strict Off
Option Explicit On

Partial Public Class LabbieDataSet2
    Inherits Global.System.Data.DataSet
    
    Partial Public Class GenResultsRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Num7() As Single
            Get
                Try 
                    Return CType(Me(Me.tableGenResults.Num7Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Num7' in table 'GenResults' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGenResults.Num7Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Num8() As Single
            Get
                Try 
                    Return CType(Me(Me.tableGenResults.Num8Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Num8' in table 'GenResults' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGenResults.Num8Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Text1() As String
            Get
                Try 
                    Return CType(Me(Me.tableGenResults.Text1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Text1' in table 'GenResults' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGenResults.Text1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Text2() As String
            Get
                Try 
                    Return CType(Me(Me.tableGenResults.Text2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Text2' in table 'GenResults' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGenResults.Text2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Text3() As String
            Get
                Try 
                    Return CType(Me(Me.tableGenResults.Text3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Text3' in table 'GenResults' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGenResults.Text3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Text4() As String
            Get
                Try 
                    Return CType(Me(Me.tableGenResults.Text4Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Text4' in table 'GenResults' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGenResults.Text4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Comment() As String
            Get
                Try 
                    Return CType(Me(Me.tableGenResults.CommentColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Comment' in table 'GenResults' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGenResults.CommentColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PricesRow() As PricesRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_Prices_GenResults")),PricesRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_Prices_GenResults"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SamplesRow() As SamplesRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_GenResults")),SamplesRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_GenResults"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSampleIXNull() As Boolean
            Return Me.IsNull(Me.tableGenResults.SampleIXColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSampleIXNull()
            Me(Me.tableGenResults.SampleIXColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPrIXNull() As Boolean
            Return Me.IsNull(Me.tableGenResults.PrIXColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPrIXNull()
            Me(Me.tableGenResults.PrIXColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTesterNull() As Boolean
            Return Me.IsNull(Me.tableGenResults.TesterColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTesterNull()
            Me(Me.tableGenResults.TesterColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTestDateNull() As Boolean
            Return Me.IsNull(Me.tableGenResults.TestDateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTestDateNull()
            Me(Me.tableGenResults.TestDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNum1Null() As Boolean
            Return Me.IsNull(Me.tableGenResults.Num1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNum1Null()
            Me(Me.tableGenResults.Num1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNum2Null() As Boolean
            Return Me.IsNull(Me.tableGenResults.Num2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNum2Null()
            Me(Me.tableGenResults.Num2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNum3Null() As Boolean
            Return Me.IsNull(Me.tableGenResults.Num3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNum3Null()
            Me(Me.tableGenResults.Num3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNum4Null() As Boolean
            Return Me.IsNull(Me.tableGenResults.Num4Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNum4Null()
            Me(Me.tableGenResults.Num4Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNum5Null() As Boolean
            Return Me.IsNull(Me.tableGenResults.Num5Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNum5Null()
            Me(Me.tableGenResults.Num5Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNum6Null() As Boolean
            Return Me.IsNull(Me.tableGenResults.Num6Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNum6Null()
            Me(Me.tableGenResults.Num6Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNum7Null() As Boolean
            Return Me.IsNull(Me.tableGenResults.Num7Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNum7Null()
            Me(Me.tableGenResults.Num7Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNum8Null() As Boolean
            Return Me.IsNull(Me.tableGenResults.Num8Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNum8Null()
            Me(Me.tableGenResults.Num8Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsText1Null() As Boolean
            Return Me.IsNull(Me.tableGenResults.Text1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetText1Null()
            Me(Me.tableGenResults.Text1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsText2Null() As Boolean
            Return Me.IsNull(Me.tableGenResults.Text2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetText2Null()
            Me(Me.tableGenResults.Text2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsText3Null() As Boolean
            Return Me.IsNull(Me.tableGenResults.Text3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetText3Null()
            Me(Me.tableGenResults.Text3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsText4Null() As Boolean
            Return Me.IsNull(Me.tableGenResults.Text4Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetText4Null()
            Me(Me.tableGenResults.Text4Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCommentNull() As Boolean
            Return Me.IsNull(Me.tableGenResults.CommentColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCommentNull()
            Me(Me.tableGenResults.CommentColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class GenFieldsRow
        Inherits Global.System.Data.DataRow
        
        Private tableGenFields As GenFieldsDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableGenFields = CType(Me.Table,GenFieldsDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PrIX() As String
            Get
                Return CType(Me(Me.tableGenFields.PrIXColumn),String)
            End Get
            Set
                Me(Me.tableGenFields.PrIXColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Num1Name() As String
            Get
                Try 
                    Return CType(Me(Me.tableGenFields.Num1NameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Num1Name' in table 'GenFields' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGenFields.Num1NameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Num2Name() As String
            Get
                Try 
                    Return CType(Me(Me.tableGenFields.Num2NameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Num2Name' in table 'GenFields' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGenFields.Num2NameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Num3Name() As String
            Get
                Try 
                    Return CType(Me(Me.tableGenFields.Num3NameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Num3Name' in table 'GenFields' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGenFields.Num3NameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Num4Name() As String
            Get
                Try 
                    Return CType(Me(Me.tableGenFields.Num4NameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Num4Name' in table 'GenFields' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGenFields.Num4NameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Num5Name() As String
            Get
                Try 
                    Return CType(Me(Me.tableGenFields.Num5NameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Num5Name' in table 'GenFields' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGenFields.Num5NameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Num6Name() As String
            Get
                Try 
                    Return CType(Me(Me.tableGenFields.Num6NameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Num6Name' in table 'GenFields' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGenFields.Num6NameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Num7Name() As String
            Get
                Try 
                    Return CType(Me(Me.tableGenFields.Num7NameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Num7Name' in table 'GenFields' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGenFields.Num7NameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Num8Name() As String
            Get
                Try 
                    Return CType(Me(Me.tableGenFields.Num8NameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Num8Name' in table 'GenFields' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGenFields.Num8NameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Text1Name() As String
            Get
                Try 
                    Return CType(Me(Me.tableGenFields.Text1NameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Text1Name' in table 'GenFields' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGenFields.Text1NameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Text2Name() As String
            Get
                Try 
                    Return CType(Me(Me.tableGenFields.Text2NameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Text2Name' in table 'GenFields' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGenFields.Text2NameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Text3Name() As String
            Get
                Try 
                    Return CType(Me(Me.tableGenFields.Text3NameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Text3Name' in table 'GenFields' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGenFields.Text3NameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Text4Name() As String
            Get
                Try 
                    Return CType(Me(Me.tableGenFields.Text4NameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Text4Name' in table 'GenFields' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGenFields.Text4NameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PricesRow() As PricesRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_Prices_GenFields")),PricesRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_Prices_GenFields"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNum1NameNull() As Boolean
            Return Me.IsNull(Me.tableGenFields.Num1NameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNum1NameNull()
            Me(Me.tableGenFields.Num1NameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNum2NameNull() As Boolean
            Return Me.IsNull(Me.tableGenFields.Num2NameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNum2NameNull()
            Me(Me.tableGenFields.Num2NameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNum3NameNull() As Boolean
            Return Me.IsNull(Me.tableGenFields.Num3NameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNum3NameNull()
            Me(Me.tableGenFields.Num3NameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNum4NameNull() As Boolean
            Return Me.IsNull(Me.tableGenFields.Num4NameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNum4NameNull()
            Me(Me.tableGenFields.Num4NameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNum5NameNull() As Boolean
            Return Me.IsNull(Me.tableGenFields.Num5NameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNum5NameNull()
            Me(Me.tableGenFields.Num5NameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNum6NameNull() As Boolean
            Return Me.IsNull(Me.tableGenFields.Num6NameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNum6NameNull()
            Me(Me.tableGenFields.Num6NameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNum7NameNull() As Boolean
            Return Me.IsNull(Me.tableGenFields.Num7NameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNum7NameNull()
            Me(Me.tableGenFields.Num7NameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNum8NameNull() As Boolean
            Return Me.IsNull(Me.tableGenFields.Num8NameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNum8NameNull()
            Me(Me.tableGenFields.Num8NameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsText1NameNull() As Boolean
            Return Me.IsNull(Me.tableGenFields.Text1NameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetText1NameNull()
            Me(Me.tableGenFields.Text1NameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsText2NameNull() As Boolean
            Return Me.IsNull(Me.tableGenFields.Text2NameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetText2NameNull()
            Me(Me.tableGenFields.Text2NameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsText3NameNull() As Boolean
            Return Me.IsNull(Me.tableGenFields.Text3NameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetText3NameNull()
            Me(Me.tableGenFields.Text3NameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsText4NameNull() As Boolean
            Return Me.IsNull(Me.tableGenFields.Text4NameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetText4NameNull()
            Me(Me.tableGenFields.Text4NameColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class DictionaryRow
        Inherits Global.System.Data.DataRow
        
        Private tableDictionary As DictionaryDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableDictionary = CType(Me.Table,DictionaryDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Right() As String
            Get
                Return CType(Me(Me.tableDictionary.RightColumn),String)
            End Get
            Set
                Me(Me.tableDictionary.RightColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Wrong() As String
            Get
                Return CType(Me(Me.tableDictionary.WrongColumn),String)
            End Get
            Set
                Me(Me.tableDictionary.WrongColumn) = value
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class HydroRow
        Inherits Global.System.Data.DataRow
        
        Private tableHydro As HydroDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableHydro = CType(Me.Table,HydroDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SampleIX() As String
            Get
                Return CType(Me(Me.tableHydro.SampleIXColumn),String)
            End Get
            Set
                Me(Me.tableHydro.SampleIXColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PrIX() As String
            Get
                Try 
                    Return CType(Me(Me.tableHydro.PrIXColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PrIX' in table 'Hydro' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableHydro.PrIXColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Tester() As String
            Get
                Try 
                    Return CType(Me(Me.tableHydro.TesterColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Tester' in table 'Hydro' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableHydro.TesterColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TestDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableHydro.TestDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TestDate' in table 'Hydro' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableHydro.TestDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MassTin() As Single
            Get
                Try 
                    Return CType(Me(Me.tableHydro.MassTinColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MassTin' in table 'Hydro' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableHydro.MassTinColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SpecGrav() As Single
            Get
                Try 
                    Return CType(Me(Me.tableHydro.SpecGravColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SpecGrav' in table 'Hydro' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableHydro.SpecGravColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
