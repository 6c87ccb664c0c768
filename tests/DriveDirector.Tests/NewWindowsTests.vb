' Covers the burn-image, erase, drive data, region, style, register, support, reading and system
' info windows, mostly opened from the main menu through the fixture. Modal windows are handled
' through WhenShown: its callback reads or clicks inside the window, then closes it so the menu
' click can return. Some tests point environment variables at files inside the drives root to
' catch outside effects, such as the mail to send or the speech audio. Culture and environment
' changes are undone in Finally blocks, since later tests share the thread and process.
Imports System.Globalization

Public Class NewWindowsTests

    <Fact>
    Public Sub BurnImageWritesTheImagesFilesOntoTheDisc()
        Dim root As String = NewDrivesRoot()
        Dim disc As String = AddDrive(root, "Writer", CD)
        Dim image As String = Path.Combine(root, "photos.iso")
        ' Builds a real ISO image with Joliet names, holding one file in a subfolder.
        Dim builder As New DiscUtils.Iso9660.CDBuilder With {.UseJoliet = True}
        builder.AddFile("album\cover.txt", Text.Encoding.ASCII.GetBytes("cover"))
        builder.Build(image)
        Dim form As BurnDiscImageForm = Forms.BurnDiscImageForm
        form.Show()
        form.ImageTextBoxX.Text = image
        form.DriveComboTree.SelectedNode = form.DriveComboTree.Nodes(0)
        form.BurnButtonX.PerformClick()
        ' The burn runs on after the click, so the test waits for the end text in the report.
        Pump(Function() form.ReportTextBoxX.Text.Contains("Burning Time"))
        Assert.Equal("cover", File.ReadAllText(Path.Combine(disc, "album", "cover.txt")))
        form.Close()
    End Sub

    <Fact>
    Public Sub EraseEmptiesTheDisc()
        Dim root As String = NewDrivesRoot()
        ' The disc holds a file at the top and one in a subfolder, so the erase must clear nested
        ' entries too.
        Dim disc As String = AddDrive(root, "Rewriter", CD, "old.txt", "old", Path.Combine("dir", "older.txt"), "older")
        Dim form As EraseDiscForm = Forms.EraseDiscForm
        form.Show()
        form.DriveComboTree.SelectedNode = form.DriveComboTree.Nodes(0)
        form.EraseButtonX.PerformClick()
        Pump(Function() form.ReportTextBoxX.Text.Contains("Done Erasing!"))
        Assert.Empty(Directory.GetFileSystemEntries(disc))
        form.Close()
    End Sub

    <Fact>
    Public Sub DriveDataHasARowForEachDrive()
        Threading.Thread.CurrentThread.CurrentCulture = CultureInfo.InvariantCulture
        Dim root As String = NewDrivesRoot()
        AddDrive(root, "CdWriter", CD, "a.txt", "12345")
        ' The DVD drive has no disc (files Nothing).
        AddDrive(root, "DvdWriter", {"media=DVDR", "capacity=4700372992", "read=11080000", "write=5540000,11080000"}, Nothing)
        Dim closed As List(Of String) = WhenShown("DriveDataForm",
            Sub(f)
                Dim rows = DirectCast(f, DriveDataForm).DriveListViewEx.Items.Cast(Of ListViewItem).Select(Function(i) String.Join("|", i.SubItems.Cast(Of ListViewItem.ListViewSubItem).Select(Function(s) s.Text))).ToList()
                ' Sizes use 1048576-byte MB: 737280000 gives 703.13 and 4700372992 gives 4,482.63.
                ' A drive with no disc shows 0 MB free. Speeds are divided by 1000, and the write
                ' column shows the larger value of the list: 1764000 for CD and 11080000 for DVD.
                Assert.Equal({"CdWriter|CDRW|703.13 MB|703 MB|4,233 KB/s|1,764 KB/s", "DvdWriter|DVDR|4,482.63 MB|0 MB|11,080 KB/s|11,080 KB/s"}, rows)
            End Sub)
        ' Menu shows the main form first, and the data window opens modally, so the click returns
        ' only after WhenShown closes it.
        Menu.DriveDataButtonX.PerformClick()
        Assert.Single(closed)
    End Sub

    <Fact>
    Public Sub BlurayAndDvdDataWindowsOpenTogetherUnderTheirTitles()
        NewDrivesRoot()
        Menu.DataDVDButtonX.PerformClick()
        Menu.DataBDButtonX.PerformClick()
        ' Both windows must be visible at once, so one must not replace the other.
        Assert.True(Forms.DataDVDForm.Visible AndAlso Forms.DataBDForm.Visible)
        Assert.Equal("Data DVD", Forms.DataDVDForm.Text)
        Assert.Equal("Data Blu-ray", Forms.DataBDForm.Text)
        Forms.DataDVDForm.Close()
        Forms.DataBDForm.Close()
    End Sub

    <Fact>
    Public Sub RegionSetsTheFormatOfSizesAndTimes()
        NewDrivesRoot()
        Threading.Thread.CurrentThread.CurrentCulture = New CultureInfo("en-US")
        WhenShown("RegionForm",
            Sub(f)
                Dim region As RegionForm = DirectCast(f, RegionForm)
                ' Each region node carries its culture name in Tag.
                region.RegionComboTree.SelectedNode = region.RegionComboTree.Nodes.First(Function(n) CStr(n.Tag) = "ru-RU")
                region.OKButtonX.PerformClick()
            End Sub)
        Menu.RegionButtonX.PerformClick()
        Try
            ' After the region change, sizes use the chosen culture's decimal comma: 1536 bytes
            ' gives "1,5 Kb".
            Assert.Equal("1,5 Kb", New DataCDForm().Format_Size(1536))
            Assert.Equal(New CultureInfo("ru-RU").DateTimeFormat.LongTimePattern, CultureInfo.CurrentCulture.DateTimeFormat.LongTimePattern)
        Finally
            ' Culture is per-thread state that later tests on this thread would inherit, so it is
            ' reset even when an assertion fails.
            Threading.Thread.CurrentThread.CurrentCulture = CultureInfo.InvariantCulture
            Threading.Thread.CurrentThread.CurrentUICulture = CultureInfo.InvariantCulture
        End Try
    End Sub

    <Fact>
    Public Sub StyleAppliesToOpenAndNewWindows()
        NewDrivesRoot()
        Dim open As Form = Forms.DriveDataForm
        open.Show()
        Menu.StyleButtonX.PerformClick()
        Dim style As StyleForm = Forms.StyleForm
        ' The style node is picked by its text, which names the eStyle value checked below.
        style.StyleComboTree.SelectedNode = style.StyleComboTree.Nodes.First(Function(n) n.Text = "Office2010Black")
        style.OKButtonX.PerformClick()
        Assert.Equal(DevComponents.DotNetBar.eStyle.Office2010Black, DevComponents.DotNetBar.StyleManager.Style)
        Dim color As Drawing.Color = DevComponents.DotNetBar.StyleManager.StyleColor
        ' The already open window must take on the new style colour, and so must a window shown
        ' afterwards.
        Assert.Equal(color, open.BackColor)
        Forms.EraseDiscForm.Show()
        Assert.Equal(color, Forms.EraseDiscForm.BackColor)
        open.Close()
        Forms.EraseDiscForm.Close()
    End Sub

    <Fact>
    Public Sub OrderAndSupportMailsCarryTheComputerIDAndTheProblem()
        Dim mail As String = Path.Combine(NewDrivesRoot(), "mail.txt")
        ' With this variable set, the mail link is written to this file instead of being opened.
        Environment.SetEnvironmentVariable("DRIVEDIRECTOR_MAIL", mail)
        Dim id As String = Nothing
        WhenShown("RegisterForm1",
            Sub(f)
                ' Label3 holds the computer ID. It must not remain "_" and must appear in the mail
                ' body.
                id = TextOf(f, "Label3")
                Click(f, "OrderButtonX")
            End Sub)
        Menu.RegisterButtonX.PerformClick()
        Pump(Function() File.Exists(mail))
        Assert.NotEqual("_", id)
        Assert.Contains("mailto:orders@mail.example?subject=Drive Director&body=Ваш компьютер ID:" + id, File.ReadAllText(mail))
        File.Delete(mail)
        Menu.SupportButtonX.PerformClick()
        Forms.SupportForm.ProblemTextBoxX.Text = "The tray sticks"
        Forms.SupportForm.SendButtonX.PerformClick()
        Pump(Function() File.Exists(mail))
        Assert.Contains("mailto:orders@mail.example?subject=Drive Director Support&body=The tray sticks", File.ReadAllText(mail))
        Forms.SupportForm.Close()
    End Sub

    <Fact>
    Public Sub RIPSpeaksTheText()
        Dim wav As String = Path.Combine(NewDrivesRoot(), "speech.wav")
        ' This makes the speech code write a WAV file instead of speaking aloud.
        Environment.SetEnvironmentVariable("SPEECH_WAV", wav)
        Try
            WhenShown("RIPForm",
                Sub(f)
                    DirectCast(f, RIPForm).ReadTextBoxX.Text = "Drive Director reads this aloud."
                    DirectCast(f, RIPForm).SpeakButtonX.PerformClick()
                End Sub)
            Menu.RIPButtonX.PerformClick()
            ' More than 10000 bytes shows that real audio was written, not just a file header.
            Assert.True(New FileInfo(wav).Length > 10000)
        Finally
            ' Clearing the variable sends later Speak calls back to the speakers.
            Environment.SetEnvironmentVariable("SPEECH_WAV", Nothing)
        End Try
    End Sub

    <Fact>
    Public Sub SystemInfoListsThisComputer()
        NewDrivesRoot()
        Dim rows As New List(Of String)
        ' Collects each row as name=value before the window is closed.
        WhenShown("SystemInfoForm", Sub(f) rows.AddRange(DirectCast(f, SystemInfoForm).InfoListViewEx.Items.Cast(Of ListViewItem).Select(Function(i) i.Text + "=" + i.SubItems(1).Text)))
        Forms.AboutForm.Show()
        ' The system info window is opened from the About window's private button, found by name.
        Click(Forms.AboutForm, "SystemButtonX")
        Assert.Contains("Machine Name=" + Environment.MachineName, rows)
        Assert.Contains("User Name=" + Environment.UserName, rows)
        Assert.Contains("Processors=" + Environment.ProcessorCount.ToString, rows)
        Forms.AboutForm.Close()
    End Sub
End Class
