<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class SupportForm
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
        Me.AddressLabelX = New DevComponents.DotNetBar.LabelX()
        Me.ProblemLabelX = New DevComponents.DotNetBar.LabelX()
        Me.ProblemTextBoxX = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.SendButtonX = New DevComponents.DotNetBar.ButtonX()
        Me.CloseButtonX = New DevComponents.DotNetBar.ButtonX()
        Me.SuspendLayout()
        '
        'AddressLabelX
        '
        '
        '
        '
        Me.AddressLabelX.BackgroundStyle.Class = ""
        Me.AddressLabelX.Location = New System.Drawing.Point(12, 12)
        Me.AddressLabelX.Name = "AddressLabelX"
        Me.AddressLabelX.Size = New System.Drawing.Size(376, 23)
        Me.AddressLabelX.TabIndex = 0
        Me.AddressLabelX.Text = "Support: orders@mail.example"
        '
        'ProblemLabelX
        '
        '
        '
        '
        Me.ProblemLabelX.BackgroundStyle.Class = ""
        Me.ProblemLabelX.Location = New System.Drawing.Point(12, 40)
        Me.ProblemLabelX.Name = "ProblemLabelX"
        Me.ProblemLabelX.Size = New System.Drawing.Size(376, 23)
        Me.ProblemLabelX.TabIndex = 1
        Me.ProblemLabelX.Text = "Describe the problem"
        '
        'ProblemTextBoxX
        '
        '
        '
        '
        Me.ProblemTextBoxX.Border.Class = "TextBoxBorder"
        Me.ProblemTextBoxX.Multiline = True
        Me.ProblemTextBoxX.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.ProblemTextBoxX.Location = New System.Drawing.Point(12, 68)
        Me.ProblemTextBoxX.Name = "ProblemTextBoxX"
        Me.ProblemTextBoxX.Size = New System.Drawing.Size(376, 142)
        Me.ProblemTextBoxX.TabIndex = 2
        '
        'SendButtonX
        '
        Me.SendButtonX.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.SendButtonX.Location = New System.Drawing.Point(196, 220)
        Me.SendButtonX.Name = "SendButtonX"
        Me.SendButtonX.Size = New System.Drawing.Size(92, 30)
        Me.SendButtonX.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2010
        Me.SendButtonX.TabIndex = 3
        Me.SendButtonX.Text = "Send"
        '
        'CloseButtonX
        '
        Me.CloseButtonX.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.CloseButtonX.Location = New System.Drawing.Point(296, 220)
        Me.CloseButtonX.Name = "CloseButtonX"
        Me.CloseButtonX.Size = New System.Drawing.Size(92, 30)
        Me.CloseButtonX.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2010
        Me.CloseButtonX.TabIndex = 4
        Me.CloseButtonX.Text = "Close"
        '
        'SupportForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.CancelButton = Me.CloseButtonX
        Me.ClientSize = New System.Drawing.Size(400, 260)
        Me.Controls.Add(Me.CloseButtonX)
        Me.Controls.Add(Me.SendButtonX)
        Me.Controls.Add(Me.ProblemTextBoxX)
        Me.Controls.Add(Me.ProblemLabelX)
        Me.Controls.Add(Me.AddressLabelX)
        Me.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "SupportForm"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Support"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents AddressLabelX As DevComponents.DotNetBar.LabelX
    Friend WithEvents ProblemLabelX As DevComponents.DotNetBar.LabelX
    Friend WithEvents ProblemTextBoxX As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents SendButtonX As DevComponents.DotNetBar.ButtonX
    Friend WithEvents CloseButtonX As DevComponents.DotNetBar.ButtonX
End Class
