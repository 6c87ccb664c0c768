<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ImageEditorForm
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ImageEditorForm))
        Me.RefreshButtonX = New DevComponents.DotNetBar.ButtonX()
        Me.DriveComboTree = New DevComponents.DotNetBar.Controls.ComboTree()
        Me.listViewRightPanel = New System.Windows.Forms.ListView()
        Me.columnHeaderName = New System.Windows.Forms.ColumnHeader()
        Me.columnHeaderLba = New System.Windows.Forms.ColumnHeader()
        Me.columnHeaderSize = New System.Windows.Forms.ColumnHeader()
        Me.columnHeaderModified = New System.Windows.Forms.ColumnHeader()
        Me.treeViewLeftPanel = New System.Windows.Forms.TreeView()
        Me.MountButtonX = New DevComponents.DotNetBar.ButtonX()
        Me.UnmountButtonX = New DevComponents.DotNetBar.ButtonX()
        Me.ImageList = New System.Windows.Forms.ImageList(Me.components)
        Me.imageListIcons = New System.Windows.Forms.ImageList(Me.components)
        Me.SuspendLayout()
        '
        'RefreshButtonX
        '
        Me.RefreshButtonX.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.RefreshButtonX.ColorTable = DevComponents.DotNetBar.eButtonColor.Blue
        Me.RefreshButtonX.Cursor = System.Windows.Forms.Cursors.Default
        Me.RefreshButtonX.ImageAlign = DevComponents.DotNetBar.eButtonImageAlign.Left
        Me.RefreshButtonX.ImageTextSpacing = 6
        Me.RefreshButtonX.Location = New System.Drawing.Point(10, 35)
        Me.RefreshButtonX.Name = "RefreshButtonX"
        Me.RefreshButtonX.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.RefreshButtonX.Size = New System.Drawing.Size(77, 25)
        Me.RefreshButtonX.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.RefreshButtonX.SuperTooltip = Nothing
        Me.RefreshButtonX.TabIndex = 105
        Me.RefreshButtonX.Text = "&Refresh"
        '
        'DriveComboTree
        '
        Me.DriveComboTree.AllowDrop = True
        Me.DriveComboTree.DisplayMember = "Text"
        '
        '
        '
        Me.DriveComboTree.Border.Class = "TextBoxBorder"
        Me.DriveComboTree.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.DriveComboTree.ButtonDropDown.ArrowColor = System.Drawing.Color.Empty
        Me.DriveComboTree.ButtonDropDown.Shortcut = DevComponents.DotNetBar.eShortcut.F4
        Me.DriveComboTree.ButtonDropDown.Visible = True
        Me.DriveComboTree.ForeColor = System.Drawing.SystemColors.ControlText
        Me.DriveComboTree.Location = New System.Drawing.Point(130, 4)
        Me.DriveComboTree.Name = "DriveComboTree"
        Me.DriveComboTree.ShowMenuNumber = True
        Me.DriveComboTree.Size = New System.Drawing.Size(265, 21)
        Me.DriveComboTree.TabIndex = 102
        '
        'listViewRightPanel
        '
        Me.listViewRightPanel.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.columnHeaderName, Me.columnHeaderLba, Me.columnHeaderSize, Me.columnHeaderModified})
        Me.listViewRightPanel.FullRowSelect = True
        Me.listViewRightPanel.HideSelection = False
        Me.listViewRightPanel.Location = New System.Drawing.Point(130, 68)
        Me.listViewRightPanel.Name = "listViewRightPanel"
        Me.listViewRightPanel.Size = New System.Drawing.Size(600, 359)
        Me.listViewRightPanel.SmallImageList = Me.imageListIcons
        Me.listViewRightPanel.TabIndex = 103
        Me.listViewRightPanel.UseCompatibleStateImageBehavior = False
        Me.listViewRightPanel.View = System.Windows.Forms.View.Details
        '
        'columnHeaderName
        '
        Me.columnHeaderName.Text = "Name"
        Me.columnHeaderName.Width = 200
        '
        'columnHeaderLba
        '
        Me.columnHeaderLba.Text = "LBA"
        Me.columnHeaderLba.Width = 80
        '
        'columnHeaderSize
        '
        Me.columnHeaderSize.Text = "Size"
        Me.columnHeaderSize.Width = 100
        '
        'columnHeaderModified
        '
        Me.columnHeaderModified.Text = "Modified"
        Me.columnHeaderModified.Width = 120
        '
        'treeViewLeftPanel
        '
        Me.treeViewLeftPanel.AllowDrop = True
        Me.treeViewLeftPanel.Location = New System.Drawing.Point(10, 68)
        Me.treeViewLeftPanel.Name = "treeViewLeftPanel"
        Me.treeViewLeftPanel.Size = New System.Drawing.Size(123, 358)
        Me.treeViewLeftPanel.TabIndex = 104
        '
        'MountButtonX
        '
        Me.MountButtonX.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.MountButtonX.ColorTable = DevComponents.DotNetBar.eButtonColor.Blue
        Me.MountButtonX.Cursor = System.Windows.Forms.Cursors.Default
        Me.MountButtonX.ImageAlign = DevComponents.DotNetBar.eButtonImageAlign.Left
        Me.MountButtonX.ImageTextSpacing = 6
        Me.MountButtonX.Location = New System.Drawing.Point(128, 35)
        Me.MountButtonX.Name = "MountButtonX"
        Me.MountButtonX.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.MountButtonX.Size = New System.Drawing.Size(77, 25)
        Me.MountButtonX.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.MountButtonX.SuperTooltip = Nothing
        Me.MountButtonX.TabIndex = 105
        Me.MountButtonX.Text = "Mount"
        '
        'UnmountButtonX
        '
        Me.UnmountButtonX.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.UnmountButtonX.ColorTable = DevComponents.DotNetBar.eButtonColor.Blue
        Me.UnmountButtonX.Cursor = System.Windows.Forms.Cursors.Default
        Me.UnmountButtonX.ImageAlign = DevComponents.DotNetBar.eButtonImageAlign.Left
        Me.UnmountButtonX.ImageTextSpacing = 6
        Me.UnmountButtonX.Location = New System.Drawing.Point(211, 35)
        Me.UnmountButtonX.Name = "UnmountButtonX"
        Me.UnmountButtonX.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.UnmountButtonX.Size = New System.Drawing.Size(77, 25)
        Me.UnmountButtonX.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.UnmountButtonX.SuperTooltip = Nothing
        Me.UnmountButtonX.TabIndex = 105
        Me.UnmountButtonX.Text = "Unmount"
        '
        'ImageList
        '
        Me.ImageList.ImageStream = CType(resources.GetObject("ImageList.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageList.TransparentColor = System.Drawing.Color.Transparent
        Me.ImageList.Images.SetKeyName(0, "")
        Me.ImageList.Images.SetKeyName(1, "")
        '
        'imageListIcons
        '
        Me.imageListIcons.ColorDepth = System.Windows.Forms.ColorDepth.Depth32Bit
        Me.imageListIcons.ImageSize = New System.Drawing.Size(16, 16)
        Me.imageListIcons.TransparentColor = System.Drawing.Color.Transparent
        '
        'ImageEditorForm
        '
        Me.ClientSize = New System.Drawing.Size(744, 437)
        Me.Controls.Add(Me.UnmountButtonX)
        Me.Controls.Add(Me.MountButtonX)
        Me.Controls.Add(Me.treeViewLeftPanel)
        Me.Controls.Add(Me.listViewRightPanel)
        Me.Controls.Add(Me.DriveComboTree)
        Me.Controls.Add(Me.RefreshButtonX)
        Me.Name = "ImageEditorForm"
        Me.Text = "ImageEditor"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents RefreshButtonX As DevComponents.DotNetBar.ButtonX
    Friend WithEvents DriveComboTree As DevComponents.DotNetBar.Controls.ComboTree
    Private WithEvents listViewRightPanel As System.Windows.Forms.ListView
    Private WithEvents columnHeaderName As System.Windows.Forms.ColumnHeader
    Private WithEvents columnHeaderLba As System.Windows.Forms.ColumnHeader
    Private WithEvents columnHeaderSize As System.Windows.Forms.ColumnHeader
    Private WithEvents columnHeaderModified As System.Windows.Forms.ColumnHeader
    Private WithEvents treeViewLeftPanel As System.Windows.Forms.TreeView
    Friend WithEvents MountButtonX As DevComponents.DotNetBar.ButtonX
    Friend WithEvents UnmountButtonX As DevComponents.DotNetBar.ButtonX
    Friend WithEvents ImageList As System.Windows.Forms.ImageList
    Private WithEvents imageListIcons As System.Windows.Forms.ImageList
End Class
