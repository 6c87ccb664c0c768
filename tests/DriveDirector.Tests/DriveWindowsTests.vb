' Tests the disc copy, disc info, image make and disc tools windows, plus two private formatting
' helpers reached through reflection. Most windows are the program's default instances, taken from
' the fixture's Forms property. Each test builds drives in a fresh drives root, chooses nodes in
' the window's drive trees, clicks its buttons and then reads report text and disc folders. The
' copy click returns only when the copy ends, while the image make runs on after its click and is
' awaited with Pump. Another test checks that chosen controls lie inside their panels without
' overlapping.
Imports System.Globalization
Imports System.Reflection

Public Class DriveWindowsTests

    <Fact>
    Public Sub CopyPutsTheSourceDiscOntoTheTarget()
        Dim root As String = NewDrivesRoot()
        AddDrive(root, "Source", CD, "a.txt", "alpha", Path.Combine("dir", "b.txt"), "beta")
        Dim target As String = AddDrive(root, "Target", CD)
        ' The default instance is the one the main menu opens, so the test drives the same window
        ' users see.
        Dim form As DiscCopyForm = Forms.DiscCopyForm
        form.Show()
        form.SourceComboTree.SelectedNode = form.SourceComboTree.Nodes(0)
        form.TargetComboTree.SelectedNode = form.TargetComboTree.Nodes(1)
        form.VerifyCheckBox.Checked = True
        ' The click returns once the copy reports done
        form.CopyButtonX.PerformClick()
        ' A verified copy with no faults must end its report with "ERRORS: 0" directly followed by
        ' "COPY FINISHED.".
        Assert.Contains("ERRORS: 0" + Environment.NewLine + "COPY FINISHED.", TextOf(form, "ReportTextBoxX"))
        Assert.Equal("alpha", File.ReadAllText(Path.Combine(target, "a.txt")))
        Assert.Equal("beta", File.ReadAllText(Path.Combine(target, "dir", "b.txt")))
        form.Close()
    End Sub

    <Fact>
    Public Sub CopyWithNoDriveChosenReportsTheErrorAndEnds()
        AddDrive(NewDrivesRoot(), "Target", CD)
        Dim form As DiscCopyForm = Forms.DiscCopyForm
        form.Show()
        ' No source or target node is chosen, so the copy fails at once and reports one error.
        form.CopyButtonX.PerformClick()
        Assert.Contains("ERRORS: 1" + Environment.NewLine + "COPY FINISHED.", TextOf(form, "ReportTextBoxX"))
        ' The button must come back enabled after a failed copy, so the user can try again.
        Assert.True(form.CopyButtonX.Enabled)
        form.Close()
    End Sub

    <Fact>
    Public Sub CancelAbortsTheRunningCopyAndClosesTheWindow()
        Dim root As String = NewDrivesRoot()
        Dim source As String = AddDrive(root, "Source", CD)
        Dim target As String = AddDrive(root, "Target", CD)
        ' 400 files of 65536 bytes each make a copy long enough for the Cancel click to land while
        ' it runs.
        For i As Integer = 1 To 400
            File.WriteAllBytes(Path.Combine(source, i & ".bin"), New Byte(65535) {})
        Next
        Dim form As DiscCopyForm = Forms.DiscCopyForm
        form.Show()
        form.SourceComboTree.SelectedNode = form.SourceComboTree.Nodes(0)
        form.TargetComboTree.SelectedNode = form.TargetComboTree.Nodes(1)
        ' This timer can only tick because the copy lets window messages through while
        ' PerformClick is still running.
        Dim timer As New System.Windows.Forms.Timer With {.Interval = 20}
        AddHandler timer.Tick, Sub()
                                   timer.Stop()
                                   form.CancelButtonX.PerformClick()
                               End Sub
        timer.Start()
        form.CopyButtonX.PerformClick()
        ' Cancel must both stop the copy and dispose the window.
        Assert.True(form.IsDisposed)
        ' Any count below 400 shows the copy stopped early.
        Assert.InRange(Directory.GetFiles(target).Length, 0, 399)
    End Sub

    <Fact>
    Public Sub DriveInfoShowsTheDiscOfTheChosenDriveAndClosesItsSession()
        Dim root As String = NewDrivesRoot()
        ' Passing Nothing as the files leaves drive A with no disc folder, which the window shows
        ' as "---".
        AddDrive(root, "A", CD, Nothing)
        AddDrive(root, "B", CD)
        ' C's extra setting makes its disc report two sessions. Its one file, a.txt, gives the
        ' disc content.
        AddDrive(root, "C", CD.Concat({"sessions=2"}).ToArray(), "a.txt", "12345")
        Dim form As DiscInfoForm = Forms.DiscInfoForm
        form.Show()
        ' The first drive is shown at once, and it has no disc
        Assert.Equal("---", TextOf(form, "labelSessions"))
        Assert.Equal("---", TextOf(form, "labelStatus"))
        form.DriveComboTree.SelectedNode = form.DriveComboTree.Nodes(1)
        Assert.Equal("Empty (recordable)", TextOf(form, "labelStatus"))
        Assert.Equal("0", TextOf(form, "labelSessions"))
        ' Choosing a node must refresh the labels right away, with no extra click.
        form.DriveComboTree.SelectedNode = form.DriveComboTree.Nodes(2)
        Assert.Equal("Incomplete (appendable)", TextOf(form, "labelStatus"))
        Assert.Equal("CD RW", TextOf(form, "labelMedium"))
        Assert.Equal("2", TextOf(form, "labelSessions"))
        Assert.Equal("2", TextOf(form, "labelTracks"))
        ' The 5-byte file rounds down to 0 in used space.
        Assert.Equal("0", TextOf(form, "labelUsedSpace"))
        ' Capacity 737280000 / 1048576 = 703.125, shown as 703.
        Assert.Equal("703", TextOf(form, "labelFreeSpace"))
        ' C's read speed of 4233000 maps to the 40X text.
        Assert.Equal("HS (40X) - 4.1 MB/s", TextOf(form, "MaxReadLabel"))
        form.EjectButtonX.PerformClick()
        ' Eject writes "tray=open" into the drive's settings file.
        Assert.Contains("tray=open", File.ReadAllLines(Path.Combine(root, "C", "drive.ini")))
        ' Node 1 is the disc's second session.
        Dim session As TreeNode = form.DiscInfoTreeView.Nodes(1)
        Assert.Equal("Session 2 - Data Mode 1", session.Text)
        Assert.Equal("Track 1, Data Mode 1 (Data)", session.Nodes(0).Text)
        ' Closing the session turns the disc read only. The button is then disabled, since there
        ' is nothing left to close.
        form.CloseSessionButtonX.PerformClick()
        Assert.Equal("Complete (read only)", TextOf(form, "labelStatus"))
        Assert.False(form.CloseSessionButtonX.Enabled)
        form.Close()
    End Sub

    <Fact>
    Public Sub MaxSpeedTextsFollowTheirThresholds()
        Dim form As New DiscInfoForm
        ' MaxSpeed is private, so it is found with non-public instance flags and invoked with a
        ' Double.
        Dim maxSpeed As MethodInfo = GetType(DiscInfoForm).GetMethod("MaxSpeed", BindingFlags.NonPublic Or BindingFlags.Instance)
        ' The keys 4233000, 4233001 and 4232999 each give a different text, so the test pins the
        ' exact edge. -1 falls through to the same text as 338000.
        Dim speeds As New Dictionary(Of Double, String) From {
            {4233000, "HS (40X) - 4.1 MB/s"}, {4233001, "10X - 10 MB/s"}, {4232999, "HS (20X) - 4.1 MB/s"},
            {2106000, "HS (16X) - 2.1 MB/s"}, {1764000, "FS (12X) - 1.4 MB/s"}, {1411000, "FS (8X) - 846 KB/s"},
            {706000, "HS (5X) - 706 KB/s"}, {460800, "FS (6X) - 706 KB/s"}, {338000, "HS (4X) - 676 KB/s"}, {-1, "HS (4X) - 676 KB/s"}}
        For Each speed In speeds
            Assert.Equal(speed.Value, maxSpeed.Invoke(form, New Object() {speed.Key}))
        Next
        form.Dispose()
    End Sub

    <Fact>
    Public Sub ConvertBytestoMBUsesDecimalUnits()
        Threading.Thread.CurrentThread.CurrentCulture = CultureInfo.InvariantCulture
        Dim form As New DiscCopyForm
        Dim convert As MethodInfo = GetType(DiscCopyForm).GetMethod("ConvertBytestoMB", BindingFlags.NonPublic Or BindingFlags.Instance)
        ' Decimal units: 734003200 / 1000000 = 734.0032 gives "734MB". 999999999 rounds to
        ' "1000MB" rather than moving to GB. 4700000000 gives "4.7GB".
        Assert.Equal("734MB", convert.Invoke(form, New Object() {734003200.0}))
        Assert.Equal("1000MB", convert.Invoke(form, New Object() {999999999.0}))
        Assert.Equal("4.7GB", convert.Invoke(form, New Object() {4700000000.0}))
        form.Dispose()
    End Sub

    <Fact>
    Public Sub MakeWritesAnImageHoldingTheDiscsFiles()
        Dim root As String = NewDrivesRoot()
        AddDrive(root, "Reader", CD, "a.txt", "alpha", Path.Combine("dir", "b.txt"), "beta")
        ' The image is written as Test.iso in the working directory, so an older image is removed
        ' first.
        File.Delete("Test.iso")
        Dim form As ImageMakeForm = Forms.ImageMakeForm
        form.Show()
        form.RefreshButtonX.PerformClick()
        form.SourceComboTree.SelectedNode = form.SourceComboTree.Nodes(0)
        form.VerifyCheckBox.Checked = True
        form.ImageMakeButtonX.PerformClick()
        ' No second image can be started until this one is done
        Assert.False(form.ImageMakeButtonX.Enabled)
        Pump(Function() TextOf(form, "ReportTextBoxX").Contains("Burn Done!"))
        Assert.True(form.ImageMakeButtonX.Enabled)
        Assert.Contains("Verify done: 0 errors.", TextOf(form, "ReportTextBoxX"))
        ' Opens the image with DiscUtils' ISO reader, proving that the nested file and its
        ' contents reached the image.
        Using iso As FileStream = File.OpenRead("Test.iso"), reader As New DiscUtils.Iso9660.CDReader(iso, True), b As New StreamReader(reader.OpenFile("dir\b.txt", FileMode.Open))
            Assert.Equal("beta", b.ReadToEnd())
        End Using
        ' Verify switched off again is not done on the next image
        form.VerifyCheckBox.Checked = False
        form.ImageMakeButtonX.PerformClick()
        ' Three pieces mean "Burn Done!" appears twice, once for each image.
        Pump(Function() TextOf(form, "ReportTextBoxX").Split({"Burn Done!"}, StringSplitOptions.None).Length = 3)
        ' Skip(1) leaves one piece per occurrence, so a single piece means "Verify done" came only
        ' from the first run.
        Assert.Single(TextOf(form, "ReportTextBoxX").Split({"Verify done"}, StringSplitOptions.None).Skip(1))
        form.Close()
    End Sub

    <Fact>
    Public Sub ControlsShowInsideTheirPanelsWithoutCoveringEachOther()
        NewDrivesRoot()
        Dim audio As New DiscAudioForm, make As New ImageMakeForm, properties As New PropertiesForm
        ' The Audio window's Burn tab
        ShowTab(audio, 2)
        ' Tab 2 is the Audio window's Burn tab, whose controls must be on screen to get their real
        ' bounds.
        AssertApart(audio, audio.CopyButtonX, audio.CancelButtonX, audio.LabelsButtonX, audio.CalcSizeLabelX, audio.CopyProgressBarX, audio.BufferProgressBarX, audio.DecodeProgressBarX)
        AssertApart(make, make.VerifyCheckBox, make.ErrorLabelX, make.Controls.Find("ErrorIntegerInput", True)(0), make.EjectCheckBox, make.ShutDownCheckBox)
        AssertApart(properties, properties.NameTextBoxX, properties.CreatedDateTimeInput, properties.ModifiedDateTimeInput, properties.AccessedDateTimeInput)
    End Sub

    ''' <summary>
    ''' Shows the window: each control lies inside its panel, and no other one covers its middle.
    ''' </summary>
    Private Sub AssertApart(ByVal form As Form, ParamArray controls As Control())
        form.Show()
        For Each c As Control In controls
            ' Bounds is measured in the parent's coordinates, so it is checked against the
            ' parent's client area.
            Assert.True(c.Parent.ClientRectangle.Contains(c.Bounds), c.Name & " lies outside its panel")
            ' Integer division gives the centre pixel. Only a sibling covering that point counts
            ' as overlap, so touching edges are allowed.
            Dim middle As New Drawing.Point(c.Left + c.Width \ 2, c.Top + c.Height \ 2)
            Assert.DoesNotContain(controls, Function(o) o IsNot c AndAlso o.Bounds.Contains(middle))
        Next
        form.Dispose()
    End Sub

    <Fact>
    Public Sub DiscToolsRefreshListsEveryDriveByProductID()
        Dim root As String = NewDrivesRoot()
        AddDrive(root, "One", CD.Concat({"product=PX-716A"}).ToArray())
        AddDrive(root, "Two", CD)
        Dim form As ImageEditorForm = Forms.ImageEditorForm
        form.Show()
        form.RefreshButtonX.PerformClick()
        ' A drive whose settings give a product is listed under it, and one without is listed by
        ' its folder name, as Two shows.
        Assert.Equal({"PX-716A", "Two"}, form.DriveComboTree.Nodes.Select(Function(n) n.Text))
        form.Close()
    End Sub
End Class
