<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class DiscAudioForm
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
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(DiscAudioForm))
        Me.DriveComboTree = New DevComponents.DotNetBar.Controls.ComboTree
        Me.RefreshButtonX = New DevComponents.DotNetBar.ButtonX
        Me.ProjectSwitchButton = New DevComponents.DotNetBar.Controls.SwitchButton
        Me.ImageList = New System.Windows.Forms.ImageList(Me.components)
        Me.MainTabControl = New DevComponents.DotNetBar.TabControl
        Me.AudioTabControlPanel = New DevComponents.DotNetBar.TabControlPanel
        Me.AudioListViewEx = New DevComponents.DotNetBar.Controls.ListViewEx
        Me.AudioTabItem = New DevComponents.DotNetBar.TabItem(Me.components)
        Me.DataTabControlPanel = New DevComponents.DotNetBar.TabControlPanel
        Me.DataTabItem = New DevComponents.DotNetBar.TabItem(Me.components)
        Me.BurnTabControlPanel = New DevComponents.DotNetBar.TabControlPanel
        Me.BurnTabItem = New DevComponents.DotNetBar.TabItem(Me.components)
        Me.DataListViewEx = New DevComponents.DotNetBar.Controls.ListViewEx
        Me.TrackColumnHeader = New System.Windows.Forms.ColumnHeader
        Me.TimeColumnHeader = New System.Windows.Forms.ColumnHeader
        Me.NameColumnHeader = New System.Windows.Forms.ColumnHeader
        Me.TypeColumnHeader = New System.Windows.Forms.ColumnHeader
        Me.SizeColumnHeader = New System.Windows.Forms.ColumnHeader
        Me.Reset1ButtonX = New DevComponents.DotNetBar.ButtonX
        Me.DeleteAudioButtonX = New DevComponents.DotNetBar.ButtonX
        Me.AddAudioButtonX = New DevComponents.DotNetBar.ButtonX
        Me.AddFileButtonX = New DevComponents.DotNetBar.ButtonX
        Me.AddFolderButtonX = New DevComponents.DotNetBar.ButtonX
        Me.Reset2ButtonX = New DevComponents.DotNetBar.ButtonX
        Me.DeleteDataButtonX = New DevComponents.DotNetBar.ButtonX
        Me.StopButtonX = New DevComponents.DotNetBar.ButtonX
        Me.PlayButtonX = New DevComponents.DotNetBar.ButtonX
        Me.CancelButtonX = New DevComponents.DotNetBar.ButtonX
        Me.CopyButtonX = New DevComponents.DotNetBar.ButtonX
        Me.GroupPanel = New DevComponents.DotNetBar.Controls.GroupPanel
        Me.SpeedLabelX = New DevComponents.DotNetBar.LabelX
        Me.SpeedComboTree = New DevComponents.DotNetBar.Controls.ComboTree
        Me.WriteLabelX = New DevComponents.DotNetBar.LabelX
        Me.WriteComboTree = New DevComponents.DotNetBar.Controls.ComboTree
        Me.EjectCheckBox = New DevComponents.DotNetBar.Controls.CheckBoxX
        Me.FinalizeCheckBox = New DevComponents.DotNetBar.Controls.CheckBoxX
        Me.VerifyCheckBox = New DevComponents.DotNetBar.Controls.CheckBoxX
        Me.SimulateCheckBox = New DevComponents.DotNetBar.Controls.CheckBoxX
        Me.BufferCheckBox = New DevComponents.DotNetBar.Controls.CheckBoxX
        Me.OPCCheckBox = New DevComponents.DotNetBar.Controls.CheckBoxX
        Me.EraseCheckBox = New DevComponents.DotNetBar.Controls.CheckBoxX
        Me.ShutDownCheckBox = New DevComponents.DotNetBar.Controls.CheckBoxX
        Me.ReportTextBoxX = New DevComponents.DotNetBar.Controls.TextBoxX
        Me.CopyProgressBarX = New DevComponents.DotNetBar.Controls.ProgressBarX
        Me.BufferProgressBarX = New DevComponents.DotNetBar.Controls.ProgressBarX
        Me.DecodeProgressBarX = New DevComponents.DotNetBar.Controls.ProgressBarX
        Me.LabelsButtonX = New DevComponents.DotNetBar.ButtonX
        Me.CalcSizeLabelX = New DevComponents.DotNetBar.LabelX
        CType(Me.MainTabControl, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.MainTabControl.SuspendLayout()
        Me.AudioTabControlPanel.SuspendLayout()
        Me.DataTabControlPanel.SuspendLayout()
        Me.BurnTabControlPanel.SuspendLayout()
        Me.GroupPanel.SuspendLayout()
        Me.SuspendLayout()
        '
        'DriveComboTree
        '
        Me.DriveComboTree.DragDropSupport = True
        Me.DriveComboTree.Location = New System.Drawing.Point(0, 30)
        Me.DriveComboTree.Name = "DriveComboTree"
        Me.DriveComboTree.SelectionOnFocus = True
        Me.DriveComboTree.Size = New System.Drawing.Size(910, 22)
        Me.DriveComboTree.TabIndex = 0
        '
        'RefreshButtonX
        '
        Me.RefreshButtonX.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.RefreshButtonX.Image = Global.Drive_Director.My.Resources.Resources.refresh24
        Me.RefreshButtonX.Location = New System.Drawing.Point(916, 30)
        Me.RefreshButtonX.Name = "RefreshButtonX"
        Me.RefreshButtonX.Size = New System.Drawing.Size(36, 22)
        Me.RefreshButtonX.TabIndex = 1
        '
        'ProjectSwitchButton
        '
        '
        '
        '
        Me.ProjectSwitchButton.BackgroundStyle.Class = ""
        Me.ProjectSwitchButton.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ProjectSwitchButton.Location = New System.Drawing.Point(0, 48)
        Me.ProjectSwitchButton.Name = "ProjectSwitchButton"
        Me.ProjectSwitchButton.OffText = "By Data"
        Me.ProjectSwitchButton.OnText = "By Audio"
        Me.ProjectSwitchButton.Size = New System.Drawing.Size(88, 22)
        Me.ProjectSwitchButton.TabIndex = 2
        Me.ProjectSwitchButton.Value = True
        '
        'ImageList
        '
        Me.ImageList.ImageStream = CType(resources.GetObject("ImageList.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageList.TransparentColor = System.Drawing.Color.Transparent
        Me.ImageList.Images.SetKeyName(0, "audio.ico")
        Me.ImageList.Images.SetKeyName(1, "folder.ico")
        Me.ImageList.Images.SetKeyName(2, "file.ico")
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
        Me.MainTabControl.ControlBox.MenuBox.Name = ""
        Me.MainTabControl.ControlBox.Name = ""
        Me.MainTabControl.ControlBox.SubItems.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.MainTabControl.ControlBox.MenuBox, Me.MainTabControl.ControlBox.CloseBox})
        Me.MainTabControl.Controls.Add(Me.DataTabControlPanel)
        Me.MainTabControl.Controls.Add(Me.AudioTabControlPanel)
        Me.MainTabControl.Controls.Add(Me.BurnTabControlPanel)
        Me.MainTabControl.ForeColor = System.Drawing.Color.Black
        Me.MainTabControl.Location = New System.Drawing.Point(0, 76)
        Me.MainTabControl.Name = "MainTabControl"
        Me.MainTabControl.SelectedTabFont = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold)
        Me.MainTabControl.SelectedTabIndex = 1
        Me.MainTabControl.Size = New System.Drawing.Size(539, 412)
        Me.MainTabControl.TabIndex = 3
        Me.MainTabControl.TabLayoutType = DevComponents.DotNetBar.eTabLayoutType.FixedWithNavigationBox
        Me.MainTabControl.Text = "Tab1"
        '
        'AudioTabControlPanel
        '
        Me.AudioTabControlPanel.Controls.Add(Me.AudioListViewEx)
        Me.AudioTabControlPanel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.AudioTabControlPanel.Location = New System.Drawing.Point(0, 26)
        Me.AudioTabControlPanel.Name = "AudioTabControlPanel"
        Me.AudioTabControlPanel.Padding = New System.Windows.Forms.Padding(3)
        Me.AudioTabControlPanel.Size = New System.Drawing.Size(539, 386)
        Me.AudioTabControlPanel.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.AudioTabControlPanel.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.AudioTabControlPanel.Style.BorderColor.Color = System.Drawing.SystemColors.ControlDark
        Me.AudioTabControlPanel.Style.BorderSide = CType((((DevComponents.DotNetBar.eBorderSide.Left Or DevComponents.DotNetBar.eBorderSide.Top) _
                    Or DevComponents.DotNetBar.eBorderSide.Right) _
                    Or DevComponents.DotNetBar.eBorderSide.Bottom), DevComponents.DotNetBar.eBorderSide)
        Me.AudioTabControlPanel.Style.GradientAngle = 90
        Me.AudioTabControlPanel.TabIndex = 14
        Me.AudioTabControlPanel.TabItem = Me.AudioTabItem
        '
        'AudioListViewEx
        '
        Me.AudioListViewEx.Dock = System.Windows.Forms.DockStyle.Fill
        Me.AudioListViewEx.FullRowSelect = True
        Me.AudioListViewEx.GridLines = True
        Me.AudioListViewEx.Location = New System.Drawing.Point(3, 3)
        Me.AudioListViewEx.Name = "AudioListViewEx"
        Me.AudioListViewEx.Size = New System.Drawing.Size(533, 380)
        Me.AudioListViewEx.TabIndex = 1
        Me.AudioListViewEx.UseCompatibleStateImageBehavior = False
        Me.AudioListViewEx.View = System.Windows.Forms.View.Details
        '
        'AudioTabItem
        '
        Me.AudioTabItem.AttachedControl = Me.AudioTabControlPanel
        Me.AudioTabItem.Image = CType(resources.GetObject("AudioTabItem.Image"), System.Drawing.Image)
        Me.AudioTabItem.ImagePaddingHorizontal = 0
        Me.AudioTabItem.Name = "AudioTabItem"
        Me.AudioTabItem.Text = "Audio Project"
        '
        'DataTabControlPanel
        '
        Me.DataTabControlPanel.Controls.Add(Me.DataListViewEx)
        Me.DataTabControlPanel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DataTabControlPanel.Location = New System.Drawing.Point(0, 26)
        Me.DataTabControlPanel.Name = "DataTabControlPanel"
        Me.DataTabControlPanel.Padding = New System.Windows.Forms.Padding(3)
        Me.DataTabControlPanel.Size = New System.Drawing.Size(539, 386)
        Me.DataTabControlPanel.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.DataTabControlPanel.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.DataTabControlPanel.Style.BorderColor.Color = System.Drawing.SystemColors.ControlDark
        Me.DataTabControlPanel.Style.BorderSide = CType((((DevComponents.DotNetBar.eBorderSide.Left Or DevComponents.DotNetBar.eBorderSide.Top) _
                    Or DevComponents.DotNetBar.eBorderSide.Right) _
                    Or DevComponents.DotNetBar.eBorderSide.Bottom), DevComponents.DotNetBar.eBorderSide)
        Me.DataTabControlPanel.Style.GradientAngle = 90
        Me.DataTabControlPanel.TabIndex = 1
        Me.DataTabControlPanel.TabItem = Me.DataTabItem
        '
        'DataTabItem
        '
        Me.DataTabItem.AttachedControl = Me.DataTabControlPanel
        Me.DataTabItem.FixedTabSize = New System.Drawing.Size(150, 0)
        Me.DataTabItem.Image = CType(resources.GetObject("DataTabItem.Image"), System.Drawing.Image)
        Me.DataTabItem.ImagePaddingHorizontal = 0
        Me.DataTabItem.Name = "DataTabItem"
        Me.DataTabItem.Text = "Data Project"
        '
        'BurnTabControlPanel
        '
        Me.BurnTabControlPanel.Controls.Add(Me.CalcSizeLabelX)
        Me.BurnTabControlPanel.Controls.Add(Me.LabelsButtonX)
        Me.BurnTabControlPanel.Controls.Add(Me.CancelButtonX)
        Me.BurnTabControlPanel.Controls.Add(Me.CopyButtonX)
        Me.BurnTabControlPanel.Controls.Add(Me.GroupPanel)
        Me.BurnTabControlPanel.Controls.Add(Me.EraseCheckBox)
        Me.BurnTabControlPanel.Controls.Add(Me.ShutDownCheckBox)
        Me.BurnTabControlPanel.Controls.Add(Me.ReportTextBoxX)
        Me.BurnTabControlPanel.Controls.Add(Me.CopyProgressBarX)
        Me.BurnTabControlPanel.Controls.Add(Me.BufferProgressBarX)
        Me.BurnTabControlPanel.Controls.Add(Me.DecodeProgressBarX)
        Me.BurnTabControlPanel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.BurnTabControlPanel.Location = New System.Drawing.Point(0, 26)
        Me.BurnTabControlPanel.Name = "BurnTabControlPanel"
        Me.BurnTabControlPanel.Padding = New System.Windows.Forms.Padding(3)
        Me.BurnTabControlPanel.Size = New System.Drawing.Size(539, 386)
        Me.BurnTabControlPanel.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.BurnTabControlPanel.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.BurnTabControlPanel.Style.BorderColor.Color = System.Drawing.SystemColors.ControlDark
        Me.BurnTabControlPanel.Style.BorderSide = CType((((DevComponents.DotNetBar.eBorderSide.Left Or DevComponents.DotNetBar.eBorderSide.Top) _
                    Or DevComponents.DotNetBar.eBorderSide.Right) _
                    Or DevComponents.DotNetBar.eBorderSide.Bottom), DevComponents.DotNetBar.eBorderSide)
        Me.BurnTabControlPanel.Style.GradientAngle = 90
        Me.BurnTabControlPanel.TabIndex = 0
        Me.BurnTabControlPanel.TabItem = Me.BurnTabItem
        '
        'BurnTabItem
        '
        Me.BurnTabItem.AttachedControl = Me.BurnTabControlPanel
        Me.BurnTabItem.FixedTabSize = New System.Drawing.Size(150, 0)
        Me.BurnTabItem.Image = CType(resources.GetObject("BurnTabItem.Image"), System.Drawing.Image)
        Me.BurnTabItem.ImagePaddingHorizontal = 0
        Me.BurnTabItem.Name = "BurnTabItem"
        Me.BurnTabItem.Text = "Burn Session"
        '
        'DataListViewEx
        '
        Me.DataListViewEx.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.TrackColumnHeader, Me.TimeColumnHeader, Me.NameColumnHeader, Me.TypeColumnHeader, Me.SizeColumnHeader})
        Me.DataListViewEx.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DataListViewEx.FullRowSelect = True
        Me.DataListViewEx.GridLines = True
        Me.DataListViewEx.Location = New System.Drawing.Point(3, 3)
        Me.DataListViewEx.Name = "DataListViewEx"
        Me.DataListViewEx.Size = New System.Drawing.Size(533, 380)
        Me.DataListViewEx.TabIndex = 2
        Me.DataListViewEx.UseCompatibleStateImageBehavior = False
        Me.DataListViewEx.View = System.Windows.Forms.View.Details
        '
        'TrackColumnHeader
        '
        Me.TrackColumnHeader.Text = "Track"
        Me.TrackColumnHeader.Width = 45
        '
        'TimeColumnHeader
        '
        Me.TimeColumnHeader.Text = "Time"
        Me.TimeColumnHeader.Width = 50
        '
        'NameColumnHeader
        '
        Me.NameColumnHeader.Text = "Name"
        Me.NameColumnHeader.Width = 200
        '
        'TypeColumnHeader
        '
        Me.TypeColumnHeader.Text = "Type"
        Me.TypeColumnHeader.Width = 37
        '
        'SizeColumnHeader
        '
        Me.SizeColumnHeader.Text = "Size"
        Me.SizeColumnHeader.Width = 100
        '
        'Reset1ButtonX
        '
        Me.Reset1ButtonX.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.Reset1ButtonX.Image = Global.Drive_Director.My.Resources.Resources.eraser24
        Me.Reset1ButtonX.Location = New System.Drawing.Point(119, 488)
        Me.Reset1ButtonX.Name = "Reset1ButtonX"
        Me.Reset1ButtonX.Size = New System.Drawing.Size(37, 36)
        Me.Reset1ButtonX.TabIndex = 15
        Me.Reset1ButtonX.Tooltip = "Clear It Off The List"
        '
        'DeleteAudioButtonX
        '
        Me.DeleteAudioButtonX.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.DeleteAudioButtonX.Image = Global.Drive_Director.My.Resources.Resources.delete24
        Me.DeleteAudioButtonX.Location = New System.Drawing.Point(78, 488)
        Me.DeleteAudioButtonX.Name = "DeleteAudioButtonX"
        Me.DeleteAudioButtonX.Size = New System.Drawing.Size(37, 36)
        Me.DeleteAudioButtonX.TabIndex = 14
        Me.DeleteAudioButtonX.Tooltip = "Delete Audio"
        '
        'AddAudioButtonX
        '
        Me.AddAudioButtonX.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.AddAudioButtonX.Image = CType(resources.GetObject("AddAudioButtonX.Image"), System.Drawing.Image)
        Me.AddAudioButtonX.Location = New System.Drawing.Point(37, 488)
        Me.AddAudioButtonX.Name = "AddAudioButtonX"
        Me.AddAudioButtonX.Size = New System.Drawing.Size(37, 36)
        Me.AddAudioButtonX.TabIndex = 13
        Me.AddAudioButtonX.Tooltip = "Add Audio"
        '
        'AddFileButtonX
        '
        Me.AddFileButtonX.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.AddFileButtonX.Image = CType(resources.GetObject("AddFileButtonX.Image"), System.Drawing.Image)
        Me.AddFileButtonX.Location = New System.Drawing.Point(947, 488)
        Me.AddFileButtonX.Name = "AddFileButtonX"
        Me.AddFileButtonX.Size = New System.Drawing.Size(37, 36)
        Me.AddFileButtonX.TabIndex = 10
        Me.AddFileButtonX.Tooltip = "Add File"
        '
        'AddFolderButtonX
        '
        Me.AddFolderButtonX.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.AddFolderButtonX.Image = CType(resources.GetObject("AddFolderButtonX.Image"), System.Drawing.Image)
        Me.AddFolderButtonX.Location = New System.Drawing.Point(1026, 488)
        Me.AddFolderButtonX.Name = "AddFolderButtonX"
        Me.AddFolderButtonX.Size = New System.Drawing.Size(37, 36)
        Me.AddFolderButtonX.TabIndex = 12
        Me.AddFolderButtonX.Tooltip = "Add Folder"
        '
        'Reset2ButtonX
        '
        Me.Reset2ButtonX.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.Reset2ButtonX.Image = Global.Drive_Director.My.Resources.Resources.eraser24
        Me.Reset2ButtonX.Location = New System.Drawing.Point(1067, 488)
        Me.Reset2ButtonX.Name = "Reset2ButtonX"
        Me.Reset2ButtonX.Size = New System.Drawing.Size(37, 36)
        Me.Reset2ButtonX.TabIndex = 8
        Me.Reset2ButtonX.Tooltip = "Clear It All"
        '
        'DeleteDataButtonX
        '
        Me.DeleteDataButtonX.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.DeleteDataButtonX.Image = Global.Drive_Director.My.Resources.Resources.delete24
        Me.DeleteDataButtonX.Location = New System.Drawing.Point(988, 488)
        Me.DeleteDataButtonX.Name = "DeleteDataButtonX"
        Me.DeleteDataButtonX.Size = New System.Drawing.Size(37, 36)
        Me.DeleteDataButtonX.TabIndex = 9
        Me.DeleteDataButtonX.Tooltip = "Delete Data"
        '
        'StopButtonX
        '
        Me.StopButtonX.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.StopButtonX.Image = CType(resources.GetObject("StopButtonX.Image"), System.Drawing.Image)
        Me.StopButtonX.Location = New System.Drawing.Point(278, 488)
        Me.StopButtonX.Name = "StopButtonX"
        Me.StopButtonX.Size = New System.Drawing.Size(55, 36)
        Me.StopButtonX.TabIndex = 4
        Me.StopButtonX.Tooltip = "Stop Playback"
        '
        'PlayButtonX
        '
        Me.PlayButtonX.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.PlayButtonX.Image = CType(resources.GetObject("PlayButtonX.Image"), System.Drawing.Image)
        Me.PlayButtonX.Location = New System.Drawing.Point(221, 488)
        Me.PlayButtonX.Name = "PlayButtonX"
        Me.PlayButtonX.Size = New System.Drawing.Size(55, 36)
        Me.PlayButtonX.TabIndex = 3
        Me.PlayButtonX.Tooltip = "Play Audio"
        '
        'CancelButtonX
        '
        Me.CancelButtonX.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.CancelButtonX.Enabled = False
        Me.CancelButtonX.Image = CType(resources.GetObject("CancelButtonX.Image"), System.Drawing.Image)
        Me.CancelButtonX.Location = New System.Drawing.Point(475, 347)
        Me.CancelButtonX.Name = "CancelButtonX"
        Me.CancelButtonX.Size = New System.Drawing.Size(55, 36)
        Me.CancelButtonX.TabIndex = 6
        Me.CancelButtonX.Tooltip = "Cancel Burn"
        '
        'CopyButtonX
        '
        Me.CopyButtonX.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.CopyButtonX.Image = CType(resources.GetObject("CopyButtonX.Image"), System.Drawing.Image)
        Me.CopyButtonX.Location = New System.Drawing.Point(418, 347)
        Me.CopyButtonX.Name = "CopyButtonX"
        Me.CopyButtonX.Size = New System.Drawing.Size(55, 36)
        Me.CopyButtonX.TabIndex = 5
        Me.CopyButtonX.Tooltip = "Start Burn"
        '
        'GroupPanel
        '
        Me.GroupPanel.CanvasColor = System.Drawing.SystemColors.Control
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
        Me.GroupPanel.DrawTitleBox = False
        Me.GroupPanel.Location = New System.Drawing.Point(2, 2)
        Me.GroupPanel.Name = "GroupPanel"
        Me.GroupPanel.Size = New System.Drawing.Size(533, 142)
        '
        '
        '
        Me.GroupPanel.Style.BackColor2SchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground2
        Me.GroupPanel.Style.BackColorGradientAngle = 90
        Me.GroupPanel.Style.BackColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.GroupPanel.Style.BorderBottom = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel.Style.BorderBottomWidth = 1
        Me.GroupPanel.Style.BorderColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.GroupPanel.Style.BorderLeft = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel.Style.BorderLeftWidth = 1
        Me.GroupPanel.Style.BorderRight = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel.Style.BorderRightWidth = 1
        Me.GroupPanel.Style.BorderTop = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel.Style.BorderTopWidth = 1
        Me.GroupPanel.Style.CornerDiameter = 4
        Me.GroupPanel.Style.CornerType = DevComponents.DotNetBar.eCornerType.Rounded
        Me.GroupPanel.Style.TextAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Center
        Me.GroupPanel.Style.TextColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.ItemText
        Me.GroupPanel.Style.TextLineAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Far
        '
        '
        '
        Me.GroupPanel.StyleMouseDown.BackColor2SchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground2
        Me.GroupPanel.StyleMouseDown.BackColorGradientAngle = 90
        Me.GroupPanel.StyleMouseDown.BackColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.GroupPanel.StyleMouseDown.BorderColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.ItemPressedBorder
        Me.GroupPanel.StyleMouseDown.TextColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.ItemText
        Me.GroupPanel.StyleMouseDown.TextLineAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Far
        '
        '
        '
        Me.GroupPanel.StyleMouseOver.BackColor2SchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground2
        Me.GroupPanel.StyleMouseOver.BackColorGradientAngle = 90
        Me.GroupPanel.StyleMouseOver.BackColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.GroupPanel.StyleMouseOver.BorderColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.ItemHotBorder
        Me.GroupPanel.StyleMouseOver.TextColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.ItemText
        Me.GroupPanel.StyleMouseOver.TextLineAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Far
        Me.GroupPanel.TabIndex = 7
        '
        'SpeedLabelX
        '
        '
        '
        '
        Me.SpeedLabelX.BackgroundStyle.Class = ""
        Me.SpeedLabelX.Location = New System.Drawing.Point(37, 39)
        Me.SpeedLabelX.Name = "SpeedLabelX"
        Me.SpeedLabelX.Size = New System.Drawing.Size(38, 18)
        Me.SpeedLabelX.TabIndex = 13
        Me.SpeedLabelX.Text = "Speed"
        '
        'SpeedComboTree
        '
        Me.SpeedComboTree.DragDropSupport = True
        Me.SpeedComboTree.Location = New System.Drawing.Point(37, 63)
        Me.SpeedComboTree.Name = "SpeedComboTree"
        Me.SpeedComboTree.SelectionOnFocus = True
        Me.SpeedComboTree.Size = New System.Drawing.Size(459, 22)
        Me.SpeedComboTree.TabIndex = 12
        '
        'WriteLabelX
        '
        '
        '
        '
        Me.WriteLabelX.BackgroundStyle.Class = ""
        Me.WriteLabelX.Location = New System.Drawing.Point(37, 3)
        Me.WriteLabelX.Name = "WriteLabelX"
        Me.WriteLabelX.Size = New System.Drawing.Size(38, 18)
        Me.WriteLabelX.TabIndex = 11
        Me.WriteLabelX.Text = "Write"
        '
        'WriteComboTree
        '
        Me.WriteComboTree.DragDropSupport = True
        Me.WriteComboTree.Location = New System.Drawing.Point(37, 27)
        Me.WriteComboTree.Name = "WriteComboTree"
        Me.WriteComboTree.SelectionOnFocus = True
        Me.WriteComboTree.Size = New System.Drawing.Size(459, 22)
        Me.WriteComboTree.TabIndex = 10
        '
        'EjectCheckBox
        '
        '
        '
        '
        Me.EjectCheckBox.BackgroundStyle.Class = ""
        Me.EjectCheckBox.Checked = True
        Me.EjectCheckBox.CheckState = System.Windows.Forms.CheckState.Checked
        Me.EjectCheckBox.CheckValue = "Y"
        Me.EjectCheckBox.Location = New System.Drawing.Point(18, 91)
        Me.EjectCheckBox.Name = "EjectCheckBox"
        Me.EjectCheckBox.Size = New System.Drawing.Size(77, 23)
        Me.EjectCheckBox.TabIndex = 9
        Me.EjectCheckBox.Text = "Eject"
        '
        'FinalizeCheckBox
        '
        '
        '
        '
        Me.FinalizeCheckBox.BackgroundStyle.Class = ""
        Me.FinalizeCheckBox.Location = New System.Drawing.Point(101, 91)
        Me.FinalizeCheckBox.Name = "FinalizeCheckBox"
        Me.FinalizeCheckBox.Size = New System.Drawing.Size(77, 23)
        Me.FinalizeCheckBox.TabIndex = 8
        Me.FinalizeCheckBox.Text = "Finalize"
        '
        'VerifyCheckBox
        '
        '
        '
        '
        Me.VerifyCheckBox.BackgroundStyle.Class = ""
        Me.VerifyCheckBox.Checked = True
        Me.VerifyCheckBox.CheckState = System.Windows.Forms.CheckState.Checked
        Me.VerifyCheckBox.CheckValue = "Y"
        Me.VerifyCheckBox.Location = New System.Drawing.Point(184, 91)
        Me.VerifyCheckBox.Name = "VerifyCheckBox"
        Me.VerifyCheckBox.Size = New System.Drawing.Size(77, 23)
        Me.VerifyCheckBox.TabIndex = 7
        Me.VerifyCheckBox.Text = "Verify"
        '
        'SimulateCheckBox
        '
        '
        '
        '
        Me.SimulateCheckBox.BackgroundStyle.Class = ""
        Me.SimulateCheckBox.Location = New System.Drawing.Point(266, 91)
        Me.SimulateCheckBox.Name = "SimulateCheckBox"
        Me.SimulateCheckBox.Size = New System.Drawing.Size(77, 23)
        Me.SimulateCheckBox.TabIndex = 6
        Me.SimulateCheckBox.Text = "Simulate"
        '
        'BufferCheckBox
        '
        '
        '
        '
        Me.BufferCheckBox.BackgroundStyle.Class = ""
        Me.BufferCheckBox.Location = New System.Drawing.Point(347, 91)
        Me.BufferCheckBox.Name = "BufferCheckBox"
        Me.BufferCheckBox.Size = New System.Drawing.Size(77, 23)
        Me.BufferCheckBox.TabIndex = 5
        Me.BufferCheckBox.Text = "Buffer"
        '
        'OPCCheckBox
        '
        '
        '
        '
        Me.OPCCheckBox.BackgroundStyle.Class = ""
        Me.OPCCheckBox.Location = New System.Drawing.Point(429, 91)
        Me.OPCCheckBox.Name = "OPCCheckBox"
        Me.OPCCheckBox.Size = New System.Drawing.Size(77, 23)
        Me.OPCCheckBox.TabIndex = 4
        Me.OPCCheckBox.Text = "OPC"
        '
        'EraseCheckBox
        '
        '
        '
        '
        Me.EraseCheckBox.BackgroundStyle.Class = ""
        Me.EraseCheckBox.Checked = True
        Me.EraseCheckBox.CheckState = System.Windows.Forms.CheckState.Checked
        Me.EraseCheckBox.CheckValue = "Y"
        Me.EraseCheckBox.Location = New System.Drawing.Point(37, 177)
        Me.EraseCheckBox.Name = "EraseCheckBox"
        Me.EraseCheckBox.Size = New System.Drawing.Size(77, 23)
        Me.EraseCheckBox.TabIndex = 3
        Me.EraseCheckBox.Text = "Erase"
        '
        'ShutDownCheckBox
        '
        '
        '
        '
        Me.ShutDownCheckBox.BackgroundStyle.Class = ""
        Me.ShutDownCheckBox.Location = New System.Drawing.Point(120, 177)
        Me.ShutDownCheckBox.Name = "ShutDownCheckBox"
        Me.ShutDownCheckBox.Size = New System.Drawing.Size(77, 23)
        Me.ShutDownCheckBox.TabIndex = 2
        Me.ShutDownCheckBox.Text = "Shutdown"
        '
        'ReportTextBoxX
        '
        '
        '
        '
        Me.ReportTextBoxX.Border.Class = "TextBoxBorder"
        Me.ReportTextBoxX.DisabledBackColor = System.Drawing.Color.White
        Me.ReportTextBoxX.ForeColor = System.Drawing.Color.Black
        Me.ReportTextBoxX.Location = New System.Drawing.Point(2, 246)
        Me.ReportTextBoxX.MaxLength = 99999999
        Me.ReportTextBoxX.Multiline = True
        Me.ReportTextBoxX.Name = "ReportTextBoxX"
        Me.ReportTextBoxX.PreventEnterBeep = True
        Me.ReportTextBoxX.ReadOnly = True
        Me.ReportTextBoxX.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.ReportTextBoxX.Size = New System.Drawing.Size(533, 96)
        Me.ReportTextBoxX.TabIndex = 0
        Me.ReportTextBoxX.TabStop = False
        '
        'CopyProgressBarX
        '
        Me.CopyProgressBarX.BarColor = DevComponents.DotNetBar.eProgressBarItemColor.Paused
        Me.CopyProgressBarX.FadeEffect = True
        Me.CopyProgressBarX.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CopyProgressBarX.ForeColor = System.Drawing.Color.Black
        Me.CopyProgressBarX.Location = New System.Drawing.Point(245, 177)
        Me.CopyProgressBarX.MarqueeAnimationSpeed = 10
        Me.CopyProgressBarX.Name = "CopyProgressBarX"
        Me.CopyProgressBarX.ProgressType = DevComponents.DotNetBar.eProgressItemType.Marquee
        Me.CopyProgressBarX.Size = New System.Drawing.Size(285, 20)
        Me.CopyProgressBarX.TabIndex = 1
        Me.CopyProgressBarX.Text = "Ready For Burn"
        Me.CopyProgressBarX.TextVisible = True
        '
        'BufferProgressBarX
        '
        Me.BufferProgressBarX.BarColor = DevComponents.DotNetBar.eProgressBarItemColor.Paused
        Me.BufferProgressBarX.FadeEffect = True
        Me.BufferProgressBarX.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BufferProgressBarX.ForeColor = System.Drawing.Color.Black
        Me.BufferProgressBarX.Location = New System.Drawing.Point(245, 200)
        Me.BufferProgressBarX.MarqueeAnimationSpeed = 10
        Me.BufferProgressBarX.Name = "BufferProgressBarX"
        Me.BufferProgressBarX.ProgressType = DevComponents.DotNetBar.eProgressItemType.Marquee
        Me.BufferProgressBarX.Size = New System.Drawing.Size(285, 20)
        Me.BufferProgressBarX.TabIndex = 0
        Me.BufferProgressBarX.Text = "Ready For Buffer"
        Me.BufferProgressBarX.TextVisible = True
        '
        'DecodeProgressBarX
        '
        Me.DecodeProgressBarX.BarColor = DevComponents.DotNetBar.eProgressBarItemColor.Paused
        Me.DecodeProgressBarX.FadeEffect = True
        Me.DecodeProgressBarX.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DecodeProgressBarX.ForeColor = System.Drawing.Color.Black
        Me.DecodeProgressBarX.Location = New System.Drawing.Point(245, 223)
        Me.DecodeProgressBarX.MarqueeAnimationSpeed = 10
        Me.DecodeProgressBarX.Name = "DecodeProgressBarX"
        Me.DecodeProgressBarX.ProgressType = DevComponents.DotNetBar.eProgressItemType.Marquee
        Me.DecodeProgressBarX.Size = New System.Drawing.Size(285, 20)
        Me.DecodeProgressBarX.TabIndex = 2
        Me.DecodeProgressBarX.Text = "Ready For Decode"
        Me.DecodeProgressBarX.TextVisible = True
        '
        'LabelsButtonX
        '
        Me.LabelsButtonX.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.LabelsButtonX.Image = CType(resources.GetObject("LabelsButtonX.Image"), System.Drawing.Image)
        Me.LabelsButtonX.Location = New System.Drawing.Point(2, 347)
        Me.LabelsButtonX.Name = "LabelsButtonX"
        Me.LabelsButtonX.Size = New System.Drawing.Size(361, 36)
        Me.LabelsButtonX.TabIndex = 16
        '
        'CalcSizeLabelX
        '
        '
        '
        '
        Me.CalcSizeLabelX.BackgroundStyle.Class = ""
        Me.CalcSizeLabelX.Enabled = False
        Me.CalcSizeLabelX.Location = New System.Drawing.Point(364, 355)
        Me.CalcSizeLabelX.Name = "CalcSizeLabelX"
        Me.CalcSizeLabelX.Size = New System.Drawing.Size(54, 19)
        Me.CalcSizeLabelX.TabIndex = 17
        '
        'DiscAudioForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoScroll = True
        Me.ClientSize = New System.Drawing.Size(950, 526)
        Me.Controls.Add(Me.DriveComboTree)
        Me.Controls.Add(Me.ProjectSwitchButton)
        Me.Controls.Add(Me.RefreshButtonX)
        Me.Controls.Add(Me.MainTabControl)
        Me.Controls.Add(Me.Reset1ButtonX)
        Me.Controls.Add(Me.DeleteAudioButtonX)
        Me.Controls.Add(Me.AddAudioButtonX)
        Me.Controls.Add(Me.AddFileButtonX)
        Me.Controls.Add(Me.AddFolderButtonX)
        Me.Controls.Add(Me.Reset2ButtonX)
        Me.Controls.Add(Me.DeleteDataButtonX)
        Me.Controls.Add(Me.StopButtonX)
        Me.Controls.Add(Me.PlayButtonX)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.Name = "DiscAudioForm"
        Me.ShowIcon = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        CType(Me.MainTabControl, System.ComponentModel.ISupportInitialize).EndInit()
        Me.MainTabControl.ResumeLayout(False)
        Me.AudioTabControlPanel.ResumeLayout(False)
        Me.DataTabControlPanel.ResumeLayout(False)
        Me.BurnTabControlPanel.ResumeLayout(False)
        Me.GroupPanel.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents DriveComboTree As DevComponents.DotNetBar.Controls.ComboTree
    Friend WithEvents RefreshButtonX As DevComponents.DotNetBar.ButtonX
    Friend WithEvents ProjectSwitchButton As DevComponents.DotNetBar.Controls.SwitchButton
    Friend WithEvents ImageList As System.Windows.Forms.ImageList
    Private WithEvents MainTabControl As DevComponents.DotNetBar.TabControl
    Private WithEvents AudioTabControlPanel As DevComponents.DotNetBar.TabControlPanel
    Friend WithEvents AudioListViewEx As DevComponents.DotNetBar.Controls.ListViewEx
    Private WithEvents AudioTabItem As DevComponents.DotNetBar.TabItem
    Private WithEvents DataTabControlPanel As DevComponents.DotNetBar.TabControlPanel
    Private WithEvents DataTabItem As DevComponents.DotNetBar.TabItem
    Friend WithEvents BurnTabControlPanel As DevComponents.DotNetBar.TabControlPanel
    Friend WithEvents BurnTabItem As DevComponents.DotNetBar.TabItem
    Friend WithEvents DataListViewEx As DevComponents.DotNetBar.Controls.ListViewEx
    Friend WithEvents TrackColumnHeader As System.Windows.Forms.ColumnHeader
    Friend WithEvents TimeColumnHeader As System.Windows.Forms.ColumnHeader
    Friend WithEvents NameColumnHeader As System.Windows.Forms.ColumnHeader
    Friend WithEvents TypeColumnHeader As System.Windows.Forms.ColumnHeader
    Friend WithEvents SizeColumnHeader As System.Windows.Forms.ColumnHeader
    Friend WithEvents Reset1ButtonX As DevComponents.DotNetBar.ButtonX
    Friend WithEvents DeleteAudioButtonX As DevComponents.DotNetBar.ButtonX
    Friend WithEvents AddAudioButtonX As DevComponents.DotNetBar.ButtonX
    Friend WithEvents AddFileButtonX As DevComponents.DotNetBar.ButtonX
    Friend WithEvents AddFolderButtonX As DevComponents.DotNetBar.ButtonX
    Friend WithEvents Reset2ButtonX As DevComponents.DotNetBar.ButtonX
    Friend WithEvents DeleteDataButtonX As DevComponents.DotNetBar.ButtonX
    Friend WithEvents StopButtonX As DevComponents.DotNetBar.ButtonX
    Friend WithEvents PlayButtonX As DevComponents.DotNetBar.ButtonX
    Friend WithEvents CancelButtonX As DevComponents.DotNetBar.ButtonX
    Friend WithEvents CopyButtonX As DevComponents.DotNetBar.ButtonX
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
    Friend WithEvents BufferProgressBarX As DevComponents.DotNetBar.Controls.ProgressBarX
    Friend WithEvents DecodeProgressBarX As DevComponents.DotNetBar.Controls.ProgressBarX
    Friend WithEvents LabelsButtonX As DevComponents.DotNetBar.ButtonX
    Friend WithEvents CalcSizeLabelX As DevComponents.DotNetBar.LabelX
End Class
