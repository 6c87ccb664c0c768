<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class DataCDForm
    Inherits DevComponents.DotNetBar.Office2007Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(DataCDForm))
        Me.RefreshButtonX = New DevComponents.DotNetBar.ButtonX()
        Me.DriveComboTree = New DevComponents.DotNetBar.Controls.ComboTree()
        Me.ImageList = New System.Windows.Forms.ImageList(Me.components)
        Me.MainTabControl = New DevComponents.DotNetBar.TabControl()
        Me.DataTabControlPanel = New DevComponents.DotNetBar.TabControlPanel()
        Me.ResetButtonX = New DevComponents.DotNetBar.ButtonX()
        Me.DeleteDataButtonX = New DevComponents.DotNetBar.ButtonX()
        Me.AddFolderButtonX = New DevComponents.DotNetBar.ButtonX()
        Me.AddFileButtonX = New DevComponents.DotNetBar.ButtonX()
        Me.DataListViewEx = New DevComponents.DotNetBar.Controls.ListViewEx()
        Me.NameColumnHeader = New System.Windows.Forms.ColumnHeader()
        Me.TypeColumnHeader = New System.Windows.Forms.ColumnHeader()
        Me.SizeColumnHeader = New System.Windows.Forms.ColumnHeader()
        Me.DataTabItem = New DevComponents.DotNetBar.TabItem(Me.components)
        Me.BurnTabControlPanel = New DevComponents.DotNetBar.TabControlPanel()
        Me.LabelsButtonX = New DevComponents.DotNetBar.ButtonX()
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
        Me.ProjectSwitchButton = New DevComponents.DotNetBar.Controls.SwitchButton()
        Me.CalcSizeLabelX = New DevComponents.DotNetBar.LabelX()
        CType(Me.MainTabControl, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.MainTabControl.SuspendLayout()
        Me.DataTabControlPanel.SuspendLayout()
        Me.BurnTabControlPanel.SuspendLayout()
        Me.GroupPanel.SuspendLayout()
        Me.SuspendLayout()
        '
        'RefreshButtonX
        '
        Me.RefreshButtonX.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.RefreshButtonX.Image = Global.Drive_Director.My.Resources.CDImages.restore
        Me.RefreshButtonX.Location = New System.Drawing.Point(224, 10)
        Me.RefreshButtonX.Name = "RefreshButtonX"
        Me.RefreshButtonX.Size = New System.Drawing.Size(130, 40)
        Me.RefreshButtonX.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2010
        Me.RefreshButtonX.TabIndex = 1
        Me.RefreshButtonX.Text = "Reset"
        '
        'DriveComboTree
        '
        Me.DriveComboTree.AllowExternalDropDataDragRemove = False
        Me.DriveComboTree.BackColor = System.Drawing.Color.White
        Me.DriveComboTree.DisplayMember = "Text"
        Me.DriveComboTree.ExpandNodeOnCheck = True
        Me.DriveComboTree.FileDragDrop = System.Windows.Forms.DragDropEffects.None
        Me.DriveComboTree.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DriveComboTree.ImageList = Me.ImageList
        Me.DriveComboTree.Location = New System.Drawing.Point(0, 10)
        Me.DriveComboTree.Name = "DriveComboTree"
        Me.DriveComboTree.Padding = New System.Windows.Forms.Padding(2, 0, 0, 0)
        Me.DriveComboTree.ShowTreeLines = False
        Me.DriveComboTree.Size = New System.Drawing.Size(130, 195)
        Me.DriveComboTree.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2010
        Me.DriveComboTree.TabIndex = 2
        '
        'ImageList
        '
        Me.ImageList.ImageStream = CType(resources.GetObject("ImageList.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageList.TransparentColor = System.Drawing.Color.Transparent
        Me.ImageList.Images.SetKeyName(0, "file")
        '
        'MainTabControl
        '
        Me.MainTabControl.BackColor = System.Drawing.Color.White
        Me.MainTabControl.CanReorderTabs = True
        Me.MainTabControl.Controls.Add(Me.DataTabControlPanel)
        Me.MainTabControl.Controls.Add(Me.BurnTabControlPanel)
        Me.MainTabControl.Dock = System.Windows.Forms.DockStyle.Fill
        Me.MainTabControl.Location = New System.Drawing.Point(0, 0)
        Me.MainTabControl.Name = "MainTabControl"
        Me.MainTabControl.SelectedTabFont = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MainTabControl.SelectedTabIndex = 0
        Me.MainTabControl.ShowFocusRectangle = False
        Me.MainTabControl.Size = New System.Drawing.Size(360, 328)
        Me.MainTabControl.TabAlignment = DevComponents.DotNetBar.eTabStripAlignment.Top
        Me.MainTabControl.TabIndex = 3
        Me.MainTabControl.Tabs.Add(Me.DataTabItem)
        Me.MainTabControl.Tabs.Add(Me.BurnTabItem)
        Me.MainTabControl.TabStyle = DevComponents.DotNetBar.eTabStripStyle.Office2010Mail
        '
        'DataTabControlPanel
        '
        Me.DataTabControlPanel.BackColor = System.Drawing.Color.White
        Me.DataTabControlPanel.Controls.Add(Me.ResetButtonX)
        Me.DataTabControlPanel.Controls.Add(Me.DeleteDataButtonX)
        Me.DataTabControlPanel.Controls.Add(Me.AddFolderButtonX)
        Me.DataTabControlPanel.Controls.Add(Me.AddFileButtonX)
        Me.DataTabControlPanel.Controls.Add(Me.DataListViewEx)
        Me.DataTabControlPanel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DataTabControlPanel.Location = New System.Drawing.Point(0, 40)
        Me.DataTabControlPanel.Name = "DataTabControlPanel"
        Me.DataTabControlPanel.Padding = New System.Windows.Forms.Padding(1)
        Me.DataTabControlPanel.Size = New System.Drawing.Size(360, 288)
        Me.DataTabControlPanel.Style.BackColor1.Color = System.Drawing.Color.White
        Me.DataTabControlPanel.Style.BackColor2.Color = System.Drawing.Color.White
        Me.DataTabControlPanel.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.DataTabControlPanel.Style.BorderColor.Color = System.Drawing.Color.White
        Me.DataTabControlPanel.Style.BorderSide = CType((((DevComponents.DotNetBar.eBorderSide.Left Or DevComponents.DotNetBar.eBorderSide.Top) _
            Or DevComponents.DotNetBar.eBorderSide.Right) _
            Or DevComponents.DotNetBar.eBorderSide.Bottom), DevComponents.DotNetBar.eBorderSide)
        Me.DataTabControlPanel.Style.TextAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Center
        Me.DataTabControlPanel.Style.TextColor.Color = System.Drawing.Color.Black
        Me.DataTabControlPanel.Style.WordWrap = DevComponents.DotNetBar.eStyleTextWrap.NoWrap
        Me.DataTabControlPanel.TabItem = Me.DataTabItem
        '
        'ResetButtonX
        '
        Me.ResetButtonX.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.ResetButtonX.Image = Global.Drive_Director.My.Resources.CDImages.refresh
        Me.ResetButtonX.Location = New System.Drawing.Point(224, 10)
        Me.ResetButtonX.Name = "ResetButtonX"
        Me.ResetButtonX.Size = New System.Drawing.Size(130, 40)
        Me.ResetButtonX.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2010
        Me.ResetButtonX.TabIndex = 3
        Me.ResetButtonX.Text = "Reset"
        '
        'DeleteDataButtonX
        '
        Me.DeleteDataButtonX.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.DeleteDataButtonX.Image = Global.Drive_Director.My.Resources.CDImages.delete
        Me.DeleteDataButtonX.Location = New System.Drawing.Point(96, 10)
        Me.DeleteDataButtonX.Name = "DeleteDataButtonX"
        Me.DeleteDataButtonX.RoundCornersSize = New System.Drawing.Size(0, 0)
        Me.DeleteDataButtonX.Size = New System.Drawing.Size(130, 40)
        Me.DeleteDataButtonX.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2010
        Me.DeleteDataButtonX.TabIndex = 3
        Me.DeleteDataButtonX.Text = "Delete"
        '
        'AddFolderButtonX
        '
        Me.AddFolderButtonX.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.AddFolderButtonX.Enabled = False
        Me.AddFolderButtonX.Image = Global.Drive_Director.My.Resources.CDImages.folder
        Me.AddFolderButtonX.Location = New System.Drawing.Point(96, 10)
        Me.AddFolderButtonX.Name = "AddFolderButtonX"
        Me.AddFolderButtonX.Size = New System.Drawing.Size(130, 40)
        Me.AddFolderButtonX.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2010
        Me.AddFolderButtonX.TabIndex = 3
        Me.AddFolderButtonX.Text = "Folder"
        '
        'AddFileButtonX
        '
        Me.AddFileButtonX.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.AddFileButtonX.Image = Global.Drive_Director.My.Resources.CDImages.file
        Me.AddFileButtonX.Location = New System.Drawing.Point(7, 10)
        Me.AddFileButtonX.Name = "AddFileButtonX"
        Me.AddFileButtonX.Size = New System.Drawing.Size(130, 40)
        Me.AddFileButtonX.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2010
        Me.AddFileButtonX.TabIndex = 3
        Me.AddFileButtonX.Text = "File"
        '
        'DataListViewEx
        '
        Me.DataListViewEx.AllowDrop = True
        Me.DataListViewEx.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.NameColumnHeader, Me.TypeColumnHeader, Me.SizeColumnHeader})
        Me.DataListViewEx.Font = New System.Drawing.Font("Segoe UI", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DataListViewEx.FullRowSelect = True
        Me.DataListViewEx.Location = New System.Drawing.Point(7, 56)
        Me.DataListViewEx.Name = "DataListViewEx"
        Me.DataListViewEx.Size = New System.Drawing.Size(347, 228)
        Me.DataListViewEx.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2010
        Me.DataListViewEx.TabIndex = 2
        Me.DataListViewEx.UseCompatibleStateImageBehavior = False
        Me.DataListViewEx.View = System.Windows.Forms.View.Details
        '
        'NameColumnHeader
        '
        Me.NameColumnHeader.Text = "Name"
        Me.NameColumnHeader.Width = 190
        '
        'TypeColumnHeader
        '
        Me.TypeColumnHeader.Text = "Type"
        Me.TypeColumnHeader.Width = 85
        '
        'SizeColumnHeader
        '
        Me.SizeColumnHeader.Text = "Size"
        Me.SizeColumnHeader.Width = 70
        '
        'DataTabItem
        '
        Me.DataTabItem.AttachedControl = Me.DataTabControlPanel
        Me.DataTabItem.Image = Global.Drive_Director.My.Resources.CDImages.analyze
        Me.DataTabItem.ImagePaddingHorizontal = 8
        Me.DataTabItem.Name = "DataTabItem"
        Me.DataTabItem.Text = "Files/Folders"
        '
        'BurnTabControlPanel
        '
        Me.BurnTabControlPanel.BackColor = System.Drawing.Color.White
        Me.BurnTabControlPanel.Controls.Add(Me.LabelsButtonX)
        Me.BurnTabControlPanel.Controls.Add(Me.BufferProgressBarX)
        Me.BurnTabControlPanel.Controls.Add(Me.DecodeProgressBarX)
        Me.BurnTabControlPanel.Controls.Add(Me.GroupPanel)
        Me.BurnTabControlPanel.Controls.Add(Me.ReportTextBoxX)
        Me.BurnTabControlPanel.Controls.Add(Me.CopyProgressBarX)
        Me.BurnTabControlPanel.Controls.Add(Me.CancelButtonX)
        Me.BurnTabControlPanel.Controls.Add(Me.CopyButtonX)
        Me.BurnTabControlPanel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.BurnTabControlPanel.Location = New System.Drawing.Point(0, 40)
        Me.BurnTabControlPanel.Name = "BurnTabControlPanel"
        Me.BurnTabControlPanel.Padding = New System.Windows.Forms.Padding(1)
        Me.BurnTabControlPanel.Size = New System.Drawing.Size(360, 288)
        Me.BurnTabControlPanel.Style.BackColor1.Color = System.Drawing.Color.White
        Me.BurnTabControlPanel.Style.BackColor2.Color = System.Drawing.Color.White
        Me.BurnTabControlPanel.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.BurnTabControlPanel.Style.BorderColor.Color = System.Drawing.Color.White
        Me.BurnTabControlPanel.Style.BorderSide = CType((((DevComponents.DotNetBar.eBorderSide.Left Or DevComponents.DotNetBar.eBorderSide.Top) _
            Or DevComponents.DotNetBar.eBorderSide.Right) _
            Or DevComponents.DotNetBar.eBorderSide.Bottom), DevComponents.DotNetBar.eBorderSide)
        Me.BurnTabControlPanel.Style.TextAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Center
        Me.BurnTabControlPanel.Style.TextColor.Color = System.Drawing.Color.Black
        Me.BurnTabControlPanel.Style.WordWrap = DevComponents.DotNetBar.eStyleTextWrap.NoWrap
        Me.BurnTabControlPanel.TabItem = Me.BurnTabItem
        '
        'LabelsButtonX
        '
        Me.LabelsButtonX.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.LabelsButtonX.Image = Global.Drive_Director.My.Resources.CDImages.disc
        Me.LabelsButtonX.ImageFixedSize = New System.Drawing.Size(35, 35)
        Me.LabelsButtonX.Location = New System.Drawing.Point(7, 242)
        Me.LabelsButtonX.Name = "LabelsButtonX"
        Me.LabelsButtonX.Size = New System.Drawing.Size(217, 40)
        Me.LabelsButtonX.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2010
        Me.LabelsButtonX.TabIndex = 11
        Me.LabelsButtonX.Text = "Print CD Labels"
        '
        'BufferProgressBarX
        '
        '
        '
        '
        Me.BufferProgressBarX.BackStyle.BackColor1.Color = System.Drawing.Color.White
        Me.BufferProgressBarX.BackStyle.BackColor2.Color = System.Drawing.Color.White
        Me.BufferProgressBarX.BackStyle.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.BufferProgressBarX.BackStyle.BorderColor.Color = System.Drawing.Color.DodgerBlue
        Me.BufferProgressBarX.BackStyle.BorderSide = CType((((DevComponents.DotNetBar.eBorderSide.Left Or DevComponents.DotNetBar.eBorderSide.Top) _
            Or DevComponents.DotNetBar.eBorderSide.Right) _
            Or DevComponents.DotNetBar.eBorderSide.Bottom), DevComponents.DotNetBar.eBorderSide)
        Me.BufferProgressBarX.BarStyle.Image = CType(resources.GetObject("BufferProgressBarX.BarStyle.Image"), System.Drawing.Image)
        Me.BufferProgressBarX.ChunkColor1 = System.Drawing.Color.DodgerBlue
        Me.BufferProgressBarX.ChunkColor2 = System.Drawing.Color.DodgerBlue
        Me.BufferProgressBarX.ChunkGradientAngle = 0.0!
        Me.BufferProgressBarX.Font = New System.Drawing.Font("Verdana", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BufferProgressBarX.Location = New System.Drawing.Point(7, 212)
        Me.BufferProgressBarX.Name = "BufferProgressBarX"
        Me.BufferProgressBarX.Size = New System.Drawing.Size(347, 23)
        Me.BufferProgressBarX.TabIndex = 10
        Me.BufferProgressBarX.Text = "Buffer: 100%"
        Me.BufferProgressBarX.TextVisible = True
        '
        'DecodeProgressBarX
        '
        '
        '
        '
        Me.DecodeProgressBarX.BackStyle.BackColor1.Color = System.Drawing.Color.White
        Me.DecodeProgressBarX.BackStyle.BackColor2.Color = System.Drawing.Color.White
        Me.DecodeProgressBarX.BackStyle.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.DecodeProgressBarX.BackStyle.BorderColor.Color = System.Drawing.Color.DarkViolet
        Me.DecodeProgressBarX.BackStyle.BorderSide = CType((((DevComponents.DotNetBar.eBorderSide.Left Or DevComponents.DotNetBar.eBorderSide.Top) _
            Or DevComponents.DotNetBar.eBorderSide.Right) _
            Or DevComponents.DotNetBar.eBorderSide.Bottom), DevComponents.DotNetBar.eBorderSide)
        Me.DecodeProgressBarX.BarStyle.Image = Global.Drive_Director.My.Resources.CDImages.progress
        Me.DecodeProgressBarX.ChunkColor1 = System.Drawing.Color.DarkViolet
        Me.DecodeProgressBarX.ChunkColor2 = System.Drawing.Color.DarkViolet
        Me.DecodeProgressBarX.ChunkGradientAngle = 0.0!
        Me.DecodeProgressBarX.Font = New System.Drawing.Font("Verdana", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DecodeProgressBarX.Location = New System.Drawing.Point(10, 186)
        Me.DecodeProgressBarX.Name = "DecodeProgressBarX"
        Me.DecodeProgressBarX.Size = New System.Drawing.Size(347, 23)
        Me.DecodeProgressBarX.TabIndex = 10
        Me.DecodeProgressBarX.Text = "Encode: 100%"
        Me.DecodeProgressBarX.TextVisible = True
        '
        'GroupPanel
        '
        Me.GroupPanel.CanvasColor = System.Drawing.Color.White
        Me.GroupPanel.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2010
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
        Me.GroupPanel.Location = New System.Drawing.Point(3, 4)
        Me.GroupPanel.Name = "GroupPanel"
        Me.GroupPanel.PaddingBottom = 15
        Me.GroupPanel.PaddingLeft = 15
        Me.GroupPanel.PaddingRight = 15
        Me.GroupPanel.PaddingTop = 20
        Me.GroupPanel.Size = New System.Drawing.Size(354, 177)
        '
        '
        '
        Me.GroupPanel.Style.BackColor2SchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground2
        Me.GroupPanel.Style.BackgroundImagePosition = DevComponents.DotNetBar.eStyleBackgroundImage.TopLeft
        Me.GroupPanel.Style.BorderBottom = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel.Style.BorderLeft = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel.Style.BorderRight = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel.Style.BorderTop = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel.Style.BorderTopWidth = 2
        Me.GroupPanel.Style.ForeColor.Color = System.Drawing.Color.FromArgb(CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer))
        Me.GroupPanel.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.GroupPanel.Style.TextAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Far
        Me.GroupPanel.Style.WordWrap = DevComponents.DotNetBar.eStyleTextWrap.NoWrap
        Me.GroupPanel.StyleMouseDown.ForeColor.Color = System.Drawing.Color.Black
        Me.GroupPanel.StyleMouseDown.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.ItemText
        Me.GroupPanel.StyleMouseDown.TextColor.Color = System.Drawing.Color.Black
        Me.GroupPanel.StyleMouseDown.TextColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.ItemText
        Me.GroupPanel.StyleMouseOver.ForeColor.Color = System.Drawing.Color.Black
        Me.GroupPanel.StyleMouseOver.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.ItemText
        Me.GroupPanel.StyleMouseOver.TextColor.Color = System.Drawing.Color.Black
        Me.GroupPanel.StyleMouseOver.TextColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.ItemText
        Me.GroupPanel.TabIndex = 9
        Me.GroupPanel.Text = "                   Options                   "
        '
        'SpeedLabelX
        '
        '
        '
        '
        Me.SpeedLabelX.BackgroundStyle.Class = ""
        Me.SpeedLabelX.Font = New System.Drawing.Font("Segoe UI", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SpeedLabelX.Location = New System.Drawing.Point(187, 118)
        Me.SpeedLabelX.Name = "SpeedLabelX"
        Me.SpeedLabelX.Size = New System.Drawing.Size(140, 20)
        Me.SpeedLabelX.TabIndex = 15
        Me.SpeedLabelX.Text = "Select Speed"
        '
        'SpeedComboTree
        '
        Me.SpeedComboTree.AllowExternalDropDataDragRemove = False
        Me.SpeedComboTree.BackColor = System.Drawing.Color.White
        Me.SpeedComboTree.DisplayMember = "Text"
        Me.SpeedComboTree.ExpandNodeOnCheck = True
        Me.SpeedComboTree.FileDragDrop = System.Windows.Forms.DragDropEffects.None
        Me.SpeedComboTree.Font = New System.Drawing.Font("Segoe UI", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SpeedComboTree.ImageList = Me.ImageList
        Me.SpeedComboTree.Location = New System.Drawing.Point(187, 139)
        Me.SpeedComboTree.Name = "SpeedComboTree"
        Me.SpeedComboTree.Padding = New System.Windows.Forms.Padding(2, 0, 0, 0)
        Me.SpeedComboTree.ShowTreeLines = False
        Me.SpeedComboTree.Size = New System.Drawing.Size(140, 20)
        Me.SpeedComboTree.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2010
        Me.SpeedComboTree.TabIndex = 14
        '
        'WriteLabelX
        '
        '
        '
        '
        Me.WriteLabelX.BackgroundStyle.Class = ""
        Me.WriteLabelX.Font = New System.Drawing.Font("Segoe UI", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.WriteLabelX.Location = New System.Drawing.Point(187, 58)
        Me.WriteLabelX.Name = "WriteLabelX"
        Me.WriteLabelX.Size = New System.Drawing.Size(140, 20)
        Me.WriteLabelX.TabIndex = 15
        Me.WriteLabelX.Text = "Select Drive"
        '
        'WriteComboTree
        '
        Me.WriteComboTree.AllowExternalDropDataDragRemove = False
        Me.WriteComboTree.BackColor = System.Drawing.Color.White
        Me.WriteComboTree.DisplayMember = "Text"
        Me.WriteComboTree.ExpandNodeOnCheck = True
        Me.WriteComboTree.FileDragDrop = System.Windows.Forms.DragDropEffects.None
        Me.WriteComboTree.Font = New System.Drawing.Font("Segoe UI", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.WriteComboTree.ImageList = Me.ImageList
        Me.WriteComboTree.Location = New System.Drawing.Point(187, 79)
        Me.WriteComboTree.Name = "WriteComboTree"
        Me.WriteComboTree.Padding = New System.Windows.Forms.Padding(2, 0, 0, 0)
        Me.WriteComboTree.ShowTreeLines = False
        Me.WriteComboTree.Size = New System.Drawing.Size(140, 20)
        Me.WriteComboTree.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2010
        Me.WriteComboTree.TabIndex = 14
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
        Me.EjectCheckBox.Cursor = System.Windows.Forms.Cursors.Hand
        Me.EjectCheckBox.Font = New System.Drawing.Font("Segoe UI", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EjectCheckBox.Location = New System.Drawing.Point(18, 29)
        Me.EjectCheckBox.Name = "EjectCheckBox"
        Me.EjectCheckBox.Size = New System.Drawing.Size(140, 25)
        Me.EjectCheckBox.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2010
        Me.EjectCheckBox.TabIndex = 0
        Me.EjectCheckBox.Text = "Eject CD"
        '
        'FinalizeCheckBox
        '
        '
        '
        '
        Me.FinalizeCheckBox.BackgroundStyle.Class = ""
        Me.FinalizeCheckBox.CheckValue = "Y"
        Me.FinalizeCheckBox.Cursor = System.Windows.Forms.Cursors.Hand
        Me.FinalizeCheckBox.Font = New System.Drawing.Font("Segoe UI", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FinalizeCheckBox.Location = New System.Drawing.Point(18, 60)
        Me.FinalizeCheckBox.Name = "FinalizeCheckBox"
        Me.FinalizeCheckBox.Size = New System.Drawing.Size(140, 20)
        Me.FinalizeCheckBox.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2010
        Me.FinalizeCheckBox.TabIndex = 0
        Me.FinalizeCheckBox.Text = "Finalize"
        '
        'VerifyCheckBox
        '
        '
        '
        '
        Me.VerifyCheckBox.BackgroundStyle.Class = ""
        Me.VerifyCheckBox.CheckValue = "Y"
        Me.VerifyCheckBox.Checked = True
        Me.VerifyCheckBox.CheckState = System.Windows.Forms.CheckState.Checked
        Me.VerifyCheckBox.Cursor = System.Windows.Forms.Cursors.Hand
        Me.VerifyCheckBox.Font = New System.Drawing.Font("Segoe UI", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.VerifyCheckBox.Location = New System.Drawing.Point(18, 89)
        Me.VerifyCheckBox.Name = "VerifyCheckBox"
        Me.VerifyCheckBox.Size = New System.Drawing.Size(140, 20)
        Me.VerifyCheckBox.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2010
        Me.VerifyCheckBox.TabIndex = 0
        Me.VerifyCheckBox.Text = "Verify"
        '
        'SimulateCheckBox
        '
        '
        '
        '
        Me.SimulateCheckBox.BackgroundStyle.Class = ""
        Me.SimulateCheckBox.CheckValue = "N"
        Me.SimulateCheckBox.Cursor = System.Windows.Forms.Cursors.Hand
        Me.SimulateCheckBox.Font = New System.Drawing.Font("Segoe UI", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SimulateCheckBox.Location = New System.Drawing.Point(18, 118)
        Me.SimulateCheckBox.Name = "SimulateCheckBox"
        Me.SimulateCheckBox.Size = New System.Drawing.Size(140, 20)
        Me.SimulateCheckBox.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2010
        Me.SimulateCheckBox.TabIndex = 0
        Me.SimulateCheckBox.Text = "Simulate"
        '
        'BufferCheckBox
        '
        '
        '
        '
        Me.BufferCheckBox.BackgroundStyle.Class = ""
        Me.BufferCheckBox.Checked = True
        Me.BufferCheckBox.CheckState = System.Windows.Forms.CheckState.Checked
        Me.BufferCheckBox.CheckValue = "Y"
        Me.BufferCheckBox.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BufferCheckBox.Font = New System.Drawing.Font("Segoe UI", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BufferCheckBox.Location = New System.Drawing.Point(18, 147)
        Me.BufferCheckBox.Name = "BufferCheckBox"
        Me.BufferCheckBox.Size = New System.Drawing.Size(140, 20)
        Me.BufferCheckBox.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2010
        Me.BufferCheckBox.TabIndex = 0
        Me.BufferCheckBox.Text = "Buffer Underrun"
        '
        'OPCCheckBox
        '
        '
        '
        '
        Me.OPCCheckBox.BackgroundStyle.Class = ""
        Me.OPCCheckBox.Checked = True
        Me.OPCCheckBox.CheckState = System.Windows.Forms.CheckState.Checked
        Me.OPCCheckBox.CheckValue = "Y"
        Me.OPCCheckBox.Cursor = System.Windows.Forms.Cursors.Hand
        Me.OPCCheckBox.Font = New System.Drawing.Font("Segoe UI", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OPCCheckBox.Location = New System.Drawing.Point(187, 29)
        Me.OPCCheckBox.Name = "OPCCheckBox"
        Me.OPCCheckBox.Size = New System.Drawing.Size(140, 20)
        Me.OPCCheckBox.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2010
        Me.OPCCheckBox.TabIndex = 0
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
        Me.EraseCheckBox.Cursor = System.Windows.Forms.Cursors.Hand
        Me.EraseCheckBox.Font = New System.Drawing.Font("Segoe UI", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EraseCheckBox.Location = New System.Drawing.Point(187, 100)
        Me.EraseCheckBox.Name = "EraseCheckBox"
        Me.EraseCheckBox.Size = New System.Drawing.Size(140, 20)
        Me.EraseCheckBox.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2010
        Me.EraseCheckBox.TabIndex = 0
        Me.EraseCheckBox.Text = "Erase"
        '
        'ShutDownCheckBox
        '
        '
        '
        '
        Me.ShutDownCheckBox.BackgroundStyle.Class = ""
        Me.ShutDownCheckBox.Font = New System.Drawing.Font("Segoe UI", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ShutDownCheckBox.Location = New System.Drawing.Point(187, 60)
        Me.ShutDownCheckBox.Name = "ShutDownCheckBox"
        Me.ShutDownCheckBox.Size = New System.Drawing.Size(140, 18)
        Me.ShutDownCheckBox.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2010
        Me.ShutDownCheckBox.TabIndex = 0
        Me.ShutDownCheckBox.Text = "Shutdown Computer"
        '
        'ReportTextBoxX
        '
        Me.ReportTextBoxX.Border.Class = "TextBoxBorder"
        Me.ReportTextBoxX.Border.CornerDiameter = 5
        Me.ReportTextBoxX.Border.CornerType = DevComponents.DotNetBar.eCornerType.Rounded
        Me.ReportTextBoxX.Border.Rounding = 5
        Me.ReportTextBoxX.Font = New System.Drawing.Font("Segoe UI", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ReportTextBoxX.Location = New System.Drawing.Point(7, 156)
        Me.ReportTextBoxX.Multiline = True
        Me.ReportTextBoxX.Name = "ReportTextBoxX"
        Me.ReportTextBoxX.ReadOnly = True
        Me.ReportTextBoxX.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.ReportTextBoxX.Size = New System.Drawing.Size(347, 57)
        Me.ReportTextBoxX.TabIndex = 8
        '
        'CopyProgressBarX
        '
        '
        '
        '
        Me.CopyProgressBarX.BackStyle.BackColor1.Color = System.Drawing.Color.White
        Me.CopyProgressBarX.BackStyle.BackColor2.Color = System.Drawing.Color.White
        Me.CopyProgressBarX.BackStyle.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.CopyProgressBarX.BackStyle.BorderColor.Color = System.Drawing.Color.DodgerBlue
        Me.CopyProgressBarX.BackStyle.BorderSide = CType((((DevComponents.DotNetBar.eBorderSide.Left Or DevComponents.DotNetBar.eBorderSide.Top) _
            Or DevComponents.DotNetBar.eBorderSide.Right) _
            Or DevComponents.DotNetBar.eBorderSide.Bottom), DevComponents.DotNetBar.eBorderSide)
        Me.CopyProgressBarX.BarStyle.Image = CType(resources.GetObject("CopyProgressBarX.BarStyle.Image"), System.Drawing.Image)
        Me.CopyProgressBarX.ChunkColor1 = System.Drawing.Color.DodgerBlue
        Me.CopyProgressBarX.ChunkColor2 = System.Drawing.Color.DodgerBlue
        Me.CopyProgressBarX.ChunkGradientAngle = 0.0!
        Me.CopyProgressBarX.Font = New System.Drawing.Font("Verdana", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CopyProgressBarX.Location = New System.Drawing.Point(7, 133)
        Me.CopyProgressBarX.Name = "CopyProgressBarX"
        Me.CopyProgressBarX.Size = New System.Drawing.Size(347, 23)
        Me.CopyProgressBarX.TabIndex = 10
        Me.CopyProgressBarX.Text = "Copy: 100%"
        Me.CopyProgressBarX.TextVisible = True
        '
        'CancelButtonX
        '
        Me.CancelButtonX.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.CancelButtonX.Image = Global.Drive_Director.My.Resources.CDImages.cancel
        Me.CancelButtonX.ImageFixedSize = New System.Drawing.Size(35, 35)
        Me.CancelButtonX.Location = New System.Drawing.Point(234, 242)
        Me.CancelButtonX.Name = "CancelButtonX"
        Me.CancelButtonX.Size = New System.Drawing.Size(120, 40)
        Me.CancelButtonX.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2010
        Me.CancelButtonX.TabIndex = 5
        Me.CancelButtonX.Text = "Cancel"
        '
        'CopyButtonX
        '
        Me.CopyButtonX.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.CopyButtonX.Image = Global.Drive_Director.My.Resources.CDImages.burn2
        Me.CopyButtonX.ImageFixedSize = New System.Drawing.Size(35, 35)
        Me.CopyButtonX.Location = New System.Drawing.Point(234, 242)
        Me.CopyButtonX.Name = "CopyButtonX"
        Me.CopyButtonX.Size = New System.Drawing.Size(120, 40)
        Me.CopyButtonX.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2010
        Me.CopyButtonX.TabIndex = 5
        Me.CopyButtonX.Text = "Burn!"
        '
        'BurnTabItem
        '
        Me.BurnTabItem.AttachedControl = Me.BurnTabControlPanel
        Me.BurnTabItem.Image = Global.Drive_Director.My.Resources.CDImages.burn21
        Me.BurnTabItem.ImagePaddingHorizontal = 8
        Me.BurnTabItem.Name = "BurnTabItem"
        Me.BurnTabItem.Text = "Burn"
        '
        'ProjectSwitchButton
        '
        '
        '
        '
        Me.ProjectSwitchButton.BackgroundStyle.Class = ""
        Me.ProjectSwitchButton.ButtonHeight = 50
        Me.ProjectSwitchButton.CaptionOff = "CD Project"
        Me.ProjectSwitchButton.CaptionOn = "Data Project"
        Me.ProjectSwitchButton.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.ProjectSwitchButton.Font = New System.Drawing.Font("Segoe UI", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ProjectSwitchButton.Location = New System.Drawing.Point(0, 328)
        Me.ProjectSwitchButton.Name = "ProjectSwitchButton"
        Me.ProjectSwitchButton.Size = New System.Drawing.Size(360, 64)
        Me.ProjectSwitchButton.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2010
        Me.ProjectSwitchButton.TabIndex = 4
        Me.ProjectSwitchButton.Value = True
        '
        'CalcSizeLabelX
        '
        '
        '
        '
        Me.CalcSizeLabelX.BackgroundStyle.BackColor = System.Drawing.Color.White
        Me.CalcSizeLabelX.BackgroundStyle.Class = ""
        Me.CalcSizeLabelX.Image = Global.Drive_Director.My.Resources.CDImages.calc
        Me.CalcSizeLabelX.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.CalcSizeLabelX.ImageFixedSize = New System.Drawing.Size(32, 32)
        Me.CalcSizeLabelX.Location = New System.Drawing.Point(0, 216)
        Me.CalcSizeLabelX.Name = "CalcSizeLabelX"
        Me.CalcSizeLabelX.Size = New System.Drawing.Size(360, 36)
        Me.CalcSizeLabelX.TabIndex = 5
        '
        'DataCDForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.ClientSize = New System.Drawing.Size(360, 392)
        Me.ControlBox = False
        Me.Controls.Add(Me.CalcSizeLabelX)
        Me.Controls.Add(Me.ProjectSwitchButton)
        Me.Controls.Add(Me.MainTabControl)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.SizableToolWindow
        Me.Name = "DataCDForm"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        CType(Me.MainTabControl, System.ComponentModel.ISupportInitialize).EndInit()
        Me.MainTabControl.ResumeLayout(False)
        Me.DataTabControlPanel.ResumeLayout(False)
        Me.BurnTabControlPanel.ResumeLayout(False)
        Me.GroupPanel.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents RefreshButtonX As DevComponents.DotNetBar.ButtonX
    Friend WithEvents DriveComboTree As DevComponents.DotNetBar.Controls.ComboTree
    Friend WithEvents ImageList As System.Windows.Forms.ImageList
    Private WithEvents MainTabControl As DevComponents.DotNetBar.TabControl
    Private WithEvents DataTabControlPanel As DevComponents.DotNetBar.TabControlPanel
    Friend WithEvents ResetButtonX As DevComponents.DotNetBar.ButtonX
    Friend WithEvents DeleteDataButtonX As DevComponents.DotNetBar.ButtonX
    Friend WithEvents AddFolderButtonX As DevComponents.DotNetBar.ButtonX
    Friend WithEvents AddFileButtonX As DevComponents.DotNetBar.ButtonX
    Friend WithEvents DataListViewEx As DevComponents.DotNetBar.Controls.ListViewEx
    Friend WithEvents NameColumnHeader As System.Windows.Forms.ColumnHeader
    Friend WithEvents TypeColumnHeader As System.Windows.Forms.ColumnHeader
    Friend WithEvents SizeColumnHeader As System.Windows.Forms.ColumnHeader
    Private WithEvents DataTabItem As DevComponents.DotNetBar.TabItem
    Friend WithEvents BurnTabControlPanel As DevComponents.DotNetBar.TabControlPanel
    Friend WithEvents LabelsButtonX As DevComponents.DotNetBar.ButtonX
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
    Friend WithEvents ProjectSwitchButton As DevComponents.DotNetBar.Controls.SwitchButton
    Friend WithEvents CalcSizeLabelX As DevComponents.DotNetBar.LabelX
End Class
