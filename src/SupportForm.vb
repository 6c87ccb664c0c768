''' <summary>
''' Help and support: the problem described here goes by mail to the order address.
''' </summary>
Public Class SupportForm

    Private Sub SendButtonX_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles SendButtonX.Click
        System.Diagnostics.Process.Start("mailto:orders@mail.example?subject=Drive Director Support&body=" + ProblemTextBoxX.Text)
    End Sub

    Private Sub CloseButtonX_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles CloseButtonX.Click
        Me.Close()
    End Sub
End Class
