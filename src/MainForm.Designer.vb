<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class MainForm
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
        Me.MainReflectionLab = New DevComponents.DotNetBar.Controls.ReflectionLabel()
        Me.MainReflectionImage = New DevComponents.DotNetBar.Controls.ReflectionImage()
        Me.UpdateButtonX = New DevComponents.DotNetBar.ButtonX()
        Me.AboutButtonX = New DevComponents.DotNetBar.ButtonX()
        Me.DiscToolsButtonX = New DevComponents.DotNetBar.ButtonX()
        Me.MakeImageButtonX = New DevComponents.DotNetBar.ButtonX()
        Me.BurnImageButtonX = New DevComponents.DotNetBar.ButtonX()
        Me.DiscCopyButtonX = New DevComponents.DotNetBar.ButtonX()
        Me.EraseDiscButtonX = New DevComponents.DotNetBar.ButtonX()
        Me.DataCDButtonX = New DevComponents.DotNetBar.ButtonX()
        Me.RegionButtonX = New DevComponents.DotNetBar.ButtonX()
        Me.StyleButtonX = New DevComponents.DotNetBar.ButtonX()
        Me.RegisterButtonX = New DevComponents.DotNetBar.ButtonX()
        Me.AudioButtonX = New DevComponents.DotNetBar.ButtonX()
        Me.VideoButtonX = New DevComponents.DotNetBar.ButtonX()
        Me.DriveInfoButtonX = New DevComponents.DotNetBar.ButtonX()
        Me.DriveDataButtonX = New DevComponents.DotNetBar.ButtonX()
        Me.DataDVDButtonX = New DevComponents.DotNetBar.ButtonX()
        Me.DataBDButtonX = New DevComponents.DotNetBar.ButtonX()
        Me.SupportButtonX = New DevComponents.DotNetBar.ButtonX()
        Me.RIPButtonX = New DevComponents.DotNetBar.ButtonX()
        Me.SuspendLayout()
        '
        'MainReflectionLab
        '
        Me.MainReflectionLab.Alignment = System.Drawing.ContentAlignment.MiddleLeft
        Me.MainReflectionLab.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.MainReflectionLab.BackgroundStyle.BackColor = System.Drawing.Color.Transparent
        Me.MainReflectionLab.BackgroundStyle.Class = ""
        Me.MainReflectionLab.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle))
        Me.MainReflectionLab.ForeColor = System.Drawing.Color.White
        Me.MainReflectionLab.Location = New System.Drawing.Point(15, 5)
        Me.MainReflectionLab.Name = "MainReflectionLab"
        Me.MainReflectionLab.PaintTextOnGlass = True
        Me.MainReflectionLab.Size = New System.Drawing.Size(298, 59)
        Me.MainReflectionLab.TabIndex = 19
        Me.MainReflectionLab.Text = "Drive Director"
        '
        'MainReflectionImage
        '
        Me.MainReflectionImage.Location = New System.Drawing.Point(4, 4)
        Me.MainReflectionImage.Name = "MainReflectionImage"
        Me.MainReflectionImage.Size = New System.Drawing.Size(40, 65)
        Me.MainReflectionImage.TabIndex = 0
        Me.MainReflectionImage.TabStop = False
        '
        'UpdateButtonX
        '
        Me.UpdateButtonX.ColorTable = DevComponents.DotNetBar.eButtonColor.BlueWithBackground
        Me.UpdateButtonX.HoverText = "Update"
        Me.UpdateButtonX.Location = New System.Drawing.Point(140, 72)
        Me.UpdateButtonX.Name = "UpdateButtonX"
        Me.UpdateButtonX.Size = New System.Drawing.Size(60, 130)
        Me.UpdateButtonX.SubItemsExpandWidth = 14
        Me.UpdateButtonX.SymbolColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(59, Byte), Integer), CType(CType(123, Byte), Integer))
        Me.UpdateButtonX.SymbolSize = 0!
        Me.UpdateButtonX.SymbolSet = DevComponents.DotNetBar.eSymbolSet.Material
        Me.UpdateButtonX.TabIndex = 18
        Me.UpdateButtonX.Text = "Update"
        '
        'AboutButtonX
        '
        Me.AboutButtonX.ColorTable = DevComponents.DotNetBar.eButtonColor.BlueWithBackground
        Me.AboutButtonX.HoverText = "About"
        Me.AboutButtonX.Location = New System.Drawing.Point(140, 203)
        Me.AboutButtonX.Name = "AboutButtonX"
        Me.AboutButtonX.Size = New System.Drawing.Size(60, 130)
        Me.AboutButtonX.SubItemsExpandWidth = 14
        Me.AboutButtonX.SymbolColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(59, Byte), Integer), CType(CType(123, Byte), Integer))
        Me.AboutButtonX.SymbolSize = 0!
        Me.AboutButtonX.SymbolSet = DevComponents.DotNetBar.eSymbolSet.Material
        Me.AboutButtonX.TabIndex = 20
        Me.AboutButtonX.Text = "About"
        '
        'DiscToolsButtonX
        '
        Me.DiscToolsButtonX.ColorTable = DevComponents.DotNetBar.eButtonColor.BlueWithBackground
        Me.DiscToolsButtonX.HoverText = "The Disc Tools submenu"
        Me.DiscToolsButtonX.Location = New System.Drawing.Point(378, 72)
        Me.DiscToolsButtonX.Name = "DiscToolsButtonX"
        Me.DiscToolsButtonX.Size = New System.Drawing.Size(60, 130)
        Me.DiscToolsButtonX.SubItemsExpandWidth = 14
        Me.DiscToolsButtonX.SymbolColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(59, Byte), Integer), CType(CType(123, Byte), Integer))
        Me.DiscToolsButtonX.SymbolSize = 0!
        Me.DiscToolsButtonX.SymbolSet = DevComponents.DotNetBar.eSymbolSet.Material
        Me.DiscToolsButtonX.TabIndex = 19
        Me.DiscToolsButtonX.Text = "Disc Tools"
        '
        'MakeImageButtonX
        '
        Me.MakeImageButtonX.ColorTable = DevComponents.DotNetBar.eButtonColor.BlueWithBackground
        Me.MakeImageButtonX.HoverText = "The make disc image function of Drive Director"
        Me.MakeImageButtonX.Location = New System.Drawing.Point(15, 72)
        Me.MakeImageButtonX.Name = "MakeImageButtonX"
        Me.MakeImageButtonX.Size = New System.Drawing.Size(60, 130)
        Me.MakeImageButtonX.SubItemsExpandWidth = 14
        Me.MakeImageButtonX.SymbolColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(59, Byte), Integer), CType(CType(123, Byte), Integer))
        Me.MakeImageButtonX.SymbolSize = 0!
        Me.MakeImageButtonX.SymbolSet = DevComponents.DotNetBar.eSymbolSet.Material
        Me.MakeImageButtonX.TabIndex = 0
        Me.MakeImageButtonX.Text = "Make Disc Image"
        '
        'BurnImageButtonX
        '
        Me.BurnImageButtonX.ColorTable = DevComponents.DotNetBar.eButtonColor.BlueWithBackground
        Me.BurnImageButtonX.HoverText = "Burns a premade disc image to a compatible blank disc."
        Me.BurnImageButtonX.Location = New System.Drawing.Point(15, 203)
        Me.BurnImageButtonX.Name = "BurnImageButtonX"
        Me.BurnImageButtonX.Size = New System.Drawing.Size(60, 130)
        Me.BurnImageButtonX.SubItemsExpandWidth = 14
        Me.BurnImageButtonX.SymbolColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(59, Byte), Integer), CType(CType(123, Byte), Integer))
        Me.BurnImageButtonX.SymbolSize = 0!
        Me.BurnImageButtonX.SymbolSet = DevComponents.DotNetBar.eSymbolSet.Material
        Me.BurnImageButtonX.TabIndex = 1
        Me.BurnImageButtonX.Text = "Burn Disc Image to Disc"
        '
        'DiscCopyButtonX
        '
        Me.DiscCopyButtonX.ColorTable = DevComponents.DotNetBar.eButtonColor.BlueWithBackground
        Me.DiscCopyButtonX.HoverText = "Make an exact duplicate of a disc"
        Me.DiscCopyButtonX.Location = New System.Drawing.Point(15, 334)
        Me.DiscCopyButtonX.Name = "DiscCopyButtonX"
        Me.DiscCopyButtonX.Size = New System.Drawing.Size(60, 130)
        Me.DiscCopyButtonX.SubItemsExpandWidth = 14
        Me.DiscCopyButtonX.SymbolColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(59, Byte), Integer), CType(CType(123, Byte), Integer))
        Me.DiscCopyButtonX.SymbolSize = 0!
        Me.DiscCopyButtonX.SymbolSet = DevComponents.DotNetBar.eSymbolSet.Material
        Me.DiscCopyButtonX.TabIndex = 2
        Me.DiscCopyButtonX.Text = "Copy Disc to Disc"
        '
        'EraseDiscButtonX
        '
        Me.EraseDiscButtonX.ColorTable = DevComponents.DotNetBar.eButtonColor.BlueWithBackground
        Me.EraseDiscButtonX.HoverText = "Erase any erasable disc whether it be CD, DVD, or BD."
        Me.EraseDiscButtonX.Location = New System.Drawing.Point(140, 334)
        Me.EraseDiscButtonX.Name = "EraseDiscButtonX"
        Me.EraseDiscButtonX.Size = New System.Drawing.Size(60, 130)
        Me.EraseDiscButtonX.SubItemsExpandWidth = 14
        Me.EraseDiscButtonX.SymbolColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(59, Byte), Integer), CType(CType(123, Byte), Integer))
        Me.EraseDiscButtonX.SymbolSize = 0!
        Me.EraseDiscButtonX.SymbolSet = DevComponents.DotNetBar.eSymbolSet.Material
        Me.EraseDiscButtonX.TabIndex = 3
        Me.EraseDiscButtonX.Text = "Erase Disc"
        '
        'DataCDButtonX
        '
        Me.DataCDButtonX.ColorTable = DevComponents.DotNetBar.eButtonColor.BlueWithBackground
        Me.DataCDButtonX.HoverText = "The Compact Disc Submenu"
        Me.DataCDButtonX.Location = New System.Drawing.Point(264, 72)
        Me.DataCDButtonX.Name = "DataCDButtonX"
        Me.DataCDButtonX.Size = New System.Drawing.Size(60, 130)
        Me.DataCDButtonX.SubItemsExpandWidth = 14
        Me.DataCDButtonX.SymbolColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(59, Byte), Integer), CType(CType(123, Byte), Integer))
        Me.DataCDButtonX.SymbolSize = 0!
        Me.DataCDButtonX.SymbolSet = DevComponents.DotNetBar.eSymbolSet.Material
        Me.DataCDButtonX.TabIndex = 4
        Me.DataCDButtonX.Text = "Compact Disc"
        '
        'RegionButtonX
        '
        Me.RegionButtonX.ColorTable = DevComponents.DotNetBar.eButtonColor.BlueWithBackground
        Me.RegionButtonX.HoverText = "Reregion your Drive_Director software and backup your files to another disc or co" & _
    "mputer"
        Me.RegionButtonX.Location = New System.Drawing.Point(502, 72)
        Me.RegionButtonX.Name = "RegionButtonX"
        Me.RegionButtonX.Size = New System.Drawing.Size(60, 130)
        Me.RegionButtonX.SubItemsExpandWidth = 14
        Me.RegionButtonX.SymbolColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(59, Byte), Integer), CType(CType(123, Byte), Integer))
        Me.RegionButtonX.SymbolSize = 0!
        Me.RegionButtonX.SymbolSet = DevComponents.DotNetBar.eSymbolSet.Material
        Me.RegionButtonX.TabIndex = 8
        Me.RegionButtonX.Text = "Region"
        '
        'StyleButtonX
        '
        Me.StyleButtonX.ColorTable = DevComponents.DotNetBar.eButtonColor.BlueWithBackground
        Me.StyleButtonX.HoverText = "Change the look and style of your Drive_Director Software"
        Me.StyleButtonX.Location = New System.Drawing.Point(502, 203)
        Me.StyleButtonX.Name = "StyleButtonX"
        Me.StyleButtonX.Size = New System.Drawing.Size(60, 130)
        Me.StyleButtonX.SubItemsExpandWidth = 14
        Me.StyleButtonX.SymbolColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(59, Byte), Integer), CType(CType(123, Byte), Integer))
        Me.StyleButtonX.SymbolSize = 0!
        Me.StyleButtonX.SymbolSet = DevComponents.DotNetBar.eSymbolSet.Material
        Me.StyleButtonX.TabIndex = 14
        Me.StyleButtonX.Text = "Style"
        '
        'RegisterButtonX
        '
        Me.RegisterButtonX.ColorTable = DevComponents.DotNetBar.eButtonColor.BlueWithBackground
        Me.RegisterButtonX.HoverText = "Register Drive Director to a License Code"
        Me.RegisterButtonX.Location = New System.Drawing.Point(264, 203)
        Me.RegisterButtonX.Name = "RegisterButtonX"
        Me.RegisterButtonX.Size = New System.Drawing.Size(60, 130)
        Me.RegisterButtonX.SubItemsExpandWidth = 14
        Me.RegisterButtonX.SymbolColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(59, Byte), Integer), CType(CType(123, Byte), Integer))
        Me.RegisterButtonX.SymbolSize = 0!
        Me.RegisterButtonX.SymbolSet = DevComponents.DotNetBar.eSymbolSet.Material
        Me.RegisterButtonX.TabIndex = 12
        Me.RegisterButtonX.Text = "Register"
        '
        'AudioButtonX
        '
        Me.AudioButtonX.ColorTable = DevComponents.DotNetBar.eButtonColor.BlueWithBackground
        Me.AudioButtonX.HoverText = "The rip to mp3 and other audio function of Drive_Director"
        Me.AudioButtonX.Location = New System.Drawing.Point(378, 203)
        Me.AudioButtonX.Name = "AudioButtonX"
        Me.AudioButtonX.Size = New System.Drawing.Size(60, 130)
        Me.AudioButtonX.SubItemsExpandWidth = 14
        Me.AudioButtonX.SymbolColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(59, Byte), Integer), CType(CType(123, Byte), Integer))
        Me.AudioButtonX.SymbolSize = 0!
        Me.AudioButtonX.SymbolSet = DevComponents.DotNetBar.eSymbolSet.Material
        Me.AudioButtonX.TabIndex = 13
        Me.AudioButtonX.Text = "Audio"
        '
        'VideoButtonX
        '
        Me.VideoButtonX.ColorTable = DevComponents.DotNetBar.eButtonColor.BlueWithBackground
        Me.VideoButtonX.HoverText = "The rip to mp4 and other video function of Drive_Director"
        Me.VideoButtonX.Location = New System.Drawing.Point(502, 334)
        Me.VideoButtonX.Name = "VideoButtonX"
        Me.VideoButtonX.Size = New System.Drawing.Size(60, 130)
        Me.VideoButtonX.SubItemsExpandWidth = 14
        Me.VideoButtonX.SymbolColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(59, Byte), Integer), CType(CType(123, Byte), Integer))
        Me.VideoButtonX.SymbolSize = 0!
        Me.VideoButtonX.SymbolSet = DevComponents.DotNetBar.eSymbolSet.Material
        Me.VideoButtonX.TabIndex = 15
        Me.VideoButtonX.Text = "Video"
        '
        'DriveInfoButtonX
        '
        Me.DriveInfoButtonX.ColorTable = DevComponents.DotNetBar.eButtonColor.BlueWithBackground
        Me.DriveInfoButtonX.HoverText = "The submenu for the drive Data and drive information buttons"
        Me.DriveInfoButtonX.Location = New System.Drawing.Point(379, 334)
        Me.DriveInfoButtonX.Name = "DriveInfoButtonX"
        Me.DriveInfoButtonX.Size = New System.Drawing.Size(60, 130)
        Me.DriveInfoButtonX.SubItemsExpandWidth = 14
        Me.DriveInfoButtonX.SymbolColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(59, Byte), Integer), CType(CType(123, Byte), Integer))
        Me.DriveInfoButtonX.SymbolSize = 0!
        Me.DriveInfoButtonX.SymbolSet = DevComponents.DotNetBar.eSymbolSet.Material
        Me.DriveInfoButtonX.TabIndex = 10
        Me.DriveInfoButtonX.Text = "Drive Info"
        '
        'DriveDataButtonX
        '
        Me.DriveDataButtonX.ColorTable = DevComponents.DotNetBar.eButtonColor.BlueWithBackground
        Me.DriveDataButtonX.HoverText = "The Drive Data button"
        Me.DriveDataButtonX.Location = New System.Drawing.Point(264, 334)
        Me.DriveDataButtonX.Name = "DriveDataButtonX"
        Me.DriveDataButtonX.Size = New System.Drawing.Size(60, 130)
        Me.DriveDataButtonX.SubItemsExpandWidth = 14
        Me.DriveDataButtonX.SymbolColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(59, Byte), Integer), CType(CType(123, Byte), Integer))
        Me.DriveDataButtonX.SymbolSize = 0!
        Me.DriveDataButtonX.SymbolSet = DevComponents.DotNetBar.eSymbolSet.Material
        Me.DriveDataButtonX.TabIndex = 9
        Me.DriveDataButtonX.Text = "Drive Data"
        '
        'DataDVDButtonX
        '
        Me.DataDVDButtonX.ColorTable = DevComponents.DotNetBar.eButtonColor.BlueWithBackground
        Me.DataDVDButtonX.HoverText = "The DVD Submenu"
        Me.DataDVDButtonX.Location = New System.Drawing.Point(15, 465)
        Me.DataDVDButtonX.Name = "DataDVDButtonX"
        Me.DataDVDButtonX.Size = New System.Drawing.Size(60, 130)
        Me.DataDVDButtonX.SubItemsExpandWidth = 14
        Me.DataDVDButtonX.SymbolColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(59, Byte), Integer), CType(CType(123, Byte), Integer))
        Me.DataDVDButtonX.SymbolSize = 0!
        Me.DataDVDButtonX.SymbolSet = DevComponents.DotNetBar.eSymbolSet.Material
        Me.DataDVDButtonX.TabIndex = 16
        Me.DataDVDButtonX.Text = "DVD"
        '
        'DataBDButtonX
        '
        Me.DataBDButtonX.ColorTable = DevComponents.DotNetBar.eButtonColor.BlueWithBackground
        Me.DataBDButtonX.HoverText = "The Blu Ray Submenu"
        Me.DataBDButtonX.Location = New System.Drawing.Point(140, 465)
        Me.DataBDButtonX.Name = "DataBDButtonX"
        Me.DataBDButtonX.Size = New System.Drawing.Size(60, 130)
        Me.DataBDButtonX.SubItemsExpandWidth = 14
        Me.DataBDButtonX.SymbolColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(59, Byte), Integer), CType(CType(123, Byte), Integer))
        Me.DataBDButtonX.SymbolSize = 0!
        Me.DataBDButtonX.SymbolSet = DevComponents.DotNetBar.eSymbolSet.Material
        Me.DataBDButtonX.TabIndex = 17
        Me.DataBDButtonX.Text = "BD"
        '
        'SupportButtonX
        '
        Me.SupportButtonX.ColorTable = DevComponents.DotNetBar.eButtonColor.BlueWithBackground
        Me.SupportButtonX.HoverText = "Get Help and Support For Drive_Director Software"
        Me.SupportButtonX.Location = New System.Drawing.Point(502, 465)
        Me.SupportButtonX.Name = "SupportButtonX"
        Me.SupportButtonX.Size = New System.Drawing.Size(60, 130)
        Me.SupportButtonX.SubItemsExpandWidth = 14
        Me.SupportButtonX.SymbolColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(59, Byte), Integer), CType(CType(123, Byte), Integer))
        Me.SupportButtonX.SymbolSize = 0!
        Me.SupportButtonX.SymbolSet = DevComponents.DotNetBar.eSymbolSet.Material
        Me.SupportButtonX.TabIndex = 21
        Me.SupportButtonX.Text = "Support"
        '
        'RIPButtonX
        '
        Me.RIPButtonX.ColorTable = DevComponents.DotNetBar.eButtonColor.BlueWithBackground
        Me.RIPButtonX.HoverText = "Texts to speech and other disc to pc functions"
        Me.RIPButtonX.Location = New System.Drawing.Point(265, 465)
        Me.RIPButtonX.Name = "RIPButtonX"
        Me.RIPButtonX.Size = New System.Drawing.Size(60, 130)
        Me.RIPButtonX.SubItemsExpandWidth = 14
        Me.RIPButtonX.SymbolColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(59, Byte), Integer), CType(CType(123, Byte), Integer))
        Me.RIPButtonX.SymbolSize = 0!
        Me.RIPButtonX.SymbolSet = DevComponents.DotNetBar.eSymbolSet.Material
        Me.RIPButtonX.TabIndex = 22
        Me.RIPButtonX.Text = "RIP"
        '
        'MainForm
        '
        Me.ClientSize = New System.Drawing.Size(584, 606)
        Me.Controls.Add(Me.RIPButtonX)
        Me.Controls.Add(Me.SupportButtonX)
        Me.Controls.Add(Me.DataBDButtonX)
        Me.Controls.Add(Me.DataDVDButtonX)
        Me.Controls.Add(Me.VideoButtonX)
        Me.Controls.Add(Me.DriveInfoButtonX)
        Me.Controls.Add(Me.DriveDataButtonX)
        Me.Controls.Add(Me.RegionButtonX)
        Me.Controls.Add(Me.StyleButtonX)
        Me.Controls.Add(Me.RegisterButtonX)
        Me.Controls.Add(Me.AudioButtonX)
        Me.Controls.Add(Me.DataCDButtonX)
        Me.Controls.Add(Me.EraseDiscButtonX)
        Me.Controls.Add(Me.DiscCopyButtonX)
        Me.Controls.Add(Me.BurnImageButtonX)
        Me.Controls.Add(Me.MakeImageButtonX)
        Me.Controls.Add(Me.DiscToolsButtonX)
        Me.Controls.Add(Me.AboutButtonX)
        Me.Controls.Add(Me.UpdateButtonX)
        Me.Controls.Add(Me.MainReflectionLab)
        Me.Controls.Add(Me.MainReflectionImage)
        Me.Name = "MainForm"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents MainReflectionLab As DevComponents.DotNetBar.Controls.ReflectionLabel
    Friend WithEvents MainReflectionImage As DevComponents.DotNetBar.Controls.ReflectionImage
    Friend WithEvents UpdateButtonX As DevComponents.DotNetBar.ButtonX
    Friend WithEvents AboutButtonX As DevComponents.DotNetBar.ButtonX
    Friend WithEvents DiscToolsButtonX As DevComponents.DotNetBar.ButtonX
    Friend WithEvents MakeImageButtonX As DevComponents.DotNetBar.ButtonX
    Friend WithEvents BurnImageButtonX As DevComponents.DotNetBar.ButtonX
    Friend WithEvents DiscCopyButtonX As DevComponents.DotNetBar.ButtonX
    Friend WithEvents EraseDiscButtonX As DevComponents.DotNetBar.ButtonX
    Friend WithEvents DataCDButtonX As DevComponents.DotNetBar.ButtonX
    Friend WithEvents RegionButtonX As DevComponents.DotNetBar.ButtonX
    Friend WithEvents StyleButtonX As DevComponents.DotNetBar.ButtonX
    Friend WithEvents RegisterButtonX As DevComponents.DotNetBar.ButtonX
    Friend WithEvents AudioButtonX As DevComponents.DotNetBar.ButtonX
    Friend WithEvents VideoButtonX As DevComponents.DotNetBar.ButtonX
    Friend WithEvents DriveInfoButtonX As DevComponents.DotNetBar.ButtonX
    Friend WithEvents DriveDataButtonX As DevComponents.DotNetBar.ButtonX
    Friend WithEvents DataDVDButtonX As DevComponents.DotNetBar.ButtonX
    Friend WithEvents DataBDButtonX As DevComponents.DotNetBar.ButtonX
    Friend WithEvents SupportButtonX As DevComponents.DotNetBar.ButtonX
    Friend WithEvents RIPButtonX As DevComponents.DotNetBar.ButtonX
End Class
