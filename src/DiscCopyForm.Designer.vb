<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class DiscCopyForm
    Inherits DevComponents.DotNetBar.Office2007Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(DiscCopyForm))
        Me.SourceComboTree = New DevComponents.DotNetBar.Controls.ComboTree()
        Me.TargetComboTree = New DevComponents.DotNetBar.Controls.ComboTree()
        Me.RefreshButtonX = New DevComponents.DotNetBar.ButtonX()
        Me.ImageList = New System.Windows.Forms.ImageList(Me.components)
        Me.CopyProgressBarX = New DevComponents.DotNetBar.Controls.ProgressBarX()
        Me.ReportTextBoxX = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.DiscProgress = New DevComponents.DotNetBar.Controls.CircularProgress()
        Me.SourceLabelX = New DevComponents.DotNetBar.LabelX()
        Me.TargetLabelX = New DevComponents.DotNetBar.LabelX()
        Me.GroupPanel = New DevComponents.DotNetBar.Controls.GroupPanel()
        Me.SpeedLabelX = New DevComponents.DotNetBar.LabelX()
        Me.SpeedComboTree = New DevComponents.DotNetBar.Controls.ComboTree()
        Me.EraseCheckBox = New DevComponents.DotNetBar.Controls.CheckBoxX()
        Me.BufferCheckBox = New DevComponents.DotNetBar.Controls.CheckBoxX()
        Me.OPCCheckBox = New DevComponents.DotNetBar.Controls.CheckBoxX()
        Me.ShutDownCheckBox = New DevComponents.DotNetBar.Controls.CheckBoxX()
        Me.EjectCheckBox = New DevComponents.DotNetBar.Controls.CheckBoxX()
        Me.VerifyCheckBox = New DevComponents.DotNetBar.Controls.CheckBoxX()
        Me.WriteLabelX = New DevComponents.DotNetBar.LabelX()
        Me.ReadLabelX = New DevComponents.DotNetBar.LabelX()
        Me.ErrorLabelX = New DevComponents.DotNetBar.LabelX()
        Me.ErrorIntegerInput = New DevComponents.Editors.IntegerInput()
        Me.WriteComboTree = New DevComponents.DotNetBar.Controls.ComboTree()
        Me.ReadComboTree = New DevComponents.DotNetBar.Controls.ComboTree()
        Me.CancelButtonX = New DevComponents.DotNetBar.ButtonX()
        Me.CopyButtonX = New DevComponents.DotNetBar.ButtonX()
        Me.GroupPanel.SuspendLayout()
        CType(Me.ErrorIntegerInput, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'SourceComboTree
        '
        '
        '
        '
        Me.SourceComboTree.Editor.BackColor = System.Drawing.Color.White
        Me.SourceComboTree.Editor.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.SourceComboTree.Editor.Location = New System.Drawing.Point(3, 3)
        Me.SourceComboTree.Editor.Size = New System.Drawing.Size(217, 21)
        Me.SourceComboTree.Editor.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.SourceComboTree.Editor.TabIndex = 0
        Me.SourceComboTree.Editor.Text = ""
        Me.SourceComboTree.Location = New System.Drawing.Point(72, 11)
        Me.SourceComboTree.Name = "SourceComboTree"
        Me.SourceComboTree.Size = New System.Drawing.Size(200, 21)
        Me.SourceComboTree.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.SourceComboTree.TabIndex = 23
        '
        'TargetComboTree
        '
        '
        '
        '
        Me.TargetComboTree.Editor.BackColor = System.Drawing.Color.White
        Me.TargetComboTree.Editor.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.TargetComboTree.Editor.Location = New System.Drawing.Point(3, 3)
        Me.TargetComboTree.Editor.Size = New System.Drawing.Size(217, 21)
        Me.TargetComboTree.Editor.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.TargetComboTree.Editor.TabIndex = 0
        Me.TargetComboTree.Editor.Text = ""
        Me.TargetComboTree.Location = New System.Drawing.Point(72, 52)
        Me.TargetComboTree.Name = "TargetComboTree"
        Me.TargetComboTree.Size = New System.Drawing.Size(200, 21)
        Me.TargetComboTree.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.TargetComboTree.TabIndex = 24
        Me.TargetComboTree.Text = "ComboTree2"
        '
        'RefreshButtonX
        '
        Me.RefreshButtonX.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.RefreshButtonX.Location = New System.Drawing.Point(337, 10)
        Me.RefreshButtonX.Name = "RefreshButtonX"
        Me.RefreshButtonX.Size = New System.Drawing.Size(108, 46)
        Me.RefreshButtonX.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.RefreshButtonX.TabIndex = 25
        Me.RefreshButtonX.Text = "Refresh Drives"
        '
        'ImageList
        '
        Me.ImageList.ImageStream = CType(resources.GetObject("ImageList.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageList.TransparentColor = System.Drawing.Color.Transparent
        Me.ImageList.Images.SetKeyName(0, "Cd.png")
        Me.ImageList.Images.SetKeyName(1, "Bluray.png")
        Me.ImageList.Images.SetKeyName(2, "Audio.png")
        Me.ImageList.Images.SetKeyName(3, "Dvd.png")
        '
        'CopyProgressBarX
        '
        Me.CopyProgressBarX.Location = New System.Drawing.Point(12, 196)
        Me.CopyProgressBarX.Name = "CopyProgressBarX"
        Me.CopyProgressBarX.Size = New System.Drawing.Size(433, 21)
        Me.CopyProgressBarX.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.CopyProgressBarX.TabIndex = 15
        '
        'ReportTextBoxX
        '
        '
        '
        '
        Me.ReportTextBoxX.Border.Class = "TextBoxBorder"
        Me.ReportTextBoxX.DisabledBackColor = System.Drawing.Color.White
        Me.ReportTextBoxX.ForeColor = System.Drawing.Color.Black
        Me.ReportTextBoxX.Location = New System.Drawing.Point(291, 104)
        Me.ReportTextBoxX.Multiline = True
        Me.ReportTextBoxX.Name = "ReportTextBoxX"
        Me.ReportTextBoxX.PreventEnterBeep = True
        Me.ReportTextBoxX.ReadOnly = True
        Me.ReportTextBoxX.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.ReportTextBoxX.Size = New System.Drawing.Size(154, 75)
        Me.ReportTextBoxX.Style = DevComponents.DotNetBar.eDotNetBarStyle.Windows7
        Me.ReportTextBoxX.TabIndex = 20
        '
        'DiscProgress
        '
        Me.DiscProgress.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.DiscProgress.BackgroundStyle.Class = ""
        Me.DiscProgress.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.DiscProgress.ForeColor = System.Drawing.Color.Black
        Me.DiscProgress.Location = New System.Drawing.Point(45, 91)
        Me.DiscProgress.Name = "DiscProgress"
        Me.DiscProgress.ProgressBarType = DevComponents.DotNetBar.eCircularProgressType.Wedge
        Me.DiscProgress.ProgressColor = System.Drawing.Color.Orange
        Me.DiscProgress.ProgressStyle = DevComponents.DotNetBar.eProgressItemStyle.Normal
        Me.DiscProgress.Size = New System.Drawing.Size(100, 100)
        Me.DiscProgress.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.DiscProgress.TabIndex = 26
        '
        'SourceLabelX
        '
        '
        '
        '
        Me.SourceLabelX.BackgroundStyle.Class = ""
        Me.SourceLabelX.Location = New System.Drawing.Point(53, 11)
        Me.SourceLabelX.Name = "SourceLabelX"
        Me.SourceLabelX.Size = New System.Drawing.Size(20, 21)
        Me.SourceLabelX.TabIndex = 27
        Me.SourceLabelX.Text = "<b>S:</b>"
        '
        'TargetLabelX
        '
        '
        '
        '
        Me.TargetLabelX.BackgroundStyle.Class = ""
        Me.TargetLabelX.Location = New System.Drawing.Point(57, 52)
        Me.TargetLabelX.Name = "TargetLabelX"
        Me.TargetLabelX.Size = New System.Drawing.Size(16, 21)
        Me.TargetLabelX.TabIndex = 28
        Me.TargetLabelX.Text = "<b>T:</b>"
        '
        'GroupPanel
        '
        Me.GroupPanel.AntiAlias = False
        Me.GroupPanel.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.GroupPanel.BackgroundStyle.BackColor = System.Drawing.Color.Transparent
        Me.GroupPanel.BackgroundStyle.BorderBottom = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel.BackgroundStyle.BorderBottomWidth = 1
        Me.GroupPanel.BackgroundStyle.BorderColor = System.Drawing.Color.Transparent
        Me.GroupPanel.BackgroundStyle.BorderLeft = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel.BackgroundStyle.BorderLeftWidth = 1
        Me.GroupPanel.BackgroundStyle.BorderRight = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel.BackgroundStyle.BorderRightWidth = 1
        Me.GroupPanel.BackgroundStyle.BorderTop = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel.BackgroundStyle.BorderTopWidth = 1
        Me.GroupPanel.BackgroundStyle.PaddingBottom = 1
        Me.GroupPanel.BackgroundStyle.PaddingLeft = 1
        Me.GroupPanel.BackgroundStyle.PaddingRight = 1
        Me.GroupPanel.BackgroundStyle.PaddingTop = 1
        Me.GroupPanel.BorderColor = System.Drawing.Color.Black
        Me.GroupPanel.Controls.Add(Me.SpeedLabelX)
        Me.GroupPanel.Controls.Add(Me.SpeedComboTree)
        Me.GroupPanel.Controls.Add(Me.EraseCheckBox)
        Me.GroupPanel.Controls.Add(Me.BufferCheckBox)
        Me.GroupPanel.Controls.Add(Me.OPCCheckBox)
        Me.GroupPanel.Controls.Add(Me.ShutDownCheckBox)
        Me.GroupPanel.Controls.Add(Me.EjectCheckBox)
        Me.GroupPanel.Controls.Add(Me.VerifyCheckBox)
        Me.GroupPanel.Controls.Add(Me.WriteLabelX)
        Me.GroupPanel.Controls.Add(Me.ReadLabelX)
        Me.GroupPanel.Controls.Add(Me.ErrorLabelX)
        Me.GroupPanel.Controls.Add(Me.ErrorIntegerInput)
        Me.GroupPanel.Controls.Add(Me.WriteComboTree)
        Me.GroupPanel.Controls.Add(Me.ReadComboTree)
        Me.GroupPanel.ForeColor = System.Drawing.Color.Black
        Me.GroupPanel.Location = New System.Drawing.Point(12, 219)
        Me.GroupPanel.Name = "GroupPanel"
        Me.GroupPanel.Size = New System.Drawing.Size(433, 56)
        '
        '
        '
        Me.GroupPanel.Style.BackColor = System.Drawing.Color.Transparent
        Me.GroupPanel.Style.BackColor2 = System.Drawing.Color.White
        Me.GroupPanel.Style.Border = DevComponents.DotNetBar.eBorderType.None
        Me.GroupPanel.Style.BorderBottomWidth = 2
        Me.GroupPanel.Style.BorderColor = System.Drawing.Color.Black
        Me.GroupPanel.Style.BorderLeftWidth = 2
        Me.GroupPanel.Style.BorderRightWidth = 2
        Me.GroupPanel.Style.BorderTopColor = System.Drawing.Color.Gray
        Me.GroupPanel.Style.BorderTopWidth = 2
        Me.GroupPanel.Style.CornerDiameter = 4
        Me.GroupPanel.Style.CornerType = DevComponents.DotNetBar.eCornerType.Rounded
        Me.GroupPanel.StyleMouseOver.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.GroupPanel.StyleMouseOver.BackgroundStyle.BackColor = System.Drawing.Color.Transparent
        Me.GroupPanel.StyleMouseOver.BackgroundStyle.BorderBottomWidth = 2
        Me.GroupPanel.StyleMouseOver.BackgroundStyle.BorderLeftWidth = 2
        Me.GroupPanel.StyleMouseOver.BackgroundStyle.BorderRightWidth = 2
        Me.GroupPanel.StyleMouseOver.BackgroundStyle.BorderTopWidth = 2
        Me.GroupPanel.StyleMouseOver.BackgroundStyle.CornerDiameter = 4
        Me.GroupPanel.StyleMouseOver.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        '
        '
        '
        Me.GroupPanel.StyleMouseOver.TitleStyle.BackColor = System.Drawing.Color.Transparent
        Me.GroupPanel.StyleMouseOver.TitleStyle.BorderBottomWidth = 2
        Me.GroupPanel.StyleMouseOver.TitleStyle.BorderLeftWidth = 2
        Me.GroupPanel.StyleMouseOver.TitleStyle.BorderRightWidth = 2
        Me.GroupPanel.StyleMouseOver.TitleStyle.BorderTopWidth = 2
        Me.GroupPanel.StyleMouseOver.TitleStyle.CornerDiameter = 4
        Me.GroupPanel.StyleMouseOver.TitleStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.GroupPanel.TabIndex = 29
        '
        'SpeedLabelX
        '
        Me.SpeedLabelX.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.SpeedLabelX.BackgroundStyle.Class = ""
        Me.SpeedLabelX.ForeColor = System.Drawing.Color.Black
        Me.SpeedLabelX.Location = New System.Drawing.Point(253, 12)
        Me.SpeedLabelX.Name = "SpeedLabelX"
        Me.SpeedLabelX.Size = New System.Drawing.Size(79, 15)
        Me.SpeedLabelX.TabIndex = 40
        Me.SpeedLabelX.Text = "<b>SPEED</b>"
        '
        'SpeedComboTree
        '
        '
        '
        '
        Me.SpeedComboTree.Editor.BackColor = System.Drawing.Color.Transparent
        Me.SpeedComboTree.Editor.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.SpeedComboTree.Editor.Location = New System.Drawing.Point(3, 3)
        Me.SpeedComboTree.Editor.Size = New System.Drawing.Size(83, 21)
        Me.SpeedComboTree.Editor.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.SpeedComboTree.Editor.TabIndex = 0
        Me.SpeedComboTree.Editor.Text = ""
        Me.SpeedComboTree.Enabled = False
        Me.SpeedComboTree.ForeColor = System.Drawing.Color.Black
        Me.SpeedComboTree.Location = New System.Drawing.Point(253, 28)
        Me.SpeedComboTree.Name = "SpeedComboTree"
        Me.SpeedComboTree.Size = New System.Drawing.Size(91, 21)
        Me.SpeedComboTree.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.SpeedComboTree.TabIndex = 39
        '
        'EraseCheckBox
        '
        Me.EraseCheckBox.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.EraseCheckBox.BackgroundStyle.Class = ""
        Me.EraseCheckBox.ForeColor = System.Drawing.Color.Black
        Me.EraseCheckBox.Location = New System.Drawing.Point(175, 2)
        Me.EraseCheckBox.Name = "EraseCheckBox"
        Me.EraseCheckBox.Size = New System.Drawing.Size(62, 15)
        Me.EraseCheckBox.TabIndex = 38
        Me.EraseCheckBox.Text = "Erase"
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
        Me.BufferCheckBox.ForeColor = System.Drawing.Color.Black
        Me.BufferCheckBox.Location = New System.Drawing.Point(3, 36)
        Me.BufferCheckBox.Name = "BufferCheckBox"
        Me.BufferCheckBox.Size = New System.Drawing.Size(62, 15)
        Me.BufferCheckBox.TabIndex = 36
        Me.BufferCheckBox.Text = "Buffer"
        '
        'OPCCheckBox
        '
        Me.OPCCheckBox.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.OPCCheckBox.BackgroundStyle.Class = ""
        Me.OPCCheckBox.ForeColor = System.Drawing.Color.Black
        Me.OPCCheckBox.Location = New System.Drawing.Point(175, 36)
        Me.OPCCheckBox.Name = "OPCCheckBox"
        Me.OPCCheckBox.Size = New System.Drawing.Size(62, 15)
        Me.OPCCheckBox.TabIndex = 35
        Me.OPCCheckBox.Text = "OPC"
        '
        'ShutDownCheckBox
        '
        Me.ShutDownCheckBox.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.ShutDownCheckBox.BackgroundStyle.Class = ""
        Me.ShutDownCheckBox.ForeColor = System.Drawing.Color.Black
        Me.ShutDownCheckBox.Location = New System.Drawing.Point(175, 18)
        Me.ShutDownCheckBox.Name = "ShutDownCheckBox"
        Me.ShutDownCheckBox.Size = New System.Drawing.Size(72, 15)
        Me.ShutDownCheckBox.TabIndex = 34
        Me.ShutDownCheckBox.Text = "ShutDown"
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
        Me.EjectCheckBox.ForeColor = System.Drawing.Color.Black
        Me.EjectCheckBox.Location = New System.Drawing.Point(89, 18)
        Me.EjectCheckBox.Name = "EjectCheckBox"
        Me.EjectCheckBox.Size = New System.Drawing.Size(62, 15)
        Me.EjectCheckBox.TabIndex = 33
        Me.EjectCheckBox.Text = "Eject"
        '
        'VerifyCheckBox
        '
        Me.VerifyCheckBox.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.VerifyCheckBox.BackgroundStyle.Class = ""
        Me.VerifyCheckBox.ForeColor = System.Drawing.Color.Black
        Me.VerifyCheckBox.Location = New System.Drawing.Point(3, 18)
        Me.VerifyCheckBox.Name = "VerifyCheckBox"
        Me.VerifyCheckBox.Size = New System.Drawing.Size(62, 15)
        Me.VerifyCheckBox.TabIndex = 32
        Me.VerifyCheckBox.Text = "Verify"
        '
        'WriteLabelX
        '
        Me.WriteLabelX.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.WriteLabelX.BackgroundStyle.Class = ""
        Me.WriteLabelX.ForeColor = System.Drawing.Color.Black
        Me.WriteLabelX.Location = New System.Drawing.Point(89, 36)
        Me.WriteLabelX.Name = "WriteLabelX"
        Me.WriteLabelX.Size = New System.Drawing.Size(38, 15)
        Me.WriteLabelX.TabIndex = 31
        Me.WriteLabelX.Text = "<b>Write:</b>"
        '
        'ReadLabelX
        '
        Me.ReadLabelX.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.ReadLabelX.BackgroundStyle.Class = ""
        Me.ReadLabelX.ForeColor = System.Drawing.Color.Black
        Me.ReadLabelX.Location = New System.Drawing.Point(89, 2)
        Me.ReadLabelX.Name = "ReadLabelX"
        Me.ReadLabelX.Size = New System.Drawing.Size(35, 15)
        Me.ReadLabelX.TabIndex = 30
        Me.ReadLabelX.Text = "<b>Read:</b>"
        '
        'ErrorLabelX
        '
        Me.ErrorLabelX.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.ErrorLabelX.BackgroundStyle.Class = ""
        Me.ErrorLabelX.ForeColor = System.Drawing.Color.Black
        Me.ErrorLabelX.Location = New System.Drawing.Point(339, 0)
        Me.ErrorLabelX.Name = "ErrorLabelX"
        Me.ErrorLabelX.Size = New System.Drawing.Size(38, 15)
        Me.ErrorLabelX.TabIndex = 37
        Me.ErrorLabelX.Text = "<b>Error:</b>"
        '
        'ErrorIntegerInput
        '
        '
        '
        '
        Me.ErrorIntegerInput.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.ErrorIntegerInput.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.ErrorIntegerInput.ForeColor = System.Drawing.Color.Black
        Me.ErrorIntegerInput.Location = New System.Drawing.Point(340, 18)
        Me.ErrorIntegerInput.MaxValue = 999999999
        Me.ErrorIntegerInput.MinValue = 0
        Me.ErrorIntegerInput.Name = "ErrorIntegerInput"
        Me.ErrorIntegerInput.Size = New System.Drawing.Size(87, 21)
        Me.ErrorIntegerInput.TabIndex = 29
        '
        'WriteComboTree
        '
        '
        '
        '
        Me.WriteComboTree.Editor.BackColor = System.Drawing.Color.Transparent
        Me.WriteComboTree.Editor.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.WriteComboTree.Editor.Location = New System.Drawing.Point(3, 3)
        Me.WriteComboTree.Editor.Size = New System.Drawing.Size(83, 21)
        Me.WriteComboTree.Editor.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.WriteComboTree.Editor.TabIndex = 0
        Me.WriteComboTree.Editor.Text = ""
        Me.WriteComboTree.Enabled = False
        Me.WriteComboTree.ForeColor = System.Drawing.Color.Black
        Me.WriteComboTree.Location = New System.Drawing.Point(89, 30)
        Me.WriteComboTree.Name = "WriteComboTree"
        Me.WriteComboTree.Size = New System.Drawing.Size(83, 21)
        Me.WriteComboTree.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.WriteComboTree.TabIndex = 28
        '
        'ReadComboTree
        '
        '
        '
        '
        Me.ReadComboTree.Editor.BackColor = System.Drawing.Color.White
        Me.ReadComboTree.Editor.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.ReadComboTree.Editor.Location = New System.Drawing.Point(3, 3)
        Me.ReadComboTree.Editor.Size = New System.Drawing.Size(83, 21)
        Me.ReadComboTree.Editor.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.ReadComboTree.Editor.TabIndex = 0
        Me.ReadComboTree.Editor.Text = ""
        Me.ReadComboTree.Enabled = False
        Me.ReadComboTree.ForeColor = System.Drawing.Color.Black
        Me.ReadComboTree.Location = New System.Drawing.Point(89, 14)
        Me.ReadComboTree.Name = "ReadComboTree"
        Me.ReadComboTree.Size = New System.Drawing.Size(83, 21)
        Me.ReadComboTree.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.ReadComboTree.TabIndex = 27
        '
        'CancelButtonX
        '
        Me.CancelButtonX.Location = New System.Drawing.Point(66, 281)
        Me.CancelButtonX.Name = "CancelButtonX"
        Me.CancelButtonX.Size = New System.Drawing.Size(104, 41)
        Me.CancelButtonX.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.CancelButtonX.TabIndex = 30
        Me.CancelButtonX.Text = "Cancel"
        '
        'CopyButtonX
        '
        Me.CopyButtonX.Location = New System.Drawing.Point(199, 281)
        Me.CopyButtonX.Name = "CopyButtonX"
        Me.CopyButtonX.Size = New System.Drawing.Size(104, 41)
        Me.CopyButtonX.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.CopyButtonX.TabIndex = 31
        Me.CopyButtonX.Text = "Begin Copy"
        '
        'DiscCopyForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(457, 335)
        Me.Controls.Add(Me.CopyButtonX)
        Me.Controls.Add(Me.CancelButtonX)
        Me.Controls.Add(Me.GroupPanel)
        Me.Controls.Add(Me.TargetLabelX)
        Me.Controls.Add(Me.SourceLabelX)
        Me.Controls.Add(Me.DiscProgress)
        Me.Controls.Add(Me.ReportTextBoxX)
        Me.Controls.Add(Me.CopyProgressBarX)
        Me.Controls.Add(Me.RefreshButtonX)
        Me.Controls.Add(Me.TargetComboTree)
        Me.Controls.Add(Me.SourceComboTree)
        Me.DoubleBuffered = True
        Me.Name = "DiscCopyForm"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.Text = "     DRIVE TO DRIVE DISC COPY"
        Me.GroupPanel.ResumeLayout(False)
        CType(Me.ErrorIntegerInput, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents SourceComboTree As DevComponents.DotNetBar.Controls.ComboTree
    Friend WithEvents TargetComboTree As DevComponents.DotNetBar.Controls.ComboTree
    Friend WithEvents RefreshButtonX As DevComponents.DotNetBar.ButtonX
    Friend WithEvents ImageList As System.Windows.Forms.ImageList
    Friend WithEvents CopyProgressBarX As DevComponents.DotNetBar.Controls.ProgressBarX
    Private WithEvents ReportTextBoxX As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents DiscProgress As DevComponents.DotNetBar.Controls.CircularProgress
    Friend WithEvents SourceLabelX As DevComponents.DotNetBar.LabelX
    Friend WithEvents TargetLabelX As DevComponents.DotNetBar.LabelX
    Friend WithEvents GroupPanel As DevComponents.DotNetBar.Controls.GroupPanel
    Friend WithEvents BufferCheckBox As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents OPCCheckBox As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents ShutDownCheckBox As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents EjectCheckBox As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents VerifyCheckBox As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents WriteLabelX As DevComponents.DotNetBar.LabelX
    Friend WithEvents ReadLabelX As DevComponents.DotNetBar.LabelX
    Friend WithEvents ErrorLabelX As DevComponents.DotNetBar.LabelX
    Private WithEvents ErrorIntegerInput As DevComponents.Editors.IntegerInput
    Friend WithEvents WriteComboTree As DevComponents.DotNetBar.Controls.ComboTree
    Friend WithEvents ReadComboTree As DevComponents.DotNetBar.Controls.ComboTree
    Friend WithEvents CancelButtonX As DevComponents.DotNetBar.ButtonX
    Friend WithEvents CopyButtonX As DevComponents.DotNetBar.ButtonX
    Friend WithEvents SpeedLabelX As DevComponents.DotNetBar.LabelX
    Friend WithEvents SpeedComboTree As DevComponents.DotNetBar.Controls.ComboTree
    Friend WithEvents EraseCheckBox As DevComponents.DotNetBar.Controls.CheckBoxX
End Class
