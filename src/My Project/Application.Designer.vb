Namespace My

    Partial Friend Class MyApplication

        Protected Overrides Sub OnCreateMainForm()
            Me.MainForm = Global.Drive_Director.MainForm
        End Sub

    End Class

End Namespace
