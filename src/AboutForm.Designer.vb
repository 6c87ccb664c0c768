Imports System.ComponentModel
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class AboutForm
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
        Me.EmailPictureBox = New System.Windows.Forms.PictureBox
        Me.LogoPictureBox = New System.Windows.Forms.PictureBox
        Me.PanelEx = New DevComponents.DotNetBar.PanelEx
        Me.TELVOVIOLabelX = New DevComponents.DotNetBar.LabelX
        Me.ProductReflectionLabel = New DevComponents.DotNetBar.Controls.ReflectionLabel
        Me.ProductLabelX = New DevComponents.DotNetBar.LabelX
        Me.CopyrightLabelX = New DevComponents.DotNetBar.LabelX
        Me.LicenseLabelX = New DevComponents.DotNetBar.LabelX
        Me.UserNameLabelX = New DevComponents.DotNetBar.LabelX
        Me.UserCompanyLabelX = New DevComponents.DotNetBar.LabelX
        Me.WindowsLabelX = New DevComponents.DotNetBar.LabelX
        Me.WarningLabelX = New DevComponents.DotNetBar.LabelX
        Me.OKButtonX = New DevComponents.DotNetBar.ButtonX
        Me.SystemButtonX = New DevComponents.DotNetBar.ButtonX
        CType(Me.EmailPictureBox, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LogoPictureBox, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'EmailPictureBox
        '
        Me.EmailPictureBox.BackColor = System.Drawing.Color.Transparent
        Me.EmailPictureBox.Image = Global.Drive_Director.My.Resources.Resources.Email
        Me.EmailPictureBox.Location = New System.Drawing.Point(128, 304)
        Me.EmailPictureBox.Name = "EmailPictureBox"
        Me.EmailPictureBox.Size = New System.Drawing.Size(48, 48)
        Me.EmailPictureBox.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.EmailPictureBox.TabIndex = 4
        Me.EmailPictureBox.TabStop = False
        '
        'LogoPictureBox
        '
        Me.LogoPictureBox.BackColor = System.Drawing.Color.Transparent
        Me.LogoPictureBox.Image = Global.Drive_Director.My.Resources.Resources.About
        Me.LogoPictureBox.Location = New System.Drawing.Point(0, 0)
        Me.LogoPictureBox.Name = "LogoPictureBox"
        Me.LogoPictureBox.Size = New System.Drawing.Size(320, 120)
        Me.LogoPictureBox.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.LogoPictureBox.TabIndex = 20
        Me.LogoPictureBox.TabStop = False
        '
        'PanelEx
        '
        Me.PanelEx.AutoSize = True
        Me.PanelEx.BackColor = System.Drawing.Color.Transparent
        Me.PanelEx.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelEx.Location = New System.Drawing.Point(0, 0)
        Me.PanelEx.Name = "PanelEx"
        Me.PanelEx.Padding = New System.Windows.Forms.Padding(320, 120, 5, 5)
        Me.PanelEx.Size = New System.Drawing.Size(482, 422)
        Me.PanelEx.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx.Style.BackColor1.Color = System.Drawing.Color.FromArgb(CType(CType(248, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(251, Byte), Integer))
        Me.PanelEx.Style.BackColor2.Color = System.Drawing.Color.FromArgb(CType(CType(207, Byte), Integer), CType(CType(222, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.PanelEx.Style.Border = DevComponents.DotNetBar.eBorderType.ThinLineEdge
        Me.PanelEx.Style.BorderColor.Color = System.Drawing.Color.FromArgb(CType(CType(142, Byte), Integer), CType(CType(179, Byte), Integer), CType(CType(231, Byte), Integer))
        Me.PanelEx.Style.BorderSide = CType(((DevComponents.DotNetBar.eBorderSide.Top Or DevComponents.DotNetBar.eBorderSide.Right) _
                    Or DevComponents.DotNetBar.eBorderSide.Bottom), DevComponents.DotNetBar.eBorderSide)
        Me.PanelEx.Style.GradientAngle = 90
        Me.PanelEx.TabIndex = 30
        '
        'TELVOVIOLabelX
        '
        Me.TELVOVIOLabelX.AutoSize = True
        Me.TELVOVIOLabelX.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.TELVOVIOLabelX.Font = New System.Drawing.Font("Tahoma", 11.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle))
        Me.TELVOVIOLabelX.ForeColor = System.Drawing.Color.RoyalBlue
        Me.TELVOVIOLabelX.Location = New System.Drawing.Point(6, 135)
        Me.TELVOVIOLabelX.Name = "TELVOVIOLabelX"
        Me.TELVOVIOLabelX.Size = New System.Drawing.Size(68, 16)
        Me.TELVOVIOLabelX.TabIndex = 31
        Me.TELVOVIOLabelX.Text = "TELVOVIO"
        '
        'ProductReflectionLabel
        '
        Me.ProductReflectionLabel.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.ProductReflectionLabel.BackgroundStyle.Class = "ReflectionLabelBackground"
        Me.ProductReflectionLabel.Font = New System.Drawing.Font("Agency FB", 26.0!, System.Drawing.FontStyle.Bold)
        Me.ProductReflectionLabel.Location = New System.Drawing.Point(-2, 157)
        Me.ProductReflectionLabel.Name = "ProductReflectionLabel"
        Me.ProductReflectionLabel.Size = New System.Drawing.Size(168, 36)
        Me.ProductReflectionLabel.TabIndex = 32
        Me.ProductReflectionLabel.Text = "Drive Director"
        '
        'ProductLabelX
        '
        Me.ProductLabelX.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.ProductLabelX.Font = New System.Drawing.Font("Tahoma", 14.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle))
        Me.ProductLabelX.ForeColor = System.Drawing.Color.Black
        Me.ProductLabelX.Location = New System.Drawing.Point(95, 78)
        Me.ProductLabelX.Name = "ProductLabelX"
        Me.ProductLabelX.Size = New System.Drawing.Size(221, 21)
        Me.ProductLabelX.TabIndex = 33
        Me.ProductLabelX.Text = "VERSION"
        Me.ProductLabelX.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'CopyrightLabelX
        '
        Me.CopyrightLabelX.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.CopyrightLabelX.Font = New System.Drawing.Font("Tahoma", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle))
        Me.CopyrightLabelX.ForeColor = System.Drawing.Color.Black
        Me.CopyrightLabelX.Location = New System.Drawing.Point(181, 135)
        Me.CopyrightLabelX.Name = "CopyrightLabelX"
        Me.CopyrightLabelX.Size = New System.Drawing.Size(262, 16)
        Me.CopyrightLabelX.TabIndex = 34
        Me.CopyrightLabelX.Text = "COPYRIGHT 2004 - 2014"
        Me.CopyrightLabelX.TextAlignment = System.Drawing.StringAlignment.Far
        '
        'LicenseLabelX
        '
        Me.LicenseLabelX.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.LicenseLabelX.Font = New System.Drawing.Font("Tahoma", 10.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle))
        Me.LicenseLabelX.ForeColor = System.Drawing.Color.Black
        Me.LicenseLabelX.Location = New System.Drawing.Point(6, 199)
        Me.LicenseLabelX.Name = "LicenseLabelX"
        Me.LicenseLabelX.Size = New System.Drawing.Size(110, 17)
        Me.LicenseLabelX.TabIndex = 35
        Me.LicenseLabelX.Text = "LICENSED TO"
        Me.LicenseLabelX.TextAlignment = System.Drawing.StringAlignment.Far
        '
        'UserNameLabelX
        '
        Me.UserNameLabelX.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.UserNameLabelX.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle))
        Me.UserNameLabelX.ForeColor = System.Drawing.Color.RoyalBlue
        Me.UserNameLabelX.Location = New System.Drawing.Point(122, 199)
        Me.UserNameLabelX.Name = "UserNameLabelX"
        Me.UserNameLabelX.Size = New System.Drawing.Size(320, 16)
        Me.UserNameLabelX.TabIndex = 36
        Me.UserNameLabelX.Text = "USER NAME"
        Me.UserNameLabelX.TextAlignment = System.Drawing.StringAlignment.Far
        '
        'UserCompanyLabelX
        '
        Me.UserCompanyLabelX.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.UserCompanyLabelX.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle))
        Me.UserCompanyLabelX.ForeColor = System.Drawing.Color.RoyalBlue
        Me.UserCompanyLabelX.Location = New System.Drawing.Point(122, 262)
        Me.UserCompanyLabelX.Name = "UserCompanyLabelX"
        Me.UserCompanyLabelX.Size = New System.Drawing.Size(320, 16)
        Me.UserCompanyLabelX.TabIndex = 37
        Me.UserCompanyLabelX.Text = "COMPANY NAME"
        Me.UserCompanyLabelX.TextAlignment = System.Drawing.StringAlignment.Far
        '
        'WindowsLabelX
        '
        Me.WindowsLabelX.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.WindowsLabelX.Font = New System.Drawing.Font("Tahoma", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle))
        Me.WindowsLabelX.ForeColor = System.Drawing.Color.Black
        Me.WindowsLabelX.Location = New System.Drawing.Point(230, 388)
        Me.WindowsLabelX.Name = "WindowsLabelX"
        Me.WindowsLabelX.Size = New System.Drawing.Size(213, 18)
        Me.WindowsLabelX.TabIndex = 39
        Me.WindowsLabelX.Text = "WINDOWS 7 / 8 / 8.1 COMPATIBLE"
        Me.WindowsLabelX.TextAlignment = System.Drawing.StringAlignment.Far
        '
        'WarningLabelX
        '
        Me.WarningLabelX.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.WarningLabelX.Font = New System.Drawing.Font("Tahoma", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle))
        Me.WarningLabelX.ForeColor = System.Drawing.Color.Black
        Me.WarningLabelX.Location = New System.Drawing.Point(135, 366)
        Me.WarningLabelX.Name = "WarningLabelX"
        Me.WarningLabelX.Size = New System.Drawing.Size(308, 18)
        Me.WarningLabelX.TabIndex = 38
        Me.WarningLabelX.Text = "WARNING: FOR WINDOWS NT / 2K / XP/ VISTA"
        Me.WarningLabelX.TextAlignment = System.Drawing.StringAlignment.Far
        '
        'OKButtonX
        '
        Me.OKButtonX.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.OKButtonX.BackColor = System.Drawing.Color.Transparent
        Me.OKButtonX.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.OKButtonX.Cursor = System.Windows.Forms.Cursors.Hand
        Me.OKButtonX.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle))
        Me.OKButtonX.ForeColor = System.Drawing.Color.Black
        Me.OKButtonX.Location = New System.Drawing.Point(389, 7)
        Me.OKButtonX.Name = "OKButtonX"
        Me.OKButtonX.Size = New System.Drawing.Size(84, 21)
        Me.OKButtonX.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControls
        Me.OKButtonX.TabIndex = 4
        Me.OKButtonX.Text = "CLOSE"
        Me.OKButtonX.TextAlignment = DevComponents.DotNetBar.eButtonTextAlignment.Center
        '
        'SystemButtonX
        '
        Me.SystemButtonX.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.SystemButtonX.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.SystemButtonX.Cursor = System.Windows.Forms.Cursors.Hand
        Me.SystemButtonX.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle))
        Me.SystemButtonX.ForeColor = System.Drawing.Color.Black
        Me.SystemButtonX.Location = New System.Drawing.Point(389, 36)
        Me.SystemButtonX.Name = "SystemButtonX"
        Me.SystemButtonX.Size = New System.Drawing.Size(84, 21)
        Me.SystemButtonX.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControls
        Me.SystemButtonX.TabIndex = 5
        Me.SystemButtonX.Text = "SYSTEM INFO."
        Me.SystemButtonX.TextAlignment = DevComponents.DotNetBar.eButtonTextAlignment.Center
        '
        'AboutForm
        '
        Me.AcceptButton = Me.OKButtonX
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(482, 422)
        Me.ControlBox = False
        Me.Controls.Add(Me.SystemButtonX)
        Me.Controls.Add(Me.OKButtonX)
        Me.Controls.Add(Me.WindowsLabelX)
        Me.Controls.Add(Me.WarningLabelX)
        Me.Controls.Add(Me.UserCompanyLabelX)
        Me.Controls.Add(Me.UserNameLabelX)
        Me.Controls.Add(Me.LicenseLabelX)
        Me.Controls.Add(Me.CopyrightLabelX)
        Me.Controls.Add(Me.ProductLabelX)
        Me.Controls.Add(Me.ProductReflectionLabel)
        Me.Controls.Add(Me.TELVOVIOLabelX)
        Me.Controls.Add(Me.EmailPictureBox)
        Me.Controls.Add(Me.LogoPictureBox)
        Me.Controls.Add(Me.PanelEx)
        Me.DoubleBuffered = True
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = Global.Drive_Director.My.Resources.Resources.ProgramIcon
        Me.KeyPreview = True
        Me.Margin = New System.Windows.Forms.Padding(6, 4, 6, 4)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "AboutForm"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "ABOUT DRIVE DIRECTOR"
        CType(Me.EmailPictureBox, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LogoPictureBox, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents EmailPictureBox As System.Windows.Forms.PictureBox
    Friend WithEvents LogoPictureBox As System.Windows.Forms.PictureBox
    Private WithEvents PanelEx As DevComponents.DotNetBar.PanelEx
    Private WithEvents TELVOVIOLabelX As DevComponents.DotNetBar.LabelX
    Private WithEvents ProductReflectionLabel As DevComponents.DotNetBar.Controls.ReflectionLabel
    Private WithEvents ProductLabelX As DevComponents.DotNetBar.LabelX
    Private WithEvents CopyrightLabelX As DevComponents.DotNetBar.LabelX
    Private WithEvents LicenseLabelX As DevComponents.DotNetBar.LabelX
    Private WithEvents UserNameLabelX As DevComponents.DotNetBar.LabelX
    Private WithEvents UserCompanyLabelX As DevComponents.DotNetBar.LabelX
    Private WithEvents WindowsLabelX As DevComponents.DotNetBar.LabelX
    Private WithEvents WarningLabelX As DevComponents.DotNetBar.LabelX
    Private WithEvents OKButtonX As DevComponents.DotNetBar.ButtonX
    Private WithEvents SystemButtonX As DevComponents.DotNetBar.ButtonX

End Class
