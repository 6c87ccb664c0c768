<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class RIPForm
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
        Me.ReadTextBoxX = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.SpeakButtonX = New DevComponents.DotNetBar.ButtonX()
        Me.CloseButtonX = New DevComponents.DotNetBar.ButtonX()
        Me.SuspendLayout()
        '
        'ReadTextBoxX
        '
        '
        '
        '
        Me.ReadTextBoxX.Border.Class = "TextBoxBorder"
        Me.ReadTextBoxX.Multiline = True
        Me.ReadTextBoxX.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.ReadTextBoxX.Location = New System.Drawing.Point(12, 12)
        Me.ReadTextBoxX.Name = "ReadTextBoxX"
        Me.ReadTextBoxX.Size = New System.Drawing.Size(376, 178)
        Me.ReadTextBoxX.TabIndex = 0
        '
        'SpeakButtonX
        '
        Me.SpeakButtonX.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.SpeakButtonX.Location = New System.Drawing.Point(196, 200)
        Me.SpeakButtonX.Name = "SpeakButtonX"
        Me.SpeakButtonX.Size = New System.Drawing.Size(92, 30)
        Me.SpeakButtonX.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2010
        Me.SpeakButtonX.TabIndex = 1
        Me.SpeakButtonX.Text = "Speak"
        '
        'CloseButtonX
        '
        Me.CloseButtonX.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.CloseButtonX.Location = New System.Drawing.Point(296, 200)
        Me.CloseButtonX.Name = "CloseButtonX"
        Me.CloseButtonX.Size = New System.Drawing.Size(92, 30)
        Me.CloseButtonX.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2010
        Me.CloseButtonX.TabIndex = 2
        Me.CloseButtonX.Text = "Close"
        '
        'RIPForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.CancelButton = Me.CloseButtonX
        Me.ClientSize = New System.Drawing.Size(400, 240)
        Me.Controls.Add(Me.CloseButtonX)
        Me.Controls.Add(Me.SpeakButtonX)
        Me.Controls.Add(Me.ReadTextBoxX)
        Me.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "RIPForm"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "RIP"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents ReadTextBoxX As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents SpeakButtonX As DevComponents.DotNetBar.ButtonX
    Friend WithEvents CloseButtonX As DevComponents.DotNetBar.ButtonX
End Class
