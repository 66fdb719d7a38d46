' Declares the fields of a Windows Forms class: designer-placed text boxes, labels, buttons, a
' radio button, a tab page and a picture box, plus form-level state for OleDb data access. Each
' control field is WithEvents, so methods of the class can attach to its events through Handles
' clauses. The Declarations region keeps the connection, adapter, data set and numeric working
' values shared by the class's methods.
Imports System.Data.OleDb

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmTestCBR
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Because these fields are WithEvents, assigning a new control to one moves any Handles-bound
    ''' handlers from the old control to the new one.
    ''' </summary>
    Friend WithEvents txtMassMould1 As System.Windows.Forms.TextBox
    Friend WithEvents txtMassWet1 As System.Windows.Forms.TextBox
    Friend WithEvents txtMassMouldWet2 As System.Windows.Forms.TextBox
    Friend WithEvents txtWetDens1 As System.Windows.Forms.TextBox
    Friend WithEvents txtDryDens1 As System.Windows.Forms.TextBox
    Friend WithEvents txtFinalSwell1 As System.Windows.Forms.TextBox
    Friend WithEvents txtMassMould2 As System.Windows.Forms.TextBox
    Friend WithEvents txtMassMouldWet3 As System.Windows.Forms.TextBox
    Friend WithEvents txtMassWet2 As System.Windows.Forms.TextBox
    Friend WithEvents txtMassMould3 As System.Windows.Forms.TextBox
    Friend WithEvents txtMouldVol1 As System.Windows.Forms.TextBox
    Friend WithEvents txtMould2 As System.Windows.Forms.TextBox
    Friend WithEvents txtMould3 As System.Windows.Forms.TextBox
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents txtMassWet3 As System.Windows.Forms.TextBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents tabPage3 As System.Windows.Forms.TabPage
    Friend WithEvents Label30 As System.Windows.Forms.Label
    ''' <summary>
    ''' Each penetration box is its own field with no array or collection over them, so code reading
    ''' them must name every box explicitly.
    ''' </summary>
    Friend WithEvents txtPenProc889 As System.Windows.Forms.TextBox
    Friend WithEvents txtPenProc825 As System.Windows.Forms.TextBox
    Friend WithEvents txtPenNRB889 As System.Windows.Forms.TextBox
    Friend WithEvents txtPenNRB825 As System.Windows.Forms.TextBox
    Friend WithEvents txtPenMod508 As System.Windows.Forms.TextBox
    Friend WithEvents txtPenMod571 As System.Windows.Forms.TextBox
    Friend WithEvents txtPenMod635 As System.Windows.Forms.TextBox
    Friend WithEvents txtPenMod698 As System.Windows.Forms.TextBox
    Friend WithEvents txtPenNRB571 As System.Windows.Forms.TextBox
    Friend WithEvents txtPenMod825 As System.Windows.Forms.TextBox
    Friend WithEvents txtPenMod889 As System.Windows.Forms.TextBox
    Friend WithEvents txtPenNRB635 As System.Windows.Forms.TextBox
    ''' <summary>
    ''' As a RadioButton it is mutually exclusive with other radio buttons in the same container.
    ''' </summary>
    Friend WithEvents optUseProc1 As System.Windows.Forms.RadioButton
    Friend WithEvents Label72 As System.Windows.Forms.Label
    Friend WithEvents pbxGraphResult As System.Windows.Forms.PictureBox
    Friend WithEvents txtSwellProc As System.Windows.Forms.TextBox
    Friend WithEvents txtSwellNRB As System.Windows.Forms.TextBox
    Friend WithEvents txtSwellMOD As System.Windows.Forms.TextBox
    ''' <summary>
    ''' The compaction boxes follow the same Proc, MOD and NRB split as the swell boxes above them.
    ''' </summary>
    Friend WithEvents txtCompacProc As System.Windows.Forms.TextBox
    Friend WithEvents txtCompacMOD As System.Windows.Forms.TextBox
    Friend WithEvents txtCompacNRB As System.Windows.Forms.TextBox
    Friend WithEvents cmdRefreshPene As System.Windows.Forms.Button
    Friend WithEvents lblCompWarn As System.Windows.Forms.Label
    Friend WithEvents cmdCalcComp As System.Windows.Forms.Button
    Friend WithEvents lblSwellWarn As System.Windows.Forms.Label
    Friend WithEvents lblDensWarn As System.Windows.Forms.Label
    Friend WithEvents lblPercComp90 As System.Windows.Forms.Label
    Friend WithEvents lblPercComp95 As System.Windows.Forms.Label
    Friend WithEvents lblPercComp100 As System.Windows.Forms.Label
    Friend WithEvents Label96 As System.Windows.Forms.Label
    Friend WithEvents txtpH As System.Windows.Forms.TextBox
    Friend WithEvents pHLabel As System.Windows.Forms.Label

#Region "Declarations"

    ''' <summary>
    ''' A class-level Dim is Private to frmTestCBR, and a Boolean starts as False until code sets
    ''' it.
    ''' </summary>
    Dim fLoading As Boolean

    ''' <summary>
    ''' conn and myDataAdapter are Nothing until assigned, and using either of them first
    ''' raises NullReferenceException.
    ''' </summary>
    Dim conn As OleDbConnection
    ''' <summary>
    ''' The New initializer creates this DataSet when the form is constructed, so it can be used at
    ''' once, unlike conn and myDataAdapter.
    ''' </summary>
    Dim bDataSet As New DataSet
    Dim myDataAdapter As OleDbDataAdapter
    ''' <summary>
    ''' An Integer field starts at 0 until it is assigned.
    ''' </summary>
    Dim myFormNo As Integer
    ''' <summary>
    ''' Doubles start at 0.0, so reading one before assignment yields zero rather than raising an
    ''' error.
    ''' </summary>
    Dim MC1 As Double
    Dim MC2 As Double

#End Region

End Class
