''' <summary>
''' Reads the text aloud.
''' </summary>
Public Class RIPForm

    Private Sub SpeakButtonX_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles SpeakButtonX.Click
        ' Speak returns once the whole text has been read
        Using Voice As New System.Speech.Synthesis.SpeechSynthesizer
            Voice.Speak(ReadTextBoxX.Text)
        End Using
    End Sub

    Private Sub CloseButtonX_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles CloseButtonX.Click
        Me.Close()
    End Sub
End Class
