' Burns a chosen image file onto the disc of a chosen drive and logs each step with its time.
' Loading fills DriveComboTree through Global_Members.ListDrives, whose node tags hold drive
' indexes. The burn click builds a Burner for that drive's disc, turns away a loaded disc that is
' not blank, gives it the path from ImageTextBoxX and starts it. Its Process and BurnDone events
' then move the progress bar and write the result to the log.
Imports FoxSDK

''' <summary>
''' Burns the files of a disc image (.iso) onto the blank disc of the chosen drive.
''' </summary>
Public Class BurnDiscImageForm
    Private WithEvents MyBurner As Burner

    Private Sub ReportAppend(ByVal Text As String)
        ReportTextBoxX.AppendText(Now.ToLongTimeString + ": " + Text + vbCrLf)
    End Sub

    Private Sub BurnDiscImageForm_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim gDM As New Global_Members
        gDM.ListDrives(DriveComboTree)
    End Sub

    Private Sub BrowseButtonX_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BrowseButtonX.Click
        Using OpenImage As New OpenFileDialog With {.Filter = "Disc Images (*.iso)|*.iso|All Files (*.*)|*.*"}
            If OpenImage.ShowDialog(Me) = DialogResult.OK Then ImageTextBoxX.Text = OpenImage.FileName
        End Using
    End Sub

    Private Sub BurnButtonX_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BurnButtonX.Click
        If DriveComboTree.SelectedNode Is Nothing Then
            ReportAppend("No Drive selected for Burning")
            Exit Sub
        End If
        ' Each click makes a new Burner, and because MyBurner is WithEvents the handlers below
        ' follow the new one.
        MyBurner = New Burner()
        MyBurner.Disc = Disc.FromDrive(Drive.FromIndex(New ASPIInterface, DriveComboTree.SelectedNode.Tag))
        ' An empty drive (Loaded false) passes this check and goes on to the burn.
        If MyBurner.Disc.Loaded AndAlso Not MyBurner.Disc.IsBlank Then
            ReportAppend("The disc is Not blank, please erase the disc before you proceed")
            Exit Sub
        End If
        MyBurner.SetBurnImage(ImageTextBoxX.Text)
        ' The burn goes on in the background and reports through the events below
        Dim ErrCode As ErrorCode = MyBurner.StartBurningProcess
        ReportAppend(ErrCode.ToString)
        ' Only a code of zero or less turns the button off, and BurnDone turns it on again.
        If Not ErrCode > 0 Then BurnButtonX.Enabled = False
    End Sub

    Private Sub MyBurner_Process(ByVal sender As Object, ByVal e As ProcessEventArgs) Handles MyBurner.Process
        CopyProgressBarX.Value = e.Percentage
    End Sub

    Private Sub MyBurner_BurnDone(ByVal sender As Object, ByVal e As BurnDoneEventArgs) Handles MyBurner.BurnDone
        ReportAppend(e.Status.ToString + ": " + e.Info)
        ReportAppend("Burning Time: " + e.TotalTime.TotalSeconds.ToString + " seconds!")
        BurnButtonX.Enabled = True
    End Sub

    Private Sub CloseButtonX_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles CloseButtonX.Click
        Me.Close()
    End Sub
End Class
