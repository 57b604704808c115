' Stand-in for the VB6 compatibility library (Microsoft.VisualBasic.Compatibility), which Mono
' lacks: VB6.TextBoxArray with only the members that Form1 calls. It holds the text boxes of a
' VB6 control array under their indices.
Imports System.ComponentModel
Imports System.Windows.Forms

Namespace Microsoft.VisualBasic.Compatibility.VB6
    Public Class TextBoxArray
        Inherits Component
        Implements ISupportInitialize

        Private ReadOnly boxes As New Dictionary(Of Short, TextBox)

        Public Sub New(ByVal container As IContainer)
            container.Add(Me)
        End Sub

        Public Sub SetIndex(ByVal box As TextBox, ByVal index As Short)
            boxes(index) = box
        End Sub

        Default Public ReadOnly Property Item(ByVal index As Short) As TextBox
            Get
                Return boxes(index)
            End Get
        End Property

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class
End Namespace
