' Stand-in for the DotNetBar UI library (plain WinForms controls): namespace DevComponents.DotNetBar.
Imports System.Collections.ObjectModel
Imports System.ComponentModel
Imports System.Drawing
Imports System.Dynamic
Imports System.Windows.Forms
Imports DevComponents.DotNetBar.Metro.ColorTables

Namespace DevComponents.DotNetBar

#Region " Enums "
    Public Enum eBorderSide
        Left = 1
        Top = 2
        Right = 4
        Bottom = 8
    End Enum
    Public Enum eBorderType
        None
        SingleLine
        ThinLineEdge
    End Enum
    Public Enum eButtonColor
        [Default]
        Blue
        BlueOrb
        BlueWithBackground
        Office2007WithBackground
        OrangeWithBackground
    End Enum
    Public Enum eButtonImageAlign
        Left
    End Enum
    Public Enum eButtonStyle
        Office2007
    End Enum
    Public Enum eButtonTextAlignment
        Center
    End Enum
    Public Enum eCheckBoxStyle
        CheckBox
        RadioButton
    End Enum
    Public Enum eCircularProgressType
        Line
        Wedge
    End Enum
    Public Enum eColorSchemePart
        ItemHotBorder
        ItemPressedBorder
        ItemText
        PanelBackground
        PanelBackground2
        PanelBorder
        PanelText
    End Enum
    Public Enum eCornerType
        Square
        Rounded
    End Enum
    Public Enum eDotNetBarStyle
        Office2007
        Office2010
        StyleManagerControlled
        StyleManagerControls
        VS2010
        Windows7
    End Enum
    Public Enum eImagePosition
        Left
        Top
    End Enum
    Public Enum eNetOffice2007ColorScheme
        Black
    End Enum
    Public Enum eOrientation
        Vertical
    End Enum
    Public Enum ePopupAnimation
        SystemDefault
    End Enum
    Public Enum eProgressBarFormat
        Percentage
    End Enum
    Public Enum eProgressBarItemColor
        Blue
        Paused
    End Enum
    ''' <summary>Normal is ProgressBarStyle.Blocks.</summary>
    Public Enum eProgressBarStyle
        Normal = ProgressBarStyle.Blocks
    End Enum
    Public Enum eProgressItemStyle
        Normal
    End Enum
    Public Enum eProgressItemType
        Standard
        Marquee
    End Enum
    Public Enum eShortcut
        F2
        F4
    End Enum
    Public Enum eStyleBackgroundImage
        TopLeft
    End Enum
    Public Enum eStyleBorderType
        Etched
        Solid
    End Enum
    Public Enum eStyleTextAlignment
        Near
        Center
        Far
    End Enum
    Public Enum eStyleTextWrap
        NoWrap
    End Enum
    Public Enum eSwitchAlignment
        Far
    End Enum
    Public Enum eSymbolSet
        Material
    End Enum
    Public Enum eTabLayoutType
        FixedWithNavigationBox
    End Enum
    Public Enum eTabStripAlignment
        Top
        Left
    End Enum
    Public Enum eTabStripStyle
        Office2010
        Office2010Mail
    End Enum
    ''' <summary>The looks StyleManager can give the windows.</summary>
    Public Enum eStyle
        Office2007Blue
        Office2007Silver
        Office2007Black
        Office2010Blue
        Office2010Silver
        Office2010Black
        Windows7Blue
        VisualStudio2010Blue
        Metro
    End Enum
#End Region

#Region " Style objects "
    ''' <summary>
    ''' Holds whatever values a designer sets on a style part (BackgroundStyle, Border, Style...);
    ''' reading a part not set yet gives a new empty one, so nested parts can be set too.
    ''' </summary>
    Public Class ElementStyle
        Inherits DynamicObject
        ''' <summary>
        ''' Settings are only kept here, and no control paints with them, unlike DotNetBar, whose
        ''' ElementStyle is a typed class that its controls draw from.
        ''' </summary>
        Private ReadOnly Values As New Dictionary(Of String, Object)
        Public Overrides Function TryGetMember(ByVal binder As GetMemberBinder, ByRef result As Object) As Boolean
            If Not Values.TryGetValue(binder.Name, result) Then result = New ElementStyle : Values(binder.Name) = result
            Return True
        End Function
        Public Overrides Function TrySetMember(ByVal binder As SetMemberBinder, ByVal value As Object) As Boolean
            Values(binder.Name) = value
            Return True
        End Function
    End Class

    Public Class Border
        Public Sub New(ByVal outer As eStyleBorderType, ByVal inner As eStyleBorderType, ByVal width As Integer)
            Me.Outer = outer
            Me.Inner = inner
            Me.Width = width
        End Sub
        Public Property Outer As eStyleBorderType
        Public Property Inner As eStyleBorderType
        Public Property Width As Integer
    End Class

    Public Class BaseItem
        Public Property Name As String
    End Class

    ''' <summary>The close and menu boxes of a TabControl (not shown).</summary>
    Public Class TabControlBox
        Public Property Name As String
        Public ReadOnly Property MenuBox As New BaseItem
        Public ReadOnly Property CloseBox As New BaseItem
        Public ReadOnly Property SubItems As New List(Of BaseItem)
        Public ReadOnly Property VisibleItems As New List(Of BaseItem)
    End Class
#End Region

#Region " Forms and style "
    ''' <summary>A Form that takes the style StyleManager holds, once one was chosen.</summary>
    Public Class Office2007Form
        Inherits Form
        Implements ISupportInitialize
        Public ReadOnly Property ColorScheme As Object = New ElementStyle
        ''' <summary>
        ''' DrawTitleBox and EnableGlass are only stored, and the window keeps the plain system
        ''' frame, unlike DotNetBar's Office2007Form, which draws its own styled title bar.
        ''' </summary>
        Public Property DrawTitleBox As Boolean
        Public Property EnableGlass As Boolean
        Public Property NeedsMargins As Boolean
        Public Property Style As eDotNetBarStyle
        Protected Overrides Sub OnLoad(ByVal e As EventArgs)
            StyleManager.Apply(Me)
            MyBase.OnLoad(e)
        End Sub
        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub
        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    ''' <summary>
    ''' The style of the program's windows. Until Style is set, windows keep the colours their
    ''' designers gave them; setting it repaints every open Office2007Form and those opened later.
    ''' </summary>
    Public NotInheritable Class StyleManager
        Private Shared mStyle As eStyle
        Private Shared Chosen As Boolean
        Public Shared Property Style As eStyle
            Get
                Return mStyle
            End Get
            Set(ByVal value As eStyle)
                mStyle = value
                Chosen = True
                For Each f As Form In Application.OpenForms
                    If TypeOf f Is Office2007Form Then Apply(f)
                Next
            End Set
        End Property
        ''' <summary>The colour of the chosen style, Color.Empty while none was chosen.</summary>
        Public Shared ReadOnly Property StyleColor As Color
            Get
                Return If(Chosen, MetroColorTable.ColorOf(mStyle), Color.Empty)
            End Get
        End Property
        Friend Shared Sub Apply(ByVal f As Form)
            If Not Chosen Then Return
            ' Only the form's back colour changes here, one colour per style, while DotNetBar's
            ' StyleManager restyles all of its controls through their color tables.
            f.BackColor = StyleColor
            f.Invalidate(True)
        End Sub
    End Class
#End Region

#Region " Controls "
    Public Class ButtonX
        Inherits Button
        Private mImagePosition As eImagePosition
        Public Sub New()
            TextImageRelation = TextImageRelation.ImageBeforeText
        End Sub
        Public Property ButtonStyle As eButtonStyle
        ''' <summary>
        ''' ColorTable, Style, the Symbol properties and Tooltip are only stored and change nothing
        ''' on screen, so the button paints as a plain WinForms Button, unlike DotNetBar's ButtonX,
        ''' which draws with them.
        ''' </summary>
        Public Property ColorTable As eButtonColor
        Public Property HoverText As String
        Public Shadows Property ImageAlign As eButtonImageAlign
        Public Property ImageFixedSize As Size
        Public Property ImagePaddingHorizontal As Integer
        Public Property ImagePosition As eImagePosition
            Get
                Return mImagePosition
            End Get
            Set(ByVal value As eImagePosition)
                mImagePosition = value
                TextImageRelation = If(value = eImagePosition.Top, TextImageRelation.ImageAboveText, TextImageRelation.ImageBeforeText)
            End Set
        End Property
        Public Property ImageTextSpacing As Integer
        Public Property PopupAnimation As ePopupAnimation
        Public Property RoundCornersSize As Size
        Public Property ShowFocusRectangle As Boolean
        Public Property Style As eDotNetBarStyle
        Public Property SubItemsExpandWidth As Integer
        Public Property SuperTooltip As Object
        Public Property SymbolColor As Color
        Public Property SymbolSet As eSymbolSet
        Public Property SymbolSize As Single
        Public Property TextAlignment As eButtonTextAlignment
        Public Property Tooltip As String
    End Class

    ''' <summary>A Label; markup tags in its Text (such as &lt;b&gt;) are left out.</summary>
    Public Class LabelX
        Inherits Label
        Public Overrides Property Text As String
            Get
                Return MyBase.Text
            End Get
            Set(ByVal value As String)
                ' Tags are removed and the rest is shown as plain text, unlike DotNetBar's LabelX,
                ' which renders text-markup tags such as <b> as formatting.
                MyBase.Text = System.Text.RegularExpressions.Regex.Replace(If(value, ""), "<[^>]*>", "")
            End Set
        End Property
        Public ReadOnly Property BackgroundStyle As Object = New ElementStyle
        Public Property ImageFixedSize As Size
        Public Property TextAlignment As StringAlignment
    End Class

    Public Class PanelEx
        Inherits Panel
        Public ReadOnly Property Style As Object = New ElementStyle
    End Class

    Public Class CrumbBar
        Inherits Control
    End Class

    Public Class CrumbBarSelectionEventArgs
        Inherits EventArgs
    End Class
#End Region

#Region " Tabs "
    ''' <summary>One tab of a TabControl; AttachedControl is the panel it shows.</summary>
    Public Class TabItem
        Inherits Component
        Public Sub New(ByVal container As IContainer)
            container.Add(Me)
        End Sub
        Public Property Text As String = ""
        Public Property Name As String
        Public Property Image As Image
        Public Property AttachedControl As Control
        Public Property FixedTabSize As Size
        Public Property ImagePaddingHorizontal As Integer
    End Class

    ''' <summary>The page of a tab. Setting TabItem while inside a TabControl adds that tab to it.</summary>
    Public Class TabControlPanel
        Inherits Panel
        Private mTabItem As TabItem
        Public ReadOnly Property Style As Object = New ElementStyle
        Public Property TabItem As TabItem
            Get
                Return mTabItem
            End Get
            Set(ByVal value As TabItem)
                mTabItem = value
                value.AttachedControl = Me
                Dim owner = TryCast(Parent, TabControl)
                If owner IsNot Nothing AndAlso Not owner.Tabs.Contains(value) Then owner.Tabs.Add(value)
            End Set
        End Property
    End Class

    ''' <summary>
    ''' A strip of tabs (along the top or the left) above the panel of the selected tab, which
    ''' alone is visible and fills the rest. Clicking a tab selects it.
    ''' </summary>
    Public Class TabControl
        Inherits Panel
        Implements ISupportInitialize
        Private mSelected As Integer
        Public Sub New()
            DoubleBuffered = True
            AddHandler Tabs.CollectionChanged, Sub() SelectedTabIndex = mSelected
        End Sub
        Public ReadOnly Property Tabs As New ObservableCollection(Of TabItem)
        Public ReadOnly Property ControlBox As New TabControlBox
        ''' <summary>
        ''' CanReorderTabs, TabStyle, TabLayoutType and ShowFocusRectangle are only stored. Tabs
        ''' cannot be dragged to a new place and all draw as plain boxes, unlike DotNetBar's
        ''' TabControl, which lets tabs be dragged when CanReorderTabs is set and draws them in the
        ''' chosen style.
        ''' </summary>
        Public Property CanReorderTabs As Boolean
        Public Property SelectedTabFont As Font
        Public Property ShowFocusRectangle As Boolean
        Public Property TabAlignment As eTabStripAlignment
        Public Property TabLayoutType As eTabLayoutType
        Public Property TabStyle As eTabStripStyle

        Public Property SelectedTabIndex As Integer
            Get
                Return mSelected
            End Get
            Set(ByVal value As Integer)
                mSelected = value
                For i As Integer = 0 To Tabs.Count - 1
                    Dim page As Control = Tabs(i).AttachedControl
                    If page Is Nothing Then Continue For
                    page.Dock = DockStyle.Fill
                    page.Visible = (i = value)
                Next
                PerformLayout()
                Invalidate()
            End Set
        End Property

        Public Property SelectedTab As TabItem
            Get
                Return If(mSelected >= 0 AndAlso mSelected < Tabs.Count, Tabs(mSelected), Nothing)
            End Get
            Set(ByVal value As TabItem)
                SelectedTabIndex = Tabs.IndexOf(value)
            End Set
        End Property

        ''' <summary>The area below (or beside) the strip, where the panels dock.</summary>
        Public Overrides ReadOnly Property DisplayRectangle As Rectangle
            Get
                Dim r As Rectangle = ClientRectangle
                If Tabs.Count = 0 Then Return r
                Dim strip As Rectangle = TabRect(0)
                If TabAlignment = eTabStripAlignment.Left Then
                    r.X += strip.Width : r.Width -= strip.Width
                Else
                    r.Y += strip.Height : r.Height -= strip.Height
                End If
                Return r
            End Get
        End Property

        Private Function TabWidth(ByVal t As TabItem) As Integer
            Dim w As Integer = TextRenderer.MeasureText(t.Text, If(SelectedTabFont, Font)).Width + 16
            If t.Image IsNot Nothing Then w += t.Image.Width + 4
            Return Math.Max(w, t.FixedTabSize.Width)
        End Function

        Private Function TabRect(ByVal i As Integer) As Rectangle
            Dim h As Integer = Math.Max(Tabs.Max(Function(t) If(t.Image Is Nothing, 0, t.Image.Height)), If(SelectedTabFont, Font).Height) + 10
            If TabAlignment = eTabStripAlignment.Left Then Return New Rectangle(0, i * h, Tabs.Max(AddressOf TabWidth), h)
            Return New Rectangle(Tabs.Take(i).Sum(AddressOf TabWidth), 0, TabWidth(Tabs(i)), h)
        End Function

        Protected Overrides Sub OnPaint(ByVal e As PaintEventArgs)
            MyBase.OnPaint(e)
            For i As Integer = 0 To Tabs.Count - 1
                Dim t As TabItem = Tabs(i), r As Rectangle = TabRect(i), sel As Boolean = (i = mSelected)
                Dim back As Color = If(Not sel, SystemColors.Control, If(StyleManager.StyleColor.IsEmpty, SystemColors.Window, StyleManager.StyleColor))
                Using b As New SolidBrush(back)
                    e.Graphics.FillRectangle(b, r)
                End Using
                e.Graphics.DrawRectangle(SystemPens.ControlDark, r.X, r.Y, r.Width - 1, r.Height - 1)
                If t.Image IsNot Nothing Then
                    e.Graphics.DrawImage(t.Image, r.X + 6, r.Y + (r.Height - t.Image.Height) \ 2, t.Image.Width, t.Image.Height)
                    r.X += t.Image.Width + 4 : r.Width -= t.Image.Width + 4
                End If
                TextRenderer.DrawText(e.Graphics, t.Text, If(sel AndAlso SelectedTabFont IsNot Nothing, SelectedTabFont, Font), r, ForeColor, TextFormatFlags.HorizontalCenter Or TextFormatFlags.VerticalCenter)
            Next
        End Sub

        ''' <summary>Shows the selected page once the designer's code has attached all pages.</summary>
        Protected Overrides Sub OnCreateControl()
            MyBase.OnCreateControl()
            SelectedTabIndex = mSelected
        End Sub

        Protected Overrides Sub OnMouseClick(ByVal e As MouseEventArgs)
            MyBase.OnMouseClick(e)
            For i As Integer = 0 To Tabs.Count - 1
                If TabRect(i).Contains(e.Location) Then SelectedTabIndex = i
            Next
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub
        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class
#End Region

End Namespace
