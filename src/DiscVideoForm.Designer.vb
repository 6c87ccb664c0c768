<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class DiscVideoForm
    Inherits DevComponents.DotNetBar.Office2007Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.RefreshButtonX = New DevComponents.DotNetBar.ButtonX()
        Me.DriveComboTree = New DevComponents.DotNetBar.Controls.ComboTree()
        Me.SpeedSwitchButton = New DevComponents.DotNetBar.Controls.SwitchButton()
        Me.MainTabControl = New DevComponents.DotNetBar.TabControl()
        Me.AudioTabControlPanel = New DevComponents.DotNetBar.TabControlPanel()
        Me.StopButtonX = New DevComponents.DotNetBar.ButtonX()
        Me.PlayButtonX = New DevComponents.DotNetBar.ButtonX()
        Me.ResetButtonX = New DevComponents.DotNetBar.ButtonX()
        Me.DeleteAudioButtonX = New DevComponents.DotNetBar.ButtonX()
        Me.AddAudioButtonX = New DevComponents.DotNetBar.ButtonX()
        Me.videoListView = New DevComponents.DotNetBar.Controls.ListViewEx()
        Me.TrackColumnHeader = New System.Windows.Forms.ColumnHeader()
        Me.TimeColumnHeader = New System.Windows.Forms.ColumnHeader()
        Me.AudioTabItem = New DevComponents.DotNetBar.TabItem(Me.components)
        Me.DataTabControlPanel = New DevComponents.DotNetBar.TabControlPanel()
        Me.ButtonX6 = New DevComponents.DotNetBar.ButtonX()
        Me.ButtonX7 = New DevComponents.DotNetBar.ButtonX()
        Me.ButtonX5 = New DevComponents.DotNetBar.ButtonX()
        Me.ButtonX4 = New DevComponents.DotNetBar.ButtonX()
        Me.DataListViewEx = New DevComponents.DotNetBar.Controls.ListViewEx()
        Me.FileColumnHeader = New System.Windows.Forms.ColumnHeader()
        Me.SizeColumnHeader = New System.Windows.Forms.ColumnHeader()
        Me.OriginColumnHeader = New System.Windows.Forms.ColumnHeader()
        Me.DataTabItem = New DevComponents.DotNetBar.TabItem(Me.components)
        Me.BurnTabControlPanel = New DevComponents.DotNetBar.TabControlPanel()
        Me.BufferProgressBarX = New DevComponents.DotNetBar.Controls.ProgressBarX()
        Me.DecodeProgressBarX = New DevComponents.DotNetBar.Controls.ProgressBarX()
        Me.GroupPanel = New DevComponents.DotNetBar.Controls.GroupPanel()
        Me.SpeedLabelX = New DevComponents.DotNetBar.LabelX()
        Me.SpeedComboTree = New DevComponents.DotNetBar.Controls.ComboTree()
        Me.WriteLabelX = New DevComponents.DotNetBar.LabelX()
        Me.WriteComboTree = New DevComponents.DotNetBar.Controls.ComboTree()
        Me.EjectCheckBox = New DevComponents.DotNetBar.Controls.CheckBoxX()
        Me.FinalizeCheckBox = New DevComponents.DotNetBar.Controls.CheckBoxX()
        Me.VerifyCheckBox = New DevComponents.DotNetBar.Controls.CheckBoxX()
        Me.SimulateCheckBox = New DevComponents.DotNetBar.Controls.CheckBoxX()
        Me.BufferCheckBox = New DevComponents.DotNetBar.Controls.CheckBoxX()
        Me.OPCCheckBox = New DevComponents.DotNetBar.Controls.CheckBoxX()
        Me.EraseCheckBox = New DevComponents.DotNetBar.Controls.CheckBoxX()
        Me.ShutDownCheckBox = New DevComponents.DotNetBar.Controls.CheckBoxX()
        Me.ReportTextBoxX = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.CopyProgressBarX = New DevComponents.DotNetBar.Controls.ProgressBarX()
        Me.CancelButtonX = New DevComponents.DotNetBar.ButtonX()
        Me.CopyButtonX = New DevComponents.DotNetBar.ButtonX()
        Me.BurnTabItem = New DevComponents.DotNetBar.TabItem(Me.components)
        CType(Me.MainTabControl, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.MainTabControl.SuspendLayout()
        Me.AudioTabControlPanel.SuspendLayout()
        Me.DataTabControlPanel.SuspendLayout()
        Me.BurnTabControlPanel.SuspendLayout()
        Me.GroupPanel.SuspendLayout()
        Me.SuspendLayout()
        '
        'RefreshButtonX
        '
        Me.RefreshButtonX.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.RefreshButtonX.Image = Global.Drive_Director.My.Resources.Resources.refresh24
        Me.RefreshButtonX.ImagePosition = DevComponents.DotNetBar.eImagePosition.Top
        Me.RefreshButtonX.ImageTextSpacing = 15
        Me.RefreshButtonX.Location = New System.Drawing.Point(425, 6)
        Me.RefreshButtonX.Name = "RefreshButtonX"
        Me.RefreshButtonX.Size = New System.Drawing.Size(40, 61)
        Me.RefreshButtonX.TabIndex = 1
        '
        'DriveComboTree
        '
        '
        '
        '
        Me.DriveComboTree.BackgroundStyle.Class = "TextBoxBorder"
        Me.DriveComboTree.BackgroundStyle.ForeColor = System.Drawing.SystemColors.WindowText
        Me.DriveComboTree.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawVariable
        Me.DriveComboTree.ForeColor = System.Drawing.Color.Black
        Me.DriveComboTree.Location = New System.Drawing.Point(6, 7)
        Me.DriveComboTree.Name = "DriveComboTree"
        Me.DriveComboTree.Size = New System.Drawing.Size(410, 60)
        Me.DriveComboTree.TabIndex = 0
        '
        'SpeedSwitchButton
        '
        '
        '
        '
        '
        '
        '
        Me.SpeedSwitchButton.Knob.Cursor = System.Windows.Forms.Cursors.Hand
        Me.SpeedSwitchButton.KnobSize = New System.Drawing.Size(12, 22)
        Me.SpeedSwitchButton.Location = New System.Drawing.Point(759, 9)
        Me.SpeedSwitchButton.Name = "SpeedSwitchButton"
        Me.SpeedSwitchButton.OffText = "Speed"
        Me.SpeedSwitchButton.OnForeColor = System.Drawing.Color.White
        Me.SpeedSwitchButton.OnText = "Verify"
        Me.SpeedSwitchButton.Orientation = DevComponents.DotNetBar.eOrientation.Vertical
        Me.SpeedSwitchButton.Size = New System.Drawing.Size(28, 64)
        Me.SpeedSwitchButton.SwitchAlignment = DevComponents.DotNetBar.eSwitchAlignment.Far
        Me.SpeedSwitchButton.TabIndex = 7
        Me.SpeedSwitchButton.Value = True
        '
        'MainTabControl
        '
        Me.MainTabControl.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        '
        '
        '
        Me.MainTabControl.ControlBox.CloseBox.Name = ""
        '
        '
        '
        Me.MainTabControl.ControlBox.MenuBox.Name = "_MenuBox"
        Me.MainTabControl.ControlBox.Name = ""
        Me.MainTabControl.ControlBox.VisibleItems.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.MainTabControl.ControlBox.MenuBox, Me.MainTabControl.ControlBox.CloseBox})
        Me.MainTabControl.Controls.Add(Me.DataTabControlPanel)
        Me.MainTabControl.Controls.Add(Me.BurnTabControlPanel)
        Me.MainTabControl.Controls.Add(Me.AudioTabControlPanel)
        Me.MainTabControl.ForeColor = System.Drawing.Color.Black
        Me.MainTabControl.Location = New System.Drawing.Point(6, 89)
        Me.MainTabControl.Name = "MainTabControl"
        Me.MainTabControl.SelectedTabFont = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Bold)
        Me.MainTabControl.SelectedTabIndex = 0
        Me.MainTabControl.Size = New System.Drawing.Size(785, 407)
        Me.MainTabControl.TabAlignment = DevComponents.DotNetBar.eTabStripAlignment.Left
        Me.MainTabControl.TabIndex = 8
        Me.MainTabControl.Tabs.Add(Me.AudioTabItem)
        Me.MainTabControl.Tabs.Add(Me.DataTabItem)
        Me.MainTabControl.Tabs.Add(Me.BurnTabItem)
        Me.MainTabControl.TabStyle = DevComponents.DotNetBar.eTabStripStyle.Office2010
        '
        'AudioTabControlPanel
        '
        Me.AudioTabControlPanel.Controls.Add(Me.StopButtonX)
        Me.AudioTabControlPanel.Controls.Add(Me.PlayButtonX)
        Me.AudioTabControlPanel.Controls.Add(Me.ResetButtonX)
        Me.AudioTabControlPanel.Controls.Add(Me.DeleteAudioButtonX)
        Me.AudioTabControlPanel.Controls.Add(Me.AddAudioButtonX)
        Me.AudioTabControlPanel.Controls.Add(Me.videoListView)
        Me.AudioTabControlPanel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.AudioTabControlPanel.Location = New System.Drawing.Point(77, 0)
        Me.AudioTabControlPanel.Name = "AudioTabControlPanel"
        Me.AudioTabControlPanel.Padding = New System.Windows.Forms.Padding(1)
        Me.AudioTabControlPanel.Size = New System.Drawing.Size(708, 407)
        Me.AudioTabControlPanel.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.AudioTabControlPanel.Style.BackColor1.Color = System.Drawing.Color.FromArgb(CType(CType(207, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.AudioTabControlPanel.Style.BackColor2.Color = System.Drawing.Color.White
        Me.AudioTabControlPanel.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.AudioTabControlPanel.Style.BorderColor.Color = System.Drawing.Color.FromArgb(CType(CType(126, Byte), Integer), CType(CType(180, Byte), Integer), CType(CType(234, Byte), Integer))
        Me.AudioTabControlPanel.Style.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Bold)
        Me.AudioTabControlPanel.Style.ForeColor.Color = System.Drawing.Color.Black
        Me.AudioTabControlPanel.Style.GradientAngle = 90
        Me.AudioTabControlPanel.TabIndex = 1
        Me.AudioTabControlPanel.TabItem = Me.AudioTabItem
        '
        'StopButtonX
        '
        Me.StopButtonX.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.StopButtonX.Image = Global.Drive_Director.My.Resources.Resources.stop2
        Me.StopButtonX.ImagePosition = DevComponents.DotNetBar.eImagePosition.Top
        Me.StopButtonX.ImageTextSpacing = 15
        Me.StopButtonX.Location = New System.Drawing.Point(334, 241)
        Me.StopButtonX.Name = "StopButtonX"
        Me.StopButtonX.Size = New System.Drawing.Size(33, 57)
        Me.StopButtonX.TabIndex = 3
        '
        'PlayButtonX
        '
        Me.PlayButtonX.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.PlayButtonX.Image = Global.Drive_Director.My.Resources.Resources.play
        Me.PlayButtonX.ImagePosition = DevComponents.DotNetBar.eImagePosition.Top
        Me.PlayButtonX.ImageTextSpacing = 15
        Me.PlayButtonX.Location = New System.Drawing.Point(345, 178)
        Me.PlayButtonX.Name = "PlayButtonX"
        Me.PlayButtonX.Size = New System.Drawing.Size(46, 62)
        Me.PlayButtonX.TabIndex = 4
        '
        'ResetButtonX
        '
        Me.ResetButtonX.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.ResetButtonX.Image = Global.Drive_Director.My.Resources.Resources.refresh24
        Me.ResetButtonX.ImagePosition = DevComponents.DotNetBar.eImagePosition.Top
        Me.ResetButtonX.ImageTextSpacing = 15
        Me.ResetButtonX.Location = New System.Drawing.Point(419, 178)
        Me.ResetButtonX.Name = "ResetButtonX"
        Me.ResetButtonX.Size = New System.Drawing.Size(47, 62)
        Me.ResetButtonX.TabIndex = 2
        '
        'DeleteAudioButtonX
        '
        Me.DeleteAudioButtonX.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.DeleteAudioButtonX.Image = Global.Drive_Director.My.Resources.Resources.[erase]
        Me.DeleteAudioButtonX.ImagePosition = DevComponents.DotNetBar.eImagePosition.Top
        Me.DeleteAudioButtonX.ImageTextSpacing = 15
        Me.DeleteAudioButtonX.Location = New System.Drawing.Point(493, 178)
        Me.DeleteAudioButtonX.Name = "DeleteAudioButtonX"
        Me.DeleteAudioButtonX.Size = New System.Drawing.Size(47, 62)
        Me.DeleteAudioButtonX.TabIndex = 2
        '
        'AddAudioButtonX
        '
        Me.AddAudioButtonX.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.AddAudioButtonX.Image = Global.Drive_Director.My.Resources.Resources.paste_plain
        Me.AddAudioButtonX.ImagePosition = DevComponents.DotNetBar.eImagePosition.Top
        Me.AddAudioButtonX.ImageTextSpacing = 15
        Me.AddAudioButtonX.Location = New System.Drawing.Point(567, 178)
        Me.AddAudioButtonX.Name = "AddAudioButtonX"
        Me.AddAudioButtonX.Size = New System.Drawing.Size(47, 62)
        Me.AddAudioButtonX.TabIndex = 2
        '
        'videoListView
        '
        '
        '
        '
        Me.videoListView.Border.Class = "ListViewBorder"
        Me.videoListView.Border.CornerSize = 4
        Me.videoListView.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.TrackColumnHeader, Me.TimeColumnHeader})
        Me.videoListView.ForeColor = System.Drawing.Color.Black
        Me.videoListView.FullRowSelect = True
        Me.videoListView.Location = New System.Drawing.Point(0, 0)
        Me.videoListView.Name = "videoListView"
        Me.videoListView.Size = New System.Drawing.Size(684, 170)
        Me.videoListView.TabIndex = 0
        Me.videoListView.UseCompatibleStateImageBehavior = False
        Me.videoListView.View = System.Windows.Forms.View.Details
        '
        'TrackColumnHeader
        '
        Me.TrackColumnHeader.Text = "Track"
        Me.TrackColumnHeader.Width = 400
        '
        'TimeColumnHeader
        '
        Me.TimeColumnHeader.Text = "Time"
        Me.TimeColumnHeader.Width = 180
        '
        'AudioTabItem
        '
        Me.AudioTabItem.AttachedControl = Me.AudioTabControlPanel
        Me.AudioTabItem.Image = Global.Drive_Director.My.Resources.Resources.music_icon
        Me.AudioTabItem.Name = "AudioTabItem"
        Me.AudioTabItem.Text = "Audio"
        '
        'DataTabControlPanel
        '
        Me.DataTabControlPanel.Controls.Add(Me.ButtonX6)
        Me.DataTabControlPanel.Controls.Add(Me.ButtonX7)
        Me.DataTabControlPanel.Controls.Add(Me.ButtonX5)
        Me.DataTabControlPanel.Controls.Add(Me.ButtonX4)
        Me.DataTabControlPanel.Controls.Add(Me.DataListViewEx)
        Me.DataTabControlPanel.Location = New System.Drawing.Point(77, 0)
        Me.DataTabControlPanel.Name = "DataTabControlPanel"
        Me.DataTabControlPanel.Padding = New System.Windows.Forms.Padding(1)
        Me.DataTabControlPanel.Size = New System.Drawing.Size(708, 407)
        Me.DataTabControlPanel.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.DataTabControlPanel.Style.BackColor1.Color = System.Drawing.Color.FromArgb(CType(CType(207, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.DataTabControlPanel.Style.BackColor2.Color = System.Drawing.Color.White
        Me.DataTabControlPanel.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.DataTabControlPanel.Style.BorderColor.Color = System.Drawing.Color.FromArgb(CType(CType(126, Byte), Integer), CType(CType(180, Byte), Integer), CType(CType(234, Byte), Integer))
        Me.DataTabControlPanel.Style.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Bold)
        Me.DataTabControlPanel.Style.ForeColor.Color = System.Drawing.Color.Black
        Me.DataTabControlPanel.Style.GradientAngle = 90
        Me.DataTabControlPanel.TabIndex = 2
        Me.DataTabControlPanel.TabItem = Me.DataTabItem
        '
        'ButtonX6
        '
        Me.ButtonX6.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.ButtonX6.Image = Global.Drive_Director.My.Resources.Resources.stop2
        Me.ButtonX6.ImagePosition = DevComponents.DotNetBar.eImagePosition.Top
        Me.ButtonX6.ImageTextSpacing = 15
        Me.ButtonX6.Location = New System.Drawing.Point(331, 240)
        Me.ButtonX6.Name = "ButtonX6"
        Me.ButtonX6.Size = New System.Drawing.Size(33, 57)
        Me.ButtonX6.TabIndex = 5
        '
        'ButtonX7
        '
        Me.ButtonX7.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.ButtonX7.Image = Global.Drive_Director.My.Resources.Resources.play
        Me.ButtonX7.ImagePosition = DevComponents.DotNetBar.eImagePosition.Top
        Me.ButtonX7.ImageTextSpacing = 15
        Me.ButtonX7.Location = New System.Drawing.Point(342, 177)
        Me.ButtonX7.Name = "ButtonX7"
        Me.ButtonX7.Size = New System.Drawing.Size(46, 62)
        Me.ButtonX7.TabIndex = 6
        '
        'ButtonX5
        '
        Me.ButtonX5.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.ButtonX5.Image = Global.Drive_Director.My.Resources.Resources.refresh24
        Me.ButtonX5.ImagePosition = DevComponents.DotNetBar.eImagePosition.Top
        Me.ButtonX5.ImageTextSpacing = 15
        Me.ButtonX5.Location = New System.Drawing.Point(416, 177)
        Me.ButtonX5.Name = "ButtonX5"
        Me.ButtonX5.Size = New System.Drawing.Size(47, 62)
        Me.ButtonX5.TabIndex = 7
        '
        'ButtonX4
        '
        Me.ButtonX4.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.ButtonX4.Image = Global.Drive_Director.My.Resources.Resources.ADD24_2
        Me.ButtonX4.ImagePosition = DevComponents.DotNetBar.eImagePosition.Top
        Me.ButtonX4.ImageTextSpacing = 15
        Me.ButtonX4.Location = New System.Drawing.Point(489, 177)
        Me.ButtonX4.Name = "ButtonX4"
        Me.ButtonX4.Size = New System.Drawing.Size(47, 62)
        Me.ButtonX4.TabIndex = 8
        '
        'DataListViewEx
        '
        '
        '
        '
        Me.DataListViewEx.Border.Class = "ListViewBorder"
        Me.DataListViewEx.Border.CornerSize = 4
        Me.DataListViewEx.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.FileColumnHeader, Me.SizeColumnHeader, Me.OriginColumnHeader})
        Me.DataListViewEx.ForeColor = System.Drawing.Color.Black
        Me.DataListViewEx.FullRowSelect = True
        Me.DataListViewEx.Location = New System.Drawing.Point(0, 0)
        Me.DataListViewEx.Name = "DataListViewEx"
        Me.DataListViewEx.Size = New System.Drawing.Size(684, 169)
        Me.DataListViewEx.TabIndex = 0
        Me.DataListViewEx.UseCompatibleStateImageBehavior = False
        Me.DataListViewEx.View = System.Windows.Forms.View.Details
        '
        'FileColumnHeader
        '
        Me.FileColumnHeader.Text = "File"
        Me.FileColumnHeader.Width = 370
        '
        'SizeColumnHeader
        '
        Me.SizeColumnHeader.Text = "Size"
        Me.SizeColumnHeader.Width = 60
        '
        'OriginColumnHeader
        '
        Me.OriginColumnHeader.Text = "Origin"
        Me.OriginColumnHeader.Width = 200
        '
        'DataTabItem
        '
        Me.DataTabItem.AttachedControl = Me.DataTabControlPanel
        Me.DataTabItem.Image = Global.Drive_Director.My.Resources.Resources.file_icon
        Me.DataTabItem.Name = "DataTabItem"
        Me.DataTabItem.Text = "Data"
        '
        'BurnTabControlPanel
        '
        Me.BurnTabControlPanel.Controls.Add(Me.BufferProgressBarX)
        Me.BurnTabControlPanel.Controls.Add(Me.DecodeProgressBarX)
        Me.BurnTabControlPanel.Controls.Add(Me.GroupPanel)
        Me.BurnTabControlPanel.Controls.Add(Me.ReportTextBoxX)
        Me.BurnTabControlPanel.Controls.Add(Me.CopyProgressBarX)
        Me.BurnTabControlPanel.Controls.Add(Me.CancelButtonX)
        Me.BurnTabControlPanel.Controls.Add(Me.CopyButtonX)
        Me.BurnTabControlPanel.Location = New System.Drawing.Point(77, 0)
        Me.BurnTabControlPanel.Name = "BurnTabControlPanel"
        Me.BurnTabControlPanel.Padding = New System.Windows.Forms.Padding(1)
        Me.BurnTabControlPanel.Size = New System.Drawing.Size(708, 407)
        Me.BurnTabControlPanel.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.BurnTabControlPanel.Style.BackColor1.Color = System.Drawing.Color.FromArgb(CType(CType(207, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.BurnTabControlPanel.Style.BackColor2.Color = System.Drawing.Color.White
        Me.BurnTabControlPanel.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.BurnTabControlPanel.Style.BorderColor.Color = System.Drawing.Color.FromArgb(CType(CType(126, Byte), Integer), CType(CType(180, Byte), Integer), CType(CType(234, Byte), Integer))
        Me.BurnTabControlPanel.Style.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Bold)
        Me.BurnTabControlPanel.Style.ForeColor.Color = System.Drawing.Color.Black
        Me.BurnTabControlPanel.Style.GradientAngle = 90
        Me.BurnTabControlPanel.TabIndex = 3
        Me.BurnTabControlPanel.TabItem = Me.BurnTabItem
        '
        'BufferProgressBarX
        '
        '
        '
        '
        Me.BufferProgressBarX.BackgroundStyle.Class = ""
        Me.BufferProgressBarX.BackgroundStyle.CornerDiameter = 4
        Me.BufferProgressBarX.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Rounded
        Me.BufferProgressBarX.FadeEffect = True
        Me.BufferProgressBarX.Location = New System.Drawing.Point(98, 226)
        Me.BufferProgressBarX.Name = "BufferProgressBarX"
        Me.BufferProgressBarX.Size = New System.Drawing.Size(331, 26)
        Me.BufferProgressBarX.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.BufferProgressBarX.TabIndex = 13
        Me.BufferProgressBarX.Text = "Buffer:"
        Me.BufferProgressBarX.TextVisible = True
        Me.BufferProgressBarX.Value = 60
        '
        'DecodeProgressBarX
        '
        '
        '
        '
        Me.DecodeProgressBarX.BackgroundStyle.Class = ""
        Me.DecodeProgressBarX.BackgroundStyle.CornerDiameter = 4
        Me.DecodeProgressBarX.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Rounded
        Me.DecodeProgressBarX.FadeEffect = True
        Me.DecodeProgressBarX.Location = New System.Drawing.Point(98, 194)
        Me.DecodeProgressBarX.Name = "DecodeProgressBarX"
        Me.DecodeProgressBarX.Size = New System.Drawing.Size(331, 26)
        Me.DecodeProgressBarX.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.DecodeProgressBarX.TabIndex = 12
        Me.DecodeProgressBarX.Text = "Decode:"
        Me.DecodeProgressBarX.TextVisible = True
        Me.DecodeProgressBarX.Value = 80
        '
        'GroupPanel
        '
        Me.GroupPanel.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.GroupPanel.BackgroundStyle.Class = "Office2007Group"
        Me.GroupPanel.BackgroundStyle.CornerDiameter = 4
        Me.GroupPanel.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Rounded
        Me.GroupPanel.CanvasColor = System.Drawing.SystemColors.ControlLight
        Me.GroupPanel.ColorScheme.PanelBackground2 = System.Drawing.Color.FromArgb(CType(CType(186, Byte), Integer), CType(CType(218, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.GroupPanel.Controls.Add(Me.SpeedLabelX)
        Me.GroupPanel.Controls.Add(Me.SpeedComboTree)
        Me.GroupPanel.Controls.Add(Me.WriteLabelX)
        Me.GroupPanel.Controls.Add(Me.WriteComboTree)
        Me.GroupPanel.Controls.Add(Me.EjectCheckBox)
        Me.GroupPanel.Controls.Add(Me.FinalizeCheckBox)
        Me.GroupPanel.Controls.Add(Me.VerifyCheckBox)
        Me.GroupPanel.Controls.Add(Me.SimulateCheckBox)
        Me.GroupPanel.Controls.Add(Me.BufferCheckBox)
        Me.GroupPanel.Controls.Add(Me.OPCCheckBox)
        Me.GroupPanel.Controls.Add(Me.EraseCheckBox)
        Me.GroupPanel.Controls.Add(Me.ShutDownCheckBox)
        Me.GroupPanel.DisabledBackColor = System.Drawing.Color.Empty
        Me.GroupPanel.Location = New System.Drawing.Point(6, 6)
        Me.GroupPanel.Name = "GroupPanel"
        Me.GroupPanel.Size = New System.Drawing.Size(690, 172)
        '
        '
        '
        Me.GroupPanel.Style.BackColor = System.Drawing.Color.Gainsboro
        Me.GroupPanel.Style.BackColor2 = System.Drawing.Color.Transparent
        Me.GroupPanel.Style.BackColorGradientAngle = 90
        Me.GroupPanel.Style.BorderColor = System.Drawing.Color.Transparent
        Me.GroupPanel.Style.BorderColor2 = System.Drawing.Color.Transparent
        Me.GroupPanel.Style.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Bold)
        Me.GroupPanel.Style.ForeColor.Color = System.Drawing.Color.Black
        Me.GroupPanel.Style.GradientAngle = 90
        Me.GroupPanel.TabIndex = 1
        Me.GroupPanel.Text = "Settings"
        '
        'SpeedLabelX
        '
        Me.SpeedLabelX.AutoSize = True
        '
        '
        '
        Me.SpeedLabelX.BackgroundStyle.Class = ""
        Me.SpeedLabelX.BackgroundStyle.ForeColor = System.Drawing.Color.Black
        Me.SpeedLabelX.ForeColor = System.Drawing.Color.Black
        Me.SpeedLabelX.Location = New System.Drawing.Point(14, 49)
        Me.SpeedLabelX.Name = "SpeedLabelX"
        Me.SpeedLabelX.Size = New System.Drawing.Size(49, 20)
        Me.SpeedLabelX.TabIndex = 2
        Me.SpeedLabelX.Text = "Speed:"
        '
        'SpeedComboTree
        '
        '
        '
        '
        Me.SpeedComboTree.BackgroundStyle.Class = "TextBoxBorder"
        Me.SpeedComboTree.BackgroundStyle.ForeColor = System.Drawing.SystemColors.WindowText
        Me.SpeedComboTree.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawVariable
        Me.SpeedComboTree.ForeColor = System.Drawing.Color.Black
        Me.SpeedComboTree.Location = New System.Drawing.Point(69, 46)
        Me.SpeedComboTree.Name = "SpeedComboTree"
        Me.SpeedComboTree.Size = New System.Drawing.Size(109, 60)
        Me.SpeedComboTree.TabIndex = 0
        '
        'WriteLabelX
        '
        Me.WriteLabelX.AutoSize = True
        '
        '
        '
        Me.WriteLabelX.BackgroundStyle.Class = ""
        Me.WriteLabelX.BackgroundStyle.ForeColor = System.Drawing.Color.Black
        Me.WriteLabelX.ForeColor = System.Drawing.Color.Black
        Me.WriteLabelX.Location = New System.Drawing.Point(356, 49)
        Me.WriteLabelX.Name = "WriteLabelX"
        Me.WriteLabelX.Size = New System.Drawing.Size(48, 20)
        Me.WriteLabelX.TabIndex = 2
        Me.WriteLabelX.Text = "Write:"
        '
        'WriteComboTree
        '
        '
        '
        '
        Me.WriteComboTree.BackgroundStyle.Class = "TextBoxBorder"
        Me.WriteComboTree.BackgroundStyle.ForeColor = System.Drawing.SystemColors.WindowText
        Me.WriteComboTree.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawVariable
        Me.WriteComboTree.ForeColor = System.Drawing.Color.Black
        Me.WriteComboTree.Location = New System.Drawing.Point(410, 46)
        Me.WriteComboTree.Name = "WriteComboTree"
        Me.WriteComboTree.Size = New System.Drawing.Size(109, 60)
        Me.WriteComboTree.TabIndex = 0
        '
        'EjectCheckBox
        '
        Me.EjectCheckBox.Checked = True
        Me.EjectCheckBox.CheckState = System.Windows.Forms.CheckState.Checked
        '
        '
        '
        Me.EjectCheckBox.BackgroundStyle.Class = ""
        Me.EjectCheckBox.Location = New System.Drawing.Point(574, 3)
        Me.EjectCheckBox.Name = "EjectCheckBox"
        Me.EjectCheckBox.Size = New System.Drawing.Size(75, 23)
        Me.EjectCheckBox.TabIndex = 11
        Me.EjectCheckBox.Text = "Eject"
        '
        'FinalizeCheckBox
        '
        '
        '
        '
        Me.FinalizeCheckBox.BackgroundStyle.Class = ""
        Me.FinalizeCheckBox.Location = New System.Drawing.Point(574, 32)
        Me.FinalizeCheckBox.Name = "FinalizeCheckBox"
        Me.FinalizeCheckBox.Size = New System.Drawing.Size(75, 23)
        Me.FinalizeCheckBox.TabIndex = 3
        Me.FinalizeCheckBox.Text = "Finalize"
        '
        'VerifyCheckBox
        '
        Me.VerifyCheckBox.Checked = True
        Me.VerifyCheckBox.CheckState = System.Windows.Forms.CheckState.Checked
        '
        '
        '
        Me.VerifyCheckBox.BackgroundStyle.Class = ""
        Me.VerifyCheckBox.Location = New System.Drawing.Point(574, 61)
        Me.VerifyCheckBox.Name = "VerifyCheckBox"
        Me.VerifyCheckBox.Size = New System.Drawing.Size(75, 23)
        Me.VerifyCheckBox.TabIndex = 4
        Me.VerifyCheckBox.Text = "Verify"
        '
        'SimulateCheckBox
        '
        '
        '
        '
        Me.SimulateCheckBox.BackgroundStyle.Class = ""
        Me.SimulateCheckBox.Location = New System.Drawing.Point(660, 3)
        Me.SimulateCheckBox.Name = "SimulateCheckBox"
        Me.SimulateCheckBox.Size = New System.Drawing.Size(75, 23)
        Me.SimulateCheckBox.TabIndex = 6
        Me.SimulateCheckBox.Text = "Simulate"
        '
        'BufferCheckBox
        '
        Me.BufferCheckBox.Checked = True
        Me.BufferCheckBox.CheckState = System.Windows.Forms.CheckState.Checked
        '
        '
        '
        Me.BufferCheckBox.BackgroundStyle.Class = ""
        Me.BufferCheckBox.Location = New System.Drawing.Point(660, 32)
        Me.BufferCheckBox.Name = "BufferCheckBox"
        Me.BufferCheckBox.Size = New System.Drawing.Size(75, 23)
        Me.BufferCheckBox.TabIndex = 7
        Me.BufferCheckBox.Text = "Buffer"
        '
        'OPCCheckBox
        '
        '
        '
        '
        Me.OPCCheckBox.BackgroundStyle.Class = ""
        Me.OPCCheckBox.Location = New System.Drawing.Point(660, 61)
        Me.OPCCheckBox.Name = "OPCCheckBox"
        Me.OPCCheckBox.Size = New System.Drawing.Size(75, 23)
        Me.OPCCheckBox.TabIndex = 10
        Me.OPCCheckBox.Text = "OPC"
        '
        'EraseCheckBox
        '
        '
        '
        '
        Me.EraseCheckBox.BackgroundStyle.Class = ""
        Me.EraseCheckBox.Location = New System.Drawing.Point(574, 90)
        Me.EraseCheckBox.Name = "EraseCheckBox"
        Me.EraseCheckBox.Size = New System.Drawing.Size(75, 23)
        Me.EraseCheckBox.TabIndex = 1
        Me.EraseCheckBox.Text = "Erase"
        '
        'ShutDownCheckBox
        '
        '
        '
        '
        Me.ShutDownCheckBox.BackgroundStyle.Class = ""
        Me.ShutDownCheckBox.Location = New System.Drawing.Point(574, 119)
        Me.ShutDownCheckBox.Name = "ShutDownCheckBox"
        Me.ShutDownCheckBox.Size = New System.Drawing.Size(105, 23)
        Me.ShutDownCheckBox.TabIndex = 2
        Me.ShutDownCheckBox.Text = "Shutdown Disc"
        '
        'ReportTextBoxX
        '
        '
        '
        '
        Me.ReportTextBoxX.Border.Class = "TextBoxBorder"
        Me.ReportTextBoxX.Location = New System.Drawing.Point(6, 300)
        Me.ReportTextBoxX.Multiline = True
        Me.ReportTextBoxX.Name = "ReportTextBoxX"
        Me.ReportTextBoxX.Size = New System.Drawing.Size(696, 101)
        Me.ReportTextBoxX.TabIndex = 9
        '
        'CopyProgressBarX
        '
        '
        '
        '
        Me.CopyProgressBarX.BackgroundStyle.Class = ""
        Me.CopyProgressBarX.BackgroundStyle.CornerDiameter = 4
        Me.CopyProgressBarX.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Rounded
        Me.CopyProgressBarX.FadeEffect = True
        Me.CopyProgressBarX.Location = New System.Drawing.Point(98, 258)
        Me.CopyProgressBarX.Name = "CopyProgressBarX"
        Me.CopyProgressBarX.Size = New System.Drawing.Size(331, 26)
        Me.CopyProgressBarX.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.CopyProgressBarX.TabIndex = 8
        Me.CopyProgressBarX.TextVisible = True
        Me.CopyProgressBarX.Value = 73
        '
        'CancelButtonX
        '
        Me.CancelButtonX.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.CancelButtonX.Image = Global.Drive_Director.My.Resources.Resources.remove
        Me.CancelButtonX.ImagePosition = DevComponents.DotNetBar.eImagePosition.Top
        Me.CancelButtonX.ImageTextSpacing = 15
        Me.CancelButtonX.Location = New System.Drawing.Point(466, 184)
        Me.CancelButtonX.Name = "CancelButtonX"
        Me.CancelButtonX.PopupAnimation = DevComponents.DotNetBar.ePopupAnimation.SystemDefault
        Me.CancelButtonX.Size = New System.Drawing.Size(77, 100)
        Me.CancelButtonX.TabIndex = 3
        '
        'CopyButtonX
        '
        Me.CopyButtonX.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.CopyButtonX.Image = Global.Drive_Director.My.Resources.Resources.copy
        Me.CopyButtonX.ImagePosition = DevComponents.DotNetBar.eImagePosition.Top
        Me.CopyButtonX.ImageTextSpacing = 15
        Me.CopyButtonX.Location = New System.Drawing.Point(547, 184)
        Me.CopyButtonX.Name = "CopyButtonX"
        Me.CopyButtonX.Size = New System.Drawing.Size(71, 100)
        Me.CopyButtonX.TabIndex = 5
        '
        'BurnTabItem
        '
        Me.BurnTabItem.AttachedControl = Me.BurnTabControlPanel
        Me.BurnTabItem.Image = Global.Drive_Director.My.Resources.Resources.burn_32x
        Me.BurnTabItem.Name = "BurnTabItem"
        Me.BurnTabItem.Text = "Burn"
        '
        'DiscVideoForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(796, 500)
        Me.ControlBox = False
        Me.Controls.Add(Me.MainTabControl)
        Me.Controls.Add(Me.SpeedSwitchButton)
        Me.Controls.Add(Me.DriveComboTree)
        Me.Controls.Add(Me.RefreshButtonX)
        Me.DoubleBuffered = True
        Me.Icon = Global.Drive_Director.My.Resources.Resources.app_icon
        Me.MaximumSize = New System.Drawing.Size(802, 534)
        Me.MinimumSize = New System.Drawing.Size(802, 534)
        Me.Name = "DiscVideoForm"
        Me.Text = "DiscVideoCD Creator"
        CType(Me.MainTabControl, System.ComponentModel.ISupportInitialize).EndInit()
        Me.MainTabControl.ResumeLayout(False)
        Me.AudioTabControlPanel.ResumeLayout(False)
        Me.DataTabControlPanel.ResumeLayout(False)
        Me.BurnTabControlPanel.ResumeLayout(False)
        Me.GroupPanel.ResumeLayout(False)
        Me.GroupPanel.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents RefreshButtonX As DevComponents.DotNetBar.ButtonX
    Friend WithEvents DriveComboTree As DevComponents.DotNetBar.Controls.ComboTree
    Friend WithEvents SpeedSwitchButton As DevComponents.DotNetBar.Controls.SwitchButton
    Private WithEvents MainTabControl As DevComponents.DotNetBar.TabControl
    Private WithEvents AudioTabControlPanel As DevComponents.DotNetBar.TabControlPanel
    Friend WithEvents StopButtonX As DevComponents.DotNetBar.ButtonX
    Friend WithEvents PlayButtonX As DevComponents.DotNetBar.ButtonX
    Friend WithEvents ResetButtonX As DevComponents.DotNetBar.ButtonX
    Friend WithEvents DeleteAudioButtonX As DevComponents.DotNetBar.ButtonX
    Friend WithEvents AddAudioButtonX As DevComponents.DotNetBar.ButtonX
    Friend WithEvents videoListView As DevComponents.DotNetBar.Controls.ListViewEx
    Friend WithEvents TrackColumnHeader As System.Windows.Forms.ColumnHeader
    Friend WithEvents TimeColumnHeader As System.Windows.Forms.ColumnHeader
    Private WithEvents AudioTabItem As DevComponents.DotNetBar.TabItem
    Private WithEvents DataTabControlPanel As DevComponents.DotNetBar.TabControlPanel
    Friend WithEvents ButtonX6 As DevComponents.DotNetBar.ButtonX
    Friend WithEvents ButtonX7 As DevComponents.DotNetBar.ButtonX
    Friend WithEvents ButtonX5 As DevComponents.DotNetBar.ButtonX
    Friend WithEvents ButtonX4 As DevComponents.DotNetBar.ButtonX
    Friend WithEvents DataListViewEx As DevComponents.DotNetBar.Controls.ListViewEx
    Friend WithEvents FileColumnHeader As System.Windows.Forms.ColumnHeader
    Friend WithEvents SizeColumnHeader As System.Windows.Forms.ColumnHeader
    Friend WithEvents OriginColumnHeader As System.Windows.Forms.ColumnHeader
    Private WithEvents DataTabItem As DevComponents.DotNetBar.TabItem
    Friend WithEvents BurnTabControlPanel As DevComponents.DotNetBar.TabControlPanel
    Friend WithEvents BufferProgressBarX As DevComponents.DotNetBar.Controls.ProgressBarX
    Friend WithEvents DecodeProgressBarX As DevComponents.DotNetBar.Controls.ProgressBarX
    Friend WithEvents GroupPanel As DevComponents.DotNetBar.Controls.GroupPanel
    Friend WithEvents SpeedLabelX As DevComponents.DotNetBar.LabelX
    Friend WithEvents SpeedComboTree As DevComponents.DotNetBar.Controls.ComboTree
    Friend WithEvents WriteLabelX As DevComponents.DotNetBar.LabelX
    Friend WithEvents WriteComboTree As DevComponents.DotNetBar.Controls.ComboTree
    Friend WithEvents EjectCheckBox As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents FinalizeCheckBox As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents VerifyCheckBox As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents SimulateCheckBox As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents BufferCheckBox As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents OPCCheckBox As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents EraseCheckBox As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents ShutDownCheckBox As DevComponents.DotNetBar.Controls.CheckBoxX
    Private WithEvents ReportTextBoxX As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents CopyProgressBarX As DevComponents.DotNetBar.Controls.ProgressBarX
    Friend WithEvents CancelButtonX As DevComponents.DotNetBar.ButtonX
    Friend WithEvents CopyButtonX As DevComponents.DotNetBar.ButtonX
    Friend WithEvents BurnTabItem As DevComponents.DotNetBar.TabItem
End Class
