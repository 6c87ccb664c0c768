Imports DevComponents.DotNetBar

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ImageMakeForm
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ImageMakeForm))
        Me.SourceComboTree = New DevComponents.DotNetBar.Controls.ComboTree()
        Me.CopyProgressBarX = New DevComponents.DotNetBar.Controls.ProgressBarX()
        Me.ImageCancelButtonX = New DevComponents.DotNetBar.ButtonX()
        Me.ImageMakeButtonX = New DevComponents.DotNetBar.ButtonX()
        Me.ImageList = New System.Windows.Forms.ImageList(Me.components)
        Me.RefreshButtonX = New DevComponents.DotNetBar.ButtonX()
        Me.ReportTextBoxX = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.SourceLabelX = New DevComponents.DotNetBar.LabelX()
        Me.GroupPanel = New DevComponents.DotNetBar.Controls.GroupPanel()
        Me.ErrorLabelX = New DevComponents.DotNetBar.LabelX()
        Me.ErrorIntegerInput = New DevComponents.Editors.IntegerInput()
        Me.ShutDownCheckBox = New DevComponents.DotNetBar.Controls.CheckBoxX()
        Me.EjectCheckBox = New DevComponents.DotNetBar.Controls.CheckBoxX()
        Me.VerifyCheckBox = New DevComponents.DotNetBar.Controls.CheckBoxX()
        Me.GroupPanel.SuspendLayout()
        CType(Me.ErrorIntegerInput, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'SourceComboTree
        '
        Me.SourceComboTree.AccessibleRole = System.Windows.Forms.AccessibleRole.Table
        Me.SourceComboTree.BackColor = System.Drawing.SystemColors.Window
        Me.SourceComboTree.BackgroundStyle.Class = "TreeBorderKey"
        Me.SourceComboTree.BackgroundStyle.Font = New System.Drawing.Font("Arial", 8.0!)
        Me.SourceComboTree.BackgroundStyle.ForeColor = System.Drawing.Color.Empty
        Me.SourceComboTree.BackgroundStyle.PaddingLeft = 5
        Me.SourceComboTree.BackgroundStyle.TextAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Near
        Me.SourceComboTree.BackgroundStyle.TextLineAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Far
        Me.SourceComboTree.Location = New System.Drawing.Point(113, 12)
        Me.SourceComboTree.Name = "SourceComboTree"
        Me.SourceComboTree.SelectionMode = System.Windows.Forms.SelectionMode.One
        Me.SourceComboTree.Size = New System.Drawing.Size(313, 22)
        Me.SourceComboTree.TabIndex = 28
        '
        'CopyProgressBarX
        '
        '
        '
        '
        Me.CopyProgressBarX.BackgroundStyle.Class = ""
        Me.CopyProgressBarX.ChunkColor1 = System.Drawing.Color.FromArgb(CType(CType(228, Byte), Integer), CType(CType(78, Byte), Integer), CType(CType(14, Byte), Integer))
        Me.CopyProgressBarX.ChunkColor2 = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(178, Byte), Integer), CType(CType(72, Byte), Integer))
        Me.CopyProgressBarX.ChunkGradientAngle = 90.0!
        Me.CopyProgressBarX.Cursor = System.Windows.Forms.Cursors.Default
        Me.CopyProgressBarX.ForeColor = System.Drawing.Color.Black
        Me.CopyProgressBarX.Location = New System.Drawing.Point(113, 172)
        Me.CopyProgressBarX.Name = "CopyProgressBarX"
        Me.CopyProgressBarX.ShowText = False
        Me.CopyProgressBarX.Size = New System.Drawing.Size(313, 17)
        Me.CopyProgressBarX.TabIndex = 33
        Me.CopyProgressBarX.Text = "ProgressBarX"
        Me.CopyProgressBarX.TextAlignment = System.Drawing.StringAlignment.Far
        Me.CopyProgressBarX.TextLineAlignment = System.Drawing.StringAlignment.Far
        Me.CopyProgressBarX.TextVisible = True
        '
        'ImageCancelButtonX
        '
        Me.ImageCancelButtonX.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.ImageCancelButtonX.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.ImageCancelButtonX.Image = Global.Drive_Director.My.Resources.Resources.cancel_16x16
        Me.ImageCancelButtonX.Location = New System.Drawing.Point(376, 83)
        Me.ImageCancelButtonX.Name = "ImageCancelButtonX"
        Me.ImageCancelButtonX.Size = New System.Drawing.Size(50, 22)
        Me.ImageCancelButtonX.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.ImageCancelButtonX.TabIndex = 32
        Me.ImageCancelButtonX.Text = "Close"
        '
        'ImageMakeButtonX
        '
        Me.ImageMakeButtonX.BackColor = System.Drawing.Color.Transparent
        Me.ImageMakeButtonX.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.ImageMakeButtonX.Image = Global.Drive_Director.My.Resources.Resources.device_harddisk_16x16
        Me.ImageMakeButtonX.Location = New System.Drawing.Point(12, 83)
        Me.ImageMakeButtonX.Name = "ImageMakeButtonX"
        Me.ImageMakeButtonX.Size = New System.Drawing.Size(64, 22)
        Me.ImageMakeButtonX.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.ImageMakeButtonX.TabIndex = 31
        Me.ImageMakeButtonX.Text = "Make"
        '
        'ImageList
        '
        Me.ImageList.ImageStream = CType(resources.GetObject("ImageList.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageList.TransparentColor = System.Drawing.Color.Transparent
        Me.ImageList.Images.SetKeyName(0, "16.Formatted_Disk.ico")
        Me.ImageList.Images.SetKeyName(1, "16.CD_1.ico")
        Me.ImageList.Images.SetKeyName(2, "remove_16x16.png")
        Me.ImageList.Images.SetKeyName(3, "forward_16x16.png")
        Me.ImageList.Images.SetKeyName(4, "arrow_refresh_16x16.png")
        Me.ImageList.Images.SetKeyName(5, "16.DVD_1.ico")
        Me.ImageList.Images.SetKeyName(6, "Blank_CD.ico")
        Me.ImageList.Images.SetKeyName(7, "Blank_DVD.ico")
        '
        'RefreshButtonX
        '
        Me.RefreshButtonX.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.RefreshButtonX.Image = Global.Drive_Director.My.Resources.Resources.arrow_refresh_16x16
        Me.RefreshButtonX.ImagePaddingHorizontal = 0
        Me.RefreshButtonX.Location = New System.Drawing.Point(82, 12)
        Me.RefreshButtonX.Name = "RefreshButtonX"
        Me.RefreshButtonX.Size = New System.Drawing.Size(25, 25)
        Me.RefreshButtonX.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.RefreshButtonX.TabIndex = 29
        Me.RefreshButtonX.Tooltip = "Refresh"
        '
        'ReportTextBoxX
        '
        '
        '
        '
        Me.ReportTextBoxX.Border.Class = "TextBoxBorder"
        Me.ReportTextBoxX.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ReportTextBoxX.Location = New System.Drawing.Point(224, 83)
        Me.ReportTextBoxX.Multiline = True
        Me.ReportTextBoxX.Name = "ReportTextBoxX"
        Me.ReportTextBoxX.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.ReportTextBoxX.Size = New System.Drawing.Size(146, 81)
        Me.ReportTextBoxX.TabIndex = 39
        '
        'SourceLabelX
        '
        '
        '
        '
        Me.SourceLabelX.BackgroundStyle.Class = ""
        Me.SourceLabelX.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SourceLabelX.ForeColor = System.Drawing.Color.Black
        Me.SourceLabelX.Location = New System.Drawing.Point(12, 12)
        Me.SourceLabelX.Name = "SourceLabelX"
        Me.SourceLabelX.Size = New System.Drawing.Size(64, 22)
        Me.SourceLabelX.TabIndex = 40
        Me.SourceLabelX.Text = "Source:"
        '
        'GroupPanel
        '
        '
        '
        '
        Me.GroupPanel.BackgroundStyle.Class = "TabControlPanel"
        Me.GroupPanel.Controls.Add(Me.ErrorLabelX)
        Me.GroupPanel.Controls.Add(Me.ErrorIntegerInput)
        Me.GroupPanel.Controls.Add(Me.ShutDownCheckBox)
        Me.GroupPanel.Controls.Add(Me.EjectCheckBox)
        Me.GroupPanel.Controls.Add(Me.VerifyCheckBox)
        Me.GroupPanel.Location = New System.Drawing.Point(12, 40)
        Me.GroupPanel.Name = "GroupPanel"
        Me.GroupPanel.Size = New System.Drawing.Size(414, 38)
        '
        '
        '
        Me.GroupPanel.Style.Class = ""
        Me.GroupPanel.Style.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.GroupPanel.StyleMouseDown.Class = ""
        Me.GroupPanel.StyleMouseDown.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.GroupPanel.StyleMouseOver.Class = ""
        Me.GroupPanel.StyleMouseOver.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.GroupPanel.TabIndex = 41
        '
        'ErrorLabelX
        '
        '
        '
        '
        Me.ErrorLabelX.BackgroundStyle.Class = ""
        Me.ErrorLabelX.Font = New System.Drawing.Font("Arial", 10.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ErrorLabelX.ForeColor = System.Drawing.Color.Black
        Me.ErrorLabelX.Location = New System.Drawing.Point(259, 8)
        Me.ErrorLabelX.Name = "ErrorLabelX"
        Me.ErrorLabelX.Size = New System.Drawing.Size(57, 23)
        Me.ErrorLabelX.TabIndex = 45
        Me.ErrorLabelX.Text = "Error %"
        '
        'ErrorIntegerInput
        '
        '
        '
        '
        Me.ErrorIntegerInput.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.ErrorIntegerInput.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.ErrorIntegerInput.DefaultValue = 1
        Me.ErrorIntegerInput.Location = New System.Drawing.Point(332, 8)
        Me.ErrorIntegerInput.MaxValue = 10
        Me.ErrorIntegerInput.MinValue = 1
        Me.ErrorIntegerInput.Name = "ErrorIntegerInput"
        Me.ErrorIntegerInput.Size = New System.Drawing.Size(44, 22)
        Me.ErrorIntegerInput.TabIndex = 44
        Me.ErrorIntegerInput.Value = 10
        '
        'ShutDownCheckBox
        '
        Me.ShutDownCheckBox.AutoSize = True
        '
        '
        '
        Me.ShutDownCheckBox.BackgroundStyle.Class = ""
        Me.ShutDownCheckBox.CheckBoxStyle = DevComponents.DotNetBar.eCheckBoxStyle.RadioButton
        Me.ShutDownCheckBox.Font = New System.Drawing.Font("Arial", 10.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ShutDownCheckBox.Location = New System.Drawing.Point(108, 8)
        Me.ShutDownCheckBox.Name = "ShutDownCheckBox"
        Me.ShutDownCheckBox.Size = New System.Drawing.Size(145, 23)
        Me.ShutDownCheckBox.TabIndex = 43
        Me.ShutDownCheckBox.Text = "&Shut Down"
        '
        'EjectCheckBox
        '
        Me.EjectCheckBox.AutoSize = True
        '
        '
        '
        Me.EjectCheckBox.BackgroundStyle.Class = ""
        Me.EjectCheckBox.CheckBoxStyle = DevComponents.DotNetBar.eCheckBoxStyle.RadioButton
        Me.EjectCheckBox.Font = New System.Drawing.Font("Arial", 10.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EjectCheckBox.Location = New System.Drawing.Point(3, 8)
        Me.EjectCheckBox.Name = "EjectCheckBox"
        Me.EjectCheckBox.Size = New System.Drawing.Size(99, 23)
        Me.EjectCheckBox.TabIndex = 42
        Me.EjectCheckBox.Text = "&Eject"
        '
        'VerifyCheckBox
        '
        Me.VerifyCheckBox.AutoSize = True
        '
        '
        '
        Me.VerifyCheckBox.BackgroundStyle.Class = ""
        Me.VerifyCheckBox.CheckBoxStyle = DevComponents.DotNetBar.eCheckBoxStyle.RadioButton
        Me.VerifyCheckBox.Checked = True
        Me.VerifyCheckBox.CheckState = System.Windows.Forms.CheckState.Checked
        Me.VerifyCheckBox.Font = New System.Drawing.Font("Arial", 10.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.VerifyCheckBox.Location = New System.Drawing.Point(382, 8)
        Me.VerifyCheckBox.Name = "VerifyCheckBox"
        Me.VerifyCheckBox.Size = New System.Drawing.Size(13, 23)
        Me.VerifyCheckBox.TabIndex = 43
        '
        'ImageMakeForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 14.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(440, 195)
        Me.Controls.Add(Me.GroupPanel)
        Me.Controls.Add(Me.SourceLabelX)
        Me.Controls.Add(Me.ReportTextBoxX)
        Me.Controls.Add(Me.SourceComboTree)
        Me.Controls.Add(Me.RefreshButtonX)
        Me.Controls.Add(Me.CopyProgressBarX)
        Me.Controls.Add(Me.ImageCancelButtonX)
        Me.Controls.Add(Me.ImageMakeButtonX)
        Me.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = Global.Drive_Director.My.Resources.Resources.Drive_Director_Main_Icon
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "ImageMakeForm"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Style = DevComponents.DotNetBar.eDotNetBarStyle.VS2010
        Me.Text = "Image Maker"
        Me.ResumeLayout(False)
        Me.GroupPanel.ResumeLayout(False)
        Me.GroupPanel.PerformLayout()
        CType(Me.ErrorIntegerInput, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents SourceComboTree As DevComponents.DotNetBar.Controls.ComboTree
    Friend WithEvents CopyProgressBarX As DevComponents.DotNetBar.Controls.ProgressBarX
    Friend WithEvents ImageCancelButtonX As DevComponents.DotNetBar.ButtonX
    Friend WithEvents ImageMakeButtonX As DevComponents.DotNetBar.ButtonX
    Friend WithEvents ImageList As System.Windows.Forms.ImageList
    Friend WithEvents RefreshButtonX As DevComponents.DotNetBar.ButtonX
    Private WithEvents ReportTextBoxX As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents SourceLabelX As DevComponents.DotNetBar.LabelX
    Friend WithEvents GroupPanel As DevComponents.DotNetBar.Controls.GroupPanel
    Friend WithEvents ErrorLabelX As DevComponents.DotNetBar.LabelX
    Private WithEvents ErrorIntegerInput As DevComponents.Editors.IntegerInput
    Friend WithEvents ShutDownCheckBox As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents EjectCheckBox As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents VerifyCheckBox As DevComponents.DotNetBar.Controls.CheckBoxX
End Class
