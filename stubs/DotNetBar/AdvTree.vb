' Stand-in for the DotNetBar UI library (plain WinForms controls): namespace DevComponents.AdvTree.
Imports System.Drawing

Namespace DevComponents.AdvTree

    ''' <summary>One entry of a ComboTree: its text and image (shown), tag, tooltip and child nodes.</summary>
    Public Class Node
        Public Sub New()
        End Sub
        Public Sub New(ByVal text As String)
            Me.Text = text
        End Sub
        Public Property Text As String = ""
        Public Property Tag As Object
        Public Property Image As Image
        Public Property Tooltip As String = ""
        Public ReadOnly Property Nodes As New List(Of Node)
        Public Overrides Function ToString() As String
            Return Text
        End Function
    End Class

End Namespace
