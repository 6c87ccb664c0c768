<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class DriveDataForm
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
        Me.DriveListViewEx = New DevComponents.DotNetBar.Controls.ListViewEx()
        Me.NameColumnHeader = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.MediaColumnHeader = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.CapacityColumnHeader = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.FreeColumnHeader = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ReadColumnHeader = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.WriteColumnHeader = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.OKButtonX = New DevComponents.DotNetBar.ButtonX()
        Me.SuspendLayout()
        '
        'DriveListViewEx
        '
        '
        '
        '
        Me.DriveListViewEx.Border.Class = "ListViewBorder"
        Me.DriveListViewEx.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.NameColumnHeader, Me.MediaColumnHeader, Me.CapacityColumnHeader, Me.FreeColumnHeader, Me.ReadColumnHeader, Me.WriteColumnHeader})
        Me.DriveListViewEx.FullRowSelect = True
        Me.DriveListViewEx.Location = New System.Drawing.Point(12, 12)
        Me.DriveListViewEx.Name = "DriveListViewEx"
        Me.DriveListViewEx.Size = New System.Drawing.Size(616, 188)
        Me.DriveListViewEx.TabIndex = 0
        Me.DriveListViewEx.UseCompatibleStateImageBehavior = False
        Me.DriveListViewEx.View = System.Windows.Forms.View.Details
        '
        'NameColumnHeader
        '
        Me.NameColumnHeader.Text = "Name"
        Me.NameColumnHeader.Width = 120
        '
        'MediaColumnHeader
        '
        Me.MediaColumnHeader.Text = "Media"
        Me.MediaColumnHeader.Width = 80
        '
        'CapacityColumnHeader
        '
        Me.CapacityColumnHeader.Text = "Capacity"
        Me.CapacityColumnHeader.Width = 100
        '
        'FreeColumnHeader
        '
        Me.FreeColumnHeader.Text = "Free Space"
        Me.FreeColumnHeader.Width = 100
        '
        'ReadColumnHeader
        '
        Me.ReadColumnHeader.Text = "Read Speed"
        Me.ReadColumnHeader.Width = 100
        '
        'WriteColumnHeader
        '
        Me.WriteColumnHeader.Text = "Write Speed"
        Me.WriteColumnHeader.Width = 100
        '
        'OKButtonX
        '
        Me.OKButtonX.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.OKButtonX.Location = New System.Drawing.Point(536, 210)
        Me.OKButtonX.Name = "OKButtonX"
        Me.OKButtonX.Size = New System.Drawing.Size(92, 30)
        Me.OKButtonX.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2010
        Me.OKButtonX.TabIndex = 1
        Me.OKButtonX.Text = "OK"
        '
        'DriveDataForm
        '
        Me.AcceptButton = Me.OKButtonX
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.CancelButton = Me.OKButtonX
        Me.ClientSize = New System.Drawing.Size(640, 250)
        Me.Controls.Add(Me.OKButtonX)
        Me.Controls.Add(Me.DriveListViewEx)
        Me.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "DriveDataForm"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Drive Data"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents DriveListViewEx As DevComponents.DotNetBar.Controls.ListViewEx
    Friend WithEvents NameColumnHeader As System.Windows.Forms.ColumnHeader
    Friend WithEvents MediaColumnHeader As System.Windows.Forms.ColumnHeader
    Friend WithEvents CapacityColumnHeader As System.Windows.Forms.ColumnHeader
    Friend WithEvents FreeColumnHeader As System.Windows.Forms.ColumnHeader
    Friend WithEvents ReadColumnHeader As System.Windows.Forms.ColumnHeader
    Friend WithEvents WriteColumnHeader As System.Windows.Forms.ColumnHeader
    Friend WithEvents OKButtonX As DevComponents.DotNetBar.ButtonX
End Class
