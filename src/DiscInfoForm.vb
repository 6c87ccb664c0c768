' Shows details about the disc in a chosen optical drive and offers refresh, eject and
' close-session actions for it. On load the drive list is filled and the first entry is selected.
' Each selection change builds a new Burner for that drive, stores it in the drive field and calls
' DiscInfo. DiscInfo alone redraws the view: it fills the labels, the media icon and a
' session/track tree, or resets them all to "---" when no media is present. The eject, refresh and
' close-session handlers act on the stored drive and then call DiscInfo again, so a drive must be
' selected before they run.
Imports FoxSDK
Imports DevComponents.DotNetBar
Public Class DiscInfoForm

#Region " Variables "
    ''' <summary>
    ''' Assigned only by the selection handler, which replaces it with a fresh Burner on every
    ''' change, and read by every action and by DiscInfo; it stays Nothing until some drive is
    ''' selected.
    ''' </summary>
    Dim drive As Burner
#End Region

#Region " Subs & Functions "

    ''' <summary>
    ''' Sets DialogResult to OK before closing, so a ShowDialog caller sees OK; the Close button
    ''' leaves DialogResult untouched.
    ''' </summary>
    Private Sub OKButtonX_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles OKButtonX.Click
        'close form
        Me.DialogResult = Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

    ''' <summary>
    ''' Lists the drives and shows the first.
    ''' </summary>
    Private Sub DiscInfoForm_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim gDM As New Global_Members
        gDM.ListDrives(DriveComboTree)
        ' The first drive is selected only when ListDrives added at least one node; with none the
        ' selection stays empty.
        If DriveComboTree.Nodes.Count > 0 Then DriveComboTree.SelectedNode = DriveComboTree.Nodes(0)
    End Sub

    Private Sub DriveComboTree_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles DriveComboTree.SelectedIndexChanged
        ' With no node selected, the previous drive and view are kept as they are.
        If DriveComboTree.SelectedNode Is Nothing Then Exit Sub
        drive = New Burner()
        ' The selected node's Tag is copied into the new Burner's source drive, so each selection
        ' starts from a new Burner instead of reusing the old one.
        drive.SetSourceDrive(CDROM.Copy(DriveComboTree.SelectedNode.Tag))
        DiscInfo()
    End Sub

    ''' <summary>
    ''' Opens the tray of the drive.
    ''' </summary>
    Private Sub OpenDrives(ByVal Device As Burner)
        Device.EjectMedia()
    End Sub

    ''' <summary>
    ''' The drive whose tray OpenDrives opens: the one shown.
    ''' </summary>
    Private ReadOnly Property backupOpen As Burner
        Get
            Return drive
        End Get
    End Property

    Private Sub DiscInfoForm_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        Me.Dispose()
    End Sub

    Private Sub CloseButtonX_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles CloseButtonX.Click
        Me.Close()
    End Sub

    Private Sub RefreshButtonX_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RefreshButtonX.Click
        DiscInfo()
    End Sub

    Private Sub EjectButtonX_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles EjectButtonX.Click
        drive.EjectMedia()
        ' Refresh after the tray opens so the view matches whatever is loaded now.
        DiscInfo()
    End Sub

    Private Sub CloseSessionButtonX_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles CloseSessionButtonX.Click
        'close session
        If drive.CurrentDisc.DiscInfo.DiscStatus = DiscStatus.COMPLETE Then Exit Sub
        ' This is reached only for a disc that is not COMPLETE, the same rule DiscInfo uses to
        ' enable this button.
        drive.CloseSession(CloseMode.ClosePostGap)
        Me.Cursor = Cursors.WaitCursor

        ' Blocks the UI thread, polling every 200 ms, until the drive stops reporting Busy; only
        ' then are the cursor restored and the view refreshed.
        While drive.Busy
            System.Threading.Thread.Sleep(200)
        End While
        Me.Cursor = Cursors.Arrow

        DiscInfo()
    End Sub
    Private Sub DiscInfo()
        Dim disc As Disc = drive.CurrentDisc

        ' Update runs only when media is present, so the fields below come from a fresh read; with
        ' no media, the Else branch blanks the whole view instead.
        If disc.Status <> DiscState.NO_MEDIA Then 'if there is no media - clean all
            disc.Update()
            CloseSessionButtonX.Enabled = False 'disable CloseSessions Button (by Default)

            'open tray if drive is open and no media
            '(can be changed in settings menu)
            If AppSettings.Load Then
                ' This is checked after Update on the same disc object, so it reflects whatever
                ' status Update left.
                If disc.Status = DiscState.NO_MEDIA Then OpenDrives(backupOpen)
            End If

            'set treeview to current disk image
            Select Case disc.DiscInfo.MediaTypeName
                ' The same index goes to ImageIndex and SelectedImageIndex, so the icon does not
                ' change when a node is selected; all four DVD recordable kinds share 4, any other
                ' type gets 5, and 6 is kept for the no-media case.
                Case MediaTypeName.CDR
                    DiscInfoTreeView.ImageIndex = 1
                    DiscInfoTreeView.SelectedImageIndex = 1
                Case MediaTypeName.CDROM
                    DiscInfoTreeView.ImageIndex = 0
                    DiscInfoTreeView.SelectedImageIndex = 0
                Case MediaTypeName.CDRW
                    DiscInfoTreeView.ImageIndex = 2
                    DiscInfoTreeView.SelectedImageIndex = 2
                Case MediaTypeName.DVDDOWNLOADABLE
                    DiscInfoTreeView.ImageIndex = 3
                    DiscInfoTreeView.SelectedImageIndex = 3
                Case MediaTypeName.DVDPLUSR, MediaTypeName.DVDPlusRW, MediaTypeName.DVDR, MediaTypeName.DVDRW
                    DiscInfoTreeView.ImageIndex = 4
                    DiscInfoTreeView.SelectedImageIndex = 4
                Case Else
                    DiscInfoTreeView.ImageIndex = 5
                    DiscInfoTreeView.SelectedImageIndex = 5
            End Select

            MaxReadLabel.Text = MaxSpeed(drive.Capabilities.MaximumReadingSpeed)
            MaxWriteLabel.Text = MaxSpeed(drive.Capabilities.MaximumWritingSpeed)
            MaxBurnLabel.Text = MaxSpeed(drive.Capabilities.MaximumBurningSpeed)
            labelUpcEanCode.Text = disc.DiscInfo.UPC_EANCode
            ' BitConverter.ToString writes each byte as two hex digits joined by hyphens, e.g.
            ' bytes 1 and 171 give "01-AB".
            labelVendorID.Text = BitConverter.ToString(disc.DiscInfo.VendorID)
            labelFreeSpace.Text = disc.DiscInfo.FreeSpace
            labelUsedSpace.Text = disc.DiscInfo.UsedSpace
            labelSize.Text = disc.DiscInfo.TotalSpace

            ' A status matching none of these branches leaves labelStatus showing the text from
            ' the previous refresh.
            If disc.DiscInfo.DiscStatus = DiscStatus.NOT_APPLICABLE Then
                labelStatus.Text = "No disc"
            ElseIf disc.DiscInfo.DiscStatus = DiscStatus.COMPLETE Then
                labelStatus.Text = "Complete (read only)"
            ElseIf disc.DiscInfo.DiscStatus = DiscStatus.EMPTY Then
                labelStatus.Text = "Empty (recordable)"
            ElseIf disc.DiscInfo.DiscStatus = DiscStatus.INCOMPLETE_APPENDABLE Then
                labelStatus.Text = "Incomplete (appendable)"
            ElseIf disc.DiscInfo.DiscStatus = DiscStatus.INCOMPLETE_NOTAPPENDABLE Then
                labelStatus.Text = "Incomplete (not appendable)"
            ElseIf disc.DiscInfo.DiscStatus = DiscStatus.OTHER Then
                labelStatus.Text = "NA - unknown"
            ElseIf disc.DiscInfo.DiscStatus = DiscStatus.RESERVED1 OrElse disc.DiscInfo.DiscStatus = DiscStatus.RESERVED2 Then
                labelStatus.Text = "NA - reserved"
            End If

            labelMedium.Text = disc.CurrentProfile.ToString.Replace("_", " ")
            If disc.Loaded Then
                ' Keeps only the text after the last dot and turns underscores into spaces, e.g.
                ' "X.Y_Z" becomes "Y Z"; with no dot, LastIndexOf gives -1, so the whole string is
                ' used.
                labelLast.Text = disc.LastSession.ToString.Substring(disc.LastSession.ToString.LastIndexOf(".") + 1).Replace("_", " ")
            Else
                labelLast.Text = "No disc"
            End If
            labelSessions.Text = disc.Sessions.Count
            labelTracks.Text = disc.Tracks.Count

            DiscInfoTreeView.Nodes.Clear()
            ' n counts sessions and also serves as the index of the session's root node, which
            ' holds because the tree was just cleared.
            Dim n As Integer = 0

            'disable 'close session' button if not applicable
            If disc.DiscInfo.DiscStatus = DiscStatus.COMPLETE Then CloseSessionButtonX.Enabled = False Else CloseSessionButtonX.Enabled = True

            For Each item As Session In disc.Sessions
                Dim Mode As String
                ' The session line shows the mode of the session's first track, so every listed
                ' session must hold at least one track; a mode not listed leaves Mode as Nothing,
                ' which concatenates as empty text.
                Select Case item.Tracks(0).TrackMode
                    Case TrackMode.Audio : Mode = "Audio"
                    Case TrackMode.Data_Mode1 : Mode = "Data Mode 1"
                    Case TrackMode.Data_Mode2 : Mode = "Data Mode 2"
                    Case TrackMode.Undefined : Mode = "Undefined"
                End Select
                ' The + binds before &, so n + 1 is computed first, giving "Session 1 - Audio" for
                ' the first audio session.
                DiscInfoTreeView.Nodes.Add("Session " & n + 1 & " - " & Mode)

                Dim k As Integer = 0

                For Each item1 As Track In item.Tracks
                    Dim Mode1 As String
                    Select Case item1.TrackMode
                        Case TrackMode.Audio : Mode1 = "Audio"
                        Case TrackMode.Data_Mode1 : Mode1 = "Data Mode 1"
                        Case TrackMode.Data_Mode2 : Mode1 = "Data Mode 2"
                        Case TrackMode.Undefined : Mode1 = "Undefined"
                    End Select

                    Dim Type As String
                    ' A track type not listed here leaves Type as Nothing, shown as "()" in the
                    ' node text.
                    Select Case item1.Type
                        Case TrackType.Audio : Type = "Audio"
                        Case TrackType.Data : Type = "Data"
                        Case TrackType.Unknown : Type = "Undefined"
                    End Select
                    ' Nodes(n) is the session node just added above, so tracks nest under their
                    ' own session, numbered from 1 by k.
                    DiscInfoTreeView.Nodes(n).Nodes.Add("Track " & k + 1 & ", " & Mode1 & " (" & Type & ")")

                    k += 1
                Next
                n += 1
            Next
            ' Expands every session after all nodes are added, so all tracks are visible without
            ' clicking.
            DiscInfoTreeView.ExpandAll()
        Else
            'clean all
            DiscInfoTreeView.Nodes.Clear()
            labelMedium.Text = "---"
            labelLast.Text = "---"
            labelSessions.Text = "---"
            labelTracks.Text = "---"
            MaxReadLabel.Text = "---"
            MaxWriteLabel.Text = "---"
            MaxBurnLabel.Text = "---"
            labelStatus.Text = "---"
            labelVendorID.Text = "---"
            labelFreeSpace.Text = "---"
            labelUsedSpace.Text = "---"
            labelSize.Text = "---"
            labelUpcEanCode.Text = "---"
            ' Index 6 is used only in this branch, marking an empty drive.
            DiscInfoTreeView.ImageIndex = 6
            DiscInfoTreeView.SelectedImageIndex = 6
            CloseSessionButtonX.Enabled = False
        End If
    End Sub
    ''' <summary>
    ''' Maps a capability value to a fixed label by testing thresholds from highest to lowest, e.g.
    ''' 2000000 fails the 2106000 test, passes 1764000 and returns the 16X label.
    ''' </summary>
    Private Function MaxSpeed(ByVal Speed As Double) As String
        ' The equality test must come before the greater-than test, otherwise exactly 4233000
        ' would never get its own label.
        If Speed = 4233000 Then
            Return "HS (40X) - 4.1 MB/s"
        ElseIf Speed > 4233000 Then
            Return "10X - 10 MB/s"
        ElseIf Speed > 2106000 Then
            Return "HS (20X) - 4.1 MB/s"
        ElseIf Speed > 1764000 Then
            Return "HS (16X) - 2.1 MB/s"
        ElseIf Speed > 1411000 Then
            Return "FS (12X) - 1.4 MB/s"
        ElseIf Speed > 706000 Then
            Return "FS (8X) - 846 KB/s"
        ElseIf Speed > 460800 Then
            Return "HS (5X) - 706 KB/s"
        ElseIf Speed > 338000 Then
            Return "FS (6X) - 706 KB/s"
        Else
            Return "HS (4X) - 676 KB/s"
        End If
    End Function


#End Region


End Class
