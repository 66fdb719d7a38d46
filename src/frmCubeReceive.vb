<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmCubeReceive
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Finally block makes the base form release its window handle and child controls even
        ' when disposing the component list throws.
        Try
            ' When disposing is False the call comes from the finalizer, so managed components are
            ' left alone. The components field stays Nothing when the form holds no component that
            ' needs it.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents chkApproved As System.Windows.Forms.CheckBox
    Friend WithEvents cmdOurRefNext As System.Windows.Forms.Button
    Friend WithEvents cmdOurRefBack As System.Windows.Forms.Button
    Friend WithEvents cmdDuplicateBatch As System.Windows.Forms.Button
    Friend WithEvents DataGridViewTextBoxColumn3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn7 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SizeSqre As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn8 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DateDone As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CubeDate As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn9 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DayMPa As System.Windows.Forms.DataGridViewTextBoxColumn
    ''' <summary>
    ''' A click on this button column arrives as a CellContentClick on the grid, not as a Click
    ''' event of its own.
    ''' </summary>
    Friend WithEvents Delete As System.Windows.Forms.DataGridViewButtonColumn
    Friend WithEvents DateTimePicker1 As System.Windows.Forms.DateTimePicker

#Region "Declarations"
    ''' <summary>
    ''' Public, so other code can read and set this field directly without going through the form's
    ''' methods.
    ''' </summary>
    Public foundIndex As Integer
    Private CubeID As Long
    Private CubeYr As String
    ''' <summary>
    ''' Fields declared with Dim at class level are Private to this form.
    ''' </summary>
    Dim tmp1 As String
    Dim Co As Integer
    Dim CubeIX As String
    Dim Loading As Boolean
    Dim Dirty As Boolean
    Dim ClientsPro As String
    Dim NDays As Long
    Dim Size1 As Long
    Dim Size2 As Long
    Dim fDateAsked As Boolean
    ''' <summary>
    ''' Shared, so every open instance of this form reads and writes the same ComboValue. A value
    ''' set in one window is seen by all the others.
    ''' </summary>
    Public Shared ComboValue As String
    ''' <summary>
    ''' Public flag that other code can set on this instance directly.
    ''' </summary>
    Public fClientProject As Boolean
    Dim fAdding As Boolean
    Dim fMoving As Boolean
    Public tmp2 As String
    Dim BatResetEvery As Integer
    Dim CubeResetEvery As Integer
    Dim ProjectFormat As String
    Dim ProjNum As String
    Dim ProjMask As String
    Dim ProjTag As String
    Dim BatchFormat As String
    Dim BatNum As String
    Dim BatMask As String
    Dim CubeFormat As String
    Dim CubeNum As String
    Dim CubeMask As String
    Dim ProjNoStart As Integer
    Dim ProjNoEnd As Integer
    Dim BatNoStart As Integer
    Dim BatNoEnd As Integer
    Dim CubeNoStart As Integer
    Dim CubeNoEnd As Integer
    Dim Total As Integer
    Dim TatalClient As Integer
    Dim Count As Integer
    Dim BatchID As Long
    Dim BatchIDs As String
    Dim Length2 As Integer
    Dim StartIndex2 As Integer
    Dim Total2 As Integer
    Dim TatalClient2 As Integer
    Dim Counter As Integer
    Dim Counter2 As Integer
    Dim Counter3 As Integer
    Dim ClientRefSize As Integer
    Dim ClientRefSize2 As Integer
    Dim ClientLength As String
    Dim ClientLength2 As String
    Dim ProjectLength As String
    Dim ProjectRefSize As Integer
    Dim CubeTotal As Integer
    Dim NumberPart As String
    Dim CubeID1 As String

    ''' <summary>
    ''' These ADO.NET objects are plain fields, separate from the designer's typed table adapters.
    ''' Their lifetime is handled by whatever code creates them.
    ''' </summary>
    Dim dv As DataView
    Dim comboBox1 As ComboBox
    Dim bBindingSource As BindingSource
    Dim bDataAdapter As OleDb.OleDbDataAdapter
    Dim da As OleDb.OleDbDataAdapter
    Dim daProducts As OleDb.OleDbDataAdapter
    Dim conn As OleDb.OleDbConnection
    Dim bDataSet As DataSet
    Dim b2BindingSource As BindingSource
    Dim b2DataAdapter As OleDb.OleDbDataAdapter
    Dim InvNo As Integer
    Dim InvCal As String
    Dim dgvCombo As DataGridViewComboBoxColumn
    Dim Local As String
    Dim Clientb As String
    Dim fDuplicateFlg As Boolean
    ''' <summary>
    ''' Class-level Boolean fields start as False, so every flag here reads False until code sets
    ''' it.
    ''' </summary>
    Dim fLoading As Boolean

    'Variables for Loading  Os-Travel Info
    Private d As BindingSource
    Private WasLocked As Boolean
    Private OurRefHasProjNo As Boolean
    Private OurRef1 As String
    Private OurRef2 As String
    Private OurRef3 As String
    Private button As String
    Private Client1 As String
    Private Project1 As String
    Private NewCubeID As String
    Private OldCubeID As String   'only used when moving
    Private move1 As String
    Private myFormNo As Integer

#End Region

End Class
