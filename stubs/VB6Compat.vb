' Stand-in for the control arrays of Microsoft.VisualBasic.Compatibility.VB6 (LabelArray, TextBoxArray, GroupBoxArray).
Imports System.ComponentModel
Imports System.Windows.Forms

Namespace Microsoft.VisualBasic.Compatibility.VB6

    ' Holds controls by Short index and raises each control's events with that control as sender.
    Public MustInherit Class BaseControlArray(Of T As Control)
        Inherits Component
        Implements ISupportInitialize, IEnumerable

        Private ReadOnly byIndex As New SortedDictionary(Of Short, T)
        Private ReadOnly byControl As New Dictionary(Of T, Short)

        Public Event Click As EventHandler
        Public Event DoubleClick As EventHandler
        Public Event TextChanged As EventHandler
        Public Event Enter As EventHandler
        Public Event Leave As EventHandler
        Public Event Validated As EventHandler
        Public Event Validating As CancelEventHandler
        Public Event KeyPress As KeyPressEventHandler
        Public Event KeyDown As KeyEventHandler
        Public Event KeyUp As KeyEventHandler
        Public Event MouseDown As MouseEventHandler
        Public Event MouseUp As MouseEventHandler
        Public Event MouseMove As MouseEventHandler

        Protected Sub New()
        End Sub

        Protected Sub New(ByVal container As IContainer)
            If container IsNot Nothing Then container.Add(Me)
        End Sub

        ''' <summary>
        ''' Indexes come only from calls to SetIndex, as the class offers no Index extender property
        ''' to the designer the way the compatibility library's control arrays do, nor a way to take
        ''' a control out.
        ''' </summary>
        Public Sub SetIndex(ByVal o As T, ByVal index As Short)
            Dim old As Short
            If byControl.TryGetValue(o, old) Then
                byIndex.Remove(old)
            Else
                AddHandler o.Click, Sub(s, e) RaiseEvent Click(s, e)
                AddHandler o.DoubleClick, Sub(s, e) RaiseEvent DoubleClick(s, e)
                AddHandler o.TextChanged, Sub(s, e) RaiseEvent TextChanged(s, e)
                AddHandler o.Enter, Sub(s, e) RaiseEvent Enter(s, e)
                AddHandler o.Leave, Sub(s, e) RaiseEvent Leave(s, e)
                AddHandler o.Validated, Sub(s, e) RaiseEvent Validated(s, e)
                AddHandler o.Validating, Sub(s, e) RaiseEvent Validating(s, e)
                AddHandler o.KeyPress, Sub(s, e) RaiseEvent KeyPress(s, e)
                AddHandler o.KeyDown, Sub(s, e) RaiseEvent KeyDown(s, e)
                AddHandler o.KeyUp, Sub(s, e) RaiseEvent KeyUp(s, e)
                AddHandler o.MouseDown, Sub(s, e) RaiseEvent MouseDown(s, e)
                AddHandler o.MouseUp, Sub(s, e) RaiseEvent MouseUp(s, e)
                AddHandler o.MouseMove, Sub(s, e) RaiseEvent MouseMove(s, e)
            End If
            byControl(o) = index
            byIndex(index) = o
        End Sub

        Public Function GetIndex(ByVal o As T) As Short
            Dim i As Short
            If byControl.TryGetValue(o, i) Then Return i
            Return -1
        End Function

        Default Public ReadOnly Property Item(ByVal index As Short) As T
            Get
                Dim o As T = Nothing
                If Not byIndex.TryGetValue(index, o) Then Throw New IndexOutOfRangeException("Control array element " & index & " doesn't exist")
                Return o
            End Get
        End Property

        Public ReadOnly Property Count() As Short
            Get
                Return CShort(byIndex.Count)
            End Get
        End Property

        Public Function LBound() As Short
            If byIndex.Count = 0 Then Return 0
            Return byIndex.Keys.First()
        End Function

        Public Function UBound() As Short
            If byIndex.Count = 0 Then Return -1
            Return byIndex.Keys.Last()
        End Function

        Public Function GetEnumerator() As IEnumerator Implements IEnumerable.GetEnumerator
            Return byIndex.Values.GetEnumerator()
        End Function

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    Public Class LabelArray
        Inherits BaseControlArray(Of Label)
        Public Sub New()
        End Sub
        Public Sub New(ByVal container As IContainer)
            MyBase.New(container)
        End Sub
    End Class

    Public Class TextBoxArray
        Inherits BaseControlArray(Of TextBox)
        Public Sub New()
        End Sub
        Public Sub New(ByVal container As IContainer)
            MyBase.New(container)
        End Sub
    End Class

    Public Class GroupBoxArray
        Inherits BaseControlArray(Of GroupBox)
        Public Sub New()
        End Sub
        Public Sub New(ByVal container As IContainer)
            MyBase.New(container)
        End Sub
    End Class

End Namespace
