' Acts as the main menu, where the button click handlers open task windows for disc tools, making
' and burning images, disc copy, erase, data, audio and video discs, drive details, style,
' registration and support. The handlers keep no state of their own, and every handler with a body
' does nothing but open its form, so they can fire in any order. Forms opened with Show leave the
' menu usable alongside them. Forms opened with ShowDialog block both the menu and the calling
' handler until they close.
Imports DevComponents.DotNetBar
Imports DevComponents.DotNetBar.Metro
Imports DevComponents.DotNetBar.Metro.ColorTables
Partial Public Class MainForm

#Region "About Dialog Box"

    Private Sub AboutButtonX_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles AboutButtonX.Click
        'Show the about box
        AboutForm.ShowDialog()
    End Sub

#End Region


#Region "Update"

    Private Sub UpdateButtonX_Click(ByVal sender As Object, ByVal e As EventArgs) Handles UpdateButtonX.Click

    End Sub
#End Region

#Region "Disc Tools"

    Private Sub DiscToolsButtonX_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles DiscToolsButtonX.Click
        ' Show returns at once, so the disc tools window stays open beside the menu and this
        ' handler ends before the user does anything in it.
        ImageEditorForm.Show()
    End Sub

#End Region

#Region "Make Image"

    Private Sub MakeImageButtonX_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles MakeImageButtonX.Click
        ImageMakeForm.Show()
    End Sub

#End Region

#Region "Burn Image"

    Private Sub BurnImageButtonX_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BurnImageButtonX.Click
        ' Burning opens modeless, like making, copying and erasing, so the menu stays clickable
        ' while the burn window is open.
        BurnDiscImageForm.Show()
    End Sub

#End Region

#Region "Disc to Disc"

    Private Sub DiscCopyButtonX_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles DiscCopyButtonX.Click
        DiscCopyForm.Show()
    End Sub

#End Region

#Region "Erase Disc"

    Private Sub EraseDiscButtonX_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles EraseDiscButtonX.Click
        EraseDiscForm.Show()
    End Sub

#End Region

#Region "Data CD"

    Private Sub DataCDButtonX_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles DataCDButtonX.Click
        DataCDForm.Show()
    End Sub

#End Region

#Region "Reregioning"

    Private Sub RegionButtonX_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles RegionButtonX.Click
        ' ShowDialog blocks this handler and the main menu until the region window is closed.
        RegionForm.ShowDialog()
    End Sub

#End Region

#Region "Style"

    Private Sub StyleButtonX_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles StyleButtonX.Click
        StyleForm.Show()
    End Sub

#End Region

#Region "Register"

    Private Sub RegisterButtonX_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles RegisterButtonX.Click
        ' This is modal like the region dialog, so nothing after this call runs until the register window closes.
        RegisterForm1.ShowDialog()
    End Sub

#End Region

#Region "AudioCD"

    Private Sub AudioButtonX_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles AudioButtonX.Click
        ' Audio and video discs open modally, unlike the data CD, DVD and Blu-ray windows, so the
        ' menu is blocked until their window closes.
        DiscAudioForm.ShowDialog()
    End Sub

#End Region

#Region "DVD Video"

    Private Sub VideoButtonX_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles VideoButtonX.Click
        DiscVideoForm.ShowDialog()
    End Sub

#End Region

#Region "Drive Info"

    Private Sub DriveInfoButtonX_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles DriveInfoButtonX.Click
        DiscInfoForm.Show()
    End Sub

#End Region

#Region "Drive Data"

    Private Sub DriveDataButtonX_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles DriveDataButtonX.Click
        ' Drive data opens modally while drive info above opens modeless, so of the two only the
        ' drive data window holds the menu.
        DriveDataForm.ShowDialog()
    End Sub

#End Region

#Region "DVD Data"

    Private Sub DataDVDButtonX_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles DataDVDButtonX.Click
        DataDVDForm.Show()
    End Sub

#End Region

#Region "Blu Ray Data"

    Private Sub DataBDButtonX_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles DataBDButtonX.Click
        ' Blu-ray data uses Show like the CD and DVD data buttons, so all three data windows can
        ' be open together.
        DataBDForm.Show()
    End Sub

#End Region

#Region "Support"

    Private Sub SupportButtonX_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles SupportButtonX.Click
        SupportForm.Show()
    End Sub

#End Region

#Region "READ THIS"

    Private Sub RIPButtonX_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles RIPButtonX.Click
        ' The RIP window also opens modally, so this handler returns only after that window is
        ' closed.
        RIPForm.ShowDialog()
    End Sub

#End Region


End Class
