' Form partial that runs InitializeComponent on construction, holds two checkbox fields and a step
' size, and releases its component container when disposed.
Partial Public Class MDImain
    Inherits System.Windows.Forms.Form

    Dim MoveBy As Integer = 1
    Public WithEvents chkApproved As New CheckBox
    Public WithEvents chkRejected As New CheckBox

    Public Sub New()
        InitializeComponent()
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Components are released only when disposing is True; a call from the finalizer passes
        ' False and skips them.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

End Class
