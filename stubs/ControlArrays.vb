' Stand-in for the control arrays of the VB6 compatibility library
' (Microsoft.VisualBasic.Compatibility.VB6), which can't be had here. It holds only what the
' Outputs dialog calls: New(IContainer), SetIndex, GetIndex, the default Item, Count, LBound,
' UBound, ISupportInitialize, and the events its Handles clauses name, each raised with the element
' control as sender.
Imports System.ComponentModel

Namespace Microsoft.VisualBasic.Compatibility.VB6

    Public MustInherit Class BaseControlArray(Of T As Control)
        Inherits Component
        Implements ISupportInitialize

        Private ReadOnly m_Controls As New SortedList(Of Short, T)

        Protected Sub New(ByVal Container As IContainer)
            Container.Add(Me)
        End Sub

        Public Sub SetIndex(ByVal o As T, ByVal Index As Short)
            m_Controls(Index) = o
            HookUpControl(o)
        End Sub

        Public Function GetIndex(ByVal o As T) As Short
            Return m_Controls.Keys(m_Controls.IndexOfValue(o))
        End Function

        Default Public ReadOnly Property Item(ByVal Index As Short) As T
            Get
                Return m_Controls(Index)
            End Get
        End Property

        Public Function Count() As Short
            Return m_Controls.Count
        End Function

        Public Function LBound() As Short
            Return m_Controls.Keys(0)
        End Function

        Public Function UBound() As Short
            Return m_Controls.Keys(m_Controls.Count - 1)
        End Function

        Protected Overridable Sub HookUpControl(ByVal o As T)
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    ''' <summary>
    ''' The library's CheckBoxArray also forwards Click, CheckedChanged and other events of its
    ''' boxes. This stub raises only CheckStateChanged and MouseMove.
    ''' </summary>
    Public Class CheckBoxArray
        Inherits BaseControlArray(Of CheckBox)
        Public Event CheckStateChanged As EventHandler
        Public Event MouseMove As MouseEventHandler

        Public Sub New(ByVal Container As IContainer)
            MyBase.New(Container)
        End Sub

        Protected Overrides Sub HookUpControl(ByVal o As CheckBox)
            AddHandler o.CheckStateChanged, Sub(sender, e) RaiseEvent CheckStateChanged(sender, e)
            AddHandler o.MouseMove, Sub(sender, e) RaiseEvent MouseMove(sender, e)
        End Sub
    End Class

    Public Class TextBoxArray
        Inherits BaseControlArray(Of TextBox)
        Public Event KeyPress As KeyPressEventHandler
        Public Event TextChanged As EventHandler

        Public Sub New(ByVal Container As IContainer)
            MyBase.New(Container)
        End Sub

        Protected Overrides Sub HookUpControl(ByVal o As TextBox)
            AddHandler o.KeyPress, Sub(sender, e) RaiseEvent KeyPress(sender, e)
            AddHandler o.TextChanged, Sub(sender, e) RaiseEvent TextChanged(sender, e)
        End Sub
    End Class

    Public Class ButtonArray
        Inherits BaseControlArray(Of Button)
        Public Event Click As EventHandler

        Public Sub New(ByVal Container As IContainer)
            MyBase.New(Container)
        End Sub

        Protected Overrides Sub HookUpControl(ByVal o As Button)
            AddHandler o.Click, Sub(sender, e) RaiseEvent Click(sender, e)
        End Sub
    End Class

    ''' <summary>
    ''' This stub raises no events of its labels, because it overrides no HookUpControl. The
    ''' library's LabelArray raises Click, MouseMove and others.
    ''' </summary>
    Public Class LabelArray
        Inherits BaseControlArray(Of Label)

        Public Sub New(ByVal Container As IContainer)
            MyBase.New(Container)
        End Sub
    End Class

    Public Class ListBoxArray
        Inherits BaseControlArray(Of ListBox)
        Public Event MouseUp As MouseEventHandler

        Public Sub New(ByVal Container As IContainer)
            MyBase.New(Container)
        End Sub

        Protected Overrides Sub HookUpControl(ByVal o As ListBox)
            AddHandler o.MouseUp, Sub(sender, e) RaiseEvent MouseUp(sender, e)
        End Sub
    End Class

    Public Class CheckedListBoxArray
        Inherits BaseControlArray(Of CheckedListBox)
        Public Event SelectedIndexChanged As EventHandler

        Public Sub New(ByVal Container As IContainer)
            MyBase.New(Container)
        End Sub

        Protected Overrides Sub HookUpControl(ByVal o As CheckedListBox)
            AddHandler o.SelectedIndexChanged, Sub(sender, e) RaiseEvent SelectedIndexChanged(sender, e)
        End Sub
    End Class

End Namespace
