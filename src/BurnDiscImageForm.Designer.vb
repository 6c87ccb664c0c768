<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class BurnDiscImageForm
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
        Me.ImageLabelX = New DevComponents.DotNetBar.LabelX()
        Me.ImageTextBoxX = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.BrowseButtonX = New DevComponents.DotNetBar.ButtonX()
        Me.DriveLabelX = New DevComponents.DotNetBar.LabelX()
        Me.DriveComboTree = New DevComponents.DotNetBar.Controls.ComboTree()
        Me.CopyProgressBarX = New DevComponents.DotNetBar.Controls.ProgressBarX()
        Me.ReportTextBoxX = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.BurnButtonX = New DevComponents.DotNetBar.ButtonX()
        Me.CloseButtonX = New DevComponents.DotNetBar.ButtonX()
        Me.SuspendLayout()
        '
        'ImageLabelX
        '
        '
        '
        '
        Me.ImageLabelX.BackgroundStyle.Class = ""
        Me.ImageLabelX.Location = New System.Drawing.Point(12, 12)
        Me.ImageLabelX.Name = "ImageLabelX"
        Me.ImageLabelX.Size = New System.Drawing.Size(100, 23)
        Me.ImageLabelX.TabIndex = 0
        Me.ImageLabelX.Text = "Image File"
        '
        'ImageTextBoxX
        '
        '
        '
        '
        Me.ImageTextBoxX.Border.Class = "TextBoxBorder"
        Me.ImageTextBoxX.Location = New System.Drawing.Point(118, 12)
        Me.ImageTextBoxX.Name = "ImageTextBoxX"
        Me.ImageTextBoxX.Size = New System.Drawing.Size(230, 23)
        Me.ImageTextBoxX.TabIndex = 1
        '
        'BrowseButtonX
        '
        Me.BrowseButtonX.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.BrowseButtonX.Location = New System.Drawing.Point(354, 12)
        Me.BrowseButtonX.Name = "BrowseButtonX"
        Me.BrowseButtonX.Size = New System.Drawing.Size(34, 23)
        Me.BrowseButtonX.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2010
        Me.BrowseButtonX.TabIndex = 2
        Me.BrowseButtonX.Text = "..."
        '
        'DriveLabelX
        '
        '
        '
        '
        Me.DriveLabelX.BackgroundStyle.Class = ""
        Me.DriveLabelX.Location = New System.Drawing.Point(12, 44)
        Me.DriveLabelX.Name = "DriveLabelX"
        Me.DriveLabelX.Size = New System.Drawing.Size(100, 23)
        Me.DriveLabelX.TabIndex = 3
        Me.DriveLabelX.Text = "Select Drive"
        '
        'DriveComboTree
        '
        '
        '
        '
        Me.DriveComboTree.BackgroundStyle.Class = "TextBoxBorder"
        Me.DriveComboTree.Location = New System.Drawing.Point(118, 44)
        Me.DriveComboTree.Name = "DriveComboTree"
        Me.DriveComboTree.Size = New System.Drawing.Size(270, 23)
        Me.DriveComboTree.TabIndex = 4
        '
        'CopyProgressBarX
        '
        '
        '
        '
        Me.CopyProgressBarX.BackgroundStyle.Class = ""
        Me.CopyProgressBarX.TextVisible = True
        Me.CopyProgressBarX.Location = New System.Drawing.Point(12, 78)
        Me.CopyProgressBarX.Name = "CopyProgressBarX"
        Me.CopyProgressBarX.Size = New System.Drawing.Size(376, 23)
        Me.CopyProgressBarX.TabIndex = 5
        '
        'ReportTextBoxX
        '
        '
        '
        '
        Me.ReportTextBoxX.Border.Class = "TextBoxBorder"
        Me.ReportTextBoxX.Multiline = True
        Me.ReportTextBoxX.ReadOnly = True
        Me.ReportTextBoxX.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.ReportTextBoxX.Location = New System.Drawing.Point(12, 110)
        Me.ReportTextBoxX.Name = "ReportTextBoxX"
        Me.ReportTextBoxX.Size = New System.Drawing.Size(376, 130)
        Me.ReportTextBoxX.TabIndex = 6
        '
        'BurnButtonX
        '
        Me.BurnButtonX.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.BurnButtonX.Location = New System.Drawing.Point(196, 250)
        Me.BurnButtonX.Name = "BurnButtonX"
        Me.BurnButtonX.Size = New System.Drawing.Size(92, 30)
        Me.BurnButtonX.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2010
        Me.BurnButtonX.TabIndex = 7
        Me.BurnButtonX.Text = "Burn!"
        '
        'CloseButtonX
        '
        Me.CloseButtonX.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.CloseButtonX.Location = New System.Drawing.Point(296, 250)
        Me.CloseButtonX.Name = "CloseButtonX"
        Me.CloseButtonX.Size = New System.Drawing.Size(92, 30)
        Me.CloseButtonX.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2010
        Me.CloseButtonX.TabIndex = 8
        Me.CloseButtonX.Text = "Close"
        '
        'BurnDiscImageForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.CancelButton = Me.CloseButtonX
        Me.ClientSize = New System.Drawing.Size(400, 290)
        Me.Controls.Add(Me.CloseButtonX)
        Me.Controls.Add(Me.BurnButtonX)
        Me.Controls.Add(Me.ReportTextBoxX)
        Me.Controls.Add(Me.CopyProgressBarX)
        Me.Controls.Add(Me.DriveComboTree)
        Me.Controls.Add(Me.DriveLabelX)
        Me.Controls.Add(Me.BrowseButtonX)
        Me.Controls.Add(Me.ImageTextBoxX)
        Me.Controls.Add(Me.ImageLabelX)
        Me.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "BurnDiscImageForm"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Burn Disc Image"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents ImageLabelX As DevComponents.DotNetBar.LabelX
    Friend WithEvents ImageTextBoxX As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents BrowseButtonX As DevComponents.DotNetBar.ButtonX
    Friend WithEvents DriveLabelX As DevComponents.DotNetBar.LabelX
    Friend WithEvents DriveComboTree As DevComponents.DotNetBar.Controls.ComboTree
    Friend WithEvents CopyProgressBarX As DevComponents.DotNetBar.Controls.ProgressBarX
    Friend WithEvents ReportTextBoxX As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents BurnButtonX As DevComponents.DotNetBar.ButtonX
    Friend WithEvents CloseButtonX As DevComponents.DotNetBar.ButtonX
End Class
