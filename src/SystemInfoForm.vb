''' <summary>
''' This computer's facts.
''' </summary>
Public Class SystemInfoForm

    Private Sub SystemInfoForm_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Clears the list first so that only the six rows below show.
        InfoListViewEx.Items.Clear()
        ' Environment.OSVersion gives the platform and the version number as one string.
        InfoListViewEx.Items.Add(New ListViewItem(New String() {"System", Environment.OSVersion.ToString}))
        InfoListViewEx.Items.Add(New ListViewItem(New String() {"Machine Name", Environment.MachineName}))
        InfoListViewEx.Items.Add(New ListViewItem(New String() {"User Name", Environment.UserName}))
        InfoListViewEx.Items.Add(New ListViewItem(New String() {"Processors", Environment.ProcessorCount.ToString}))
        ' Total physical memory comes in bytes and is divided by 1,048,576 for MB with no
        ' decimals, so 8,589,934,592 bytes shows as 8,192 MB.
        InfoListViewEx.Items.Add(New ListViewItem(New String() {"Memory", (My.Computer.Info.TotalPhysicalMemory / 1048576).ToString("N0") + " MB"}))
        InfoListViewEx.Items.Add(New ListViewItem(New String() {"Runtime Version", Environment.Version.ToString}))
    End Sub

    Private Sub OKButtonX_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles OKButtonX.Click
        Me.Close()
    End Sub
End Class
