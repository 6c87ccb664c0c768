Imports FoxSDK

''' <summary>
''' One row a drive: its name, media, capacity, free space and speeds.
''' </summary>
Public Class DriveDataForm

    Private Sub DriveDataForm_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim Index As Integer = 0
        Dim Drive As Drive = Drive.FromIndex(New ASPIInterface, Index)
        DriveListViewEx.Items.Clear()
        While Drive IsNot Nothing
            Dim DriveDisc As Disc = Disc.FromDrive(Drive)
            DriveListViewEx.Items.Add(New ListViewItem(New String() {Drive.Name, Drive.MediaType.ToString, ToMB(DriveDisc.Capacity), DriveDisc.DiscInfo.FreeSpace.ToString("N0") + " MB",
                (Drive.ReadSpeed / 1000).ToString("N0") + " KB/s", (Drive.WriteSpeeds.Max / 1000).ToString("N0") + " KB/s"}))
            Index += 1
            Drive = Drive.FromIndex(New ASPIInterface, Index)
        End While
    End Sub

    Private Function ToMB(ByVal Bytes As Long) As String
        ' Capacity comes in bytes and is shown as MB of 1,048,576 bytes with two decimals, so
        ' 734003200 gives 700.00 MB.
        Return (Bytes / 1048576).ToString("N2") + " MB"
    End Function

    Private Sub OKButtonX_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles OKButtonX.Click
        Me.Close()
    End Sub
End Class
