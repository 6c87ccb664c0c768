''' <summary>
''' About dialog: OK closes it, and the system button shows a modal system information dialog.
''' </summary>
Public Class AboutForm

    Private Sub OKButtonX_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OKButtonX.Click
        Me.Close()
    End Sub

    Private Sub SystemButtonX_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SystemButtonX.Click
        ' Using disposes the dialog once ShowDialog returns.
        Using fr As SystemInfoForm = New SystemInfoForm
            fr.ShowDialog(Me)
        End Using
    End Sub

End Class
