' Drives the data CD window end to end against a drives root made by the test fixture, where each
' drive is a folder and the disc it holds is a subfolder. Each test adds drives, fills the burn
' list through the form's own add methods, picks a drive node and clicks Copy on the burn tab.
' Because the burn runs on after the click returns, the tests pump messages until the report shows
' its end text, then check the disc folders. The last three tests call the size helpers directly.
Imports System.Globalization

Public Class DataCDFormTests

    <Fact>
    Public Sub BurnWritesTheListedFilesAndFoldersOntoTheBlankDisc()
        Dim root As String = NewDrivesRoot()
        Dim disc As String = AddDrive(root, "Writer", CD)
        Dim source As String = Path.Combine(root, "source")
        Directory.CreateDirectory(Path.Combine(source, "Photos", "2024"))
        File.WriteAllText(Path.Combine(source, "readme.txt"), "read me")
        File.WriteAllText(Path.Combine(source, "Photos", "2024", "a.jpg"), "picture")
        Dim form As New DataCDForm
        form.Show()
        form.AddDataFile(New String() {Path.Combine(source, "readme.txt")})
        form.AddDataFolder(Path.Combine(source, "Photos"))
        ' The list total is the sum of both file lengths: "read me" is 7 bytes and "picture" is 7
        ' bytes, giving 14.
        Assert.Equal("14 Bytes", form.CalcSizeLabelX.Text)
        ' The only drive, Writer, is node 0. A drive must be chosen before Copy does anything.
        form.WriteComboTree.SelectedNode = form.WriteComboTree.Nodes(0)
        ' The Copy button and report box sit on tab 1, so that tab is opened before the click.
        ShowTab(form, 1)
        form.CopyButtonX.PerformClick()
        ' The report gains "Burning Time" only when the burn ends, so the disc folder is read only
        ' after that.
        Pump(Function() TextOf(form, "ReportTextBoxX").Contains("Burning Time"))
        Assert.Equal("read me", File.ReadAllText(Path.Combine(disc, "readme.txt")))
        ' The added folder keeps its own name and its nested subfolder on the disc, not just its
        ' contents.
        Assert.Equal("picture", File.ReadAllText(Path.Combine(disc, "Photos", "2024", "a.jpg")))
        form.Dispose()
    End Sub

    <Fact>
    Public Sub BurnWithAnEmptyListSaysSoAndWritesNothing()
        Dim root As String = NewDrivesRoot()
        Dim disc As String = AddDrive(root, "Writer", CD)
        Dim form As New DataCDForm
        form.Show()
        form.WriteComboTree.SelectedNode = form.WriteComboTree.Nodes(0)
        ' The closer is armed before the click, so the modal warning box that an empty list raises
        ' is closed and its title recorded.
        Dim boxes As List(Of String) = WhenShown("MessageBox")
        ShowTab(form, 1)
        form.CopyButtonX.PerformClick()
        Assert.Single(boxes)
        Assert.Contains("No Data selected for Burning", TextOf(form, "ReportTextBoxX"))
        Assert.Empty(Directory.GetFileSystemEntries(disc))
        form.Dispose()
    End Sub

    <Fact>
    Public Sub SimulateWritesNothingEraseEmptiesTheDiscFirstAndAFullDiscIsNoSuccess()
        Dim root As String = NewDrivesRoot()
        Dim blank As String = AddDrive(root, "A", CD)
        Dim used As String = AddDrive(root, "B", CD, "old.txt", "old")
        ' Drive C holds 2 bytes, fewer than the 7-byte readme.txt, so burning to it must hit the
        ' full-disc case.
        AddDrive(root, "C", {"media=CDR", "capacity=2", "read=706000", "write=706000"})
        Dim source As String = Path.Combine(root, "source")
        Directory.CreateDirectory(source)
        File.WriteAllText(Path.Combine(source, "readme.txt"), "read me")
        File.WriteAllText(Path.Combine(source, "new.txt"), "new")
        Dim form As New DataCDForm
        form.Show()
        ShowTab(form, 1)
        ' Counts finished burns as occurrences of "Burning Time" in the report: splitting on it
        ' yields one more piece than there are matches.
        Dim burns = Function() TextOf(form, "ReportTextBoxX").Split({"Burning Time"}, StringSplitOptions.None).Length - 1
        form.AddDataFile(New String() {Path.Combine(source, "readme.txt")})
        form.SimulateCheckBox.Checked = True
        ' Node 0 is drive A, the blank disc. With simulate on, the burn must report its end but
        ' leave the folder empty.
        form.WriteComboTree.SelectedNode = form.WriteComboTree.Nodes(0)
        form.CopyButtonX.PerformClick()
        Pump(Function() burns() = 1)
        Assert.Empty(Directory.GetFileSystemEntries(blank))
        ' Erase on a disc that holds files; the burn writes only what the list holds now
        form.SimulateCheckBox.Checked = False
        form.EraseCheckBox.Checked = True
        ' Clearing the list leaves only new.txt to burn, so old.txt gone from B proves the erase
        ' and readme.txt absent proves the list was rebuilt.
        form.DataListViewEx.Items.Clear()
        form.AddDataFile(New String() {Path.Combine(source, "new.txt")})
        form.WriteComboTree.SelectedNode = form.WriteComboTree.Nodes(1)
        ' The one message box to come is the full disc's
        Dim boxes As List(Of String) = WhenShown("MessageBox")
        form.CopyButtonX.PerformClick()
        Pump(Function() burns() = 2)
        Assert.Equal({"new.txt"}, Directory.GetFileSystemEntries(used).Select(AddressOf Path.GetFileName))
        form.EraseCheckBox.Checked = False
        ' Node 2 is drive C, the 2-byte disc.
        form.WriteComboTree.SelectedNode = form.WriteComboTree.Nodes(2)
        form.CopyButtonX.PerformClick()
        Pump(Function() burns() = 3)
        Assert.Single(boxes)
        Dim report As String = TextOf(form, "ReportTextBoxX")
        ' Only the part of the report from "Disc is full" onward is searched, since the two
        ' earlier burns may have logged "Done Burning!".
        Assert.DoesNotContain("Done Burning!", report.Substring(report.IndexOf("Disc is full")))
        form.Dispose()
    End Sub

    <Fact>
    Public Sub LabelPrintAfterAPreviewGoesToThePrinterAgain()
        Dim form As New DataCDLabelPrintForm
        form.Show()
        ' Closes the preview dialog as soon as it appears, so the click can return.
        WhenShown("PrintPreviewDialog")
        form.PreviewButtonX.PerformClick()
        ' After a preview the document must be back on a non-preview print controller, or a later
        ' print would go to another preview.
        Assert.False(form.LabelPrintDocument.PrintController.IsPreview)
        form.Close()
    End Sub

    <Fact>
    Public Sub FormatSizeOfBothFormsUsesBinaryUnits()
        ' Invariant culture fixes "." as the decimal mark for the expected strings.
        Threading.Thread.CurrentThread.CurrentCulture = CultureInfo.InvariantCulture
        Dim cd As New DataCDForm, dvd As New DataDVDForm
        Assert.Equal("512 Bytes", cd.Format_Size(512))
        ' 1536 / 1024 = 1.5 gives "1.5 Kb" and 3221225472 = 3 × 1024³ gives "3 Gb". The CD form
        ' writes unit letters in lower case, the DVD form in upper case.
        Assert.Equal("1.5 Kb", cd.Format_Size(1536))
        Assert.Equal("3 Gb", cd.Format_Size(3221225472.0))
        Assert.Equal("1.5 KB", dvd.Format_Size(1536))
        Assert.Equal("5 GB", dvd.Format_Size(5368709120.0))
        ' Only the CD form tests the size of a negative value
        Assert.Equal("-2 Kb", cd.Format_Size(-2048))
        ' The DVD form leaves -2048 in bytes, where the CD form scales it to -2 Kb.
        Assert.Equal("-2048 Bytes", dvd.Format_Size(-2048))
        cd.Dispose()
        dvd.Dispose()
    End Sub

    <Fact>
    Public Sub GetDirectoryFileSizeSumsEveryFileBelowTheFolder()
        Dim folder As String = Path.Combine(Path.GetTempPath(), Guid.NewGuid().ToString("N"))
        Directory.CreateDirectory(Path.Combine(folder, "a", "b"))
        Directory.CreateDirectory(Path.Combine(folder, "empty"))
        ' A tree with only empty folders sums to 0.
        Assert.Equal(0L, DataCDForm.GetDirectoryFileSize(New DirectoryInfo(folder)))
        File.WriteAllText(Path.Combine(folder, "1.txt"), "12345")
        File.WriteAllText(Path.Combine(folder, "a", "2.txt"), "123")
        File.WriteAllText(Path.Combine(folder, "a", "b", "3.txt"), "12")
        ' Files at three depths, 5 + 3 + 2 bytes, must all be counted, giving 10. Both forms must
        ' agree.
        Assert.Equal(10L, DataCDForm.GetDirectoryFileSize(New DirectoryInfo(folder)))
        Assert.Equal(10L, DataDVDForm.GetDirectoryFileSize(New DirectoryInfo(folder)))
    End Sub
End Class
