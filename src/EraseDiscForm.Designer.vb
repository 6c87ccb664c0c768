<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class EraseDiscForm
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
        Me.DriveLabelX = New DevComponents.DotNetBar.LabelX()
        Me.DriveComboTree = New DevComponents.DotNetBar.Controls.ComboTree()
        Me.ReportTextBoxX = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.EraseButtonX = New DevComponents.DotNetBar.ButtonX()
        Me.CloseButtonX = New DevComponents.DotNetBar.ButtonX()
        Me.SuspendLayout()
        '
        'DriveLabelX
        '
        '
        '
        '
        Me.DriveLabelX.BackgroundStyle.Class = ""
        Me.DriveLabelX.Location = New System.Drawing.Point(12, 12)
        Me.DriveLabelX.Name = "DriveLabelX"
        Me.DriveLabelX.Size = New System.Drawing.Size(100, 23)
        Me.DriveLabelX.TabIndex = 0
        Me.DriveLabelX.Text = "Select Drive"
        '
        'DriveComboTree
        '
        '
        '
        '
        Me.DriveComboTree.BackgroundStyle.Class = "TextBoxBorder"
        Me.DriveComboTree.Location = New System.Drawing.Point(118, 12)
        Me.DriveComboTree.Name = "DriveComboTree"
        Me.DriveComboTree.Size = New System.Drawing.Size(270, 23)
        Me.DriveComboTree.TabIndex = 1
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
        Me.ReportTextBoxX.Location = New System.Drawing.Point(12, 46)
        Me.ReportTextBoxX.Name = "ReportTextBoxX"
        Me.ReportTextBoxX.Size = New System.Drawing.Size(376, 144)
        Me.ReportTextBoxX.TabIndex = 2
        '
        'EraseButtonX
        '
        Me.EraseButtonX.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.EraseButtonX.Location = New System.Drawing.Point(196, 200)
        Me.EraseButtonX.Name = "EraseButtonX"
        Me.EraseButtonX.Size = New System.Drawing.Size(92, 30)
        Me.EraseButtonX.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2010
        Me.EraseButtonX.TabIndex = 3
        Me.EraseButtonX.Text = "Erase"
        '
        'CloseButtonX
        '
        Me.CloseButtonX.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.CloseButtonX.Location = New System.Drawing.Point(296, 200)
        Me.CloseButtonX.Name = "CloseButtonX"
        Me.CloseButtonX.Size = New System.Drawing.Size(92, 30)
        Me.CloseButtonX.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2010
        Me.CloseButtonX.TabIndex = 4
        Me.CloseButtonX.Text = "Close"
        '
        'EraseDiscForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.CancelButton = Me.CloseButtonX
        Me.ClientSize = New System.Drawing.Size(400, 240)
        Me.Controls.Add(Me.CloseButtonX)
        Me.Controls.Add(Me.EraseButtonX)
        Me.Controls.Add(Me.ReportTextBoxX)
        Me.Controls.Add(Me.DriveComboTree)
        Me.Controls.Add(Me.DriveLabelX)
        Me.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "EraseDiscForm"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Erase Disc"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents DriveLabelX As DevComponents.DotNetBar.LabelX
    Friend WithEvents DriveComboTree As DevComponents.DotNetBar.Controls.ComboTree
    Friend WithEvents ReportTextBoxX As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents EraseButtonX As DevComponents.DotNetBar.ButtonX
    Friend WithEvents CloseButtonX As DevComponents.DotNetBar.ButtonX
End Class
