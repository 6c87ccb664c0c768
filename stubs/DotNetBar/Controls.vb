' Stand-in for the DotNetBar UI library (plain WinForms controls): namespace DevComponents.DotNetBar.Controls.
Imports System.Collections.ObjectModel
Imports System.Collections.Specialized
Imports System.Drawing
Imports System.Drawing.Drawing2D
Imports System.Windows.Forms
Imports DevComponents.AdvTree

Namespace DevComponents.DotNetBar.Controls

    Public Class CheckBoxX
        Inherits CheckBox
        ''' <summary>
        ''' BackgroundStyle, like the other ElementStyle properties in this stub, is a fresh object
        ''' typed as Object that nothing reads. Settings on it change nothing drawn here, unlike
        ''' DotNetBar, where they style the control.
        ''' </summary>
        Public ReadOnly Property BackgroundStyle As Object = New ElementStyle
        ''' <summary>
        ''' This is only stored, so set to RadioButton this stub still acts as a check box, unlike
        ''' DotNetBar's CheckBoxX, which then acts as a radio button.
        ''' </summary>
        Public Property CheckBoxStyle As eCheckBoxStyle
        Public Property CheckValue As Object
        Public Property Style As eDotNetBarStyle
    End Class

    ''' <summary>A toggle button showing OnText while on (Value) and OffText while off.</summary>
    Public Class SwitchButton
        Inherits CheckBox
        Public Sub New()
            Appearance = Appearance.Button
            TextAlign = ContentAlignment.MiddleCenter
        End Sub
        Public ReadOnly Property BackgroundStyle As Object = New ElementStyle
        Public ReadOnly Property Knob As Object = New ElementStyle
        Public Property Value As Boolean
            Get
                Return Checked
            End Get
            Set(ByVal value As Boolean)
                Checked = value
            End Set
        End Property
        Public Property OnText As String = "ON"
        Public Property OffText As String = "OFF"
        Public Overrides Property Text As String
            Get
                Return If(Checked, OnText, OffText)
            End Get
            Set(ByVal value As String)
            End Set
        End Property
        Public Property AutoCheckOnClick As Boolean
        Public Property ButtonHeight As Integer
        Public Property CaptionOff As String
        Public Property CaptionOn As String
        Public Property KnobSize As Size
        Public Property OffBackColor As Color
        Public Property OnBackColor As Color
        Public Property OnForeColor As Color
        Public Property Orientation As eOrientation
        Public Property Style As eDotNetBarStyle
        Public Property SwitchAlignment As eSwitchAlignment
    End Class

    Public Class TextBoxX
        Inherits TextBox
        Public ReadOnly Property Border As Object = New ElementStyle
        Public Property DisabledBackColor As Color
        Public Property PreventEnterBeep As Boolean
        Public Property Style As eDotNetBarStyle
    End Class

    Public Class ListViewEx
        Inherits ListView
        Public ReadOnly Property Border As Object = New ElementStyle
        Public Property Style As eDotNetBarStyle
    End Class

    ''' <summary>A ListViewItem whose sub items also carry a Tooltip each.</summary>
    Public Class ListViewItemEx
        Inherits ListViewItem
        Private ReadOnly Tooltips As New Dictionary(Of ListViewSubItem, String)
        Public Sub New()
        End Sub
        Public Sub New(ByVal items As String())
            MyBase.New(items)
        End Sub
        Public Shadows ReadOnly Property SubItems As SubItemCollection
            Get
                Return New SubItemCollection(Me)
            End Get
        End Property

        Public Class SubItemCollection
            Private ReadOnly Owner As ListViewItemEx
            Friend Sub New(ByVal owner As ListViewItemEx)
                Me.Owner = owner
            End Sub
            Public ReadOnly Property Count As Integer
                Get
                    Return DirectCast(Owner, ListViewItem).SubItems.Count
                End Get
            End Property
            Default Public ReadOnly Property Item(ByVal index As Integer) As SubItem
                Get
                    Return New SubItem(Owner.Tooltips, DirectCast(Owner, ListViewItem).SubItems(index))
                End Get
            End Property
        End Class

        ''' <summary>One sub item: its text (that of the ListView's sub item) and its tooltip.</summary>
        Public Class SubItem
            Private ReadOnly Tooltips As Dictionary(Of ListViewSubItem, String)
            Private ReadOnly Base As ListViewSubItem
            Friend Sub New(ByVal tooltips As Dictionary(Of ListViewSubItem, String), ByVal base As ListViewSubItem)
                Me.Tooltips = tooltips
                Me.Base = base
            End Sub
            Public Property Text As String
                Get
                    Return Base.Text
                End Get
                Set(ByVal value As String)
                    Base.Text = value
                End Set
            End Property
            Public Property Tooltip As String
                Get
                    Return If(Tooltips.ContainsKey(Base), Tooltips(Base), "")
                End Get
                Set(ByVal value As String)
                    Tooltips(Base) = value
                End Set
            End Property
        End Class
    End Class

    ''' <summary>A panel showing its Text as a caption.</summary>
    Public Class GroupPanel
        Inherits GroupBox
        Public ReadOnly Property BackgroundStyle As Object = New ElementStyle
        Public ReadOnly Property ColorScheme As Object = New ElementStyle
        Public ReadOnly Property Style As Object = New ElementStyle
        Public ReadOnly Property StyleMouseDown As Object = New ElementStyle
        Public ReadOnly Property StyleMouseOver As Object = New ElementStyle
        Public Property AntiAlias As Boolean
        Public Property BorderColor As Color
        Public Property CanvasColor As Color
        Public Property ColorSchemeStyle As eDotNetBarStyle
        Public Property DisabledBackColor As Color
        ''' <summary>
        ''' This is only stored, and the caption stays the GroupBox's whatever DrawTitleBox holds,
        ''' unlike DotNetBar's GroupPanel, which draws a title box when it is set.
        ''' </summary>
        Public Property DrawTitleBox As Boolean
        Public Property PaddingBottom As Integer
        Public Property PaddingLeft As Integer
        Public Property PaddingRight As Integer
        Public Property PaddingTop As Integer
    End Class

    ''' <summary>
    ''' A plain Label that draws no reflection below the text, unlike DotNetBar's ReflectionLabel.
    ''' </summary>
    Public Class ReflectionLabel
        Inherits Label
        Public ReadOnly Property BackgroundStyle As Object = New ElementStyle
        Public Property Alignment As ContentAlignment
        Public Property PaintTextOnGlass As Boolean
    End Class

    ''' <summary>
    ''' A plain PictureBox that draws no reflection below the image, unlike DotNetBar's
    ''' ReflectionImage.
    ''' </summary>
    Public Class ReflectionImage
        Inherits PictureBox
    End Class

    ''' <summary>The text part of a ComboTree; SelectedText is the selected node's text.</summary>
    Public Class ComboTreeEditor
        Private ReadOnly Owner As ComboTree
        Friend Sub New(ByVal owner As ComboTree)
            Me.Owner = owner
        End Sub
        Public ReadOnly Property SelectedText As String
            Get
                Return If(Owner.SelectedNode Is Nothing, "", Owner.SelectedNode.Text)
            End Get
        End Property
        Public Property BackColor As Color
        Public Property Border As eBorderType
        Public Property Location As Point
        Public Property Size As Size
        Public Property Style As eDotNetBarStyle
        Public Property TabIndex As Integer
        Public Property Text As String
    End Class

    ''' <summary>
    ''' A drop-down list of the nodes in Nodes (text and image): a change of Nodes shows in the list at once, and
    ''' SelectedNode is the node the user or the code chose (Nothing when none).
    ''' </summary>
    Public Class ComboTree
        Inherits ComboBox
        Private Raised As Integer
        Public Sub New()
            DropDownStyle = ComboBoxStyle.DropDownList
            MyBase.DrawMode = DrawMode.OwnerDrawFixed
            Editor = New ComboTreeEditor(Me)
            AddHandler Nodes.CollectionChanged, AddressOf NodesChanged
        End Sub
        ''' <summary>
        ''' Only these top-level nodes go into the list, and a node's own Nodes never show in this
        ''' stub, unlike DotNetBar's ComboTree, which shows them as a tree.
        ''' </summary>
        Public ReadOnly Property Nodes As New ObservableCollection(Of Node)
        Public ReadOnly Property Editor As ComboTreeEditor
        Public ReadOnly Property BackgroundStyle As Object = New ElementStyle
        Public ReadOnly Property Border As Object = New ElementStyle
        Public ReadOnly Property ButtonDropDown As Object = New ElementStyle
        Public ReadOnly Property DropDownBox As Object = New ElementStyle
        Public Property AllowExternalDropDataDragRemove As Boolean
        Public Property DragDropSupport As Boolean
        Public Shadows Property DrawMode As DrawMode
        Public Property ExpandNodeOnCheck As Boolean
        Public Property FileDragDrop As DragDropEffects
        Public Property HotTrackingEnabled As Boolean
        Public Property ImageList As ImageList
        Public Property MultiColumns As Integer
        Public Property SelectionMode As SelectionMode
        Public Property SelectionOnFocus As Boolean
        Public Property ShowMenuNumber As Boolean
        ''' <summary>
        ''' ShowTreeLines is only stored, and this flat list draws no tree lines, unlike DotNetBar's
        ''' ComboTree.
        ''' </summary>
        Public Property ShowTreeLines As Boolean
        Public Property Style As eDotNetBarStyle

        Public Property SelectedNode As Node
            Get
                Return TryCast(SelectedItem, Node)
            End Get
            Set(ByVal value As Node)
                SelectedIndex = If(value Is Nothing, -1, Items.IndexOf(value))
            End Set
        End Property

        Private Sub NodesChanged(ByVal sender As Object, ByVal e As NotifyCollectionChangedEventArgs)
            Dim before As Object = SelectedItem, count As Integer = Raised
            Select Case e.Action
                Case NotifyCollectionChangedAction.Add
                    Items.Insert(e.NewStartingIndex, e.NewItems(0))
                Case NotifyCollectionChangedAction.Remove
                    Items.RemoveAt(e.OldStartingIndex)
                Case Else
                    Items.Clear()
                    Items.AddRange(Nodes.ToArray())
                    If before IsNot Nothing Then SelectedNode = TryCast(before, Node)
            End Select
            ' A list change that lost the selection says so, once.
            If SelectedItem IsNot before AndAlso Raised = count Then OnSelectedIndexChanged(EventArgs.Empty)
        End Sub

        Protected Overrides Sub OnDrawItem(ByVal e As DrawItemEventArgs)
            e.DrawBackground()
            If e.Index < 0 Then Return
            Dim n As Node = DirectCast(Items(e.Index), Node), x As Integer = e.Bounds.X
            If n.Image IsNot Nothing Then
                e.Graphics.DrawImage(n.Image, x, e.Bounds.Y, e.Bounds.Height, e.Bounds.Height)
                x += e.Bounds.Height + 2
            End If
            TextRenderer.DrawText(e.Graphics, n.Text, Font, New Point(x, e.Bounds.Y), e.ForeColor)
        End Sub

        Protected Overrides Sub OnSelectedIndexChanged(ByVal e As EventArgs)
            Raised += 1
            MyBase.OnSelectedIndexChanged(e)
        End Sub
    End Class

    ''' <summary>
    ''' A bar filled to Value between Minimum and Maximum, with Text drawn on it (while
    ''' TextVisible; else ProgressTextFormat of the percentage while ProgressTextVisible). With
    ''' Style Marquee or ProgressType Marquee a block runs along it instead.
    ''' </summary>
    Public Class ProgressBarX
        Inherits Control
        Private mValue As Integer
        Private mMinimum As Integer
        Private mMaximum As Integer = 100
        Private mMarquee As Boolean
        Protected Phase As Integer
        Private WithEvents Animation As New Timer With {.Interval = 50}

        Public Sub New()
            SetStyle(ControlStyles.SupportsTransparentBackColor Or ControlStyles.OptimizedDoubleBuffer Or ControlStyles.ResizeRedraw, True)
        End Sub

        Public Property Value As Integer
            Get
                Return mValue
            End Get
            Set(ByVal value As Integer)
                mValue = Math.Max(mMinimum, Math.Min(mMaximum, value))
                Invalidate()
            End Set
        End Property
        Public Property Minimum As Integer
            Get
                Return mMinimum
            End Get
            Set(ByVal value As Integer)
                mMinimum = value
                mMaximum = Math.Max(mMaximum, value)
                Me.Value = mValue
            End Set
        End Property
        Public Property Maximum As Integer
            Get
                Return mMaximum
            End Get
            Set(ByVal value As Integer)
                mMaximum = value
                mMinimum = Math.Min(mMinimum, value)
                Me.Value = mValue
            End Set
        End Property
        ''' <summary>A ProgressBarStyle (or eProgressBarStyle) from code; a designer's eDotNetBarStyle changes nothing.</summary>
        Public Property Style As Object
            Get
                Return If(mMarquee, ProgressBarStyle.Marquee, ProgressBarStyle.Blocks)
            End Get
            Set(ByVal value As Object)
                If TypeOf value Is eDotNetBarStyle Then Return
                mMarquee = (CInt(value) = ProgressBarStyle.Marquee)
                Invalidate()
            End Set
        End Property
        Public Property ProgressType As eProgressItemType
        Public Property TextVisible As Boolean = True
        Public Property ProgressTextVisible As Boolean
        Public Property ProgressTextFormat As String = "{0}%"
        Public Property TextAlignment As StringAlignment = StringAlignment.Center
        Public Property TextLineAlignment As StringAlignment = StringAlignment.Center
        Public Property ChunkColor1 As Color = SystemColors.Highlight
        Public ReadOnly Property BackgroundStyle As Object = New ElementStyle
        Public ReadOnly Property BackStyle As Object = New ElementStyle
        Public ReadOnly Property BarStyle As Object = New ElementStyle
        Public Property BarColor As eProgressBarItemColor
        Public Property ChunkColor As eProgressBarItemColor
        Public Property ChunkColor2 As Color
        Public Property ChunkGradientAngle As Single
        Public Property ColorTable As eButtonColor
        Public Property FadeEffect As Boolean
        ''' <summary>
        ''' This is only stored, and the marquee moves every 50 ms whatever it holds, unlike
        ''' DotNetBar, where it sets the marquee's speed.
        ''' </summary>
        Public Property MarqueeAnimationSpeed As Integer
        Public Property ProgressBarFormat As eProgressBarFormat
        Public Property ShowText As Boolean

        Protected ReadOnly Property Marquee As Boolean
            Get
                Return mMarquee OrElse ProgressType = eProgressItemType.Marquee
            End Get
        End Property

        Protected ReadOnly Property Fraction As Double
            Get
                Return (mValue - mMinimum) / Math.Max(1, mMaximum - mMinimum)
            End Get
        End Property

        Protected Overrides Sub OnPaint(ByVal e As PaintEventArgs)
            Dim r As Rectangle = ClientRectangle, w As Integer = r.Width \ 4
            Dim bar As New Rectangle(0, 0, CInt(r.Width * Fraction), r.Height)
            If Marquee Then bar = New Rectangle((Phase * 8) Mod (r.Width + w) - w, 0, w, r.Height)
            Using b As New SolidBrush(ChunkColor1), fore As New SolidBrush(ForeColor), f As New StringFormat With {.Alignment = TextAlignment, .LineAlignment = TextLineAlignment}
                e.Graphics.FillRectangle(b, bar)
                e.Graphics.DrawString(If(TextVisible, Text, If(ProgressTextVisible, String.Format(ProgressTextFormat, CInt(Fraction * 100)), "")), Font, fore, r, f)
            End Using
            e.Graphics.DrawRectangle(SystemPens.ControlDark, 0, 0, r.Width - 1, r.Height - 1)
        End Sub

        Protected Overrides Sub OnTextChanged(ByVal e As EventArgs)
            MyBase.OnTextChanged(e)
            Invalidate()
        End Sub

        Protected Overrides Sub OnHandleCreated(ByVal e As EventArgs)
            MyBase.OnHandleCreated(e)
            Animation.Start()
        End Sub

        Private Sub Animation_Tick(ByVal sender As Object, ByVal e As EventArgs) Handles Animation.Tick
            If Not Marquee Then Return
            Phase += 1
            Invalidate()
        End Sub

        Protected Overrides Sub Dispose(ByVal disposing As Boolean)
            Animation.Dispose()
            MyBase.Dispose(disposing)
        End Sub
    End Class

    ''' <summary>
    ''' A round progress: a wedge or an arc for Value and ProgressText in the middle; while
    ''' IsRunning a short arc circles around it.
    ''' </summary>
    Public Class CircularProgress
        Inherits ProgressBarX
        Public Property ProgressBarType As eCircularProgressType
        Public Property IndicatorThickness As Integer = 6
        Public Property ProgressColor As Color = SystemColors.Highlight
        Public Property ProgressStyle As eProgressItemStyle
        Public Property ProgressText As String
            Get
                Return Text
            End Get
            Set(ByVal value As String)
                Text = value
            End Set
        End Property
        Public Property IsRunning As Boolean
            Get
                Return ProgressType = eProgressItemType.Marquee
            End Get
            Set(ByVal value As Boolean)
                ProgressType = If(value, eProgressItemType.Marquee, eProgressItemType.Standard)
                Invalidate()
            End Set
        End Property

        Protected Overrides Sub OnPaint(ByVal e As PaintEventArgs)
            Dim t As Integer = IndicatorThickness, d As Integer = Math.Min(Width, Height) - 2 * t - 1
            Dim r As New Rectangle(t, t, d, d), sweep As Single = CSng(360 * Fraction)
            e.Graphics.SmoothingMode = SmoothingMode.AntiAlias
            Using b As New SolidBrush(ProgressColor), p As New Pen(ProgressColor, t), fore As New SolidBrush(ForeColor), f As New StringFormat With {.Alignment = StringAlignment.Center, .LineAlignment = StringAlignment.Center}
                If IsRunning Then e.Graphics.DrawArc(p, r, Phase * 12, 60)
                If sweep > 0 AndAlso ProgressBarType = eCircularProgressType.Wedge Then e.Graphics.FillPie(b, r, -90, sweep)
                If sweep > 0 AndAlso ProgressBarType = eCircularProgressType.Line Then e.Graphics.DrawArc(p, r, -90, sweep)
                e.Graphics.DrawString(Text, Font, fore, New RectangleF(0, 0, d + 2 * t, d + 2 * t), f)
            End Using
        End Sub
    End Class

End Namespace
