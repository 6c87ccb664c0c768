Imports DevComponents.DotNetBar
Imports DevComponents.DotNetBar.Metro
Imports DevComponents.DotNetBar.Metro.ColorTables
Partial Public Class MainForm

#Region "About Dialog Box"

    Private Sub AboutButtonX_Click(ByVal e As Object, ByVal o As System.EventArgs) Handles AboutButtonX.Click
        'Show the about box
        adbox.ShowDialog()
    End Sub

#End Region


#Region "Update"

    Private Sub UpdateButtonX_Click(ByVal e As Object, ByVal o As EventArgs) Handles UpdateButtonX.Click

    End Sub
#End Region

#Region "Disc Tools"

    ''' <summary>
    ''' In these handlers e carries the sender and o the event arguments. Handles binds by
    ''' signature, so the names do not matter, but code added here must read the sender from e.
    ''' </summary>
    Private Sub DiscToolsButtonX_Click(ByVal e As Object, ByVal o As System.EventArgs) Handles DiscToolsButtonX.Click
        ' Show returns at once, so the main menu stays usable and several tool windows can be open
        ' together.
        DiscToolsForm.Show()
    End Sub

#End Region

#Region "Make Image"

    Private Sub MakeImageButtonX_Click(ByVal e As Object, ByVal o As System.EventArgs) Handles MakeImageButtonX.Click
        MakeImageForm.Show()
    End Sub

#End Region

#Region "Burn Image"

    Private Sub BurnImageButtonX_Click(ByVal e As Object, ByVal o As System.EventArgs) Handles BurnImageButtonX.Click
        BurnDiscImageform.Show()
    End Sub

#End Region

#Region "Disc to Disc"

    Private Sub DiscCopyButtonX_Click(ByVal e As Object, ByVal o As System.EventArgs) Handles DiscCopyButtonX.Click
        DiscToDiscForm.Show()
    End Sub

#End Region

#Region "Erase Disc"

    Private Sub EraseDiscButtonX_Click(ByVal e As Object, ByVal o As System.EventArgs) Handles EraseDiscButtonX.Click
        EraseDiscform.Show()
    End Sub

#End Region

#Region "Data CD"

    Private Sub DataCDButtonX_Click(ByVal e As Object, ByVal o As System.EventArgs) Handles DataCDButtonX.Click
        CompactDiscForm.Show()
    End Sub

#End Region

#Region "Reregioning"

    Private Sub RegionButtonX_Click(ByVal e As Object, ByVal o As System.EventArgs) Handles RegionButtonX.Click
        ' ShowDialog blocks this handler and the main menu until sn is closed.
        sn.ShowDialog()
    End Sub

#End Region

#Region "Style"

    Private Sub StyleButtonX_Click(ByVal e As Object, ByVal o As System.EventArgs) Handles StyleButtonX.Click
        stylebox.Show()
    End Sub

#End Region

#Region "Register"

    Private Sub RegisterButtonX_Click(ByVal e As Object, ByVal o As System.EventArgs) Handles RegisterButtonX.Click
        ' This is modal like the region dialog, so nothing after this call runs until reg closes.
        reg.ShowDialog()
    End Sub

#End Region

#Region "AudioCD"

    Private Sub AudioButtonX_Click(ByVal e As Object, ByVal o As System.EventArgs) Handles AudioButtonX.Click
        ' The audio, video, drive data, region, register, about and RIP windows open modally, and
        ' the rest open modeless. Switching one between Show and ShowDialog changes whether the
        ' menu can be clicked while it is open.
        Audioform.ShowDialog()
    End Sub

#End Region

#Region "DVD Video"

    Private Sub VideoButtonX_Click(ByVal e As Object, ByVal o As System.EventArgs) Handles VideoButtonX.Click
        Videoform.ShowDialog()
    End Sub

#End Region

#Region "Drive Info"

    Private Sub DriveInfoButtonX_Click(ByVal e As Object, ByVal o As System.EventArgs) Handles DriveInfoButtonX.Click
        DriveInfoform.Show()
    End Sub

#End Region

#Region "Drive Data"

    Private Sub DriveDataButtonX_Click(ByVal e As Object, ByVal o As System.EventArgs) Handles DriveDataButtonX.Click
        DriveData.ShowDialog()
    End Sub

#End Region

#Region "DVD Data"

    Private Sub DataDVDButtonX_Click(ByVal e As Object, ByVal o As System.EventArgs) Handles DataDVDButtonX.Click
        Dvddataform.Show()
    End Sub

#End Region

#Region "Blu Ray Data"

    Private Sub DataBDButtonX_Click(ByVal e As Object, ByVal o As System.EventArgs) Handles DataBDButtonX.Click
        Bddataform.Show()
    End Sub

#End Region

#Region "Support"

    Private Sub SupportButtonX_Click(ByVal e As Object, ByVal o As System.EventArgs) Handles SupportButtonX.Click
        Supportform.Show()
    End Sub

#End Region

#Region "READ THIS"

    Private Sub RIPButtonX_Click(ByVal e As Object, ByVal o As System.EventArgs) Handles RIPButtonX.Click
        Tts.ShowDialog()
    End Sub

#End Region


End Class
