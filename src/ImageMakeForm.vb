Imports FoxSDK
Imports DevComponents.DotNetBar

''' <summary>
''' Dialog that lists optical drives in SourceComboTree and images the chosen one through MyBurner.
''' Progress, time and log lines all arrive through the MyBurner event handlers below.
''' </summary>
Public Class ImageMakeForm
    ''' <summary>
    ''' Assigned only by the Make click, just before the burn starts. The timer tick handler reads
    ''' it, so it needs a run started from there.
    ''' </summary>
    Private WatchTime As Stopwatch
    Private TimeCount As Integer
    'Burner used for imaging
    Private WithEvents MyBurner As FoxSDK.Burner

    ''' <summary>
    ''' Property that stores various text messages in the UI, suffixed with a tremina '/n' if necessary.
    ''' </summary>
    ''' <value>String. Displays a string in ReportBox</value>
    Private WriteOnly Property WriteMessageTo As String
        Set(ByVal value As String)
            ' Appends and never replaces, so the log grows for the life of the form. Callers add
            ' their own line breaks.
            Me.ReportTextBoxX.Text &= value
        End Set
    End Property

    ''' <summary>
    ''' Controls the enabled state of the UI. Accomplishes by enabling and disabling the UI controls.
    ''' </summary>
    ''' <value>Boolean. True enables controls, False disables them</value>
    Private WriteOnly Property ControlsEnabledState As Boolean
        Set(ByVal value As Boolean)
            ' Only these three are toggled. Close and the option boxes stay usable during a run.
            ImageMakeButtonX.Enabled = value
            RefreshButtonX.Enabled = value
            SourceComboTree.Enabled = value
        End Set
    End Property

    ''' <summary>
    ''' Sets minimim value for progress bar.
    ''' </summary>
    ''' <value>Integer. </value>
    Private WriteOnly Property ProgressMinimum As Integer
        Set(ByVal value As Integer)
            CopyProgressBarX.Minimum = value
        End Set
    End Property


    ''' <summary>
    ''' Sets maximum value for progress bar. Also set value to progress bar.
    ''' </summary>
    ''' <value>Integer. </value>
    Private WriteOnly Property ProgressMaximum As Integer
        Set(ByVal value As Integer)
            ' Value and Maximum are both set to it, which leaves the bar full.
            CopyProgressBarX.Value = value
            CopyProgressBarX.Maximum = value
        End Set
    End Property


    ''' <summary>
    ''' Shows a message to the user
    ''' </summary>
    ''' <param name="Message">String. The message to be shown</param>
    ''' <param name="Icon">MessageBoxIcon. The icon to be shown. Defined by using an enum from MessageBoxIcon enum</param>
    ''' <remarks></remarks>
    Private Sub ShowMessageToUser(ByVal Message As String, ByVal Icon As MessageBoxIcon)
        ' Only Error, Information and Warning show a box; any other icon shows nothing. The
        ' Warning box's button choice is not returned.
        Select Case Icon

            Case MessageBoxIcon.Error
                MessageBox.Show("Error! " & Message, My.Application.Info.AssemblyName, MessageBoxButtons.OK, MessageBoxIcon.Error)

            Case MessageBoxIcon.Information
                MessageBox.Show("Info. " & Message, My.Application.Info.AssemblyName, MessageBoxButtons.OK, MessageBoxIcon.Information)

            Case MessageBoxIcon.Warning
                MessageBox.Show("Warning! " & Message, My.Application.Info.AssemblyName, MessageBoxButtons.AbortRetryIgnore, MessageBoxIcon.Warning)
        End Select
    End Sub


    ''' <summary>
    ''' Subroutine that sets the properties of MyBurner object
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub SetBurnerProperties()
        'We want to be informed about every action of Toast Lite. 
        'Without this line, we will miss most events (we dont want to do that...)
        Me.MyBurner.LogLevel = LogLvl.LEVEL_TRACE

        'We need to open Toast Lite 
        Me.MyBurner.FN_InitializeBurn()

        'Transform comma to point because working with SDK is very strict
        System.Threading.Thread.CurrentThread.CurrentCulture = System.Globalization.CultureInfo.CreateSpecificCulture("en-US")

        'In high-speed mode, SDK will not write DAO or cue file (if you want to burn an ISO only, you won't need a cue...). 
        Me.MyBurner.BurnerDataStruct.Highspeed = 1
    End Sub


    ''' <summary>
    ''' Method that sets the properties necessary for proper imaging
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub SetImageProperties()
        'Set source drive by extracting the information passed in the Tag property of the selected combotree_node
        'and casting the output to CDROM
        Me.MyBurner.SetSourceDrive(CDROM.Copy(CDROM.FromHandle(DirectCast(Me.SourceComboTree.SelectedNode.Tag, Int64))))
        'Set burn image in iso format. Altought this can be different but since we intended this to work with DVD's. Artchitecture is yet to be implimented.
        Me.MyBurner.SetBurnImage("Test" & Me.MyBurner.GetBurnImageExtension)
        'If the user wants, set burn and verify
        If Me.VerifyCheckBox.Checked = True Then
            Me.MyBurner.SetBurnVerifyImage(True)
        Else
            Me.MyBurner.SetBurnVerifyImage(False)
        End If
        'If user wants, set auto eject
        If Me.EjectCheckBox.Checked = True Then
            Me.MyBurner.SetAutoEject(True)
        Else
            Me.MyBurner.SetAutoEject(False)
        End If
        'If user wants set shutdown
        If Me.ShutDownCheckBox.Checked = True Then
            Me.MyBurner.SetShutdown(True)
        Else
            Me.MyBurner.SetShutdown(False)
        End If
    End Sub


    ''' <summary>
    ''' Method that starts the imaging thread
    ''' </summary>
    ''' <param name="asp">ASPIInterface</param>
    ''' <param name="devInfo">CDROM</param>
    ''' <returns>Boolean value stating if the operation was succeszful or not. True if yes, False otherthwise</returns>
    ''' <remarks></remarks>
    Private Function StartMaking(ByVal asp As ASPIInterface, ByVal devInfo As CDROM, ByVal test As Boolean) As Boolean
        ' asp, devInfo and test are not read here. The burn uses whatever MyBurner was already set
        ' to.
        Me.WriteMessageTo = "Making Image..." & vbNewLine
        'Start burning process. DAO file of Projet is created and burn start in another thread so you can
        'get info during burning... or write a progress bar that follow evolution of the burning process
        Dim ErrCode As ErrorCode = Me.MyBurner.StartBurningProcess
        Dim gAux As New Global_Members

        'See if ther is an error occur during buring process and write message returned by SDK
        If ErrCode > 0 Then
            Me.WriteMessageTo = "An updatable version of Toast Lite is required for this action." & gAux.ErrorCodeToMessage(ErrCode) & vbCrLf
            'Show message to user that the process could not start
            Me.ShowMessageToUser("No Disc in Source. ", MessageBoxIcon.Warning)
        Else
            Me.WriteMessageTo = gAux.ErrorCodeToMessage(ErrCode) & vbCrLf
        End If
        ' True once the burn has started; False sends the caller to its re-enable branch.
        Return Not (ErrCode > 0)
    End Function

    ''' <summary>
    ''' Subroutine that sets the property of UI usercontrols on load
    ''' </summary>
    Private Sub SetUIProperties()
        ' Range 0 to 100; the reading handler writes e.Progress straight into Value.
        Me.CopyProgressBarX.Minimum = 0
        Me.CopyProgressBarX.Value = 0
        Me.CopyProgressBarX.Maximum = 100
    End Sub


    Private Sub ImageMakeForm_FormClosing(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' Pairs with FN_InitializeBurn in Load. MyBurner is always created in Load, so it exists
        ' by the time the form closes.
        Me.MyBurner.FN_TerminateBurn()
    End Sub

    ''' <summary>
    ''' Sub that triggers at form loading. sets burner properties and ui properties
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub MakeForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.SetUIProperties()

        Me.MyBurner = New FoxSDK.Burner(64)
        ' This also switches the UI thread's culture to en-US. Number and date formatting stay
        ' that way on this thread after the form closes.
        Me.SetBurnerProperties()
    End Sub

    ''' <summary>
    ''' Subroutine that triggers when the refresh button is clicket. 
    ''' Checks to see if theere are available drives and adds them to the combotree
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub RefreshButtonX_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RefreshButtonX.Click
        'get global function
        Dim gDM As New Global_Members
        'Transfer disks from global to local
        gDM.DriveDetector()
        'Clear local drives
        Me.SourceComboTree.Nodes.Clear()
        'If there are not disks. just clear combotree and  return
        If gDM.IsDrives() = False Then

        Else
            'else re-load combotree
            For Each disk In gDM.GetCDRoms
                ' The handle is kept as an Int64 in Tag. The Make click and SetImageProperties
                ' DirectCast Tag to Int64, so Tag must stay a boxed Int64.
                Dim DriveHandle As Int64 = CDROM.FromHandle(disk)
                Dim tempDrv As CDROM = CDROM.Copy(CDROM.FromHandle(DriveHandle))
                Dim tempNode As New DevComponents.AdvTree.Node(tempDrv.GetDrivePath & " - " & tempDrv.ID)
                tempNode.Tag = DriveHandle
                Me.SourceComboTree.Nodes.Add(tempNode)
            Next
        End If
    End Sub

    ''' <summary>
    ''' Subroutine that starts the imaging for the selected source
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub ImageMakeButtonX_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ImageMakeButtonX.Click
        Try
            If Me.MyBurner.BurnerDataStruct.DriveInfo.Disktype >= 1 Then
                MessageBox.Show("No Disc in Burner.", My.Application.Info.AssemblyName, MessageBoxButtons.OK, MessageBoxIcon.Error)
            Else

                ' With no drive selected the click does nothing and shows no message.
                If Me.SourceComboTree.SelectedNode IsNot Nothing Then
                    'Disable the controls
                    Me.ControlsEnabledState = False

                    'create temporary cDrv
                    Dim cDrv As CDROM = CDROM.Copy(CDROM.FromHandle(DirectCast(Me.SourceComboTree.SelectedNode.Tag, Int64)))


                    'Set image file path
                    FLAGS.imagePath = My.Computer.FileSystem.SpecialDirectories.CurrentUserApplicationData & "\{CALVIREL}\" & cDrv.VolumeName & cDrv.GetBurnImageExtension

                    'Create a new ASPIInterface object
                    Dim oAspi As New ASPIInterface

                    ' Resets the bar to the Normal style at zero before each run.
                    Me.CopyProgressBarX.Style = eProgressBarStyle.Normal
                    Me.CopyProgressBarX.Value = 0

                    'If we can't initialize ASPI, there is no drive to copy
                    If Not oAspi.EnumDevices Then
                        Me.WriteMessageTo = "Error reading devices." & vbCrLf
                        ' Whichever button is pressed, the controls are re-enabled and the click
                        ' ends.
                        Me.ShowMessageToUser("No Drives in Source.", MessageBoxIcon.Warning)

                        'enable the controls on the form
                        Me.ControlsEnabledState = True
                        Exit Sub
                    End If

                    'Tell the burner the source drive, the image and the options
                    Me.SetImageProperties()

                    ' Started before StartMaking, so the elapsed time shown by the tick handler
                    ' includes the start call.
                    Me.WatchTime = Stopwatch.StartNew()

                    ' StartMaking returns False when the burn could not start. Once it runs, the
                    ' controls come back when it reports done.
                    If Me.StartMaking(oAspi, cDrv, False) = False Then


                        'enable the controls on the form
                        Me.ControlsEnabledState = True
                        Exit Sub
                    End If
                End If
            End If
        Catch ex As Exception
            ' Any exception ends up here as a plain box, including a Tag that is not an Int64.
            ' Controls that were already disabled are not re-enabled on this path.
            MessageBox.Show(ex.Message)
        End Try
    End Sub


    Private Sub MyBurner_Event_BurnReading(ByVal sender As System.Object, ByVal e As FoxSDK.ProcessEventArgs) Handles MyBurner.Event_BurnReading
        Me.CopyProgressBarX.Value = e.Progress
        Me.WriteMessageTo = e.Info & vbCrLf
    End Sub

    Private Sub MyBurner_Event_BurnDone(ByVal sender As System.Object, ByVal e As FoxSDK.BurnDoneEventArgs) Handles MyBurner.Event_BurnDone
        Dim gGlobal As New Global_Members
        ' On completion the bar text shows the SDK's total time, replacing the running stopwatch
        ' text.
        Me.CopyProgressBarX.Value = 0
        Me.WriteMessageTo = "Burn Done!" & vbCrLf
        Me.CopyProgressBarX.Text = gGlobal.TimeSpanHMS(e.TotalTime)
        'enable the controls on the form
        Me.ControlsEnabledState = True
    End Sub

    Private Sub MyBurner_Event_TimerTick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBurner.Event_TimerTick
        Dim gGlobal As New Global_Members
        ' Shows the form's own stopwatch time, not a time taken from the event.
        Me.CopyProgressBarX.Text = gGlobal.TimeSpanHMS(Me.WatchTime.Elapsed)
    End Sub

    Private Sub MyBurner_Event_VerifyError(ByVal sender As System.Object, ByVal e As FoxSDK.VerifyErrorEventArgs) Handles MyBurner.Event_VerifyError
        ' One log line per verify error, with its category and logical block address.
        Me.WriteMessageTo = e.Category.GetDescription & ".   Lba: " & e.Lba & vbCrLf
    End Sub

    Private Sub MyBurner_Event_VerifyDone(ByVal sender As System.Object, ByVal e As FoxSDK.VerifyDoneEventArgs) Handles MyBurner.Event_VerifyDone
        ' The text is appended as given; no line break is added after it.
        Me.WriteMessageTo = e.BurnDoneEventArgs.Info

    End Sub

End Class
