Imports System.Runtime.InteropServices
Imports System.IO
Imports System.Management

Public Class DataCDForm

#Region "Local Variables"
    Dim TIME As System.Diagnostics.Stopwatch
    Dim IsReady As Boolean
    Dim CancelPressed As Boolean
    ' Initialize the Burner
    WithEvents MyBurner As New FoxSDK.Burner()
    ' The drive interface that finds the drives by index
    Dim ASPI32Interface As New FoxSDK.ASPIInterface
#End Region


#Region "Functions"
    ''' <summary>
    ''' IsReady stays False while the lists, drives and settings are rebuilt, and is set back to
    ''' True only at the end.
    ''' </summary>
    Private Sub Reset()
        Me.Cursor = Cursors.WaitCursor
        IsReady = False
        DataListViewEx.Items.Clear()
        'Reset Settings
        Me.CancelButtonX.Visible = False
        Me.CopyButtonX.Visible = True
        Me.CopyProgressBarX.Text = "Copy: 0%"
        Me.CopyProgressBarX.Value = 0
        Me.BufferProgressBarX.Text = "Buffer: 100%"
        Me.BufferProgressBarX.Value = 0
        Me.DecodeProgressBarX.Text = "Encode: 0%"
        Me.DecodeProgressBarX.Value = 0
        ReportTextBoxX.Clear()
        'Refresh Data
        Call UpdateSettings()
        ListDataFiles()
        ListCDDevices(DriveComboTree)
        ' Set the default project to cd/dvd-rom
        MyBurner.ProjectType = FoxSDK.ProjectType.CD_DVD_ROM

        ReportTextBoxX.AppendText(Now.ToLongTimeString + ": Finished refreshing data!" + vbCrLf)
        Me.Cursor = Cursors.Default
        IsReady = True
    End Sub
    ''' <summary>
    ''' Recursively sums the lengths of all files below the directory. The function name serves as
    ''' the accumulator and starts at 0, so an empty tree returns 0. Errors from unreadable folders
    ''' are not caught here.
    ''' </summary>
    Public Shared Function GetDirectoryFileSize(ByVal hDirectoryInfo As DirectoryInfo) As Long
        Dim strFile As String
        Dim FileInfo As FileInfo
        Dim lngSubDirectorySize As Long = 0
        Dim oDirectoryInfo As System.IO.DirectoryInfo
        For Each strFile In Directory.GetFiles(hDirectoryInfo.FullName)
            FileInfo = New FileInfo(strFile)
            GetDirectoryFileSize = GetDirectoryFileSize + FileInfo.Length
        Next
        For Each oDirectoryInfo In hDirectoryInfo.GetDirectories
            lngSubDirectorySize = lngSubDirectorySize + GetDirectoryFileSize(oDirectoryInfo)
        Next
        GetDirectoryFileSize = GetDirectoryFileSize + lngSubDirectorySize
    End Function
    ''' <summary>
    ''' Uses binary steps of 1024 and rounds to two decimals; for example, 1536 gives "1.5 Kb" and
    ''' 3221225472 gives "3 Gb". The thresholds test the absolute value, so -2048 gives "-2 Kb".
    ''' Values under 1024 are returned unrounded with " Bytes".
    ''' </summary>
    Public Function Format_Size(ByVal Output_Size As Double) As String

        Select Case Math.Abs(Output_Size)

            Case Is >= Math.Pow(1024, 4)
                Return Math.Round(Output_Size / Math.Pow(1024, 4), 2) & " Tb"

            Case Is >= Math.Pow(1024, 3)
                Return Math.Round(Output_Size / Math.Pow(1024, 3), 2) & " Gb"

            Case Is >= Math.Pow(1024, 2)
                Return Math.Round(Output_Size / Math.Pow(1024, 2), 2) & " Mb"

            Case Is >= 1024
                Return Math.Round(Output_Size / 1024, 2) & " Kb"

            Case Else
                Return CStr(Output_Size) & " Bytes"

        End Select

    End Function
    ''' <summary>
    ''' Fills the Burn tab's drive list and its speed list with the write speeds of every drive. A drive node's
    ''' tooltip is "index name: media", which the Burn click parses; a speed node's tooltip is the speed value.
    ''' </summary>
    Private Sub UpdateSettings()
        Dim Speeds As New List(Of Integer)
        ListCDDevices(WriteComboTree)
        For Each DriveNode As DevComponents.AdvTree.Node In WriteComboTree.Nodes
            Speeds.AddRange(FoxSDK.Drive.FromIndex(ASPI32Interface, DriveNode.Tooltip.Split(" ")(0)).WriteSpeeds)
        Next
        SpeedComboTree.Nodes.Clear()
        For Each Speed As Integer In Speeds.Distinct.OrderByDescending(Function(e) e)
            SpeedComboTree.Nodes.Add(New DevComponents.AdvTree.Node(Format_Size(Speed) + "/s") With {.Tooltip = Speed})
        Next
    End Sub
    ''' <summary>
    ''' Lists every drive in the tree, by index until no drive answers.
    ''' </summary>
    Private Sub ListCDDevices(ByVal Tree As DevComponents.DotNetBar.Controls.ComboTree)
        Dim Index As Integer = 0
        Dim Drive As FoxSDK.Drive = FoxSDK.Drive.FromIndex(ASPI32Interface, Index)
        Tree.Nodes.Clear()
        While Drive IsNot Nothing
            Tree.Nodes.Add(New DevComponents.AdvTree.Node(Drive.Name) With {.Tooltip = Index.ToString + " " + Drive.Name + ": " + Drive.MediaType.ToString})
            Index += 1
            Drive = FoxSDK.Drive.FromIndex(ASPI32Interface, Index)
        End While
    End Sub
    ''' <summary>
    ''' Shows the total size of the listed files and folders.
    ''' </summary>
    Private Sub ListDataFiles()
        Dim TotalSize As Long = 0
        For Each item As DevComponents.DotNetBar.Controls.ListViewItemEx In DataListViewEx.Items
            If item.ImageKey = "folder" Then
                TotalSize += GetDirectoryFileSize(New DirectoryInfo(item.SubItems(0).Tooltip))
            Else
                TotalSize += New FileInfo(item.SubItems(0).Tooltip).Length
            End If
        Next
        CalcSizeLabelX.Text = Format_Size(TotalSize)
    End Sub
    Private Sub AddDataFile()
        Using OpenFile As New OpenFileDialog With {.Multiselect = True, .Title = "Add Files"}
            If OpenFile.ShowDialog(Me) = DialogResult.OK Then AddDataFile(OpenFile.FileNames)
        End Using
    End Sub
    ''' <summary>
    ''' Adds each file with its name, type and size; the first sub item's tooltip keeps the full path.
    ''' </summary>
    Friend Sub AddDataFile(ByVal Files() As String)
        For Each File As String In Files
            Dim Info As New FileInfo(File)
            AddDataItem(Info.Name, Info.Extension, Info.Length, Info.FullName, "file")
        Next
        ListDataFiles()
    End Sub
    Private Sub AddDataFolder()
        Using OpenFolder As New FolderBrowserDialog
            If OpenFolder.ShowDialog(Me) = DialogResult.OK Then AddDataFolder(OpenFolder.SelectedPath)
        End Using
    End Sub
    Friend Sub AddDataFolder(ByVal Folder As String)
        Dim Info As New DirectoryInfo(Folder)
        AddDataItem(Info.Name, "Folder", GetDirectoryFileSize(Info), Info.FullName, "folder")
        ListDataFiles()
    End Sub
    Private Sub AddDataItem(ByVal Name As String, ByVal Type As String, ByVal Size As Long, ByVal FullPath As String, ByVal Key As String)
        Dim item As New DevComponents.DotNetBar.Controls.ListViewItemEx(New String() {Name, Type, Format_Size(Size)})
        item.ImageKey = Key
        item.SubItems(0).Tooltip = FullPath
        DataListViewEx.Items.Add(item)
    End Sub
    Private Sub DeleteFolderFile()
        For Each item As ListViewItem In DataListViewEx.SelectedItems.Cast(Of ListViewItem).ToList
            item.Remove()
        Next
        ListDataFiles()
    End Sub
#End Region

#Region "Procedures"

    Private Sub DataCDForm_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Call Reset()

    End Sub

    ''' <summary>
    ''' The burner's disc is released when the form closes.
    ''' </summary>
    Private Sub DataCDForm_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' Get rid of the reference to the drive
        MyBurner.Disc = Nothing
    End Sub

    Private Sub AddFileButtonX_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AddFileButtonX.Click
        AddDataFile()
    End Sub

    Private Sub AddFolderButtonX_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AddFolderButtonX.Click
        AddDataFolder()
    End Sub

    ''' <summary>
    ''' Both the Refresh and Reset buttons land here.
    ''' </summary>
    Private Sub RefreshButtonX_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RefreshButtonX.Click, ResetButtonX.Click
        ' Turn report writing back on
        If ReportTextBoxX.Visible = False Then ReportTextBoxX.Visible = True
        Call Reset()
    End Sub

    Private Sub DeleteButtonX_Click(ByVal sender As Object, ByVal e As EventArgs) Handles DeleteDataButtonX.Click
        DeleteFolderFile()
    End Sub

    Private Sub LabelsButtonX_Click(ByVal sender As Object, ByVal e As EventArgs) Handles LabelsButtonX.Click
        ' Make a new data CD label printing form
        Dim PrintForm As New DataCDLabelPrintForm()
        PrintForm.Show()
    End Sub

#Region "Burning Procedures"
    Private Sub CopyButtonX_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CopyButtonX.Click
        Dim drive As FoxSDK.Drive = Nothing
        ' Create the sound to make the notification to the user
        Dim soundPlayer As New System.Media.SoundPlayer("sounds/burn.wav")

        ' Missing data and a missing drive are checked first, so neither the drive nor the burner
        ' is touched until both are present.
        If Me.DataListViewEx.Items.Count = 0 Then
            soundPlayer.Load()
            soundPlayer.Play()
            MsgBox("No Data selected for Burning", MsgBoxStyle.Exclamation)
            ReportTextBoxX.AppendText(Now.ToLongTimeString + ": No Data selected for Burning" + vbCrLf)
            Exit Sub
        End If
        If WriteComboTree.SelectedNode Is Nothing Then
            soundPlayer.Load()
            soundPlayer.Play()
            MsgBox("No Drive selected for Burning", MsgBoxStyle.Exclamation)
            ReportTextBoxX.AppendText(Now.ToLongTimeString + ": No Drive selected for Burning" + vbCrLf)

            Exit Sub
        End If
        'Parse Drive Index
        Dim Drives() As String = WriteComboTree.SelectedNode.Tooltip.Split(":")
        'Separate Drive Index from Description
        Dim DriveIndex() As String = Drives(0).Split(" ")
        ' The tooltip is expected to start with the drive index, then a space, then a description,
        ' then a colon. For a tooltip such as "1 Name: more", splitting on ':' and then on ' '
        ' leaves "1".
        drive = FoxSDK.Drive.FromIndex(ASPI32Interface, DriveIndex(0))

        ' Check is drive exists
        If (Not (drive Is Nothing)) Then
            ' DiscList is polled every five seconds until it contains this drive. The disc is only
            ' bound to the burner once the drive has one loaded.
            Dim disclist As New DiscList
            ' Sleep the Thread until disc is loaded
            While (Not disclist.Contains(drive))
                ' Sleep the current Thread for 5 seconds before checking again
                System.Threading.Thread.Sleep(5000)
            End While
            ' Disc loaded, now use this drive to create a new disc
            MyBurner.Disc = FoxSDK.Disc.FromDrive(drive)
        Else
            soundPlayer.Load()
            soundPlayer.Play()
            MsgBox("There Is No Device Attached", MsgBoxStyle.Exclamation)
            Exit Sub
        End If
        ' If the disc is not readable
        If MyBurner.Disc.IsReadable = False Then
            soundPlayer.Load()
            soundPlayer.Play()
            MsgBox("The disc is corrupt or it Is Not readable", MsgBoxStyle.Exclamation)
            ReportTextBoxX.AppendText(Now.ToLongTimeString + ": The disc is corrupt or it Is Not readable" + vbCrLf)
            Exit Sub
        End If

        ' if the disc is not blank or closed we will be either appending files to the disc (multisession)
        ' or overwriting/recoding a rewritable disc
        ' if CloseMultiSession is enabled, people will not be able to make another session on the disc
        If MyBurner.Disc.IsBlank = False AndAlso EraseCheckBox.Checked = False Then
            soundPlayer.Load()
            soundPlayer.Play()
            MsgBox("The disc is Not blank, please erase the disc before you proceed", MsgBoxStyle.Exclamation)
            ReportTextBoxX.AppendText(Now.ToLongTimeString + ": The disc is Not blank, please erase the disc before you proceed" + vbCrLf)
            Exit Sub
        End If

        ' Preparing to write data
        ' Set the buffer progress bar to 100% full just for looks
        BufferProgressBarX.Value = 100

        ' Add the files and folder you want to write to the project, which holds nothing from an earlier burn
        MyBurner.ProjectFileSystem.Files.Clear()
        MyBurner.ProjectFileSystem.Directories.Clear()
        For Each item As DevComponents.DotNetBar.Controls.ListViewItemEx In DataListViewEx.Items
            ' The ImageKey test is case-sensitive. Only items keyed exactly "folder" become
            ' directories, and every other item is added as a single file. For both, the visible
            ' text is the name on the disc and the tooltip must hold the full source path.
            If item.ImageKey = "folder" Then
                ' Add a directory and name it what the user entered
                MyBurner.ProjectFileSystem.Directories.Add(item.SubItems(0).Text())
                ' Add the files in the directory
                MyBurner.ProjectFileSystem.Directories(item.SubItems(0).Text).AddContentsFromDirectory(item.SubItems(0).Tooltip)
            Else
                ' Add a file
                MyBurner.ProjectFileSystem.Files.Add(item.SubItems(0).Text(), item.SubItems(0).Tooltip)
            End If
        Next

        ' Check the write parameters of the selected Write Speed
        MyBurner.Disc.WriteParameters.WriteMethod = FoxSDK.WriteMethod.SessionAtOnce
        'strangely (or not), TAO does not work, it simulates fine but does not actually write.
        If SpeedComboTree.SelectedNode IsNot Nothing Then MyBurner.Disc.WriteParameters.WriteSpeed = SpeedComboTree.SelectedNode.Tooltip 'tooltip contains the proper speed value       
        ' The copy bar is cleared before the burn so that progress from a previous run is not
        ' shown.
        CopyProgressBarX.Value = 0
        ' For large amounts of data, Hundreds of files, the scan/preparation can take a while
        ' Show the "working" cursor
        Me.Cursor = Cursors.WaitCursor
        ' Logging is switched on before Test or Burn so that either is written to the log.
        Me.MyBurner.EnableLogging()
        'Test without burning if the Simulate is set to Yes
        If SimulateCheckBox.Checked = True Then
            ' When simulating, the EraseDone handler is not attached and no erase is attempted,
            ' even if Erase is checked.
            ReportTextBoxX.AppendText(Now.ToLongTimeString + ": Simulating" + vbCrLf)
        Else
            'Set Event Handler for EraseDone, once
            RemoveHandler MyBurner.EraseDone, AddressOf OnEraseDone
            AddHandler MyBurner.EraseDone, AddressOf OnEraseDone
            'Erase Drive
            If EraseCheckBox.Checked = True Then
                ReportTextBoxX.AppendText(Now.ToLongTimeString + ": Erasing disc..." + vbCrLf)
                'If no information was found about the disc don't attempt to erase it.
                If MyBurner.Disc Is Nothing Then
                    ReportTextBoxX.AppendText(New FoxSDK.ErrorCode(ASPI32Interface.LastError).ToString + vbCrLf)
                Else
                    MyBurner.Disc.Erase()
                End If
            End If
        End If
        'Start a Stopwatch before the Burn starts, so the reported time covers the burn
        TIME = New System.Diagnostics.Stopwatch
        TIME.Start()
        ' A simulation only tests the burn; otherwise the files are burned.
        If SimulateCheckBox.Checked = True Then
            MyBurner.Test()
        Else
            ' Burn the files!
            MyBurner.Burn()
        End If

    End Sub
    Private Sub CancelButtonX_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CancelButtonX.Click
        'We can use the burn event handler
        CancelPressed = True
    End Sub
    Private Sub OnEraseDone(ByVal sender As Object, ByVal e As FoxSDK.EraseDoneEventArgs)
        ReportTextBoxX.AppendText(Now.ToLongTimeString + ": Done Erasing!" + vbCrLf)
    End Sub
    Private Sub OnAudioDecoder(ByVal sender As Object, ByVal e As FoxSDK.AudioDecoderEventArgs) Handles MyBurner.AudioDecoder
        ' Scales the decoder position by 1352/75 (about 18.03), so a Position of 1352 shows 75 and
        ' a Position of 902 shows about 50.
        DecodeProgressBarX.Value = e.Position / (1352 / 75)
    End Sub
    ' Audio decode done
    Private Sub OnAudioDecodeDone(ByVal sender As Object, ByVal e As FoxSDK.AudioDecodeDoneEventArgs) Handles MyBurner.AudioDecodeDone
        DecodeProgressBarX.Value = e.Position
        Me.Cursor = Cursors.Default
        CopyProgressBarX.Enabled = False
    End Sub

    ' Progress event handler
    Private Sub OnProcess(ByVal sender As Object, ByVal e As FoxSDK.ProcessEventArgs) Handles MyBurner.Process
        ' Update the Progress bar to reflect the current progress
        CopyProgressBarX.Value = e.Position / (MyBurner.Disc.Capacity / 75)
    End Sub


    ' Burn done event handler
    Private Sub OnBurnDone(ByVal sender As Object, ByVal e As FoxSDK.BurnDoneEventArgs) Handles MyBurner.BurnDone
        ' If out of space quit
        If e.Status = FoxSDK.Status.OutOfSpace Then
            ' You could just as well warn the user or something
            ReportTextBoxX.AppendText(Now.ToLongTimeString + ": Disc is full" + vbCrLf)
            MsgBox("Disc is full")
        End If

        ' If successful
        If e.Status = FoxSDK.Status.Success Then
            ' Create the sound to make the notification to the user
            Dim soundPlayer As New System.Media.SoundPlayer("sounds/finished.wav")
            ReportTextBoxX.AppendText(Now.ToLongTimeString + ": See 'Console.log' in ""Log"" folder for detailed report!" + vbCrLf)
            'Ejected a disc
            If EjectCheckBox.Checked = True Then
                ' After burning, take the disc that was written
                Dim BurnedDisc As FoxSDK.Disc = MyBurner.Disc
                ' Eject the disc from the drive
                BurnedDisc.Eject()
                ' Set the current burner progress value to 0
                CopyProgressBarX.Value = 0
                ReportTextBoxX.AppendText(Now.ToLongTimeString + ": Reinserting CD..." + vbCrLf)
            End If
            soundPlayer.Load()
            soundPlayer.Play()
            ReportTextBoxX.AppendText(Now.ToLongTimeString + ": Done Burning!" + vbCrLf)
        Else
            ' Error or user abort...
            ' We can handle the errors by the e.Status value.
            ReportTextBoxX.AppendText(Now.ToLongTimeString + ": Error or user abort" + vbCrLf)
        End If
        'Reset Burn
        CopyProgressBarX.Value = 0
        TIME.Stop()
        CopyProgressBarX.Enabled = False
        Me.Cursor = Cursors.Default
        ' TIME was created by the Burn click before the burn started.
        ReportTextBoxX.AppendText(Now.ToLongTimeString + ": Burning Time: " + TIME.Elapsed.TotalSeconds.ToString() + " seconds!" + vbCrLf)
        CancelPressed = False
    End Sub

    ' Time the events
    Private Sub CopyProgressBarX_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CopyProgressBarX.Click
        ' TIME is Nothing until the first burn has been started from this form.
        If TIME Is Nothing Then Exit Sub
        ReportTextBoxX.AppendText(Now.ToLongTimeString + ": Copy: " + TIME.Elapsed.TotalSeconds.ToString() + " seconds!" + vbCrLf)
    End Sub
    ''' <summary>
    ''' Each failing file gets its own log named after it, and a repeated failure for the same name
    ''' overwrites that file. The path is relative to the working directory.
    ''' </summary>
    Private Sub OnVerifyError(ByVal sender As Object, ByVal e As FoxSDK.VerifyErrorEventArgs) Handles MyBurner.VerifyError
        'It is better to log each error as its file in a different file based on its name
        My.Computer.FileSystem.WriteAllText("Logs\Verify\VerifyError " + e.FileName + ".log", e.FileName + " VERIFICATION ERROR", False)
    End Sub
    Private Sub OnVerifyFile(ByVal sender As Object, ByVal e As FoxSDK.VerifyFileEventArgs) Handles MyBurner.VerifyFile

    End Sub
    Private Sub OnVerifyDone(ByVal sender As Object, ByVal e As FoxSDK.VerifyDoneEventArgs) Handles MyBurner.VerifyDone
        ' Only a Success status is reported as done; every other status takes the error branch.
        If e.Status = FoxSDK.Status.Success Then
            ' Create the sound to make the notification to the user
            Dim soundPlayer As New System.Media.SoundPlayer("sounds/finished.wav")
            soundPlayer.Load()
            soundPlayer.Play()
            ReportTextBoxX.AppendText(Now.ToLongTimeString + ": Done Burning! See 'BurnLog.txt' in ""Log"" folder for detailed report!" + vbCrLf)
        Else
            ' Error or user abort...
            ' We can handle the errors by the e.Status value.
            ReportTextBoxX.AppendText(Now.ToLongTimeString + ": Error or user abort" + vbCrLf)
        End If
        CopyProgressBarX.Enabled = False

        Me.Cursor = Cursors.Default
        'Write Time
        ReportTextBoxX.AppendText(Now.ToLongTimeString + ": Burning Time: " + TIME.Elapsed.TotalSeconds.ToString() + " seconds!" + vbCrLf)
    End Sub
#End Region

#End Region


End Class
