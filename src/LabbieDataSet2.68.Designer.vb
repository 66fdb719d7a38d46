Option Strict Off
Option Explicit On

Partial Public Class LabbieDataSet2
    Inherits Global.System.Data.DataSet
    
    Partial Public Class CBRRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PenMod444() As Single
            Get
                Try 
                    Return CType(Me(Me.tableCBR.PenMod444Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PenMod444' in table 'CBR' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCBR.PenMod444Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PenMod508() As Single
            Get
                Try 
                    Return CType(Me(Me.tableCBR.PenMod508Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PenMod508' in table 'CBR' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCBR.PenMod508Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PenMod571() As Single
            Get
                Try 
                    Return CType(Me(Me.tableCBR.PenMod571Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PenMod571' in table 'CBR' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCBR.PenMod571Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PenMod635() As Single
            Get
                Try 
                    Return CType(Me(Me.tableCBR.PenMod635Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PenMod635' in table 'CBR' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCBR.PenMod635Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PenMod698() As Single
            Get
                Try 
                    Return CType(Me(Me.tableCBR.PenMod698Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PenMod698' in table 'CBR' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCBR.PenMod698Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PenMod762() As Single
            Get
                Try 
                    Return CType(Me(Me.tableCBR.PenMod762Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PenMod762' in table 'CBR' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCBR.PenMod762Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PenMod825() As Single
            Get
                Try 
                    Return CType(Me(Me.tableCBR.PenMod825Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PenMod825' in table 'CBR' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCBR.PenMod825Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PenMod889() As Single
            Get
                Try 
                    Return CType(Me(Me.tableCBR.PenMod889Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PenMod889' in table 'CBR' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCBR.PenMod889Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PenMod952() As Single
            Get
                Try 
                    Return CType(Me(Me.tableCBR.PenMod952Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PenMod952' in table 'CBR' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCBR.PenMod952Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PenNRB063() As Single
            Get
                Try 
                    Return CType(Me(Me.tableCBR.PenNRB063Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PenNRB063' in table 'CBR' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCBR.PenNRB063Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PenNRB127() As Single
            Get
                Try 
                    Return CType(Me(Me.tableCBR.PenNRB127Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PenNRB127' in table 'CBR' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCBR.PenNRB127Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PenNRB190() As Single
            Get
                Try 
                    Return CType(Me(Me.tableCBR.PenNRB190Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PenNRB190' in table 'CBR' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCBR.PenNRB190Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PenNRB254() As Single
            Get
                Try 
                    Return CType(Me(Me.tableCBR.PenNRB254Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PenNRB254' in table 'CBR' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCBR.PenNRB254Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PenNRB317() As Single
            Get
                Try 
                    Return CType(Me(Me.tableCBR.PenNRB317Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PenNRB317' in table 'CBR' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCBR.PenNRB317Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PenNRB381() As Single
            Get
                Try 
                    Return CType(Me(Me.tableCBR.PenNRB381Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PenNRB381' in table 'CBR' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCBR.PenNRB381Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PenNRB444() As Single
            Get
                Try 
                    Return CType(Me(Me.tableCBR.PenNRB444Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PenNRB444' in table 'CBR' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCBR.PenNRB444Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PenNRB508() As Single
            Get
                Try 
                    Return CType(Me(Me.tableCBR.PenNRB508Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PenNRB508' in table 'CBR' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCBR.PenNRB508Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PenNRB571() As Single
            Get
                Try 
                    Return CType(Me(Me.tableCBR.PenNRB571Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PenNRB571' in table 'CBR' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCBR.PenNRB571Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PenNRB635() As Single
            Get
                Try 
                    Return CType(Me(Me.tableCBR.PenNRB635Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PenNRB635' in table 'CBR' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCBR.PenNRB635Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PenNRB698() As Single
            Get
                Try 
                    Return CType(Me(Me.tableCBR.PenNRB698Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PenNRB698' in table 'CBR' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCBR.PenNRB698Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PenNRB762() As Single
            Get
                Try 
                    Return CType(Me(Me.tableCBR.PenNRB762Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PenNRB762' in table 'CBR' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCBR.PenNRB762Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PenNRB825() As Single
            Get
                Try 
                    Return CType(Me(Me.tableCBR.PenNRB825Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PenNRB825' in table 'CBR' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCBR.PenNRB825Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PenNRB889() As Single
            Get
                Try 
                    Return CType(Me(Me.tableCBR.PenNRB889Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PenNRB889' in table 'CBR' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCBR.PenNRB889Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PenNRB952() As Single
            Get
                Try 
                    Return CType(Me(Me.tableCBR.PenNRB952Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PenNRB952' in table 'CBR' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCBR.PenNRB952Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PenProc063() As Single
            Get
                Try 
                    Return CType(Me(Me.tableCBR.PenProc063Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PenProc063' in table 'CBR' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCBR.PenProc063Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PenProc127() As Single
            Get
                Try 
                    Return CType(Me(Me.tableCBR.PenProc127Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PenProc127' in table 'CBR' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCBR.PenProc127Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PenProc190() As Single
            Get
                Try 
                    Return CType(Me(Me.tableCBR.PenProc190Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PenProc190' in table 'CBR' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCBR.PenProc190Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PenProc254() As Single
            Get
                Try 
                    Return CType(Me(Me.tableCBR.PenProc254Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PenProc254' in table 'CBR' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCBR.PenProc254Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PenProc317() As Single
            Get
                Try 
                    Return CType(Me(Me.tableCBR.PenProc317Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PenProc317' in table 'CBR' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCBR.PenProc317Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PenProc381() As Single
            Get
                Try 
                    Return CType(Me(Me.tableCBR.PenProc381Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PenProc381' in table 'CBR' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCBR.PenProc381Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PenProc444() As Single
            Get
                Try 
                    Return CType(Me(Me.tableCBR.PenProc444Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PenProc444' in table 'CBR' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCBR.PenProc444Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PenProc508() As Single
            Get
                Try 
                    Return CType(Me(Me.tableCBR.PenProc508Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PenProc508' in table 'CBR' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCBR.PenProc508Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PenProc571() As Single
            Get
                Try 
                    Return CType(Me(Me.tableCBR.PenProc571Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PenProc571' in table 'CBR' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCBR.PenProc571Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PenProc635() As Single
            Get
                Try 
                    Return CType(Me(Me.tableCBR.PenProc635Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PenProc635' in table 'CBR' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCBR.PenProc635Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PenProc698() As Single
            Get
                Try 
                    Return CType(Me(Me.tableCBR.PenProc698Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PenProc698' in table 'CBR' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCBR.PenProc698Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PenProc762() As Single
            Get
                Try 
                    Return CType(Me(Me.tableCBR.PenProc762Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PenProc762' in table 'CBR' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCBR.PenProc762Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PenProc825() As Single
            Get
                Try 
                    Return CType(Me(Me.tableCBR.PenProc825Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PenProc825' in table 'CBR' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCBR.PenProc825Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PenProc889() As Single
            Get
                Try 
                    Return CType(Me(Me.tableCBR.PenProc889Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PenProc889' in table 'CBR' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCBR.PenProc889Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PenProc952() As Single
            Get
                Try 
                    Return CType(Me(Me.tableCBR.PenProc952Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PenProc952' in table 'CBR' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCBR.PenProc952Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ModXint() As Single
            Get
                Try 
                    Return CType(Me(Me.tableCBR.ModXintColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ModXint' in table 'CBR' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCBR.ModXintColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ModSlope() As Single
            Get
                Try 
                    Return CType(Me(Me.tableCBR.ModSlopeColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ModSlope' in table 'CBR' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCBR.ModSlopeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ModUse() As Byte
            Get
                Try 
                    Return CType(Me(Me.tableCBR.ModUseColumn),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ModUse' in table 'CBR' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCBR.ModUseColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NRBXint() As Single
            Get
                Try 
                    Return CType(Me(Me.tableCBR.NRBXintColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NRBXint' in table 'CBR' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCBR.NRBXintColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NRBSlope() As Single
            Get
                Try 
                    Return CType(Me(Me.tableCBR.NRBSlopeColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NRBSlope' in table 'CBR' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCBR.NRBSlopeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NRBUse() As Byte
            Get
                Try 
                    Return CType(Me(Me.tableCBR.NRBUseColumn),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NRBUse' in table 'CBR' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCBR.NRBUseColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ProcXint() As Single
            Get
                Try 
                    Return CType(Me(Me.tableCBR.ProcXintColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ProcXint' in table 'CBR' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCBR.ProcXintColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ProcSlope() As Single
            Get
                Try 
                    Return CType(Me(Me.tableCBR.ProcSlopeColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ProcSlope' in table 'CBR' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCBR.ProcSlopeColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
