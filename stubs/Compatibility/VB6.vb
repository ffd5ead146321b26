' Stand-in for Microsoft.VisualBasic.Compatibility, the VB6 compatibility library, which is
' Windows-only and not served on this machine. It holds only what PMACS's upgraded forms use: the
' control arrays of the designers and the VB6 helper functions.
Imports System.Collections.Generic
Imports System.ComponentModel
Imports System.Windows.Forms

Namespace Microsoft.VisualBasic.Compatibility.VB6

    ''' <summary>
    ''' A VB6 control array: elements are registered with SetIndex and found with GetIndex; a Click
    ''' or DoubleClick on any element is raised by the array with that element as sender.
    ''' </summary>
    Public MustInherit Class BaseControlArray(Of T As Control)
        Inherits Component
        Implements ISupportInitialize

        Private ReadOnly elements As New SortedList(Of Short, Control)

        Public Event Click As EventHandler
        Public Event DoubleClick As EventHandler

        Protected Sub New(ByVal container As IContainer)
            If container IsNot Nothing Then container.Add(Me)
        End Sub

        Public Sub SetIndex(ByVal element As Control, ByVal index As Short)
            elements(index) = element
            AddHandler element.Click, AddressOf OnElementClick
            AddHandler element.DoubleClick, AddressOf OnElementDoubleClick
        End Sub

        Public Function GetIndex(ByVal element As Control) As Short
            Dim position As Integer = elements.IndexOfValue(element)
            If position < 0 Then Throw New ArgumentException("The control is not an element of this array.")
            Return elements.Keys(position)
        End Function

        Default Public ReadOnly Property Item(ByVal index As Short) As T
            Get
                Return CType(elements(index), T)
            End Get
        End Property

        Private Sub OnElementClick(ByVal sender As Object, ByVal e As EventArgs)
            RaiseEvent Click(sender, e)
        End Sub

        Private Sub OnElementDoubleClick(ByVal sender As Object, ByVal e As EventArgs)
            RaiseEvent DoubleClick(sender, e)
        End Sub

        ' Elements are registered one by one, so the designer's initialization brackets have
        ' nothing to defer.
        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    Public Class ButtonArray
        Inherits BaseControlArray(Of Button)
        Public Sub New(ByVal container As IContainer)
            MyBase.New(container)
        End Sub
    End Class

    Public Class LabelArray
        Inherits BaseControlArray(Of Label)
        Public Sub New(ByVal container As IContainer)
            MyBase.New(container)
        End Sub
    End Class

    Public Class TextBoxArray
        Inherits BaseControlArray(Of TextBox)
        Public Sub New(ByVal container As IContainer)
            MyBase.New(container)
        End Sub
    End Class

    Public Class RadioButtonArray
        Inherits BaseControlArray(Of RadioButton)
        Public Sub New(ByVal container As IContainer)
            MyBase.New(container)
        End Sub
    End Class

    Public Class PanelArray
        Inherits BaseControlArray(Of Panel)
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

    ''' <summary>
    ''' VB6 measured in twips: 1440 to the inch, which at 96 dots per inch is 15 to the pixel.
    ''' </summary>
    Public Module Support
        Private Const TwipsPerPixel As Double = 1440.0 / 96.0

        Public Function Format(ByVal expression As Object, Optional ByVal style As String = "") As String
            Return Strings.Format(expression, style)
        End Function

        Public Function PixelsToTwipsX(ByVal x As Double) As Double
            Return x * TwipsPerPixel
        End Function

        Public Function PixelsToTwipsY(ByVal y As Double) As Double
            Return y * TwipsPerPixel
        End Function

        Public Function TwipsToPixelsX(ByVal x As Double) As Double
            Return x / TwipsPerPixel
        End Function
    End Module

End Namespace
