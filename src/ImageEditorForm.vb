' Keeps one Burner for the form's lifetime: it is created on load and its FreeWinASPI is called on
' closing. The refresh button clears the drive combo tree and the file list, then refills the tree
' with one node per entry in the burner's PhysicalDriveList.
Imports FoxSDK
Imports System.Runtime.InteropServices
Imports System.IO
Public Class ImageEditorForm
    Dim MY_BURN As Burner

    Private Sub ImageEditorForm_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        MY_BURN = New Burner()
    End Sub

    Private Sub ImageEditorForm_FormClosing(sender As Object, e As FormClosingEventArgs) Handles MyBase.FormClosing
        ' The Nothing check covers a close that happens without Load having assigned the burner.
        If Not MY_BURN Is Nothing Then
            MY_BURN.FreeWinASPI()
        End If
    End Sub

    Private Sub RefreshDevices_Click(sender As Object, e As EventArgs) Handles RefreshButtonX.Click
        ' Clear Combobox
        Call Setup_ComboTree()
        ' Clear iso files
        listViewRightPanel.Items.Clear()
        ' Let the application process other events
        Application.DoEvents()
        ' Refill File List
        Call Refresh_Physical_Drives()


    End Sub

    Private Sub Setup_ComboTree()
        DriveComboTree.Nodes.Clear()
        DriveComboTree.Refresh()
    End Sub

    Private Sub Refresh_Physical_Drives()
        Dim DriveItem As DevComponents.AdvTree.Node
        ' Clearing here too means the tree never holds duplicate drives, even when this is called
        ' without Setup_ComboTree.
        DriveComboTree.Nodes.Clear()
        DriveComboTree.Refresh()

        ' Loop Physical Drive List and add each device to the combo
        For Each Drive As PhysicalDrives In MY_BURN.PhysicalDriveList
            ' Add to device list
            DriveItem = New DevComponents.AdvTree.Node() With {.Text = Drive.ProductID}
            ' The tag keeps the whole drive object, so a selected node leads back to its device
            ' rather than only to its ProductID text.
            DriveItem.Tag = Drive
            DriveComboTree.Nodes.Add(DriveItem)
        Next

    End Sub


    Private Sub Mount_Click(sender As Object, e As MouseEventArgs) Handles MountButtonX.MouseClick


    End Sub
End Class
