Partial Public Class AddBar
    Inherits DevComponents.DotNetBar.CrumbBar

#Region " Components "
    Private components As System.ComponentModel.IContainer
    Friend WithEvents ImageList As System.Windows.Forms.ImageList

    Protected Overloads Overrides Sub Dispose(Disposing As Boolean)
        MyBase.Dispose(Disposing)
    End Sub

#End Region

    Private Sub InitializeComponent()
    End Sub
End Class
