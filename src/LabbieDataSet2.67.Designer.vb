Option Strict Off
Option Explicit On

Partial Public Class LabbieDataSet2
    Inherits Global.System.Data.DataSet
    
    Partial Public Class CBRRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PrIX() As String
            Get
                Try 
                    Return CType(Me(Me.tableCBR.PrIXColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PrIX' in table 'CBR' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCBR.PrIXColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Tester() As String
            Get
                Try 
                    Return CType(Me(Me.tableCBR.TesterColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Tester' in table 'CBR' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCBR.TesterColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TestDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableCBR.TestDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TestDate' in table 'CBR' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCBR.TestDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TinNo1() As String
            Get
                Try 
                    Return CType(Me(Me.tableCBR.TinNo1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TinNo1' in table 'CBR' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCBR.TinNo1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MC1() As Single
            Get
                Try 
                    Return CType(Me(Me.tableCBR.MC1Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MC1' in table 'CBR' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCBR.MC1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TinNo2() As String
            Get
                Try 
                    Return CType(Me(Me.tableCBR.TinNo2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TinNo2' in table 'CBR' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCBR.TinNo2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MC2() As Single
            Get
                Try 
                    Return CType(Me(Me.tableCBR.MC2Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MC2' in table 'CBR' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCBR.MC2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property AMC() As Single
            Get
                Try 
                    Return CType(Me(Me.tableCBR.AMCColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AMC' in table 'CBR' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCBR.AMCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Mould1() As String
            Get
                Try 
                    Return CType(Me(Me.tableCBR.Mould1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Mould1' in table 'CBR' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCBR.Mould1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MassMouldWet1() As Single
            Get
                Try 
                    Return CType(Me(Me.tableCBR.MassMouldWet1Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MassMouldWet1' in table 'CBR' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCBR.MassMouldWet1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property StartSwell1() As Single
            Get
                Try 
                    Return CType(Me(Me.tableCBR.StartSwell1Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'StartSwell1' in table 'CBR' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCBR.StartSwell1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FinalSwell1() As Single
            Get
                Try 
                    Return CType(Me(Me.tableCBR.FinalSwell1Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FinalSwell1' in table 'CBR' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCBR.FinalSwell1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MassMould1() As Single
            Get
                Try 
                    Return CType(Me(Me.tableCBR.MassMould1Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MassMould1' in table 'CBR' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCBR.MassMould1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MassWet1() As Single
            Get
                Try 
                    Return CType(Me(Me.tableCBR.MassWet1Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MassWet1' in table 'CBR' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCBR.MassWet1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MouldVol1() As Single
            Get
                Try 
                    Return CType(Me(Me.tableCBR.MouldVol1Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MouldVol1' in table 'CBR' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCBR.MouldVol1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property WetDens1() As Single
            Get
                Try 
                    Return CType(Me(Me.tableCBR.WetDens1Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'WetDens1' in table 'CBR' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCBR.WetDens1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DryDens1() As Single
            Get
                Try 
                    Return CType(Me(Me.tableCBR.DryDens1Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DryDens1' in table 'CBR' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCBR.DryDens1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PercComp1() As Single
            Get
                Try 
                    Return CType(Me(Me.tableCBR.PercComp1Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PercComp1' in table 'CBR' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCBR.PercComp1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PercSwell1() As Single
            Get
                Try 
                    Return CType(Me(Me.tableCBR.PercSwell1Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PercSwell1' in table 'CBR' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCBR.PercSwell1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Mould2() As String
            Get
                Try 
                    Return CType(Me(Me.tableCBR.Mould2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Mould2' in table 'CBR' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCBR.Mould2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MassMouldWet2() As Single
            Get
                Try 
                    Return CType(Me(Me.tableCBR.MassMouldWet2Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MassMouldWet2' in table 'CBR' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCBR.MassMouldWet2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property StartSwell2() As Single
            Get
                Try 
                    Return CType(Me(Me.tableCBR.StartSwell2Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'StartSwell2' in table 'CBR' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCBR.StartSwell2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FinalSwell2() As Single
            Get
                Try 
                    Return CType(Me(Me.tableCBR.FinalSwell2Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FinalSwell2' in table 'CBR' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCBR.FinalSwell2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MassMould2() As Single
            Get
                Try 
                    Return CType(Me(Me.tableCBR.MassMould2Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MassMould2' in table 'CBR' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCBR.MassMould2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MassWet2() As Single
            Get
                Try 
                    Return CType(Me(Me.tableCBR.MassWet2Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MassWet2' in table 'CBR' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCBR.MassWet2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MouldVol2() As Single
            Get
                Try 
                    Return CType(Me(Me.tableCBR.MouldVol2Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MouldVol2' in table 'CBR' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCBR.MouldVol2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property WetDens2() As Single
            Get
                Try 
                    Return CType(Me(Me.tableCBR.WetDens2Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'WetDens2' in table 'CBR' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCBR.WetDens2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DryDens2() As Single
            Get
                Try 
                    Return CType(Me(Me.tableCBR.DryDens2Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DryDens2' in table 'CBR' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCBR.DryDens2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PercComp2() As Single
            Get
                Try 
                    Return CType(Me(Me.tableCBR.PercComp2Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PercComp2' in table 'CBR' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCBR.PercComp2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PercSwell2() As Single
            Get
                Try 
                    Return CType(Me(Me.tableCBR.PercSwell2Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PercSwell2' in table 'CBR' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCBR.PercSwell2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Mould3() As String
            Get
                Try 
                    Return CType(Me(Me.tableCBR.Mould3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Mould3' in table 'CBR' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCBR.Mould3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MassMouldWet3() As Single
            Get
                Try 
                    Return CType(Me(Me.tableCBR.MassMouldWet3Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MassMouldWet3' in table 'CBR' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCBR.MassMouldWet3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property StartSwell3() As Single
            Get
                Try 
                    Return CType(Me(Me.tableCBR.StartSwell3Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'StartSwell3' in table 'CBR' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCBR.StartSwell3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FinalSwell3() As Single
            Get
                Try 
                    Return CType(Me(Me.tableCBR.FinalSwell3Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FinalSwell3' in table 'CBR' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCBR.FinalSwell3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MassMould3() As Single
            Get
                Try 
                    Return CType(Me(Me.tableCBR.MassMould3Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MassMould3' in table 'CBR' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCBR.MassMould3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MassWet3() As Single
            Get
                Try 
                    Return CType(Me(Me.tableCBR.MassWet3Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MassWet3' in table 'CBR' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCBR.MassWet3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MouldVol3() As Single
            Get
                Try 
                    Return CType(Me(Me.tableCBR.MouldVol3Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MouldVol3' in table 'CBR' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCBR.MouldVol3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property WetDens3() As Single
            Get
                Try 
                    Return CType(Me(Me.tableCBR.WetDens3Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'WetDens3' in table 'CBR' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCBR.WetDens3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DryDens3() As Single
            Get
                Try 
                    Return CType(Me(Me.tableCBR.DryDens3Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DryDens3' in table 'CBR' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCBR.DryDens3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PercComp3() As Single
            Get
                Try 
                    Return CType(Me(Me.tableCBR.PercComp3Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PercComp3' in table 'CBR' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCBR.PercComp3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PercSwell3() As Single
            Get
                Try 
                    Return CType(Me(Me.tableCBR.PercSwell3Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PercSwell3' in table 'CBR' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCBR.PercSwell3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PenMod063() As Single
            Get
                Try 
                    Return CType(Me(Me.tableCBR.PenMod063Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PenMod063' in table 'CBR' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCBR.PenMod063Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PenMod127() As Single
            Get
                Try 
                    Return CType(Me(Me.tableCBR.PenMod127Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PenMod127' in table 'CBR' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCBR.PenMod127Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PenMod190() As Single
            Get
                Try 
                    Return CType(Me(Me.tableCBR.PenMod190Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PenMod190' in table 'CBR' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCBR.PenMod190Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PenMod254() As Single
            Get
                Try 
                    Return CType(Me(Me.tableCBR.PenMod254Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PenMod254' in table 'CBR' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCBR.PenMod254Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PenMod317() As Single
            Get
                Try 
                    Return CType(Me(Me.tableCBR.PenMod317Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PenMod317' in table 'CBR' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCBR.PenMod317Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PenMod381() As Single
            Get
                Try 
                    Return CType(Me(Me.tableCBR.PenMod381Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PenMod381' in table 'CBR' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCBR.PenMod381Column) = value
            End Set
        End Property
        
    End Class
    
End Class
