<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class DiscInfoForm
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(DiscInfoForm))
        Me.DIGroupPanel = New DevComponents.DotNetBar.Controls.GroupPanel()
        Me.MaxBurnLabel = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.MaxWriteLabel = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.MaxReadLabel = New System.Windows.Forms.Label()
        Me.label29 = New System.Windows.Forms.Label()
        Me.labelVendorID = New System.Windows.Forms.Label()
        Me.label28 = New System.Windows.Forms.Label()
        Me.labelUpcEanCode = New System.Windows.Forms.Label()
        Me.labelFreeSpace = New System.Windows.Forms.Label()
        Me.labelUsedSpace = New System.Windows.Forms.Label()
        Me.labelSize = New System.Windows.Forms.Label()
        Me.label21 = New System.Windows.Forms.Label()
        Me.label22 = New System.Windows.Forms.Label()
        Me.label23 = New System.Windows.Forms.Label()
        Me.label24 = New System.Windows.Forms.Label()
        Me.labelTracks = New System.Windows.Forms.Label()
        Me.labelSessions = New System.Windows.Forms.Label()
        Me.labelLast = New System.Windows.Forms.Label()
        Me.labelStatus = New System.Windows.Forms.Label()
        Me.labelMedium = New System.Windows.Forms.Label()
        Me.label11 = New System.Windows.Forms.Label()
        Me.label10 = New System.Windows.Forms.Label()
        Me.label9 = New System.Windows.Forms.Label()
        Me.label8 = New System.Windows.Forms.Label()
        Me.label7 = New System.Windows.Forms.Label()
        Me.DiscInfoTreeView = New System.Windows.Forms.TreeView()
        Me.CloseSessionButtonX = New DevComponents.DotNetBar.ButtonX()
        Me.DriveComboTree = New DevComponents.DotNetBar.Controls.ComboTree()
        Me.RefreshButtonX = New DevComponents.DotNetBar.ButtonX()
        Me.ImageList = New System.Windows.Forms.ImageList(Me.components)
        Me.EjectButtonX = New DevComponents.DotNetBar.ButtonX()
        Me.CloseButtonX = New DevComponents.DotNetBar.ButtonX()
        Me.OKButtonX = New DevComponents.DotNetBar.ButtonX()
        Me.DIGroupPanel.SuspendLayout()
        Me.SuspendLayout()
        '
        'DIGroupPanel
        '
        Me.DIGroupPanel.BackColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.DIGroupPanel.CanvasColor = System.Drawing.SystemColors.Control
        Me.DIGroupPanel.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.DIGroupPanel.Controls.Add(Me.MaxBurnLabel)
        Me.DIGroupPanel.Controls.Add(Me.Label4)
        Me.DIGroupPanel.Controls.Add(Me.MaxWriteLabel)
        Me.DIGroupPanel.Controls.Add(Me.Label2)
        Me.DIGroupPanel.Controls.Add(Me.MaxReadLabel)
        Me.DIGroupPanel.Controls.Add(Me.label29)
        Me.DIGroupPanel.Controls.Add(Me.labelVendorID)
        Me.DIGroupPanel.Controls.Add(Me.label28)
        Me.DIGroupPanel.Controls.Add(Me.labelUpcEanCode)
        Me.DIGroupPanel.Controls.Add(Me.labelFreeSpace)
        Me.DIGroupPanel.Controls.Add(Me.labelUsedSpace)
        Me.DIGroupPanel.Controls.Add(Me.labelSize)
        Me.DIGroupPanel.Controls.Add(Me.label21)
        Me.DIGroupPanel.Controls.Add(Me.label22)
        Me.DIGroupPanel.Controls.Add(Me.label23)
        Me.DIGroupPanel.Controls.Add(Me.label24)
        Me.DIGroupPanel.Controls.Add(Me.labelTracks)
        Me.DIGroupPanel.Controls.Add(Me.labelSessions)
        Me.DIGroupPanel.Controls.Add(Me.labelLast)
        Me.DIGroupPanel.Controls.Add(Me.labelStatus)
        Me.DIGroupPanel.Controls.Add(Me.labelMedium)
        Me.DIGroupPanel.Controls.Add(Me.label11)
        Me.DIGroupPanel.Controls.Add(Me.label10)
        Me.DIGroupPanel.Controls.Add(Me.label9)
        Me.DIGroupPanel.Controls.Add(Me.label8)
        Me.DIGroupPanel.Controls.Add(Me.label7)
        Me.DIGroupPanel.Controls.Add(Me.DiscInfoTreeView)
        Me.DIGroupPanel.Controls.Add(Me.CloseSessionButtonX)
        Me.DIGroupPanel.Controls.Add(Me.DriveComboTree)
        Me.DIGroupPanel.Controls.Add(Me.RefreshButtonX)
        Me.DIGroupPanel.DisabledBackColor = System.Drawing.Color.Empty
        Me.DIGroupPanel.ForeColor = System.Drawing.Color.Black
        Me.DIGroupPanel.Location = New System.Drawing.Point(0, 26)
        Me.DIGroupPanel.Name = "DIGroupPanel"
        Me.DIGroupPanel.Size = New System.Drawing.Size(296, 448)
        '
        '
        '
        Me.DIGroupPanel.Style.BackColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.DIGroupPanel.Style.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.DIGroupPanel.Style.BorderBottomWidth = 1
        Me.DIGroupPanel.Style.BorderColor = System.Drawing.Color.FromArgb(CType(CType(118, Byte), Integer), CType(CType(185, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.DIGroupPanel.Style.BorderColor2 = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.DIGroupPanel.Style.BorderColorAlpha = 188
        Me.DIGroupPanel.Style.BorderLeftWidth = 1
        Me.DIGroupPanel.Style.BorderRightWidth = 1
        Me.DIGroupPanel.Style.BorderTopWidth = 1
        Me.DIGroupPanel.Style.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.DIGroupPanel.Style.TextAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Center
        Me.DIGroupPanel.Style.TextColor = System.Drawing.Color.Black
        Me.DIGroupPanel.Style.TextLineAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Near
        Me.DIGroupPanel.TabIndex = 7
        Me.DIGroupPanel.Text = "Drive info"
        '
        'MaxBurnLabel
        '
        Me.MaxBurnLabel.AutoSize = True
        Me.MaxBurnLabel.BackColor = System.Drawing.Color.Transparent
        Me.MaxBurnLabel.ForeColor = System.Drawing.Color.Black
        Me.MaxBurnLabel.Location = New System.Drawing.Point(245, 50)
        Me.MaxBurnLabel.Name = "MaxBurnLabel"
        Me.MaxBurnLabel.Size = New System.Drawing.Size(16, 13)
        Me.MaxBurnLabel.TabIndex = 36
        Me.MaxBurnLabel.Text = "---"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Location = New System.Drawing.Point(218, 50)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(28, 13)
        Me.Label4.TabIndex = 35
        Me.Label4.Text = "Max:"
        '
        'MaxWriteLabel
        '
        Me.MaxWriteLabel.AutoSize = True
        Me.MaxWriteLabel.BackColor = System.Drawing.Color.Transparent
        Me.MaxWriteLabel.ForeColor = System.Drawing.Color.Black
        Me.MaxWriteLabel.Location = New System.Drawing.Point(112, 34)
        Me.MaxWriteLabel.Name = "MaxWriteLabel"
        Me.MaxWriteLabel.Size = New System.Drawing.Size(16, 13)
        Me.MaxWriteLabel.TabIndex = 34
        Me.MaxWriteLabel.Text = "---"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Location = New System.Drawing.Point(85, 34)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(28, 13)
        Me.Label2.TabIndex = 33
        Me.Label2.Text = "Max:"
        '
        'MaxReadLabel
        '
        Me.MaxReadLabel.AutoSize = True
        Me.MaxReadLabel.BackColor = System.Drawing.Color.Transparent
        Me.MaxReadLabel.ForeColor = System.Drawing.Color.Black
        Me.MaxReadLabel.Location = New System.Drawing.Point(245, 34)
        Me.MaxReadLabel.Name = "MaxReadLabel"
        Me.MaxReadLabel.Size = New System.Drawing.Size(16, 13)
        Me.MaxReadLabel.TabIndex = 32
        Me.MaxReadLabel.Text = "---"
        '
        'label29
        '
        Me.label29.AutoSize = True
        Me.label29.BackColor = System.Drawing.Color.Transparent
        Me.label29.Location = New System.Drawing.Point(218, 34)
        Me.label29.Name = "label29"
        Me.label29.Size = New System.Drawing.Size(28, 13)
        Me.label29.TabIndex = 31
        Me.label29.Text = "Max:"
        '
        'labelVendorID
        '
        Me.labelVendorID.AutoSize = True
        Me.labelVendorID.BackColor = System.Drawing.Color.Transparent
        Me.labelVendorID.Location = New System.Drawing.Point(64, 335)
        Me.labelVendorID.Name = "labelVendorID"
        Me.labelVendorID.Size = New System.Drawing.Size(16, 13)
        Me.labelVendorID.TabIndex = 29
        Me.labelVendorID.Text = "---"
        '
        'label28
        '
        Me.label28.AutoSize = True
        Me.label28.BackColor = System.Drawing.Color.Transparent
        Me.label28.Location = New System.Drawing.Point(3, 335)
        Me.label28.Name = "label28"
        Me.label28.Size = New System.Drawing.Size(55, 13)
        Me.label28.TabIndex = 30
        Me.label28.Text = "VendorID:"
        '
        'labelUpcEanCode
        '
        Me.labelUpcEanCode.AutoSize = True
        Me.labelUpcEanCode.BackColor = System.Drawing.Color.Transparent
        Me.labelUpcEanCode.Location = New System.Drawing.Point(86, 424)
        Me.labelUpcEanCode.Name = "labelUpcEanCode"
        Me.labelUpcEanCode.Size = New System.Drawing.Size(16, 13)
        Me.labelUpcEanCode.TabIndex = 29
        Me.labelUpcEanCode.Text = "---"
        '
        'labelFreeSpace
        '
        Me.labelFreeSpace.AutoSize = True
        Me.labelFreeSpace.BackColor = System.Drawing.Color.Transparent
        Me.labelFreeSpace.Location = New System.Drawing.Point(217, 267)
        Me.labelFreeSpace.Name = "labelFreeSpace"
        Me.labelFreeSpace.Size = New System.Drawing.Size(16, 13)
        Me.labelFreeSpace.TabIndex = 29
        Me.labelFreeSpace.Text = "---"
        '
        'labelUsedSpace
        '
        Me.labelUsedSpace.AutoSize = True
        Me.labelUsedSpace.BackColor = System.Drawing.Color.Transparent
        Me.labelUsedSpace.Location = New System.Drawing.Point(212, 254)
        Me.labelUsedSpace.Name = "labelUsedSpace"
        Me.labelUsedSpace.Size = New System.Drawing.Size(16, 13)
        Me.labelUsedSpace.TabIndex = 29
        Me.labelUsedSpace.Text = "---"
        '
        'labelSize
        '
        Me.labelSize.AutoSize = True
        Me.labelSize.BackColor = System.Drawing.Color.Transparent
        Me.labelSize.Location = New System.Drawing.Point(212, 241)
        Me.labelSize.Name = "labelSize"
        Me.labelSize.Size = New System.Drawing.Size(16, 13)
        Me.labelSize.TabIndex = 29
        Me.labelSize.Text = "---"
        '
        'label21
        '
        Me.label21.AutoSize = True
        Me.label21.BackColor = System.Drawing.Color.Transparent
        Me.label21.Location = New System.Drawing.Point(3, 424)
        Me.label21.Name = "label21"
        Me.label21.Size = New System.Drawing.Size(82, 13)
        Me.label21.TabIndex = 30
        Me.label21.Text = "UPC/EAN Code:"
        '
        'label22
        '
        Me.label22.AutoSize = True
        Me.label22.BackColor = System.Drawing.Color.Transparent
        Me.label22.Location = New System.Drawing.Point(133, 267)
        Me.label22.Name = "label22"
        Me.label22.Size = New System.Drawing.Size(84, 13)
        Me.label22.TabIndex = 30
        Me.label22.Text = "Free Space (MB):"
        '
        'label23
        '
        Me.label23.AutoSize = True
        Me.label23.BackColor = System.Drawing.Color.Transparent
        Me.label23.Location = New System.Drawing.Point(133, 254)
        Me.label23.Name = "label23"
        Me.label23.Size = New System.Drawing.Size(84, 13)
        Me.label23.TabIndex = 30
        Me.label23.Text = "Used Space (MB):"
        '
        'label24
        '
        Me.label24.AutoSize = True
        Me.label24.BackColor = System.Drawing.Color.Transparent
        Me.label24.Location = New System.Drawing.Point(133, 241)
        Me.label24.Name = "label24"
        Me.label24.Size = New System.Drawing.Size(71, 13)
        Me.label24.TabIndex = 30
        Me.label24.Text = "Size status (%):"
        '
        'labelTracks
        '
        Me.labelTracks.AutoSize = True
        Me.labelTracks.BackColor = System.Drawing.Color.Transparent
        Me.labelTracks.Location = New System.Drawing.Point(64, 267)
        Me.labelTracks.Name = "labelTracks"
        Me.labelTracks.Size = New System.Drawing.Size(16, 13)
        Me.labelTracks.TabIndex = 29
        Me.labelTracks.Text = "---"
        '
        'labelSessions
        '
        Me.labelSessions.AutoSize = True
        Me.labelSessions.BackColor = System.Drawing.Color.Transparent
        Me.labelSessions.Location = New System.Drawing.Point(64, 254)
        Me.labelSessions.Name = "labelSessions"
        Me.labelSessions.Size = New System.Drawing.Size(16, 13)
        Me.labelSessions.TabIndex = 29
        Me.labelSessions.Text = "---"
        '
        'labelLast
        '
        Me.labelLast.AutoSize = True
        Me.labelLast.BackColor = System.Drawing.Color.Transparent
        Me.labelLast.Location = New System.Drawing.Point(64, 241)
        Me.labelLast.Name = "labelLast"
        Me.labelLast.Size = New System.Drawing.Size(16, 13)
        Me.labelLast.TabIndex = 29
        Me.labelLast.Text = "---"
        '
        'labelStatus
        '
        Me.labelStatus.AutoSize = True
        Me.labelStatus.BackColor = System.Drawing.Color.Transparent
        Me.labelStatus.Location = New System.Drawing.Point(64, 228)
        Me.labelStatus.Name = "labelStatus"
        Me.labelStatus.Size = New System.Drawing.Size(16, 13)
        Me.labelStatus.TabIndex = 29
        Me.labelStatus.Text = "---"
        '
        'labelMedium
        '
        Me.labelMedium.AutoSize = True
        Me.labelMedium.BackColor = System.Drawing.Color.Transparent
        Me.labelMedium.Location = New System.Drawing.Point(64, 202)
        Me.labelMedium.Name = "labelMedium"
        Me.labelMedium.Size = New System.Drawing.Size(16, 13)
        Me.labelMedium.TabIndex = 29
        Me.labelMedium.Text = "---"
        '
        'label11
        '
        Me.label11.AutoSize = True
        Me.label11.BackColor = System.Drawing.Color.Transparent
        Me.label11.Location = New System.Drawing.Point(3, 267)
        Me.label11.Name = "label11"
        Me.label11.Size = New System.Drawing.Size(41, 13)
        Me.label11.TabIndex = 30
        Me.label11.Text = "Tracks:"
        '
        'label10
        '
        Me.label10.AutoSize = True
        Me.label10.BackColor = System.Drawing.Color.Transparent
        Me.label10.Location = New System.Drawing.Point(3, 254)
        Me.label10.Name = "label10"
        Me.label10.Size = New System.Drawing.Size(55, 13)
        Me.label10.TabIndex = 30
        Me.label10.Text = "Sessions:"
        '
        'label9
        '
        Me.label9.AutoSize = True
        Me.label9.BackColor = System.Drawing.Color.Transparent
        Me.label9.Location = New System.Drawing.Point(3, 241)
        Me.label9.Name = "label9"
        Me.label9.Size = New System.Drawing.Size(28, 13)
        Me.label9.TabIndex = 30
        Me.label9.Text = "Last:"
        '
        'label8
        '
        Me.label8.AutoSize = True
        Me.label8.BackColor = System.Drawing.Color.Transparent
        Me.label8.Location = New System.Drawing.Point(3, 228)
        Me.label8.Name = "label8"
        Me.label8.Size = New System.Drawing.Size(40, 13)
        Me.label8.TabIndex = 30
        Me.label8.Text = "Status:"
        '
        'label7
        '
        Me.label7.AutoSize = True
        Me.label7.BackColor = System.Drawing.Color.Transparent
        Me.label7.Location = New System.Drawing.Point(3, 202)
        Me.label7.Name = "label7"
        Me.label7.Size = New System.Drawing.Size(42, 13)
        Me.label7.TabIndex = 30
        Me.label7.Text = "Medium"
        '
        'DiscInfoTreeView
        '
        Me.DiscInfoTreeView.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.DiscInfoTreeView.Location = New System.Drawing.Point(15, 57)
        Me.DiscInfoTreeView.Name = "DiscInfoTreeView"
        Me.DiscInfoTreeView.Size = New System.Drawing.Size(264, 132)
        Me.DiscInfoTreeView.TabIndex = 25
        '
        'CloseSessionButtonX
        '
        Me.CloseSessionButtonX.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.CloseSessionButtonX.ColorTable = DevComponents.DotNetBar.eButtonColor.Office2007WithBackground
        Me.CloseSessionButtonX.Location = New System.Drawing.Point(197, 394)
        Me.CloseSessionButtonX.Name = "CloseSessionButtonX"
        Me.CloseSessionButtonX.ShowFocusRectangle = True
        Me.CloseSessionButtonX.Size = New System.Drawing.Size(82, 21)
        Me.CloseSessionButtonX.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.CloseSessionButtonX.TabIndex = 24
        Me.CloseSessionButtonX.Text = "Close Session"
        '
        'DriveComboTree
        '
        '
        '
        '
        Me.DriveComboTree.DropDownBox.BackColor = System.Drawing.Color.White
        Me.DriveComboTree.DropDownBox.Border = New DevComponents.DotNetBar.Border(DevComponents.DotNetBar.eStyleBorderType.Etched, DevComponents.DotNetBar.eStyleBorderType.Etched, 2)
        Me.DriveComboTree.DropDownBox.BorderColor = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.DriveComboTree.DropDownBox.BorderColor2 = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.DriveComboTree.DropDownBox.BorderColorAlpha = 48
        Me.DriveComboTree.DropDownBox.BorderRadius = 4
        Me.DriveComboTree.DropDownBox.BorderWidth = 8
        Me.DriveComboTree.DropDownBox.ExpandImage = Global.Drive_Director.My.Resources.Resources.ArrowDownCircleBlue
        Me.DriveComboTree.DropDownWidth = 200
        Me.DriveComboTree.HotTrackingEnabled = False
        Me.DriveComboTree.Location = New System.Drawing.Point(15, 21)
        Me.DriveComboTree.MultiColumns = 2
        Me.DriveComboTree.Name = "DriveComboTree"
        Me.DriveComboTree.Size = New System.Drawing.Size(262, 19)
        Me.DriveComboTree.TabIndex = 21
        '
        'RefreshButtonX
        '
        Me.RefreshButtonX.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.RefreshButtonX.ColorTable = DevComponents.DotNetBar.eButtonColor.Office2007WithBackground
        Me.RefreshButtonX.Location = New System.Drawing.Point(197, 370)
        Me.RefreshButtonX.Name = "RefreshButtonX"
        Me.RefreshButtonX.ShowFocusRectangle = True
        Me.RefreshButtonX.Size = New System.Drawing.Size(82, 21)
        Me.RefreshButtonX.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.RefreshButtonX.TabIndex = 24
        Me.RefreshButtonX.Text = "Refresh"
        '
        'ImageList
        '
        Me.ImageList.ImageStream = CType(resources.GetObject("ImageList.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageList.TransparentColor = System.Drawing.Color.Transparent
        Me.ImageList.Images.SetKeyName(0, "cd.ico")
        Me.ImageList.Images.SetKeyName(1, "cdr.ico")
        Me.ImageList.Images.SetKeyName(2, "cdrw.ico")
        Me.ImageList.Images.SetKeyName(3, "dvd.ico")
        Me.ImageList.Images.SetKeyName(4, "dvdr.ico")
        Me.ImageList.Images.SetKeyName(5, "data.ico")
        Me.ImageList.Images.SetKeyName(6, "drive.ico")
        '
        'EjectButtonX
        '
        Me.EjectButtonX.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.EjectButtonX.ColorTable = DevComponents.DotNetBar.eButtonColor.Blue
        Me.EjectButtonX.Location = New System.Drawing.Point(202, 480)
        Me.EjectButtonX.Name = "EjectButtonX"
        Me.EjectButtonX.ShowFocusRectangle = True
        Me.EjectButtonX.Size = New System.Drawing.Size(82, 21)
        Me.EjectButtonX.Style = DevComponents.DotNetBar.eDotNetBarStyle.Windows7
        Me.EjectButtonX.TabIndex = 22
        Me.EjectButtonX.Text = "Eject Medium"
        '
        'CloseButtonX
        '
        Me.CloseButtonX.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.CloseButtonX.ColorTable = DevComponents.DotNetBar.eButtonColor.Blue
        Me.CloseButtonX.Location = New System.Drawing.Point(99, 512)
        Me.CloseButtonX.Name = "CloseButtonX"
        Me.CloseButtonX.ShowFocusRectangle = True
        Me.CloseButtonX.Size = New System.Drawing.Size(85, 23)
        Me.CloseButtonX.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.CloseButtonX.TabIndex = 23
        Me.CloseButtonX.Text = "Close"
        '
        'OKButtonX
        '
        Me.OKButtonX.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.OKButtonX.ColorTable = DevComponents.DotNetBar.eButtonColor.Blue
        Me.OKButtonX.Location = New System.Drawing.Point(99, 480)
        Me.OKButtonX.Name = "OKButtonX"
        Me.OKButtonX.ShowFocusRectangle = True
        Me.OKButtonX.Size = New System.Drawing.Size(85, 23)
        Me.OKButtonX.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.OKButtonX.TabIndex = 23
        Me.OKButtonX.Text = "OK"
        '
        'DiscInfoForm
        '
        Me.AcceptButton = Me.OKButtonX
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(292, 540)
        Me.ColorScheme.ItemDesign = DevComponents.DotNetBar.eNetOffice2007ColorScheme.Black
        Me.ControlBox = False
        Me.Controls.Add(Me.DIGroupPanel)
        Me.Controls.Add(Me.EjectButtonX)
        Me.Controls.Add(Me.OKButtonX)
        Me.Controls.Add(Me.CloseButtonX)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "DiscInfoForm"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Disc information"
        Me.DIGroupPanel.ResumeLayout(False)
        Me.DIGroupPanel.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents DIGroupPanel As DevComponents.DotNetBar.Controls.GroupPanel
    Private WithEvents MaxBurnLabel As System.Windows.Forms.Label
    Private WithEvents Label4 As System.Windows.Forms.Label
    Private WithEvents MaxWriteLabel As System.Windows.Forms.Label
    Private WithEvents Label2 As System.Windows.Forms.Label
    Private WithEvents MaxReadLabel As System.Windows.Forms.Label
    Private WithEvents label29 As System.Windows.Forms.Label
    Private WithEvents labelVendorID As System.Windows.Forms.Label
    Private WithEvents label28 As System.Windows.Forms.Label
    Private WithEvents labelUpcEanCode As System.Windows.Forms.Label
    Private WithEvents labelFreeSpace As System.Windows.Forms.Label
    Private WithEvents labelUsedSpace As System.Windows.Forms.Label
    Private WithEvents labelSize As System.Windows.Forms.Label
    Private WithEvents label21 As System.Windows.Forms.Label
    Private WithEvents label22 As System.Windows.Forms.Label
    Private WithEvents label23 As System.Windows.Forms.Label
    Private WithEvents label24 As System.Windows.Forms.Label
    Private WithEvents labelTracks As System.Windows.Forms.Label
    Private WithEvents labelSessions As System.Windows.Forms.Label
    Private WithEvents labelLast As System.Windows.Forms.Label
    Private WithEvents labelStatus As System.Windows.Forms.Label
    Private WithEvents labelMedium As System.Windows.Forms.Label
    Private WithEvents label11 As System.Windows.Forms.Label
    Private WithEvents label10 As System.Windows.Forms.Label
    Private WithEvents label9 As System.Windows.Forms.Label
    Private WithEvents label8 As System.Windows.Forms.Label
    Private WithEvents label7 As System.Windows.Forms.Label
    Friend WithEvents DiscInfoTreeView As System.Windows.Forms.TreeView
    Friend WithEvents CloseSessionButtonX As DevComponents.DotNetBar.ButtonX
    Friend WithEvents DriveComboTree As DevComponents.DotNetBar.Controls.ComboTree
    Friend WithEvents RefreshButtonX As DevComponents.DotNetBar.ButtonX
    Friend WithEvents ImageList As System.Windows.Forms.ImageList
    Friend WithEvents EjectButtonX As DevComponents.DotNetBar.ButtonX
    Friend WithEvents CloseButtonX As DevComponents.DotNetBar.ButtonX
    Friend WithEvents OKButtonX As DevComponents.DotNetBar.ButtonX
End Class
