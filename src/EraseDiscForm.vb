' Erases the disc in the chosen drive, which DriveComboTree lists through
' Global_Members.ListDrives with drive indexes as tags. The erase click builds a Burner on that
' drive's disc, turns the erase button off and calls Disc.Erase. When the Burner raises EraseDone,
' the handler logs the outcome and turns the button on again.
Imports FoxSDK

''' <summary>
''' Erases the rewritable disc of the chosen drive.
''' </summary>
Public Class EraseDiscForm
    Private WithEvents MyBurner As Burner

    Private Sub ReportAppend(ByVal Text As String)
        ReportTextBoxX.AppendText(Now.ToLongTimeString + ": " + Text + vbCrLf)
    End Sub

    Private Sub EraseDiscForm_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim gDM As New Global_Members
        gDM.ListDrives(DriveComboTree)
    End Sub

    Private Sub EraseButtonX_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles EraseButtonX.Click
        If DriveComboTree.SelectedNode Is Nothing Then
            ReportAppend("No Drive selected for Erasing")
            Exit Sub
        End If
        MyBurner = New Burner()
        MyBurner.Disc = Disc.FromDrive(Drive.FromIndex(New ASPIInterface, DriveComboTree.SelectedNode.Tag))
        ReportAppend("Erasing disc...")
        EraseButtonX.Enabled = False
        MyBurner.Disc.Erase()
    End Sub

    Private Sub MyBurner_EraseDone(ByVal sender As Object, ByVal e As EraseDoneEventArgs) Handles MyBurner.EraseDone
        ' Any result other than Success is logged as a drive with no disc.
        ReportAppend(If(e.Result = Status.Success, "Done Erasing!", "There is no disc in the drive"))
        EraseButtonX.Enabled = True
    End Sub

    Private Sub CloseButtonX_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles CloseButtonX.Click
        Me.Close()
    End Sub
End Class
