Option Strict Off
Option Explicit On

Partial Public Class LabbieDataSet2
    Inherits Global.System.Data.DataSet
    
    Partial Public Class qrySoilSummaryRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Project() As String
            Get
                Try 
                    Return CType(Me(Me.tableqrySoilSummary.ProjectColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Project' in table 'qrySoilSummary' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqrySoilSummary.ProjectColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property JobID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableqrySoilSummary.JobIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'JobID' in table 'qrySoilSummary' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqrySoilSummary.JobIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SampleIX() As String
            Get
                Try 
                    Return CType(Me(Me.tableqrySoilSummary.SampleIXColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SampleIX' in table 'qrySoilSummary' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqrySoilSummary.SampleIXColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ClientRef() As String
            Get
                Try 
                    Return CType(Me(Me.tableqrySoilSummary.ClientRefColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ClientRef' in table 'qrySoilSummary' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqrySoilSummary.ClientRefColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Description() As String
            Get
                Try 
                    Return CType(Me(Me.tableqrySoilSummary.DescriptionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Description' in table 'qrySoilSummary' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqrySoilSummary.DescriptionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Pass75000() As Single
            Get
                Try 
                    Return CType(Me(Me.tableqrySoilSummary.Pass75000Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Pass75000' in table 'qrySoilSummary' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqrySoilSummary.Pass75000Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Pass63000() As Single
            Get
                Try 
                    Return CType(Me(Me.tableqrySoilSummary.Pass63000Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Pass63000' in table 'qrySoilSummary' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqrySoilSummary.Pass63000Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Pass53000() As Single
            Get
                Try 
                    Return CType(Me(Me.tableqrySoilSummary.Pass53000Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Pass53000' in table 'qrySoilSummary' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqrySoilSummary.Pass53000Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Pass37500() As Single
            Get
                Try 
                    Return CType(Me(Me.tableqrySoilSummary.Pass37500Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Pass37500' in table 'qrySoilSummary' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqrySoilSummary.Pass37500Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Pass26500() As Single
            Get
                Try 
                    Return CType(Me(Me.tableqrySoilSummary.Pass26500Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Pass26500' in table 'qrySoilSummary' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqrySoilSummary.Pass26500Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Pass19000() As Single
            Get
                Try 
                    Return CType(Me(Me.tableqrySoilSummary.Pass19000Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Pass19000' in table 'qrySoilSummary' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqrySoilSummary.Pass19000Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Pass13200() As Single
            Get
                Try 
                    Return CType(Me(Me.tableqrySoilSummary.Pass13200Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Pass13200' in table 'qrySoilSummary' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqrySoilSummary.Pass13200Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Pass04750() As Single
            Get
                Try 
                    Return CType(Me(Me.tableqrySoilSummary.Pass04750Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Pass04750' in table 'qrySoilSummary' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqrySoilSummary.Pass04750Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Pass00250() As Single
            Get
                Try 
                    Return CType(Me(Me.tableqrySoilSummary.Pass00250Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Pass00250' in table 'qrySoilSummary' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqrySoilSummary.Pass00250Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Pass00150() As Single
            Get
                Try 
                    Return CType(Me(Me.tableqrySoilSummary.Pass00150Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Pass00150' in table 'qrySoilSummary' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqrySoilSummary.Pass00150Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Pass00075() As Single
            Get
                Try 
                    Return CType(Me(Me.tableqrySoilSummary.Pass00075Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Pass00075' in table 'qrySoilSummary' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqrySoilSummary.Pass00075Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property GM() As Single
            Get
                Try 
                    Return CType(Me(Me.tableqrySoilSummary.GMColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'GM' in table 'qrySoilSummary' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqrySoilSummary.GMColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property HPass00600() As Single
            Get
                Try 
                    Return CType(Me(Me.tableqrySoilSummary.HPass00600Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'HPass00600' in table 'qrySoilSummary' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqrySoilSummary.HPass00600Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property HPass00500() As Single
            Get
                Try 
                    Return CType(Me(Me.tableqrySoilSummary.HPass00500Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'HPass00500' in table 'qrySoilSummary' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqrySoilSummary.HPass00500Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property HPass00260() As Single
            Get
                Try 
                    Return CType(Me(Me.tableqrySoilSummary.HPass00260Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'HPass00260' in table 'qrySoilSummary' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqrySoilSummary.HPass00260Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property HPass00150() As Single
            Get
                Try 
                    Return CType(Me(Me.tableqrySoilSummary.HPass00150Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'HPass00150' in table 'qrySoilSummary' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqrySoilSummary.HPass00150Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property HPass00100() As Single
            Get
                Try 
                    Return CType(Me(Me.tableqrySoilSummary.HPass00100Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'HPass00100' in table 'qrySoilSummary' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqrySoilSummary.HPass00100Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property HPass00074() As Single
            Get
                Try 
                    Return CType(Me(Me.tableqrySoilSummary.HPass00074Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'HPass00074' in table 'qrySoilSummary' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqrySoilSummary.HPass00074Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property HPass00050() As Single
            Get
                Try 
                    Return CType(Me(Me.tableqrySoilSummary.HPass00050Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'HPass00050' in table 'qrySoilSummary' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqrySoilSummary.HPass00050Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property HPass00036() As Single
            Get
                Try 
                    Return CType(Me(Me.tableqrySoilSummary.HPass00036Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'HPass00036' in table 'qrySoilSummary' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqrySoilSummary.HPass00036Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property HPass00020() As Single
            Get
                Try 
                    Return CType(Me(Me.tableqrySoilSummary.HPass00020Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'HPass00020' in table 'qrySoilSummary' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqrySoilSummary.HPass00020Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property HPass00015() As Single
            Get
                Try 
                    Return CType(Me(Me.tableqrySoilSummary.HPass00015Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'HPass00015' in table 'qrySoilSummary' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqrySoilSummary.HPass00015Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LL() As String
            Get
                Try 
                    Return CType(Me(Me.tableqrySoilSummary.LLColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LL' in table 'qrySoilSummary' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqrySoilSummary.LLColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PI() As String
            Get
                Try 
                    Return CType(Me(Me.tableqrySoilSummary.PIColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PI' in table 'qrySoilSummary' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqrySoilSummary.PIColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LS() As String
            Get
                Try 
                    Return CType(Me(Me.tableqrySoilSummary.LSColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LS' in table 'qrySoilSummary' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqrySoilSummary.LSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ExpanChart() As Byte()
            Get
                Try 
                    Return CType(Me(Me.tableqrySoilSummary.ExpanChartColumn),Byte())
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ExpanChart' in table 'qrySoilSummary' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqrySoilSummary.ExpanChartColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MDD() As Single
            Get
                Try 
                    Return CType(Me(Me.tableqrySoilSummary.MDDColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MDD' in table 'qrySoilSummary' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqrySoilSummary.MDDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property OMC() As Single
            Get
                Try 
                    Return CType(Me(Me.tableqrySoilSummary.OMCColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OMC' in table 'qrySoilSummary' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqrySoilSummary.OMCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CBR100() As Double
            Get
                Try 
                    Return CType(Me(Me.tableqrySoilSummary.CBR100Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CBR100' in table 'qrySoilSummary' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqrySoilSummary.CBR100Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CBR98() As Double
            Get
                Try 
                    Return CType(Me(Me.tableqrySoilSummary.CBR98Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CBR98' in table 'qrySoilSummary' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqrySoilSummary.CBR98Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CBR97() As Double
            Get
                Try 
                    Return CType(Me(Me.tableqrySoilSummary.CBR97Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CBR97' in table 'qrySoilSummary' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqrySoilSummary.CBR97Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CBR95() As Double
            Get
                Try 
                    Return CType(Me(Me.tableqrySoilSummary.CBR95Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CBR95' in table 'qrySoilSummary' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqrySoilSummary.CBR95Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CBR93() As Double
            Get
                Try 
                    Return CType(Me(Me.tableqrySoilSummary.CBR93Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CBR93' in table 'qrySoilSummary' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqrySoilSummary.CBR93Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CBR90() As Double
            Get
                Try 
                    Return CType(Me(Me.tableqrySoilSummary.CBR90Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CBR90' in table 'qrySoilSummary' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqrySoilSummary.CBR90Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Swell() As Single
            Get
                Try 
                    Return CType(Me(Me.tableqrySoilSummary.SwellColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Swell' in table 'qrySoilSummary' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqrySoilSummary.SwellColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property UCS100() As Single
            Get
                Try 
                    Return CType(Me(Me.tableqrySoilSummary.UCS100Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UCS100' in table 'qrySoilSummary' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqrySoilSummary.UCS100Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property UCS98() As Single
            Get
                Try 
                    Return CType(Me(Me.tableqrySoilSummary.UCS98Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UCS98' in table 'qrySoilSummary' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqrySoilSummary.UCS98Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property UCS97() As Single
            Get
                Try 
                    Return CType(Me(Me.tableqrySoilSummary.UCS97Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UCS97' in table 'qrySoilSummary' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqrySoilSummary.UCS97Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property UCS95() As Single
            Get
                Try 
                    Return CType(Me(Me.tableqrySoilSummary.UCS95Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UCS95' in table 'qrySoilSummary' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqrySoilSummary.UCS95Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property UCS93() As Single
            Get
                Try 
                    Return CType(Me(Me.tableqrySoilSummary.UCS93Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UCS93' in table 'qrySoilSummary' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqrySoilSummary.UCS93Column) = value
            End Set
        End Property
        
    End Class
    
End Class
