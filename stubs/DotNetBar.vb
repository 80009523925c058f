' Stand-in for DevComponents DotNetBar (not served by any registry here): only the members this program's designer code uses.

Namespace DevComponents.DotNetBar

    Public Enum eBorderType
        None
        SingleLine
    End Enum

    <Flags>
    Public Enum eBorderSide
        None = 0
        Left = 1
        Right = 2
        Top = 4
        Bottom = 8
        All = 15
    End Enum

    Public Enum eColorSchemePart
        None
        PanelBackground2
        PanelBorder
        PanelText
    End Enum

    Public Enum eTabLayoutType
        FixedWithNavigationBox
    End Enum

    ' A colour given either directly or as a part of a colour scheme.
    Public Class ColorEx
        Public Property Color As Color = Color.Empty
        ''' <summary>
        ''' Paint reads only Color, so a colour set only by ColorSchemePart paints as empty and
        ''' gives way to the fallback, unlike DotNetBar, which takes it from the colour scheme.
        ''' </summary>
        Public Property ColorSchemePart As eColorSchemePart = eColorSchemePart.None
    End Class

    ' How a panel looks: background (plain or gradient) and border.
    Public Class ElementStyle
        Public ReadOnly Property BackColor1 As New ColorEx()
        Public ReadOnly Property BackColor2 As New ColorEx()
        Public ReadOnly Property BorderColor As New ColorEx()
        Public ReadOnly Property ForeColor As New ColorEx()
        Public Property Border As eBorderType = eBorderType.None
        Public Property BorderSide As eBorderSide = eBorderSide.All
        Public Property GradientAngle As Integer
        ''' <summary>
        ''' Alignment and ForeColor are kept but never read: these panels draw no Text, unlike
        ''' DotNetBar's PanelEx, which draws its text in this style.
        ''' </summary>
        Public Property Alignment As StringAlignment = StringAlignment.Near

        ' The one painting routine shared by TabControlPanel and PanelEx.
        Friend Sub Paint(g As Graphics, r As Rectangle, fallback As Color)
            If r.Width <= 0 OrElse r.Height <= 0 Then Return
            Dim c1 As Color = BackColor1.Color, c2 As Color = BackColor2.Color
            If Not c1.IsEmpty AndAlso Not c2.IsEmpty Then
                Using b As New Drawing2D.LinearGradientBrush(r, c1, c2, GradientAngle)
                    g.FillRectangle(b, r)
                End Using
            Else
                Using b As New SolidBrush(If(Not c1.IsEmpty, c1, If(Not c2.IsEmpty, c2, fallback)))
                    g.FillRectangle(b, r)
                End Using
            End If
            If Border <> eBorderType.SingleLine Then Return
            Using p As New Pen(If(BorderColor.Color.IsEmpty, SystemColors.ControlDark, BorderColor.Color))
                Dim right As Integer = r.Right - 1, bottom As Integer = r.Bottom - 1
                If (BorderSide And eBorderSide.Left) <> 0 Then g.DrawLine(p, r.Left, r.Top, r.Left, bottom)
                If (BorderSide And eBorderSide.Right) <> 0 Then g.DrawLine(p, right, r.Top, right, bottom)
                If (BorderSide And eBorderSide.Top) <> 0 Then g.DrawLine(p, r.Left, r.Top, right, r.Top)
                If (BorderSide And eBorderSide.Bottom) <> 0 Then g.DrawLine(p, r.Left, bottom, right, bottom)
            End Using
        End Sub
    End Class

    Public Class PanelEx
        Inherits Panel

        Public Property CanvasColor As Color = SystemColors.Control
        Public ReadOnly Property Style As New ElementStyle()

        Public Sub New()
            DoubleBuffered = True
            ResizeRedraw = True
        End Sub

        Protected Overrides Sub OnPaintBackground(e As PaintEventArgs)
            Style.Paint(e.Graphics, ClientRectangle, BackColor)
        End Sub
    End Class

    ' The page of a TabControl that belongs to one TabItem.
    Public Class TabControlPanel
        Inherits Panel

        Public ReadOnly Property Style As New ElementStyle()
        Public Property TabItem As TabItem

        Public Sub New()
            DoubleBuffered = True
            ResizeRedraw = True
        End Sub

        Protected Overrides Sub OnPaintBackground(e As PaintEventArgs)
            Style.Paint(e.Graphics, ClientRectangle, BackColor)
        End Sub
    End Class

    ' One header of a TabControl; AttachedControl is the page shown when it is selected.
    Public Class TabItem
        Inherits Component

        Private _attached As Control
        Friend Owner As TabControl

        Public Sub New()
        End Sub

        Public Sub New(container As IContainer)
            If container IsNot Nothing Then container.Add(Me)
        End Sub

        Public Property Name As String

        Public Property AttachedControl As Control
            Get
                Return _attached
            End Get
            Set(value As Control)
                _attached = value
                Owner?.TabsChanged()
            End Set
        End Property

        ' Text and Visible are read when the headers are painted.
        Public Property Text As String = ""
        Public Property Visible As Boolean = True
    End Class

    ' The Tabs list of a TabControl; it tells the control about each addition.
    Public Class TabItemCollection
        Inherits System.Collections.ObjectModel.Collection(Of TabItem)

        Private ReadOnly _owner As TabControl

        Friend Sub New(owner As TabControl)
            _owner = owner
        End Sub

        Protected Overrides Sub InsertItem(index As Integer, item As TabItem)
            MyBase.InsertItem(index, item)
            item.Owner = _owner
            _owner.TabsChanged()
        End Sub
    End Class

    Public Class TabStripTabChangedEventArgs
        Inherits EventArgs

        Public ReadOnly Property OldTab As TabItem
        Public ReadOnly Property NewTab As TabItem

        Public Sub New(oldTab As TabItem, newTab As TabItem)
            Me.OldTab = oldTab
            Me.NewTab = newTab
        End Sub
    End Class

    ' A header strip of clickable tabs over the pages (TabControlPanels) added to Controls.
    Public Class TabControl
        Inherits Control
        Implements ISupportInitialize

        Private Const HeaderHeight As Integer = 26
        Private _selectedIndex As Integer = -1

        Public Event SelectedTabChanged(sender As Object, e As TabStripTabChangedEventArgs)

        Public ReadOnly Property Tabs As TabItemCollection
        Public Property SelectedTabFont As Font
        ''' <summary>
        ''' Both are stored and ignored: tabs cannot be dragged into a new order and no navigation
        ''' box is drawn, unlike DotNetBar's TabControl.
        ''' </summary>
        Public Property CanReorderTabs As Boolean
        Public Property TabLayoutType As eTabLayoutType

        Public Sub New()
            Tabs = New TabItemCollection(Me)
            DoubleBuffered = True
            ResizeRedraw = True
        End Sub

        ' Index in Tabs (hidden items counted); may be set before Tabs is filled.
        Public Property SelectedTabIndex As Integer
            Get
                Return _selectedIndex
            End Get
            Set(value As Integer)
                Dim oldTab As TabItem = TabAt(_selectedIndex)
                _selectedIndex = value
                Dim newTab As TabItem = TabAt(value)
                TabsChanged()
                If oldTab IsNot newTab Then RaiseEvent SelectedTabChanged(Me, New TabStripTabChangedEventArgs(oldTab, newTab))
            End Set
        End Property

        ' The pages (Dock = Fill) are laid out in the area below the header strip.
        Public Overrides ReadOnly Property DisplayRectangle As Rectangle
            Get
                Return New Rectangle(0, HeaderHeight, Width, Math.Max(0, Height - HeaderHeight))
            End Get
        End Property

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
            TabsChanged()
        End Sub

        Private Function TabAt(index As Integer) As TabItem
            If index < 0 OrElse index >= Tabs.Count Then Return Nothing
            Return Tabs(index)
        End Function

        ' Shows only the selected tab's page and repaints the headers.
        Friend Sub TabsChanged()
            For i As Integer = 0 To Tabs.Count - 1
                If Tabs(i).AttachedControl IsNot Nothing Then Tabs(i).AttachedControl.Visible = (i = _selectedIndex)
            Next
            Invalidate()
        End Sub

        Private Function HeaderFont(index As Integer) As Font
            If index = _selectedIndex AndAlso SelectedTabFont IsNot Nothing Then Return SelectedTabFont
            Return Font
        End Function

        ' One rectangle per item in Tabs; hidden items get an empty one.
        Private Function HeaderRects() As Rectangle()
            Dim rects(Tabs.Count - 1) As Rectangle
            Dim x As Integer = 2
            For i As Integer = 0 To Tabs.Count - 1
                If Not Tabs(i).Visible Then Continue For
                Dim w As Integer = TextRenderer.MeasureText(Tabs(i).Text, HeaderFont(i)).Width + 16
                Dim top As Integer = If(i = _selectedIndex, 0, 3)
                Dim left As Integer = If(RightToLeft = RightToLeft.Yes, Width - x - w, x)
                rects(i) = New Rectangle(left, top, w, HeaderHeight - top)
                x += w
            Next
            Return rects
        End Function

        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            MyBase.OnPaint(e)
            Dim g As Graphics = e.Graphics
            g.DrawLine(SystemPens.ControlDark, 0, HeaderHeight - 1, Width, HeaderHeight - 1)
            Dim rects As Rectangle() = HeaderRects()
            Dim flags As TextFormatFlags = TextFormatFlags.HorizontalCenter Or TextFormatFlags.VerticalCenter
            If RightToLeft = RightToLeft.Yes Then flags = flags Or TextFormatFlags.RightToLeft
            For i As Integer = 0 To rects.Length - 1
                If rects(i).IsEmpty Then Continue For
                Dim r As Rectangle = rects(i)
                g.FillRectangle(If(i = _selectedIndex, SystemBrushes.ControlLightLight, SystemBrushes.Control), r)
                g.DrawRectangle(SystemPens.ControlDark, r.X, r.Y, r.Width - 1, r.Height - 1)
                TextRenderer.DrawText(g, Tabs(i).Text, HeaderFont(i), r, ForeColor, flags)
            Next
        End Sub

        Protected Overrides Sub OnMouseDown(e As MouseEventArgs)
            MyBase.OnMouseDown(e)
            If e.Button <> MouseButtons.Left Then Return
            Dim rects As Rectangle() = HeaderRects()
            For i As Integer = 0 To rects.Length - 1
                If rects(i).Contains(e.Location) Then
                    SelectedTabIndex = i
                    Exit For
                End If
            Next
        End Sub
    End Class

    ''' <summary>
    ''' Shows no tooltip, unlike DotNetBar's; it only keeps the two properties.
    ''' </summary>
    Public Class SuperTooltip
        Inherits Component

        Public Property DefaultFont As Font
        Public Property MinimumTooltipSize As Size
    End Class

    ''' <summary>
    ''' Shows no balloon, unlike DotNetBar's; it only keeps CaptionIcon.
    ''' </summary>
    Public Class BalloonTip
        Inherits Component

        Public Property CaptionIcon As Icon
    End Class

End Namespace

Namespace DevComponents.DotNetBar.Controls

    ''' <summary>
    ''' A plain DataGridView without DotNetBar's styling.
    ''' </summary>
    Public Class DataGridViewX
        Inherits DataGridView
    End Class

End Namespace
