' Declares the controls and data components of a Windows Forms form: text boxes, combo boxes,
' picture boxes, buttons, a tooltip, a binding navigator toolbar, two binding sources, and a typed
' dataset with two table adapters. It also declares four private fields, including an OLE DB
' connection and a plain DataSet. The constructor hands all control setup to InitializeComponent,
' and Dispose releases the designer's component container before the base form cleans up.
Imports System.Data.OleDb

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmTestAtterberg
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Declaring the fields Friend WithEvents lets other code in the assembly reach each control,
    ''' and lets Handles clauses attach event handlers that follow the field automatically whenever
    ''' it is reassigned.
    ''' </summary>
    Friend WithEvents txtLL1pt As System.Windows.Forms.TextBox
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents txtPI As System.Windows.Forms.TextBox
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents txtPL As System.Windows.Forms.TextBox
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents txtLS As System.Windows.Forms.TextBox
    Friend WithEvents txtLS3Shrink As System.Windows.Forms.TextBox
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents txtLS2Shrink As System.Windows.Forms.TextBox
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents txtLS1Shrink As System.Windows.Forms.TextBox
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents pbxGraph As System.Windows.Forms.PictureBox
    ''' <summary>
    ''' The typed dataset and its adapters sit beside two BindingSource fields, one for each
    ''' adapter's table.
    ''' </summary>
    Friend WithEvents LabbieDataSet2 As Labbie.LabbieDataSet2
    Friend WithEvents AtterbergBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents AtterbergTableAdapter As Labbie.LabbieDataSet2TableAdapters.AtterbergTableAdapter
    Friend WithEvents cboSampleGoTo As System.Windows.Forms.ComboBox
    Friend WithEvents Label31 As System.Windows.Forms.Label
    ''' <summary>
    ''' The navigator's toolbar items are separate fields, so each button's events can be handled on
    ''' its own.
    ''' </summary>
    Friend WithEvents BindNav As System.Windows.Forms.BindingNavigator
    Friend WithEvents BindingNavigatorAddNewItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorCountItem As System.Windows.Forms.ToolStripLabel
    Friend WithEvents BindingNavigatorDeleteItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMoveFirstItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMovePreviousItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorSeparator As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorPositionItem As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents BindingNavigatorSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorMoveNextItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMoveLastItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindNavSaveItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents txtSampleIX As System.Windows.Forms.TextBox
    Friend WithEvents SamplesBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents SamplesTableAdapter As Labbie.LabbieDataSet2TableAdapters.SamplesTableAdapter
    Friend WithEvents cboLL1Tin As System.Windows.Forms.ComboBox
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents cboLL2Tin As System.Windows.Forms.ComboBox
    Friend WithEvents cboLL3Tin As System.Windows.Forms.ComboBox
    Friend WithEvents cboPI2Tin As System.Windows.Forms.ComboBox
    Friend WithEvents cboPI1Tin As System.Windows.Forms.ComboBox
    Friend WithEvents cmdPotenExpan As System.Windows.Forms.Button
    Friend WithEvents cmdRecalc As System.Windows.Forms.Button
    Friend WithEvents cmdSetNP As System.Windows.Forms.Button
    Friend WithEvents cmdSetSP As System.Windows.Forms.Button
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents pbxPotenExpan As System.Windows.Forms.PictureBox
    Friend WithEvents txtPas00020 As System.Windows.Forms.TextBox
    Friend WithEvents Label26 As System.Windows.Forms.Label

    ''' <summary>
    ''' Starts as False, since no initializer is given.
    ''' </summary>
    Private fLoading As Boolean
    Private conn As OleDbConnection
    ''' <summary>
    ''' Because of the field initializer, this DataSet exists before the constructor body runs, so
    ''' it is never Nothing inside InitializeComponent.
    ''' </summary>
    Private bDataSet As New DataSet
    ''' <summary>
    ''' Explicitly starts at zero.
    ''' </summary>
    Private myFormNo As Int32 = 0

    ''' <summary>
    ''' Every control field above stays Nothing until InitializeComponent returns, so no control can
    ''' be touched before this call.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Finally block makes the base form's Dispose run even if disposing the components
        ' throws.
        Try
            ' When disposing is False, the call comes from finalization and managed objects are
            ' left alone. The components container may also be Nothing.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' Passes the same flag on, so the base form frees its own window resources on both
            ' paths.
            MyBase.Dispose(disposing)
        End Try
    End Sub
End Class
