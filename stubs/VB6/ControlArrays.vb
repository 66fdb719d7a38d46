' Stand-in for Microsoft.VisualBasic.Compatibility.VB6 (the VB6 compatibility library, which Mono lacks):
' the control arrays LabelArray, ListBoxArray and RadioButtonArray that the designers create.
Imports System.ComponentModel

Namespace Global.Microsoft.VisualBasic.Compatibility.VB6

    ' Holds the members of a control array by index; the designers bracket it with BeginInit/EndInit.
    Public MustInherit Class BaseControlArray
        Inherits Component
        Implements ISupportInitialize

        Protected ReadOnly Members As New Dictionary(Of Control, Short)

        Public Sub New(ByVal Container As IContainer)
            If Container IsNot Nothing Then Container.Add(Me)
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub

        Protected Sub SetMember(ByVal o As Control, ByVal Index As Short)
            Dim Known As Boolean = Members.ContainsKey(o)
            Members(o) = Index
            If Not Known Then HookUpEvents(o)
        End Sub

        Protected Function MemberIndex(ByVal o As Control) As Short
            Return Members(o)
        End Function

        Protected Overridable Sub HookUpEvents(ByVal o As Control)
        End Sub
    End Class

    Public Class LabelArray
        Inherits BaseControlArray

        Public Sub New(ByVal Container As IContainer)
            MyBase.New(Container)
        End Sub

        ''' <summary>
        ''' Only SetIndex exists here; the library's LabelArray also has GetIndex and an Item
        ''' indexer.
        ''' </summary>
        Public Sub SetIndex(ByVal o As Label, ByVal Index As Short)
            SetMember(o, Index)
        End Sub
    End Class

    Public Class RadioButtonArray
        Inherits BaseControlArray

        Public Sub New(ByVal Container As IContainer)
            MyBase.New(Container)
        End Sub

        Public Sub SetIndex(ByVal o As RadioButton, ByVal Index As Short)
            SetMember(o, Index)
        End Sub
    End Class

    ' Raises each member's SelectedIndexChanged and DoubleClick with the member as sender.
    Public Class ListBoxArray
        Inherits BaseControlArray

        ''' <summary>
        ''' Only these two list box events are forwarded here; the library's ListBoxArray also
        ''' raises the list box's other events, such as Click.
        ''' </summary>
        Public Event SelectedIndexChanged As EventHandler
        Public Event DoubleClick As EventHandler

        Public Sub New(ByVal Container As IContainer)
            MyBase.New(Container)
        End Sub

        Public Sub SetIndex(ByVal o As ListBox, ByVal Index As Short)
            SetMember(o, Index)
        End Sub

        Public Function GetIndex(ByVal o As ListBox) As Short
            Return MemberIndex(o)
        End Function

        Protected Overrides Sub HookUpEvents(ByVal o As Control)
            Dim Lst As ListBox = CType(o, ListBox)
            AddHandler Lst.SelectedIndexChanged, Sub(sender, e) RaiseEvent SelectedIndexChanged(sender, e)
            AddHandler Lst.DoubleClick, Sub(sender, e) RaiseEvent DoubleClick(sender, e)
        End Sub
    End Class

End Namespace
