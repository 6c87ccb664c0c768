#Region " Imports "

Imports DevComponents.DotNetBar

#End Region

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class PropertiesForm
    Inherits DevComponents.DotNetBar.Office2007Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(PropertiesForm))
        Me.label2 = New System.Windows.Forms.Label()
        Me.label1 = New System.Windows.Forms.Label()
        Me.CancelButtonX = New DevComponents.DotNetBar.ButtonX()
        Me.OKButtonX = New DevComponents.DotNetBar.ButtonX()
        Me.NameTextBoxX = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.HiddenCheckBoxX = New DevComponents.DotNetBar.Controls.CheckBoxX()
        Me.AHiddenCheckBoxX = New DevComponents.DotNetBar.Controls.CheckBoxX()
        Me.AttributesLabelX = New DevComponents.DotNetBar.LabelX()
        Me.AccessedLabelX = New DevComponents.DotNetBar.LabelX()
        Me.ModifiedLabelX = New DevComponents.DotNetBar.LabelX()
        Me.CreatedLabelX = New DevComponents.DotNetBar.LabelX()
        Me.NameLabelX = New DevComponents.DotNetBar.LabelX()
        Me.CreatedDateTimeInput = New DevComponents.Editors.DateTimeAdv.DateTimeInput()
        Me.ModifiedDateTimeInput = New DevComponents.Editors.DateTimeAdv.DateTimeInput()
        Me.AccessedDateTimeInput = New DevComponents.Editors.DateTimeAdv.DateTimeInput()
        CType(Me.CreatedDateTimeInput, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ModifiedDateTimeInput, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AccessedDateTimeInput, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'label2
        '
        Me.label2.Location = New System.Drawing.Point(13, 195)
        Me.label2.Name = "label2"
        Me.label2.Size = New System.Drawing.Size(53, 15)
        Me.label2.TabIndex = 1
        Me.label2.Text = "Attributes:"
        '
        'label1
        '
        Me.label1.Location = New System.Drawing.Point(13, 201)
        Me.label1.Name = "label1"
        Me.label1.Size = New System.Drawing.Size(66, 16)
        Me.label1.TabIndex = 0
        Me.label1.Text = "Modified:"
        '
        'CancelButtonX
        '
        Me.CancelButtonX.ColorTable = DevComponents.DotNetBar.eButtonColor.[Default]
        Me.CancelButtonX.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.CancelButtonX.Location = New System.Drawing.Point(190, 257)
        Me.CancelButtonX.Name = "CancelButtonX"
        Me.CancelButtonX.TabIndex = 1
        Me.CancelButtonX.Text = "Cancel"
        '
        'OKButtonX
        '
        Me.OKButtonX.ColorTable = DevComponents.DotNetBar.eButtonColor.[Default]
        Me.OKButtonX.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.OKButtonX.Location = New System.Drawing.Point(109, 257)
        Me.OKButtonX.Name = "OKButtonX"
        Me.OKButtonX.TabIndex = 0
        Me.OKButtonX.Text = "OK"
        '
        'NameTextBoxX
        '
        Me.NameTextBoxX.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        '
        '
        '
        Me.NameTextBoxX.Border.Class = "TextBoxBorder"
        Me.NameTextBoxX.Location = New System.Drawing.Point(109, 12)
        Me.NameTextBoxX.Name = "NameTextBoxX"
        Me.NameTextBoxX.PreventEnterBeep = True
        Me.NameTextBoxX.Size = New System.Drawing.Size(156, 20)
        Me.NameTextBoxX.TabIndex = 0
        '
        'HiddenCheckBoxX
        '
        '
        '
        '
        Me.HiddenCheckBoxX.BackgroundStyle.Class = ""
        Me.HiddenCheckBoxX.CheckBoxStyle = DevComponents.DotNetBar.eCheckBoxStyle.CheckBox
        Me.HiddenCheckBoxX.Location = New System.Drawing.Point(109, 175)
        Me.HiddenCheckBoxX.Name = "HiddenCheckBoxX"
        Me.HiddenCheckBoxX.Size = New System.Drawing.Size(76, 16)
        Me.HiddenCheckBoxX.TabIndex = 7
        Me.HiddenCheckBoxX.Text = "Hidden"
        '
        'AHiddenCheckBoxX
        '
        '
        '
        '
        Me.AHiddenCheckBoxX.BackgroundStyle.Class = ""
        Me.AHiddenCheckBoxX.CheckBoxStyle = DevComponents.DotNetBar.eCheckBoxStyle.CheckBox
        Me.AHiddenCheckBoxX.Location = New System.Drawing.Point(109, 195)
        Me.AHiddenCheckBoxX.Name = "AHiddenCheckBoxX"
        Me.AHiddenCheckBoxX.Size = New System.Drawing.Size(76, 16)
        Me.AHiddenCheckBoxX.TabIndex = 8
        Me.AHiddenCheckBoxX.Text = "Hidden"
        '
        'AttributesLabelX
        '
        '
        '
        '
        Me.AttributesLabelX.BackgroundStyle.Class = ""
        Me.AttributesLabelX.Location = New System.Drawing.Point(13, 175)
        Me.AttributesLabelX.Name = "AttributesLabelX"
        Me.AttributesLabelX.Size = New System.Drawing.Size(66, 16)
        Me.AttributesLabelX.TabIndex = 3
        Me.AttributesLabelX.Text = "Attributes:"
        '
        'AccessedLabelX
        '
        '
        '
        '
        Me.AccessedLabelX.BackgroundStyle.Class = ""
        Me.AccessedLabelX.Location = New System.Drawing.Point(13, 135)
        Me.AccessedLabelX.Name = "AccessedLabelX"
        Me.AccessedLabelX.Size = New System.Drawing.Size(66, 16)
        Me.AccessedLabelX.TabIndex = 3
        Me.AccessedLabelX.Text = "Accessed:"
        '
        'ModifiedLabelX
        '
        '
        '
        '
        Me.ModifiedLabelX.BackgroundStyle.Class = ""
        Me.ModifiedLabelX.Location = New System.Drawing.Point(13, 155)
        Me.ModifiedLabelX.Name = "ModifiedLabelX"
        Me.ModifiedLabelX.Size = New System.Drawing.Size(66, 16)
        Me.ModifiedLabelX.TabIndex = 3
        Me.ModifiedLabelX.Text = "Modified:"
        '
        'CreatedLabelX
        '
        '
        '
        '
        Me.CreatedLabelX.BackgroundStyle.Class = ""
        Me.CreatedLabelX.Location = New System.Drawing.Point(13, 115)
        Me.CreatedLabelX.Name = "CreatedLabelX"
        Me.CreatedLabelX.Size = New System.Drawing.Size(66, 16)
        Me.CreatedLabelX.TabIndex = 3
        Me.CreatedLabelX.Text = "Created:"
        '
        'NameLabelX
        '
        '
        '
        '
        Me.NameLabelX.BackgroundStyle.Class = ""
        Me.NameLabelX.Location = New System.Drawing.Point(13, 12)
        Me.NameLabelX.Name = "NameLabelX"
        Me.NameLabelX.Size = New System.Drawing.Size(66, 16)
        Me.NameLabelX.TabIndex = 3
        Me.NameLabelX.Text = "Name:"
        '
        'CreatedDateTimeInput
        '
        Me.CreatedDateTimeInput.BackgroundStyle.Class = ""
        Me.CreatedDateTimeInput.ButtonDropDown.Visible = True
        Me.CreatedDateTimeInput.Location = New System.Drawing.Point(109, 115)
        '
        '
        '
        Me.CreatedDateTimeInput.MonthCalendar.AnnuallyMarkedDates = CType(resources.GetObject("CreatedDateTimeInput.MonthCalendar.AnnuallyMarkedDates"), System.DateTime())
        '
        '
        '
        Me.CreatedDateTimeInput.MonthCalendar.BackgroundStyle.Class = "DateTimeWatermark"
        Me.CreatedDateTimeInput.MonthCalendar.CalendarDimensions = New System.Drawing.Size(1, 1)
        Me.CreatedDateTimeInput.MonthCalendar.ClearButtonVisible = True
        '
        '
        '
        Me.CreatedDateTimeInput.MonthCalendar.CommandsBackgroundStyle.Class = "DateTimeWatermarkButtonPanel"
        '
        '
        '
        Me.CreatedDateTimeInput.MonthCalendar.NavigationBackgroundStyle.Class = "DateTimeWatermarkNavigation"
        '
        '
        '
        Me.CreatedDateTimeInput.MonthCalendar.TodayButtonVisible = True
        Me.CreatedDateTimeInput.Size = New System.Drawing.Size(156, 20)
        Me.CreatedDateTimeInput.TabIndex = 4
        '
        'ModifiedDateTimeInput
        '
        Me.ModifiedDateTimeInput.BackgroundStyle.Class = ""
        Me.ModifiedDateTimeInput.ButtonDropDown.Visible = True
        Me.ModifiedDateTimeInput.Location = New System.Drawing.Point(109, 155)
        '
        '
        '
        Me.ModifiedDateTimeInput.MonthCalendar.AnnuallyMarkedDates = CType(resources.GetObject("ModifiedDateTimeInput.MonthCalendar.AnnuallyMarkedDates"), System.DateTime())
        '
        '
        '
        Me.ModifiedDateTimeInput.MonthCalendar.BackgroundStyle.Class = "DateTimeWatermark"
        Me.ModifiedDateTimeInput.MonthCalendar.CalendarDimensions = New System.Drawing.Size(1, 1)
        Me.ModifiedDateTimeInput.MonthCalendar.ClearButtonVisible = True
        '
        '
        '
        Me.ModifiedDateTimeInput.MonthCalendar.CommandsBackgroundStyle.Class = "DateTimeWatermarkButtonPanel"
        '
        '
        '
        Me.ModifiedDateTimeInput.MonthCalendar.NavigationBackgroundStyle.Class = "DateTimeWatermarkNavigation"
        '
        '
        '
        Me.ModifiedDateTimeInput.MonthCalendar.TodayButtonVisible = True
        Me.ModifiedDateTimeInput.Size = New System.Drawing.Size(156, 20)
        Me.ModifiedDateTimeInput.TabIndex = 5
        '
        'AccessedDateTimeInput
        '
        Me.AccessedDateTimeInput.BackgroundStyle.Class = ""
        Me.AccessedDateTimeInput.ButtonDropDown.Visible = True
        Me.AccessedDateTimeInput.Location = New System.Drawing.Point(109, 135)
        '
        '
        '
        Me.AccessedDateTimeInput.MonthCalendar.AnnuallyMarkedDates = CType(resources.GetObject("AccessedDateTimeInput.MonthCalendar.AnnuallyMarkedDates"), System.DateTime())
        '
        '
        '
        Me.AccessedDateTimeInput.MonthCalendar.BackgroundStyle.Class = "DateTimeWatermark"
        Me.AccessedDateTimeInput.MonthCalendar.CalendarDimensions = New System.Drawing.Size(1, 1)
        Me.AccessedDateTimeInput.MonthCalendar.ClearButtonVisible = True
        '
        '
        '
        Me.AccessedDateTimeInput.MonthCalendar.CommandsBackgroundStyle.Class = "DateTimeWatermarkButtonPanel"
        '
        '
        '
        Me.AccessedDateTimeInput.MonthCalendar.NavigationBackgroundStyle.Class = "DateTimeWatermarkNavigation"
        '
        '
        '
        Me.AccessedDateTimeInput.MonthCalendar.TodayButtonVisible = True
        Me.AccessedDateTimeInput.Size = New System.Drawing.Size(156, 20)
        Me.AccessedDateTimeInput.TabIndex = 5
        '
        'PropertiesForm
        '
        Me.AcceptButton = Me.OKButtonX
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.CancelButton = Me.CancelButtonX
        Me.ClientSize = New System.Drawing.Size(276, 289)
        Me.Controls.Add(Me.AccessedDateTimeInput)
        Me.Controls.Add(Me.ModifiedDateTimeInput)
        Me.Controls.Add(Me.CreatedDateTimeInput)
        Me.Controls.Add(Me.NameLabelX)
        Me.Controls.Add(Me.CreatedLabelX)
        Me.Controls.Add(Me.ModifiedLabelX)
        Me.Controls.Add(Me.AccessedLabelX)
        Me.Controls.Add(Me.AttributesLabelX)
        Me.Controls.Add(Me.AHiddenCheckBoxX)
        Me.Controls.Add(Me.HiddenCheckBoxX)
        Me.Controls.Add(Me.NameTextBoxX)
        Me.Controls.Add(Me.OKButtonX)
        Me.Controls.Add(Me.CancelButtonX)
        Me.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Location = New System.Drawing.Point(0, 20)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "PropertiesForm"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Properties"
        CType(Me.CreatedDateTimeInput, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ModifiedDateTimeInput, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AccessedDateTimeInput, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Private WithEvents label2 As System.Windows.Forms.Label
    Private WithEvents label1 As System.Windows.Forms.Label
    Friend WithEvents CancelButtonX As DevComponents.DotNetBar.ButtonX
    Friend WithEvents OKButtonX As DevComponents.DotNetBar.ButtonX
    Friend WithEvents NameTextBoxX As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents HiddenCheckBoxX As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents AHiddenCheckBoxX As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents AttributesLabelX As DevComponents.DotNetBar.LabelX
    Friend WithEvents AccessedLabelX As DevComponents.DotNetBar.LabelX
    Friend WithEvents ModifiedLabelX As DevComponents.DotNetBar.LabelX
    Friend WithEvents CreatedLabelX As DevComponents.DotNetBar.LabelX
    Friend WithEvents NameLabelX As DevComponents.DotNetBar.LabelX
    Friend WithEvents CreatedDateTimeInput As DevComponents.Editors.DateTimeAdv.DateTimeInput
    Friend WithEvents ModifiedDateTimeInput As DevComponents.Editors.DateTimeAdv.DateTimeInput
    Friend WithEvents AccessedDateTimeInput As DevComponents.Editors.DateTimeAdv.DateTimeInput
End Class
