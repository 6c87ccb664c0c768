<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class SystemInfoForm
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
        Me.InfoListViewEx = New DevComponents.DotNetBar.Controls.ListViewEx()
        Me.ItemColumnHeader = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ValueColumnHeader = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.OKButtonX = New DevComponents.DotNetBar.ButtonX()
        Me.SuspendLayout()
        '
        'InfoListViewEx
        '
        '
        '
        '
        Me.InfoListViewEx.Border.Class = "ListViewBorder"
        Me.InfoListViewEx.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ItemColumnHeader, Me.ValueColumnHeader})
        Me.InfoListViewEx.FullRowSelect = True
        Me.InfoListViewEx.Location = New System.Drawing.Point(12, 12)
        Me.InfoListViewEx.Name = "InfoListViewEx"
        Me.InfoListViewEx.Size = New System.Drawing.Size(396, 188)
        Me.InfoListViewEx.TabIndex = 0
        Me.InfoListViewEx.UseCompatibleStateImageBehavior = False
        Me.InfoListViewEx.View = System.Windows.Forms.View.Details
        '
        'ItemColumnHeader
        '
        Me.ItemColumnHeader.Text = "Item"
        Me.ItemColumnHeader.Width = 130
        '
        'ValueColumnHeader
        '
        Me.ValueColumnHeader.Text = "Value"
        Me.ValueColumnHeader.Width = 260
        '
        'OKButtonX
        '
        Me.OKButtonX.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.OKButtonX.Location = New System.Drawing.Point(316, 210)
        Me.OKButtonX.Name = "OKButtonX"
        Me.OKButtonX.Size = New System.Drawing.Size(92, 30)
        Me.OKButtonX.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2010
        Me.OKButtonX.TabIndex = 1
        Me.OKButtonX.Text = "OK"
        '
        'SystemInfoForm
        '
        Me.AcceptButton = Me.OKButtonX
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.CancelButton = Me.OKButtonX
        Me.ClientSize = New System.Drawing.Size(420, 250)
        Me.Controls.Add(Me.OKButtonX)
        Me.Controls.Add(Me.InfoListViewEx)
        Me.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "SystemInfoForm"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "System Info"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents InfoListViewEx As DevComponents.DotNetBar.Controls.ListViewEx
    Friend WithEvents ItemColumnHeader As System.Windows.Forms.ColumnHeader
    Friend WithEvents ValueColumnHeader As System.Windows.Forms.ColumnHeader
    Friend WithEvents OKButtonX As DevComponents.DotNetBar.ButtonX
End Class
