' Stand-in for System.Speech, which Mono lacks: hands the text on to Debian's espeak-ng, which speaks it aloud,
' or writes the speech to the WAV file that the environment variable SPEECH_WAV names.
Namespace System.Speech.Synthesis

    Public Class SpeechSynthesizer
        Implements IDisposable

        Public Sub Speak(ByVal textToSpeak As String)
            Dim wav As String = Environment.GetEnvironmentVariable("SPEECH_WAV")
            Dim args As String = If(String.IsNullOrEmpty(wav), "", "-w """ & wav & """ ") & "--stdin"
            Using p As Process = Process.Start(New ProcessStartInfo("espeak-ng", args) With {.UseShellExecute = False, .RedirectStandardInput = True})
                p.StandardInput.Write(textToSpeak)
                p.StandardInput.Close()
                p.WaitForExit()
            End Using
        End Sub

        Public Sub Dispose() Implements IDisposable.Dispose
        End Sub
    End Class

End Namespace
