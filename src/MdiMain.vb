' Declares, as fields of a Windows Forms form class, the menu bar with its menu items and
' separators, a toolbar with buttons, a status bar with a label, a tooltip provider and a typed
' dataset. Every field except components is declared WithEvents, so any method of this class can
' handle its events with a Handles clause. Declaring a field creates nothing on screen: each item
' must also be constructed and added to a container's Items or DropDownItems collection before it
' appears.
Imports System.Windows.Forms
Imports System.Deployment.Application
Imports System.Drawing.Printing
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class MDImain
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Friend access makes these fields reachable from any code in the same assembly, not only from
    ''' this form.
    ''' </summary>
    Friend WithEvents mnuHelpContents As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuHelp As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator8 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents mnuHelpAbout As System.Windows.Forms.ToolStripMenuItem
    ''' <summary>
    ''' Because of WithEvents, assigning a new menu item to one of these fields moves its
    ''' Handles-bound handlers from the old instance to the new one.
    ''' </summary>
    Friend WithEvents mnuWindArrange As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuWindCloseAll As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuWindNew As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuWind As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuWindCascade As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuWindTileVertical As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuWindTileHorizontal As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuToolsOptions As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsbHelp As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents tsbPreview As System.Windows.Forms.ToolStripButton
    ''' <summary>
    ''' One ToolTip instance can give tip text to many controls, each set separately with
    ''' SetToolTip.
    ''' </summary>
    Friend WithEvents ToolTip As System.Windows.Forms.ToolTip
    ''' <summary>
    ''' The status label is shown only once it is added to the StatusStrip's Items collection.
    ''' </summary>
    Friend WithEvents ToolStripStatusLabel As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents StatusBar1 As System.Windows.Forms.StatusStrip
    Friend WithEvents tsbPrintButton As System.Windows.Forms.ToolStripButton
    ''' <summary>
    ''' The toolbar buttons declared around this field render only after they are added to this
    ''' ToolStrip's Items collection.
    ''' </summary>
    Friend WithEvents ToolStrip As System.Windows.Forms.ToolStrip
    Friend WithEvents mnuFilePreview As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuFilePrint As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator4 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents mnuFileExit As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator5 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents mnuFilePrintSetup As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuFileSaveAs As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuFileNew As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuFile As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuFileOpen As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuFileSave As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuStrip As System.Windows.Forms.MenuStrip
    Friend WithEvents mnuEdit As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuEditUndo As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuEditRedo As System.Windows.Forms.ToolStripMenuItem
    ''' <summary>
    ''' Separators draw a divider between neighbouring items in the same drop-down and carry no
    ''' command.
    ''' </summary>
    Friend WithEvents ToolStripSeparator6 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents mnuEditCut As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuEditCopy As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuEditPaste As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator7 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents mnuEditSelectAll As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuView As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuViewToolBar As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuViewStatusBar As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuTools As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuFileLogIn As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuSetup As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuSetupClients As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuSetupCompany As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuCube As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuTests As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuRept As System.Windows.Forms.ToolStripMenuItem
    ''' <summary>
    ''' Unlike the other fields it is Private, so only code inside this class can reach the dataset
    ''' or handle its events.
    ''' </summary>
    Private WithEvents LabbieDataSet2 As Labbie.LabbieDataSet2

End Class
