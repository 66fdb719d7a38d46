Option Strict Off
Option Explicit On

Partial Public Class LabbieDataSet2
    Inherits Global.System.Data.DataSet
    
    Partial Public Class AsphaltTestsRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LoadKN6() As Single
            Get
                Try 
                    Return CType(Me(Me.tableAsphaltTests.LoadKN6Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LoadKN6' in table 'AsphaltTests' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAsphaltTests.LoadKN6Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Flow1() As Single
            Get
                Try 
                    Return CType(Me(Me.tableAsphaltTests.Flow1Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Flow1' in table 'AsphaltTests' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAsphaltTests.Flow1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Flow2() As Single
            Get
                Try 
                    Return CType(Me(Me.tableAsphaltTests.Flow2Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Flow2' in table 'AsphaltTests' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAsphaltTests.Flow2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Flow3() As Single
            Get
                Try 
                    Return CType(Me(Me.tableAsphaltTests.Flow3Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Flow3' in table 'AsphaltTests' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAsphaltTests.Flow3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Flow4() As Single
            Get
                Try 
                    Return CType(Me(Me.tableAsphaltTests.Flow4Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Flow4' in table 'AsphaltTests' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAsphaltTests.Flow4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Flow5() As Single
            Get
                Try 
                    Return CType(Me(Me.tableAsphaltTests.Flow5Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Flow5' in table 'AsphaltTests' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAsphaltTests.Flow5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Flow6() As Single
            Get
                Try 
                    Return CType(Me(Me.tableAsphaltTests.Flow6Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Flow6' in table 'AsphaltTests' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAsphaltTests.Flow6Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property StabFlow1() As Single
            Get
                Try 
                    Return CType(Me(Me.tableAsphaltTests.StabFlow1Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'StabFlow1' in table 'AsphaltTests' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAsphaltTests.StabFlow1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property StabFlow2() As Single
            Get
                Try 
                    Return CType(Me(Me.tableAsphaltTests.StabFlow2Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'StabFlow2' in table 'AsphaltTests' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAsphaltTests.StabFlow2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property StabS1() As Single
            Get
                Try 
                    Return CType(Me(Me.tableAsphaltTests.StabS1Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'StabS1' in table 'AsphaltTests' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAsphaltTests.StabS1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property StabS2() As Single
            Get
                Try 
                    Return CType(Me(Me.tableAsphaltTests.StabS2Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'StabS2' in table 'AsphaltTests' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAsphaltTests.StabS2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ImmIdxC5() As Single
            Get
                Try 
                    Return CType(Me(Me.tableAsphaltTests.ImmIdxC5Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ImmIdxC5' in table 'AsphaltTests' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAsphaltTests.ImmIdxC5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TesterRice() As String
            Get
                Try 
                    Return CType(Me(Me.tableAsphaltTests.TesterRiceColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TesterRice' in table 'AsphaltTests' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAsphaltTests.TesterRiceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MassA() As Single
            Get
                Try 
                    Return CType(Me(Me.tableAsphaltTests.MassAColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MassA' in table 'AsphaltTests' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAsphaltTests.MassAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MassB() As Single
            Get
                Try 
                    Return CType(Me(Me.tableAsphaltTests.MassBColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MassB' in table 'AsphaltTests' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAsphaltTests.MassBColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MassC() As Single
            Get
                Try 
                    Return CType(Me(Me.tableAsphaltTests.MassCColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MassC' in table 'AsphaltTests' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAsphaltTests.MassCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MassD() As Single
            Get
                Try 
                    Return CType(Me(Me.tableAsphaltTests.MassDColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MassD' in table 'AsphaltTests' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAsphaltTests.MassDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MassX() As Single
            Get
                Try 
                    Return CType(Me(Me.tableAsphaltTests.MassXColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MassX' in table 'AsphaltTests' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAsphaltTests.MassXColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property VolY() As Single
            Get
                Try 
                    Return CType(Me(Me.tableAsphaltTests.VolYColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VolY' in table 'AsphaltTests' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAsphaltTests.VolYColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MTRD() As Single
            Get
                Try 
                    Return CType(Me(Me.tableAsphaltTests.MTRDColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MTRD' in table 'AsphaltTests' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAsphaltTests.MTRDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Voids() As Single
            Get
                Try 
                    Return CType(Me(Me.tableAsphaltTests.VoidsColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Voids' in table 'AsphaltTests' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAsphaltTests.VoidsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TesterITS() As String
            Get
                Try 
                    Return CType(Me(Me.tableAsphaltTests.TesterITSColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TesterITS' in table 'AsphaltTests' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAsphaltTests.TesterITSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LoadP() As Single
            Get
                Try 
                    Return CType(Me(Me.tableAsphaltTests.LoadPColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LoadP' in table 'AsphaltTests' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAsphaltTests.LoadPColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Length() As Single
            Get
                Try 
                    Return CType(Me(Me.tableAsphaltTests.LengthColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Length' in table 'AsphaltTests' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAsphaltTests.LengthColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Diam() As Single
            Get
                Try 
                    Return CType(Me(Me.tableAsphaltTests.DiamColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Diam' in table 'AsphaltTests' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAsphaltTests.DiamColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ITS() As Single
            Get
                Try 
                    Return CType(Me(Me.tableAsphaltTests.ITSColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ITS' in table 'AsphaltTests' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAsphaltTests.ITSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SerialScale() As String
            Get
                Try 
                    Return CType(Me(Me.tableAsphaltTests.SerialScaleColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SerialScale' in table 'AsphaltTests' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAsphaltTests.SerialScaleColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SerialHammer() As String
            Get
                Try 
                    Return CType(Me(Me.tableAsphaltTests.SerialHammerColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SerialHammer' in table 'AsphaltTests' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAsphaltTests.SerialHammerColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SerialVernier() As String
            Get
                Try 
                    Return CType(Me(Me.tableAsphaltTests.SerialVernierColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SerialVernier' in table 'AsphaltTests' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAsphaltTests.SerialVernierColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SerialMould1() As String
            Get
                Try 
                    Return CType(Me(Me.tableAsphaltTests.SerialMould1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SerialMould1' in table 'AsphaltTests' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAsphaltTests.SerialMould1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SerialMould2() As String
            Get
                Try 
                    Return CType(Me(Me.tableAsphaltTests.SerialMould2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SerialMould2' in table 'AsphaltTests' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAsphaltTests.SerialMould2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SerialMould3() As String
            Get
                Try 
                    Return CType(Me(Me.tableAsphaltTests.SerialMould3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SerialMould3' in table 'AsphaltTests' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAsphaltTests.SerialMould3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SerialMould4() As String
            Get
                Try 
                    Return CType(Me(Me.tableAsphaltTests.SerialMould4Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SerialMould4' in table 'AsphaltTests' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAsphaltTests.SerialMould4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SerialMould5() As String
            Get
                Try 
                    Return CType(Me(Me.tableAsphaltTests.SerialMould5Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SerialMould5' in table 'AsphaltTests' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAsphaltTests.SerialMould5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SerialMould6() As String
            Get
                Try 
                    Return CType(Me(Me.tableAsphaltTests.SerialMould6Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SerialMould6' in table 'AsphaltTests' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAsphaltTests.SerialMould6Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SerialPress() As String
            Get
                Try 
                    Return CType(Me(Me.tableAsphaltTests.SerialPressColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SerialPress' in table 'AsphaltTests' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAsphaltTests.SerialPressColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SerialMarshall() As String
            Get
                Try 
                    Return CType(Me(Me.tableAsphaltTests.SerialMarshallColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SerialMarshall' in table 'AsphaltTests' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAsphaltTests.SerialMarshallColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SerialITS() As String
            Get
                Try 
                    Return CType(Me(Me.tableAsphaltTests.SerialITSColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SerialITS' in table 'AsphaltTests' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAsphaltTests.SerialITSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SerialBath60() As String
            Get
                Try 
                    Return CType(Me(Me.tableAsphaltTests.SerialBath60Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SerialBath60' in table 'AsphaltTests' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAsphaltTests.SerialBath60Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SerialBath25() As String
            Get
                Try 
                    Return CType(Me(Me.tableAsphaltTests.SerialBath25Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SerialBath25' in table 'AsphaltTests' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAsphaltTests.SerialBath25Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SamplesRow() As SamplesRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("Rel_172B108B_7E18_44DF")),SamplesRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("Rel_172B108B_7E18_44DF"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPrIXNull() As Boolean
            Return Me.IsNull(Me.tableAsphaltTests.PrIXColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPrIXNull()
            Me(Me.tableAsphaltTests.PrIXColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTestDateNull() As Boolean
            Return Me.IsNull(Me.tableAsphaltTests.TestDateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTestDateNull()
            Me(Me.tableAsphaltTests.TestDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTesterBRDNull() As Boolean
            Return Me.IsNull(Me.tableAsphaltTests.TesterBRDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTesterBRDNull()
            Me(Me.tableAsphaltTests.TesterBRDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMassDry1Null() As Boolean
            Return Me.IsNull(Me.tableAsphaltTests.MassDry1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMassDry1Null()
            Me(Me.tableAsphaltTests.MassDry1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMassDry2Null() As Boolean
            Return Me.IsNull(Me.tableAsphaltTests.MassDry2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMassDry2Null()
            Me(Me.tableAsphaltTests.MassDry2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMassDry3Null() As Boolean
            Return Me.IsNull(Me.tableAsphaltTests.MassDry3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMassDry3Null()
            Me(Me.tableAsphaltTests.MassDry3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMassDry4Null() As Boolean
            Return Me.IsNull(Me.tableAsphaltTests.MassDry4Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMassDry4Null()
            Me(Me.tableAsphaltTests.MassDry4Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMassDry5Null() As Boolean
            Return Me.IsNull(Me.tableAsphaltTests.MassDry5Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMassDry5Null()
            Me(Me.tableAsphaltTests.MassDry5Column) = Global.System.Convert.DBNull
        End Sub
    End Class
End Class
