' Stand-in for the VB6 compatibility library (Microsoft.VisualBasic.Compatibility.VB6), which is not
' to be had here. It holds only what DutSetW's forms call: the control arrays, Format and
' SetItemString.
Imports System.Collections.Generic
Imports System.ComponentModel
Imports System.Windows.Forms

Namespace Microsoft.VisualBasic.Compatibility.VB6

    ''' <summary>Controls of one kind under one name, each at the index the designer gave it.</summary>
    Public MustInherit Class BaseControlArray(Of T As Control)
        Inherits Component
        Implements ISupportInitialize

        Protected ReadOnly Controls As New SortedDictionary(Of Short, Control)

        Public Sub New(ByVal container As IContainer)
            If container IsNot Nothing Then container.Add(Me)
        End Sub

        Public Sub SetIndex(ByVal o As Control, ByVal index As Short)
            Controls(index) = o
            HookUpEvents(o)
        End Sub

        Public Function GetIndex(ByVal o As Control) As Short
            For Each pair As KeyValuePair(Of Short, Control) In Controls
                If pair.Value Is o Then Return pair.Key
            Next
            Throw New ArgumentException("The control is not in this array.")
        End Function

        Default Public ReadOnly Property Item(ByVal index As Short) As T
            Get
                Return CType(Controls(index), T)
            End Get
        End Property

        Public ReadOnly Property Count() As Short
            Get
                Return CShort(Controls.Count)
            End Get
        End Property

        Protected Overridable Sub HookUpEvents(ByVal o As Control)
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    ''' <summary>
    ''' This stub forwards only TextChanged, while the library's TextBoxArray also raises the boxes'
    ''' other events, such as Click and KeyPress.
    ''' </summary>
    Public Class TextBoxArray
        Inherits BaseControlArray(Of TextBox)
        Public Event TextChanged As EventHandler
        Public Sub New(ByVal container As IContainer)
            MyBase.New(container)
        End Sub
        Protected Overrides Sub HookUpEvents(ByVal o As Control)
            AddHandler o.TextChanged, Sub(sender, e) RaiseEvent TextChanged(sender, e)
        End Sub
    End Class

    ''' <summary>
    ''' This LabelArray forwards no events at all, while the library's LabelArray raises the labels'
    ''' events, such as Click.
    ''' </summary>
    Public Class LabelArray
        Inherits BaseControlArray(Of Label)
        Public Sub New(ByVal container As IContainer)
            MyBase.New(container)
        End Sub
    End Class

    Public Class GroupBoxArray
        Inherits BaseControlArray(Of GroupBox)
        Public Sub New(ByVal container As IContainer)
            MyBase.New(container)
        End Sub
    End Class

    Public Class ComboBoxArray
        Inherits BaseControlArray(Of ComboBox)
        Public Event SelectedIndexChanged As EventHandler
        Public Sub New(ByVal container As IContainer)
            MyBase.New(container)
        End Sub
        Protected Overrides Sub HookUpEvents(ByVal o As Control)
            AddHandler CType(o, ComboBox).SelectedIndexChanged, Sub(sender, e) RaiseEvent SelectedIndexChanged(sender, e)
        End Sub
    End Class

    Public Class CheckBoxArray
        Inherits BaseControlArray(Of CheckBox)
        Public Event CheckStateChanged As EventHandler
        Public Sub New(ByVal container As IContainer)
            MyBase.New(container)
        End Sub
        Protected Overrides Sub HookUpEvents(ByVal o As Control)
            AddHandler CType(o, CheckBox).CheckStateChanged, Sub(sender, e) RaiseEvent CheckStateChanged(sender, e)
        End Sub
    End Class

    Public Class RadioButtonArray
        Inherits BaseControlArray(Of RadioButton)
        Public Event CheckedChanged As EventHandler
        Public Sub New(ByVal container As IContainer)
            MyBase.New(container)
        End Sub
        Protected Overrides Sub HookUpEvents(ByVal o As Control)
            AddHandler CType(o, RadioButton).CheckedChanged, Sub(sender, e) RaiseEvent CheckedChanged(sender, e)
        End Sub
    End Class

    Public Module Support
        ''' <summary>VB6 Format: date tokens YYYY, DD, SS and MM (minutes after HH) as VB6 reads them.</summary>
        Public Function Format(ByVal expression As Object, Optional ByVal style As String = "") As String
            If TypeOf expression Is Date Then
                style = style.Replace("YYYY", "yyyy").Replace("DD", "dd").Replace("SS", "ss").Replace("HH:MM", "HH:mm")
            End If
            Return Strings.Format(expression, style)
        End Function

        ''' <summary>Sets the item at index of the list, or adds it when the list is that short.</summary>
        Public Sub SetItemString(ByVal list As ComboBox, ByVal index As Integer, ByVal text As String)
            If index < list.Items.Count Then
                list.Items(index) = text
            Else
                list.Items.Insert(list.Items.Count, text)
            End If
        End Sub
    End Module
End Namespace
