''' <summary>
''' Checks the main menu: it has 19 DotNetBar buttons, its About button opens one About window, and
''' a tool window opens again after being closed. Visual Basic default instances are recreated once
''' the earlier instance is disposed.
''' </summary>
Public Class MainFormTests

    <Fact>
    Public Sub MainMenuOpensItsWindows()
        NewDrivesRoot()
        Dim main As MainForm = Forms.MainForm
        main.Show()
        Assert.Equal(19, main.Controls.OfType(Of DevComponents.DotNetBar.ButtonX).Count)
        Dim closed As List(Of String) = WhenShown("AboutForm")
        main.AboutButtonX.PerformClick()
        Assert.Equal(1, closed.Count)
        ' A tool window opens again after it was closed
        main.DiscToolsButtonX.PerformClick()
        Dim first As Form = Forms.ImageEditorForm
        first.Close()
        main.DiscToolsButtonX.PerformClick()
        Assert.True(Forms.ImageEditorForm.Visible)
        Forms.ImageEditorForm.Close()
        main.Close()
    End Sub
End Class
