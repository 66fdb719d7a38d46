' Holds the data-entry controls and state fields of a Windows Forms screen for asphalt tests, and
' switches those controls between editable and locked. Most of the text boxes come in sets of six
' named Height, Corr, SDial, LoadKN, Stab and Flow, one set for each of the suffixes 14, 15, 16,
' 22, 24, 25 and 26. Other text boxes take serial and group values. LockFormControls walks the
' form's control tree recursively to change every entry control in one call.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmAsphaltTests
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Each numbered suffix is shared by six boxes, so the Height, Corr, SDial, LoadKN, Stab and
    ''' Flow boxes with the same number belong together.
    ''' </summary>
    Friend WithEvents txtSDial22 As System.Windows.Forms.TextBox
    Friend WithEvents txtCorr22 As System.Windows.Forms.TextBox
    Friend WithEvents txtHeight22 As System.Windows.Forms.TextBox
    Friend WithEvents txtFlow25 As System.Windows.Forms.TextBox
    Friend WithEvents txtStab25 As System.Windows.Forms.TextBox
    Friend WithEvents txtLoadKN25 As System.Windows.Forms.TextBox
    Friend WithEvents txtSDial25 As System.Windows.Forms.TextBox
    Friend WithEvents txtCorr25 As System.Windows.Forms.TextBox
    Friend WithEvents txtHeight25 As System.Windows.Forms.TextBox
    Friend WithEvents txtFlow26 As System.Windows.Forms.TextBox
    Friend WithEvents txtStab26 As System.Windows.Forms.TextBox
    Friend WithEvents txtLoadKN26 As System.Windows.Forms.TextBox
    Friend WithEvents txtSDial26 As System.Windows.Forms.TextBox
    Friend WithEvents txtCorr26 As System.Windows.Forms.TextBox
    Friend WithEvents txtHeight26 As System.Windows.Forms.TextBox
    Friend WithEvents txtFlow16 As System.Windows.Forms.TextBox
    Friend WithEvents txtStab16 As System.Windows.Forms.TextBox
    Friend WithEvents txtLoadKN16 As System.Windows.Forms.TextBox
    Friend WithEvents txtSDial16 As System.Windows.Forms.TextBox
    Friend WithEvents txtCorr16 As System.Windows.Forms.TextBox
    Friend WithEvents txtHeight16 As System.Windows.Forms.TextBox
    Friend WithEvents txtFlow15 As System.Windows.Forms.TextBox
    Friend WithEvents txtStab15 As System.Windows.Forms.TextBox
    Friend WithEvents txtLoadKN15 As System.Windows.Forms.TextBox
    Friend WithEvents txtSDial15 As System.Windows.Forms.TextBox
    Friend WithEvents txtCorr15 As System.Windows.Forms.TextBox
    Friend WithEvents txtHeight15 As System.Windows.Forms.TextBox
    Friend WithEvents txtFlow24 As System.Windows.Forms.TextBox
    Friend WithEvents txtStab24 As System.Windows.Forms.TextBox
    Friend WithEvents txtLoadKN24 As System.Windows.Forms.TextBox
    Friend WithEvents txtSDial24 As System.Windows.Forms.TextBox
    Friend WithEvents txtCorr24 As System.Windows.Forms.TextBox
    Friend WithEvents txtHeight24 As System.Windows.Forms.TextBox
    Friend WithEvents txtFlow14 As System.Windows.Forms.TextBox
    Friend WithEvents txtStab14 As System.Windows.Forms.TextBox
    Friend WithEvents txtLoadKN14 As System.Windows.Forms.TextBox
    Friend WithEvents txtSDial14 As System.Windows.Forms.TextBox
    Friend WithEvents txtCorr14 As System.Windows.Forms.TextBox
    Friend WithEvents txtHeight14 As System.Windows.Forms.TextBox
    Friend WithEvents txtSerialMould4 As System.Windows.Forms.TextBox
    Friend WithEvents txtSerialBath60 As System.Windows.Forms.TextBox
    Friend WithEvents Label49 As System.Windows.Forms.Label
    Friend WithEvents txtSerialITS As System.Windows.Forms.TextBox
    Friend WithEvents Label50 As System.Windows.Forms.Label
    Friend WithEvents txtSerialMarshall As System.Windows.Forms.TextBox
    Friend WithEvents Label51 As System.Windows.Forms.Label
    Friend WithEvents txtSerialBath25 As System.Windows.Forms.TextBox
    Friend WithEvents Label52 As System.Windows.Forms.Label
    Friend WithEvents txtGroup6 As System.Windows.Forms.TextBox
    Friend WithEvents txtGroup5 As System.Windows.Forms.TextBox
    Friend WithEvents txtGroup4 As System.Windows.Forms.TextBox
    Friend WithEvents txtGroup3 As System.Windows.Forms.TextBox
    Friend WithEvents txtGroup2 As System.Windows.Forms.TextBox
    Friend WithEvents txtGroup1 As System.Windows.Forms.TextBox
    Friend WithEvents Label53 As System.Windows.Forms.Label
    Friend WithEvents tsbEditData As System.Windows.Forms.ToolStripButton

#Region "Universal Variables"
    ''' <summary>
    ''' Class-level Dim declares private fields that the form's methods share; Booleans start as
    ''' False until code sets them.
    ''' </summary>
    Dim fLoading As Boolean, CalcdRice As Boolean, CalcdITS As Boolean
    Dim fBusy As Boolean
    ''' <summary>
    ''' Both Method and myFormNo are Integer and start at zero.
    ''' </summary>
    Dim Method, myFormNo As Integer
#End Region

    ''' <summary>
    ''' Locks (or unlocks) the data entry controls of the form, at any depth: text boxes and grids
    ''' become read-only, lists, check boxes and date pickers disabled. The "Go to Sample" list and
    ''' the buttons stay usable.
    ''' </summary>
    Private Sub LockFormControls(ByVal frm As Control, ByVal fLocked As Boolean)
        ' Only the direct children of frm are visited here; deeper levels are reached through the
        ' recursive call below.
        For Each Ctl As Control In frm.Controls
            ' TextBoxBase also matches RichTextBox and MaskedTextBox. Setting ReadOnly rather than
            ' Enabled keeps the text selectable and copyable while locked.
            If TypeOf Ctl Is TextBoxBase Then
                CType(Ctl, TextBoxBase).ReadOnly = fLocked
            ElseIf TypeOf Ctl Is DataGridView Then
                ' A locked grid still scrolls and selects, but its cells cannot be edited.
                CType(Ctl, DataGridView).ReadOnly = fLocked
            ElseIf (TypeOf Ctl Is ComboBox Or TypeOf Ctl Is CheckBox Or TypeOf Ctl Is RadioButton Or TypeOf Ctl Is DateTimePicker) _
                    And Ctl IsNot cboSampleGoTo Then
                ' With fLocked True, a check box gets Enabled = False. cboSampleGoTo fails the
                ' type test and drops to the HasChildren branch, so its Enabled state is never
                ' changed here.
                Ctl.Enabled = Not fLocked
            ElseIf Ctl.HasChildren Then
                ' Containers such as panels, group boxes and tab pages are searched this way. A
                ' control caught by an earlier branch, such as a grid, is not searched for
                ' children.
                LockFormControls(Ctl, fLocked)
            End If
        Next
    End Sub

End Class
