<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class DataDVDForm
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(DataDVDForm))
        Me.ProjectSwitchButton = New DevComponents.DotNetBar.Controls.SwitchButton()
        Me.RefreshButtonX = New DevComponents.DotNetBar.ButtonX()
        Me.DriveComboTree = New DevComponents.DotNetBar.Controls.ComboTree()
        Me.MainTabControl = New DevComponents.DotNetBar.TabControl()
        Me.DataTabControlPanel = New DevComponents.DotNetBar.TabControlPanel()
        Me.CalcSizeLabelX = New DevComponents.DotNetBar.LabelX()
        Me.ResetButtonX = New DevComponents.DotNetBar.ButtonX()
        Me.DeleteDataButtonX = New DevComponents.DotNetBar.ButtonX()
        Me.AddFolderButtonX = New DevComponents.DotNetBar.ButtonX()
        Me.AddFileButtonX = New DevComponents.DotNetBar.ButtonX()
        Me.DataListViewEx = New DevComponents.DotNetBar.Controls.ListViewEx()
        Me.NameColumnHeader = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.TypeColumnHeader = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.SizeColumnHeader = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ImageList = New System.Windows.Forms.ImageList(Me.components)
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
        CType(Me.MainTabControl, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.MainTabControl.SuspendLayout()
        Me.DataTabControlPanel.SuspendLayout()
        Me.BurnTabControlPanel.SuspendLayout()
        Me.GroupPanel.SuspendLayout()
        Me.SuspendLayout()
        '
        'ProjectSwitchButton
        '
        Me.ProjectSwitchButton.AutoCheckOnClick = True
        '
        '
        '
        Me.ProjectSwitchButton.BackgroundStyle.Class = "TileGroupSeparator"
        resources.ApplyResources(Me.ProjectSwitchButton, "ProjectSwitchButton")
        Me.ProjectSwitchButton.Name = "ProjectSwitchButton"
        Me.ProjectSwitchButton.OffBackColor = System.Drawing.Color.Empty
        Me.ProjectSwitchButton.OnBackColor = System.Drawing.Color.Empty
        '
        'RefreshButtonX
        '
        Me.RefreshButtonX.ColorTable = DevComponents.DotNetBar.eButtonColor.BlueOrb
        resources.ApplyResources(Me.RefreshButtonX, "RefreshButtonX")
        Me.RefreshButtonX.Image = Global.Drive_Director.My.Resources.Resources.Reload
        Me.RefreshButtonX.Name = "RefreshButtonX"
        '
        'DriveComboTree
        '
        '
        '
        '
        Me.DriveComboTree.Border.Class = "TextBoxBorder"
        Me.DriveComboTree.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        resources.ApplyResources(Me.DriveComboTree, "DriveComboTree")
        Me.DriveComboTree.Name = "DriveComboTree"
        '
        'MainTabControl
        '
        Me.MainTabControl.CanReorderTabs = True
        Me.MainTabControl.Controls.Add(Me.DataTabControlPanel)
        Me.MainTabControl.Controls.Add(Me.BurnTabControlPanel)
        resources.ApplyResources(Me.MainTabControl, "MainTabControl")
        Me.MainTabControl.Name = "MainTabControl"
        Me.MainTabControl.SelectedTabFont = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold)
        Me.MainTabControl.SelectedTabIndex = 1
        Me.MainTabControl.Tabs.Add(Me.DataTabItem)
        Me.MainTabControl.Tabs.Add(Me.BurnTabItem)
        '
        'DataTabControlPanel
        '
        Me.DataTabControlPanel.Controls.Add(Me.CalcSizeLabelX)
        Me.DataTabControlPanel.Controls.Add(Me.ResetButtonX)
        Me.DataTabControlPanel.Controls.Add(Me.DeleteDataButtonX)
        Me.DataTabControlPanel.Controls.Add(Me.AddFolderButtonX)
        Me.DataTabControlPanel.Controls.Add(Me.AddFileButtonX)
        Me.DataTabControlPanel.Controls.Add(Me.DataListViewEx)
        resources.ApplyResources(Me.DataTabControlPanel, "DataTabControlPanel")
        Me.DataTabControlPanel.Name = "DataTabControlPanel"
        Me.DataTabControlPanel.TabItem = Me.DataTabItem
        '
        'CalcSizeLabelX
        '
        '
        '
        '
        Me.CalcSizeLabelX.BackgroundStyle.Class = ""
        resources.ApplyResources(Me.CalcSizeLabelX, "CalcSizeLabelX")
        Me.CalcSizeLabelX.Name = "CalcSizeLabelX"
        '
        'ResetButtonX
        '
        Me.ResetButtonX.ColorTable = DevComponents.DotNetBar.eButtonColor.BlueOrb
        resources.ApplyResources(Me.ResetButtonX, "ResetButtonX")
        Me.ResetButtonX.Image = Global.Drive_Director.My.Resources.Resources.Delete
        Me.ResetButtonX.Name = "ResetButtonX"
        '
        'DeleteDataButtonX
        '
        Me.DeleteDataButtonX.ColorTable = DevComponents.DotNetBar.eButtonColor.BlueOrb
        resources.ApplyResources(Me.DeleteDataButtonX, "DeleteDataButtonX")
        Me.DeleteDataButtonX.Image = Global.Drive_Director.My.Resources.Resources.DeleteRed
        Me.DeleteDataButtonX.Name = "DeleteDataButtonX"
        '
        'AddFolderButtonX
        '
        Me.AddFolderButtonX.ColorTable = DevComponents.DotNetBar.eButtonColor.BlueOrb
        resources.ApplyResources(Me.AddFolderButtonX, "AddFolderButtonX")
        Me.AddFolderButtonX.Image = Global.Drive_Director.My.Resources.Resources.folder_add
        Me.AddFolderButtonX.Name = "AddFolderButtonX"
        '
        'AddFileButtonX
        '
        Me.AddFileButtonX.ColorTable = DevComponents.DotNetBar.eButtonColor.BlueOrb
        resources.ApplyResources(Me.AddFileButtonX, "AddFileButtonX")
        Me.AddFileButtonX.Image = Global.Drive_Director.My.Resources.Resources.file_add
        Me.AddFileButtonX.Name = "AddFileButtonX"
        '
        'DataListViewEx
        '
        '
        '
        '
        Me.DataListViewEx.Border.Class = "ListViewBorder"
        Me.DataListViewEx.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.DataListViewEx.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.NameColumnHeader, Me.TypeColumnHeader, Me.SizeColumnHeader})
        Me.DataListViewEx.LargeImageList = Me.ImageList
        resources.ApplyResources(Me.DataListViewEx, "DataListViewEx")
        Me.DataListViewEx.Name = "DataListViewEx"
        Me.DataListViewEx.SmallImageList = Me.ImageList
        Me.DataListViewEx.UseCompatibleStateImageBehavior = False
        '
        'NameColumnHeader
        '
        resources.ApplyResources(Me.NameColumnHeader, "NameColumnHeader")
        '
        'TypeColumnHeader
        '
        resources.ApplyResources(Me.TypeColumnHeader, "TypeColumnHeader")
        '
        'SizeColumnHeader
        '
        resources.ApplyResources(Me.SizeColumnHeader, "SizeColumnHeader")
        '
        'ImageList
        '
        resources.ApplyResources(Me.ImageList, "ImageList")
        '
        'DataTabItem
        '
        Me.DataTabItem.AttachedControl = Me.DataTabControlPanel
        Me.DataTabItem.Image = CType(resources.GetObject("DataTabItem.Image"), System.Drawing.Image)
        resources.ApplyResources(Me.DataTabItem, "DataTabItem")
        Me.DataTabItem.Name = "DataTabItem"
        '
        'BurnTabControlPanel
        '
        Me.BurnTabControlPanel.Controls.Add(Me.LabelsButtonX)
        Me.BurnTabControlPanel.Controls.Add(Me.BufferProgressBarX)
        Me.BurnTabControlPanel.Controls.Add(Me.DecodeProgressBarX)
        Me.BurnTabControlPanel.Controls.Add(Me.GroupPanel)
        Me.BurnTabControlPanel.Controls.Add(Me.ReportTextBoxX)
        Me.BurnTabControlPanel.Controls.Add(Me.CopyProgressBarX)
        Me.BurnTabControlPanel.Controls.Add(Me.CancelButtonX)
        Me.BurnTabControlPanel.Controls.Add(Me.CopyButtonX)
        resources.ApplyResources(Me.BurnTabControlPanel, "BurnTabControlPanel")
        Me.BurnTabControlPanel.Name = "BurnTabControlPanel"
        Me.BurnTabControlPanel.Style.BackColor1.Color = System.Drawing.Color.FromArgb(CType(CType(209, Byte), Integer), CType(CType(227, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.BurnTabControlPanel.Style.BackColor2.Color = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(243, Byte), Integer), CType(CType(233, Byte), Integer))
        Me.BurnTabControlPanel.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.BurnTabControlPanel.Style.BorderColor.Color = System.Drawing.Color.FromArgb(CType(CType(169, Byte), Integer), CType(CType(199, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.BurnTabControlPanel.Style.BorderSide = CType(((DevComponents.DotNetBar.eBorderSide.Left Or DevComponents.DotNetBar.eBorderSide.Right) _
            Or DevComponents.DotNetBar.eBorderSide.Bottom), DevComponents.DotNetBar.eBorderSide)
        Me.BurnTabControlPanel.Style.TextColor = System.Drawing.SystemColors.ControlText
        Me.BurnTabControlPanel.TabItem = Me.BurnTabItem
        '
        'LabelsButtonX
        '
        Me.LabelsButtonX.ColorTable = DevComponents.DotNetBar.eButtonColor.BlueOrb
        resources.ApplyResources(Me.LabelsButtonX, "LabelsButtonX")
        Me.LabelsButtonX.Image = Global.Drive_Director.My.Resources.Resources.profile
        Me.LabelsButtonX.Name = "LabelsButtonX"
        '
        'BufferProgressBarX
        '
        '
        '
        '
        Me.BufferProgressBarX.BackgroundStyle.Class = ""
        Me.BufferProgressBarX.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        resources.ApplyResources(Me.BufferProgressBarX, "BufferProgressBarX")
        Me.BufferProgressBarX.Maximum = 32
        Me.BufferProgressBarX.Name = "BufferProgressBarX"
        Me.BufferProgressBarX.ProgressTextFormat = resources.GetString("BufferProgressBarX.ProgressTextFormat")
        Me.BufferProgressBarX.ProgressTextVisible = True
        '
        'DecodeProgressBarX
        '
        '
        '
        '
        Me.DecodeProgressBarX.BackgroundStyle.Class = ""
        Me.DecodeProgressBarX.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        resources.ApplyResources(Me.DecodeProgressBarX, "DecodeProgressBarX")
        Me.DecodeProgressBarX.Maximum = 200
        Me.DecodeProgressBarX.Name = "DecodeProgressBarX"
        Me.DecodeProgressBarX.ProgressTextFormat = resources.GetString("DecodeProgressBarX.ProgressTextFormat")
        Me.DecodeProgressBarX.ProgressTextVisible = True
        '
        'GroupPanel
        '
        Me.GroupPanel.CanvasColor = System.Drawing.SystemColors.Control
        Me.GroupPanel.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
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
        resources.ApplyResources(Me.GroupPanel, "GroupPanel")
        '
        '
        '
        Me.GroupPanel.Style.BackColor2SchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground2
        Me.GroupPanel.Style.BorderColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.GroupPanel.Style.Class = ""
        Me.GroupPanel.Style.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.GroupPanel.Style.TextColor = System.Drawing.Color.Black
        '
        '
        '
        Me.GroupPanel.StyleMouseDown.CornerType = DevComponents.DotNetBar.eCornerType.Square
        '
        '
        '
        Me.GroupPanel.StyleMouseOver.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.GroupPanel.TabIndex = 1
        '
        'SpeedLabelX
        '
        '
        '
        '
        Me.SpeedLabelX.BackgroundStyle.Class = ""
        resources.ApplyResources(Me.SpeedLabelX, "SpeedLabelX")
        Me.SpeedLabelX.Name = "SpeedLabelX"
        '
        'SpeedComboTree
        '
        Me.SpeedComboTree.BackColor = System.Drawing.Color.White
        '
        '
        '
        Me.SpeedComboTree.Border.Class = "TextBoxBorder"
        Me.SpeedComboTree.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        resources.ApplyResources(Me.SpeedComboTree, "SpeedComboTree")
        Me.SpeedComboTree.Name = "SpeedComboTree"
        '
        'WriteLabelX
        '
        '
        '
        '
        Me.WriteLabelX.BackgroundStyle.Class = ""
        resources.ApplyResources(Me.WriteLabelX, "WriteLabelX")
        Me.WriteLabelX.Name = "WriteLabelX"
        '
        'WriteComboTree
        '
        Me.WriteComboTree.BackColor = System.Drawing.Color.White
        '
        '
        '
        Me.WriteComboTree.Border.Class = "TextBoxBorder"
        Me.WriteComboTree.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        resources.ApplyResources(Me.WriteComboTree, "WriteComboTree")
        Me.WriteComboTree.Name = "WriteComboTree"
        '
        'EjectCheckBox
        '
        Me.EjectCheckBox.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.EjectCheckBox.BackgroundStyle.Class = ""
        Me.EjectCheckBox.Checked = True
        Me.EjectCheckBox.CheckState = System.Windows.Forms.CheckState.Checked
        resources.ApplyResources(Me.EjectCheckBox, "EjectCheckBox")
        Me.EjectCheckBox.Name = "EjectCheckBox"
        '
        'FinalizeCheckBox
        '
        Me.FinalizeCheckBox.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.FinalizeCheckBox.BackgroundStyle.Class = ""
        Me.FinalizeCheckBox.Checked = True
        Me.FinalizeCheckBox.CheckState = System.Windows.Forms.CheckState.Checked
        resources.ApplyResources(Me.FinalizeCheckBox, "FinalizeCheckBox")
        Me.FinalizeCheckBox.Name = "FinalizeCheckBox"
        '
        'VerifyCheckBox
        '
        Me.VerifyCheckBox.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.VerifyCheckBox.BackgroundStyle.Class = ""
        resources.ApplyResources(Me.VerifyCheckBox, "VerifyCheckBox")
        Me.VerifyCheckBox.Name = "VerifyCheckBox"
        '
        'SimulateCheckBox
        '
        Me.SimulateCheckBox.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.SimulateCheckBox.BackgroundStyle.Class = ""
        resources.ApplyResources(Me.SimulateCheckBox, "SimulateCheckBox")
        Me.SimulateCheckBox.Name = "SimulateCheckBox"
        '
        'BufferCheckBox
        '
        Me.BufferCheckBox.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.BufferCheckBox.BackgroundStyle.Class = ""
        Me.BufferCheckBox.Checked = True
        Me.BufferCheckBox.CheckState = System.Windows.Forms.CheckState.Checked
        resources.ApplyResources(Me.BufferCheckBox, "BufferCheckBox")
        Me.BufferCheckBox.Name = "BufferCheckBox"
        '
        'OPCCheckBox
        '
        Me.OPCCheckBox.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.OPCCheckBox.BackgroundStyle.Class = ""
        resources.ApplyResources(Me.OPCCheckBox, "OPCCheckBox")
        Me.OPCCheckBox.Name = "OPCCheckBox"
        '
        'EraseCheckBox
        '
        Me.EraseCheckBox.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.EraseCheckBox.BackgroundStyle.Class = ""
        resources.ApplyResources(Me.EraseCheckBox, "EraseCheckBox")
        Me.EraseCheckBox.Name = "EraseCheckBox"
        '
        'ShutDownCheckBox
        '
        Me.ShutDownCheckBox.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.ShutDownCheckBox.BackgroundStyle.Class = ""
        resources.ApplyResources(Me.ShutDownCheckBox, "ShutDownCheckBox")
        Me.ShutDownCheckBox.Name = "ShutDownCheckBox"
        '
        'ReportTextBoxX
        '
        Me.ReportTextBoxX.BackColor = System.Drawing.Color.White
        '
        '
        '
        Me.ReportTextBoxX.Border.Class = "TextBoxBorder"
        Me.ReportTextBoxX.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        resources.ApplyResources(Me.ReportTextBoxX, "ReportTextBoxX")
        Me.ReportTextBoxX.Name = "ReportTextBoxX"
        '
        'CopyProgressBarX
        '
        '
        '
        '
        Me.CopyProgressBarX.BackgroundStyle.Class = ""
        Me.CopyProgressBarX.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        resources.ApplyResources(Me.CopyProgressBarX, "CopyProgressBarX")
        Me.CopyProgressBarX.Name = "CopyProgressBarX"
        Me.CopyProgressBarX.ProgressTextFormat = resources.GetString("CopyProgressBarX.ProgressTextFormat")
        Me.CopyProgressBarX.ProgressTextVisible = True
        '
        'CancelButtonX
        '
        Me.CancelButtonX.ColorTable = DevComponents.DotNetBar.eButtonColor.BlueOrb
        resources.ApplyResources(Me.CancelButtonX, "CancelButtonX")
        Me.CancelButtonX.Image = Global.Drive_Director.My.Resources.Resources.LogoutHS
        Me.CancelButtonX.Name = "CancelButtonX"
        '
        'CopyButtonX
        '
        Me.CopyButtonX.ColorTable = DevComponents.DotNetBar.eButtonColor.BlueOrb
        resources.ApplyResources(Me.CopyButtonX, "CopyButtonX")
        Me.CopyButtonX.Image = Global.Drive_Director.My.Resources.Resources.Apply
        Me.CopyButtonX.Name = "CopyButtonX"
        '
        'BurnTabItem
        '
        Me.BurnTabItem.AttachedControl = Me.BurnTabControlPanel
        Me.BurnTabItem.Image = CType(resources.GetObject("BurnTabItem.Image"), System.Drawing.Image)
        resources.ApplyResources(Me.BurnTabItem, "BurnTabItem")
        Me.BurnTabItem.Name = "BurnTabItem"
        '
        'DataDVDForm
        '
        Me.AllowDrop = True
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        resources.ApplyResources(Me, "$this")
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.Controls.Add(Me.DriveComboTree)
        Me.Controls.Add(Me.RefreshButtonX)
        Me.Controls.Add(Me.ProjectSwitchButton)
        Me.Controls.Add(Me.MainTabControl)
        Me.DoubleBuffered = True
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "DataDVDForm"
        Me.NeedsMargins = False
        Me.SizeGripStyle = System.Windows.Forms.SizeGripStyle.Hide
        CType(Me.MainTabControl, System.ComponentModel.ISupportInitialize).EndInit()
        Me.MainTabControl.ResumeLayout(False)
        Me.DataTabControlPanel.ResumeLayout(False)
        Me.BurnTabControlPanel.ResumeLayout(False)
        Me.GroupPanel.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents ProjectSwitchButton As DevComponents.DotNetBar.Controls.SwitchButton
    Friend WithEvents RefreshButtonX As DevComponents.DotNetBar.ButtonX
    Friend WithEvents DriveComboTree As DevComponents.DotNetBar.Controls.ComboTree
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
    Friend WithEvents ImageList As System.Windows.Forms.ImageList
    Friend WithEvents CalcSizeLabelX As DevComponents.DotNetBar.LabelX

End Class
