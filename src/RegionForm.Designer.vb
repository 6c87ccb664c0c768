<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class RegionForm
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
        Me.RegionLabelX = New DevComponents.DotNetBar.LabelX()
        Me.RegionComboTree = New DevComponents.DotNetBar.Controls.ComboTree()
        Me.OKButtonX = New DevComponents.DotNetBar.ButtonX()
        Me.CancelButtonX = New DevComponents.DotNetBar.ButtonX()
        Me.SuspendLayout()
        '
        'RegionLabelX
        '
        '
        '
        '
        Me.RegionLabelX.BackgroundStyle.Class = ""
        Me.RegionLabelX.Location = New System.Drawing.Point(12, 12)
        Me.RegionLabelX.Name = "RegionLabelX"
        Me.RegionLabelX.Size = New System.Drawing.Size(80, 23)
        Me.RegionLabelX.TabIndex = 0
        Me.RegionLabelX.Text = "Region"
        '
        'RegionComboTree
        '
        '
        '
        '
        Me.RegionComboTree.BackgroundStyle.Class = "TextBoxBorder"
        Me.RegionComboTree.Location = New System.Drawing.Point(98, 12)
        Me.RegionComboTree.Name = "RegionComboTree"
        Me.RegionComboTree.Size = New System.Drawing.Size(190, 23)
        Me.RegionComboTree.TabIndex = 1
        '
        'OKButtonX
        '
        Me.OKButtonX.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.OKButtonX.Location = New System.Drawing.Point(96, 70)
        Me.OKButtonX.Name = "OKButtonX"
        Me.OKButtonX.Size = New System.Drawing.Size(92, 30)
        Me.OKButtonX.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2010
        Me.OKButtonX.TabIndex = 2
        Me.OKButtonX.Text = "OK"
        '
        'CancelButtonX
        '
        Me.CancelButtonX.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.CancelButtonX.Location = New System.Drawing.Point(196, 70)
        Me.CancelButtonX.Name = "CancelButtonX"
        Me.CancelButtonX.Size = New System.Drawing.Size(92, 30)
        Me.CancelButtonX.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2010
        Me.CancelButtonX.TabIndex = 3
        Me.CancelButtonX.Text = "Cancel"
        '
        'RegionForm
        '
        Me.AcceptButton = Me.OKButtonX
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.CancelButton = Me.CancelButtonX
        Me.ClientSize = New System.Drawing.Size(300, 110)
        Me.Controls.Add(Me.CancelButtonX)
        Me.Controls.Add(Me.OKButtonX)
        Me.Controls.Add(Me.RegionComboTree)
        Me.Controls.Add(Me.RegionLabelX)
        Me.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "RegionForm"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Region"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents RegionLabelX As DevComponents.DotNetBar.LabelX
    Friend WithEvents RegionComboTree As DevComponents.DotNetBar.Controls.ComboTree
    Friend WithEvents OKButtonX As DevComponents.DotNetBar.ButtonX
    Friend WithEvents CancelButtonX As DevComponents.DotNetBar.ButtonX
End Class
