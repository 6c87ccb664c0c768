''' <summary>
''' Copies one disc to another. The source and target names come from two combo trees, both filled
''' from the factory's "Containers" category. The Copy button builds a burner from the form's
''' checkboxes, starts the copy, and then pumps messages until BurnDoneEvent re-enables that button.
''' The burner's Process and BurnDone events can arrive on another thread, so each handler re-posts
''' itself to the UI thread before touching controls. Cancel aborts a running burner, waits for it
''' to settle in Aborted or Complete, and then disposes the form.
''' </summary>
Public Class DiscCopyForm
    ''' <summary>
    ''' Reset and started when a copy begins, and stopped only after the wait loop in
    ''' CopyButton_Click ends.
    ''' </summary>
    Private CopyStopWatch As New Stopwatch
    Private DummyBool, FlagOk As Boolean
    ''' <summary>
    ''' Stays Nothing until the first copy, which is why Cancel checks it. Each copy replaces it
    ''' with a new burner.
    ''' </summary>
    Dim WithEvents MyBurner As FoxSDK.Burner

    Private Sub ReportAppend(ByVal Text As String)
        ReportTextBoxX.AppendText(Text + Environment.NewLine)
    End Sub
    Private Sub SetDummy(ByVal Value As Boolean)
        DummyBool = Value
    End Sub
    Private Sub SetErrors(ByVal Errors As Integer)
        ' CopyButton_Click reads this control into ErrorsToStop, so the value applies from the
        ' next copy.
        ErrorIntegerInput.Value = Errors
    End Sub
    Private Sub EnableCancel(ByVal Value As Integer)
    End Sub
    Private Sub SetBurnStatusLabel(ByVal Status As String)
    End Sub
    Private Sub ResetProgress()
        CopyProgressBarX.Value = 0
    End Sub
    Private Sub DiscCopyForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Both trees get the same list, so any name can be picked as source or target.
        LoadComboTree(SourceComboTree, ImageList, "Containers")
        LoadComboTree(TargetComboTree, ImageList, "Containers")
        DiscCopyForm_StyleChanged(Me, EventArgs.Empty)
    End Sub
    Private Sub DiscCopyForm_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
    End Sub
    Private Sub DiscCopyForm_StyleChanged(ByVal sender As Object, ByVal e As System.EventArgs)
    End Sub
    Private Sub CancelButtonX_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CancelButtonX.Click
        ' Pressing Cancel before any copy skips the abort and only disposes the form.
        If Not MyBurner Is Nothing Then
            If MyBurner.State <> FoxSDK.State.Complete Then
                ' FlagOk is True only while the abort is pending.
                FlagOk = True
                MyBurner.Abort()
                CopyProgressBarX.Value = 0
                CopyProgressBarX.Style = ProgressBarStyle.Blocks
                CopyProgressBarX.TextVisible = True
                ' The loop polls State with no pause and leaves once the burner reports Aborted or
                ' Complete.
                Do
                Loop Until MyBurner.State = FoxSDK.State.Aborted Or MyBurner.State = FoxSDK.State.Complete
                ReportAppend("Burn Aborted.")
                FlagOk = False
            End If
        End If

        ' Disposing also ends the wait loop in CopyButton_Click through its IsDisposed check.
        Me.Dispose()
    End Sub
    Private Function ConvertBytestoMB(ByVal Bytes As Double) As String
        ' Uses decimal units. For example, 700,000,000 bytes gives "700MB", and 4,700,000,000
        ' bytes gives 4.7 rounded to two places, "4.7GB".
        If Bytes < 1000000000 Then
            Return Math.Round(Bytes / 1000000, 0).ToString + "MB"
        Else
            Return Math.Round(Bytes / 1000000000, 2).ToString + "GB"
        End If
    End Function
    Private Sub CopyButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CopyButtonX.Click
        ' Only these three names prompt for a disc, and other names go straight on. Answering No
        ' exits before any control or burner is changed.
        Select Case SourceComboTree.Editor.SelectedText
            Case "CdBurner"
                If MessageBox.Show("Insert CD disc into Source Drive. Continue?", "Disc Copy", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = Windows.Forms.DialogResult.Yes Then
                Else : Exit Sub
                End If
            Case "BrBurner"
                If MessageBox.Show("Insert Blu-Ray disc into Source Drive. Continue?", "Disc Copy", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = Windows.Forms.DialogResult.Yes Then
                Else : Exit Sub
                End If
            Case "DvdAudioBurner"
                If MessageBox.Show("Insert DVD disc into Source Drive. Continue?", "Disc Copy", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = Windows.Forms.DialogResult.Yes Then
                Else : Exit Sub
                End If
        End Select
        ' GetTuple returns a sequence, and the whole sequence, cast to IDisc, is passed to Copy.
        Dim SourceDisc = FoxSDK.Factory.GetTuple(SourceComboTree.Editor.SelectedText).Cast(Of FoxSDK.IDisc)()
        Dim TargetDisc = FoxSDK.Factory.GetTuple(TargetComboTree.Editor.SelectedText).Cast(Of FoxSDK.IDisc)()

        With CopyProgressBarX
            ' The marquee runs until the first Process event switches the bar to Blocks with a
            ' percentage.
            .Style = ProgressBarStyle.Marquee
            .TextVisible = False
            .MarqueeAnimationSpeed = 5
        End With
        DiscProgress.ProgressBarType = DevComponents.DotNetBar.eCircularProgressType.Line
        DiscProgress.ProgressText = "Moving Bits"
        DiscProgress.IndicatorThickness = 6
        DiscProgress.IsRunning = True

        CopyButtonX.Enabled = False
        CancelButtonX.Enabled = True
        CopyStopWatch.Reset()
        CopyStopWatch.Start()
        ReportTextBoxX.Text = ""
        ReportAppend("Copying... " + Environment.NewLine + "Source Disc: " + SourceComboTree.Editor.SelectedText + Environment.NewLine + "Target Disc: " + TargetComboTree.Editor.SelectedText + Environment.NewLine)
        MyBurner = New FoxSDK.Burner()
        With MyBurner
            ' The options are read once here, so changing a checkbox during a copy has no effect
            ' on the running burner.
            .CopyDiscMethod = EraseCheckBox.Checked
            .Buffering = BufferCheckBox.Checked
            .Eject = EjectCheckBox.Checked
            .ErrorsToStop = ErrorIntegerInput.Value
            .WaitForOPC = OPCCheckBox.Checked
            .Shutdown = ShutDownCheckBox.Checked
            .VerifyMedia = VerifyCheckBox.Checked
            ' The handlers are attached to each new burner, so events from a burner from an
            ' earlier copy still reach these methods.
            AddHandler .BurnDone, AddressOf Me.BurnDoneEvent
            AddHandler .Process, AddressOf Me.ProcessEvent
            .Copy(SourceDisc, TargetDisc)
        End With
        ' Keeps this handler running until BurnDoneEvent re-enables CopyButtonX or the form is
        ' disposed. DoEvents lets the BeginInvoke calls from the burner's events run, so the
        ' stopwatch stops only after the copy reports done.
        While Not CopyButtonX.Enabled AndAlso Not Me.IsDisposed
            Application.DoEvents()
        End While
        CopyStopWatch.Stop()
    End Sub

    Private Sub BurnDoneEvent(ByVal sender As Object, ByVal e As FoxSDK.BurnDoneEventArgs)
        If Me.InvokeRequired Then
            ' Re-queues this same call on the UI thread with the original sender and arguments,
            ' then returns, so the code below runs only on the UI thread.
            Me.BeginInvoke(New System.EventHandler(Of FoxSDK.BurnDoneEventArgs)(AddressOf BurnDoneEvent), New Object() {sender, e})
            Return
        End If
        ReportAppend("ERRORS: " + e.Errors.Count.ToString)
        ReportAppend("COPY FINISHED.")
        With CopyProgressBarX
            .Style = ProgressBarStyle.Blocks
            .TextVisible = True
            .MarqueeAnimationSpeed = 100
        End With
        DiscProgress.ProgressBarType = DevComponents.DotNetBar.eCircularProgressType.Wedge
        DiscProgress.ProgressText = ""
        DiscProgress.IsRunning = False
        ' Re-enabling Copy is the signal that ends the wait loop in CopyButton_Click and stops the
        ' stopwatch.
        CopyButtonX.Enabled = True
        CancelButtonX.Enabled = False
    End Sub

    Private Sub RefreshButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RefreshButtonX.Click
        RefreshTree(SourceComboTree, "Containers")
        RefreshTree(TargetComboTree, "Containers")
    End Sub
    ''' <summary>
    ''' Lists the names that the factory makes in that category, each with the image of its medium.
    ''' </summary>
    Private Sub LoadComboTree(ByVal Tree As DevComponents.DotNetBar.Controls.ComboTree, ByVal Images As ImageList, ByVal Category As String)
        ' Clearing first keeps a refresh from adding each name twice.
        Tree.Nodes.Clear()
        For Each Name As String In FoxSDK.Factory.GetNames(Category)
            ' Only the first item of each name's sequence picks the image. Names starting "BD" get
            ' Bluray.png, names starting "DVD" get Dvd.png, and all others get Cd.png, so "DVD+R"
            ' maps to Dvd.png.
            Dim Media As String = FoxSDK.Factory.GetTuple(Name).First.DiscInfo.MediaTypeName.ToString
            Dim Node As New DevComponents.AdvTree.Node(Name)
            Node.Image = Images.Images(If(Media.StartsWith("BD"), "Bluray.png", If(Media.StartsWith("DVD"), "Dvd.png", "Cd.png")))
            Tree.Nodes.Add(Node)
        Next
    End Sub
    Private Sub RefreshTree(ByVal Tree As DevComponents.DotNetBar.Controls.ComboTree, ByVal Category As String)
        ' Reuses the form's own ImageList.
        LoadComboTree(Tree, ImageList, Category)
    End Sub


    Private Sub ProcessEvent(ByVal sender As Object, ByVal e As FoxSDK.ProcessEventArgs)
        If Me.InvokeRequired Then
            Me.BeginInvoke(New System.EventHandler(Of FoxSDK.ProcessEventArgs)(AddressOf ProcessEvent), New Object() {sender, e})
            Return
        End If
        ' Process types other than these two are ignored.
        Select Case e.ProcessType
            Case FoxSDK.ProcessType.VerifyMedia
                With CopyProgressBarX
                    .Style = ProgressBarStyle.Blocks
                    .TextVisible = True
                    ' The percentage is assigned straight to Value, and a WinForms ProgressBar
                    ' throws if Value falls outside its Minimum to Maximum range.
                    .Value = e.Percentage
                End With
                DiscProgress.ProgressBarType = DevComponents.DotNetBar.eCircularProgressType.Wedge
                DiscProgress.Value = e.Percentage
                DiscProgress.ProgressText = "Verifying"
                ' At 100 percent, verification stops the circle and clears its label. The Copy
                ' case below leaves it running, and BurnDoneEvent stops it.
                If e.Percentage = 100 Then
                    DiscProgress.ProgressText = ""
                    DiscProgress.IsRunning = False
                End If
            Case FoxSDK.ProcessType.Copy
                With CopyProgressBarX
                    .Style = ProgressBarStyle.Blocks
                    .TextVisible = True
                    .Value = e.Percentage
                End With
                DiscProgress.ProgressBarType = DevComponents.DotNetBar.eCircularProgressType.Wedge
                DiscProgress.Value = e.Percentage
                ' The Wedge shows the percentage here with no text, unlike the "Verifying" label
                ' used above.
                DiscProgress.ProgressText = ""
        End Select


    End Sub
End Class
