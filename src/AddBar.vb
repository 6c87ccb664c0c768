Imports DevComponents.DotNetBar

Partial Public Class AddBar

#Region " Constructors "
    Sub New(Container As System.ComponentModel.IContainer)

        ' This call is required by the designer.
        InitializeComponent()

        ' Set after InitializeComponent, so the given container, Nothing from the parameterless
        ' constructor, replaces any assigned there.
        Me.components = Container

    End Sub

    ''' <summary>
    ''' Create a new instance of the <see cref="AddBar">AddBar</see> class.
    ''' </summary>
    Public Sub New()
        MyClass.New(Nothing)
    End Sub
#End Region

    Private Sub CrumbBar1_BeforeSelected(sender As Object, e As CrumbBarSelectionEventArgs)
    End Sub
End Class
