''' <summary>
''' The Blu-ray data window: the DVD data window under its own title.
''' </summary>
Public Class DataBDForm
    Inherits DataDVDForm

    Public Sub New()
        MyBase.New()
        Me.Text = "Data Blu-ray"
    End Sub
End Class
