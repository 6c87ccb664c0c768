<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class DataCDLabelPrintForm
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
        Me.LabelPrintDocument = New System.Drawing.Printing.PrintDocument()
        Me.LabelPrintPreviewDialog = New System.Windows.Forms.PrintPreviewDialog()
        Me.LabelTextLabelX = New DevComponents.DotNetBar.LabelX()
        Me.LabelTextBoxX = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.PreviewButtonX = New DevComponents.DotNetBar.ButtonX()
        Me.PrintButtonX = New DevComponents.DotNetBar.ButtonX()
        Me.CloseButtonX = New DevComponents.DotNetBar.ButtonX()
        Me.SuspendLayout()
        '
        'LabelPrintDocument
        '
        '
        'LabelPrintPreviewDialog
        '
        '
        'LabelTextLabelX
        '
        '
        '
        '
        Me.LabelTextLabelX.BackgroundStyle.Class = ""
        Me.LabelTextLabelX.Location = New System.Drawing.Point(12, 12)
        Me.LabelTextLabelX.Name = "LabelTextLabelX"
        Me.LabelTextLabelX.Size = New System.Drawing.Size(376, 23)
        Me.LabelTextLabelX.TabIndex = 0
        Me.LabelTextLabelX.Text = "Label Text"
        '
        'LabelTextBoxX
        '
        '
        '
        '
        Me.LabelTextBoxX.Border.Class = "TextBoxBorder"
        Me.LabelTextBoxX.Multiline = True
        Me.LabelTextBoxX.Location = New System.Drawing.Point(12, 40)
        Me.LabelTextBoxX.Name = "LabelTextBoxX"
        Me.LabelTextBoxX.Size = New System.Drawing.Size(376, 110)
        Me.LabelTextBoxX.TabIndex = 1
        '
        'PreviewButtonX
        '
        Me.PreviewButtonX.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.PreviewButtonX.Location = New System.Drawing.Point(96, 160)
        Me.PreviewButtonX.Name = "PreviewButtonX"
        Me.PreviewButtonX.Size = New System.Drawing.Size(92, 30)
        Me.PreviewButtonX.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2010
        Me.PreviewButtonX.TabIndex = 2
        Me.PreviewButtonX.Text = "Print Preview"
        '
        'PrintButtonX
        '
        Me.PrintButtonX.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.PrintButtonX.Location = New System.Drawing.Point(196, 160)
        Me.PrintButtonX.Name = "PrintButtonX"
        Me.PrintButtonX.Size = New System.Drawing.Size(92, 30)
        Me.PrintButtonX.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2010
        Me.PrintButtonX.TabIndex = 3
        Me.PrintButtonX.Text = "Print"
        '
        'CloseButtonX
        '
        Me.CloseButtonX.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.CloseButtonX.Location = New System.Drawing.Point(296, 160)
        Me.CloseButtonX.Name = "CloseButtonX"
        Me.CloseButtonX.Size = New System.Drawing.Size(92, 30)
        Me.CloseButtonX.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2010
        Me.CloseButtonX.TabIndex = 4
        Me.CloseButtonX.Text = "Close"
        '
        'DataCDLabelPrintForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.CancelButton = Me.CloseButtonX
        Me.ClientSize = New System.Drawing.Size(400, 200)
        Me.Controls.Add(Me.CloseButtonX)
        Me.Controls.Add(Me.PrintButtonX)
        Me.Controls.Add(Me.PreviewButtonX)
        Me.Controls.Add(Me.LabelTextBoxX)
        Me.Controls.Add(Me.LabelTextLabelX)
        Me.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "DataCDLabelPrintForm"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Print CD Labels"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents LabelPrintDocument As System.Drawing.Printing.PrintDocument
    Friend WithEvents LabelPrintPreviewDialog As System.Windows.Forms.PrintPreviewDialog
    Friend WithEvents LabelTextLabelX As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelTextBoxX As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents PreviewButtonX As DevComponents.DotNetBar.ButtonX
    Friend WithEvents PrintButtonX As DevComponents.DotNetBar.ButtonX
    Friend WithEvents CloseButtonX As DevComponents.DotNetBar.ButtonX
End Class
