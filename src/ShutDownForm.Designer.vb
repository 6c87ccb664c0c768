<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ShutDownForm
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
        Me.Timer = New System.Windows.Forms.Timer(Me.components)
        Me.ProgressBarX = New DevComponents.DotNetBar.Controls.ProgressBarX()
        Me.PictureBox = New System.Windows.Forms.PictureBox()
        Me.SecondLabelX = New DevComponents.DotNetBar.LabelX()
        Me.FirstLabelX = New DevComponents.DotNetBar.LabelX()
        Me.CloseButtonX = New DevComponents.DotNetBar.ButtonX()
        CType(Me.PictureBox, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Timer
        '
        '
        'ProgressBarX
        '
        Me.ProgressBarX.AccessibleRole = System.Windows.Forms.AccessibleRole.ProgressBar
        Me.ProgressBarX.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(253, Byte), Integer), CType(CType(212, Byte), Integer))
        Me.ProgressBarX.BackgroundStyle.Class = "ProgressBar16"
        Me.ProgressBarX.BackgroundStyle.Corners = DevComponents.DotNetBar.eCornerType.Square
        Me.ProgressBarX.ChunkColor = DevComponents.DotNetBar.eProgressBarItemColor.Blue
        Me.ProgressBarX.ChunkGradientAngle = -30
        Me.ProgressBarX.Location = New System.Drawing.Point(145, 190)
        Me.ProgressBarX.Name = "ProgressBarX"
        Me.ProgressBarX.ProgressBarFormat = DevComponents.DotNetBar.eProgressBarFormat.Percentage
        Me.ProgressBarX.ProgressType = DevComponents.DotNetBar.eProgressItemType.Standard
        Me.ProgressBarX.Size = New System.Drawing.Size(257, 23)
        Me.ProgressBarX.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.ProgressBarX.TabIndex = 0
        '
        'PictureBox
        '
        Me.PictureBox.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.PictureBox.Location = New System.Drawing.Point(8, 7)
        Me.PictureBox.Name = "PictureBox"
        Me.PictureBox.Size = New System.Drawing.Size(132, 211)
        Me.PictureBox.TabIndex = 1
        Me.PictureBox.TabStop = False
        '
        'SecondLabelX
        '
        '
        '
        '
        Me.SecondLabelX.BackgroundStyle.Class = ""
        Me.SecondLabelX.Location = New System.Drawing.Point(147, 66)
        Me.SecondLabelX.Name = "SecondLabelX"
        Me.SecondLabelX.Size = New System.Drawing.Size(255, 107)
        Me.SecondLabelX.TabIndex = 1
        '
        'FirstLabelX
        '
        '
        '
        '
        Me.FirstLabelX.BackgroundStyle.Class = ""
        Me.FirstLabelX.Location = New System.Drawing.Point(147, 7)
        Me.FirstLabelX.Name = "FirstLabelX"
        Me.FirstLabelX.Size = New System.Drawing.Size(205, 53)
        Me.FirstLabelX.TabIndex = 1
        '
        'CloseButtonX
        '
        Me.CloseButtonX.ButtonStyle = DevComponents.DotNetBar.eButtonStyle.Office2007
        Me.CloseButtonX.Location = New System.Drawing.Point(329, 219)
        Me.CloseButtonX.Name = "CloseButtonX"
        Me.CloseButtonX.Size = New System.Drawing.Size(73, 27)
        Me.CloseButtonX.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.CloseButtonX.TabIndex = 2
        Me.CloseButtonX.Text = "Отмена"
        Me.CloseButtonX.Visible = False
        '
        'ShutDownForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.ClientSize = New System.Drawing.Size(409, 253)
        Me.Controls.Add(Me.CloseButtonX)
        Me.Controls.Add(Me.SecondLabelX)
        Me.Controls.Add(Me.FirstLabelX)
        Me.Controls.Add(Me.PictureBox)
        Me.Controls.Add(Me.ProgressBarX)
        Me.DoubleBuffered = True
        Me.DrawTitleBox = False
        Me.EnableGlass = False
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.KeyPreview = True
        Me.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.Name = "ShutDownForm"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.Text = "ShutDownForm"
        CType(Me.PictureBox, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Timer As System.Windows.Forms.Timer
    Friend WithEvents ProgressBarX As DevComponents.DotNetBar.Controls.ProgressBarX
    Friend WithEvents PictureBox As System.Windows.Forms.PictureBox
    Private WithEvents SecondLabelX As DevComponents.DotNetBar.LabelX
    Private WithEvents FirstLabelX As DevComponents.DotNetBar.LabelX
    Private WithEvents CloseButtonX As DevComponents.DotNetBar.ButtonX
End Class
