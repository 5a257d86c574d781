' Draws tab headers itself on top of the parent's painted background, so the strip behind the tabs
' looks transparent. While the display mode is Framework, OnPaint paints in a fixed order: the
' parent background, every tab (shape, fill, outline, text and image), a border around the
' selected page, and finally the selected tab again on top. Each fill uses a vertical gradient
' from two colour pairs, one for normal tabs and one for the selected tab. Changing a colour calls
' Refresh, so the result shows at once.
Imports System.ComponentModel
Imports System.Drawing.Drawing2D
Imports System.Windows.Forms

<ToolboxBitmap(GetType(TabControl))> _
Public Class CustomTabControl
    Inherits TabControl

#Region "Construtor"

    Public Sub New()
        MyBase.New()

        ' Field initializers run right after MyBase.New, so _DisplayManager is already Framework
        ' here and this branch applies to every new instance.
        If Me._DisplayManager.Equals(TabControlDisplayManager.Framework) Then
            Me.SetStyle(ControlStyles.UserPaint, True)
            Me.ItemSize = New Size(70, 21)
            Me.Padding = New Point(1, 0)
        End If

        ' Sets style used to draw transparent background
        SetStyle(ControlStyles.SupportsTransparentBackColor, True)

        ' Sets styles that improve drawing speed
        SetStyle(ControlStyles.DoubleBuffer, True)                         ' Specifies that this control paints to an off-screen buffer before being written to the display buffer
        ' ResizeRedraw repaints the whole control on resize; without it the gradients would keep
        ' their old extent after a size change.
        SetStyle(ControlStyles.ResizeRedraw, True)
        ResizeRedraw = True

    End Sub

#End Region

#Region "Declarations"
    Public Enum TabControlDisplayManager
        [Default]
        Framework
    End Enum

#End Region

#Region "Properties"

    ' Rapresents the background color of the tab control items
    Private _TCC1 As Color
    Private _TCC2 As Color

    ' Rapresents the background color of selected tab in the tab control
    Private _TSC1 As Color
    Private _TSC2 As Color

    ''' <summary>
    ''' Framework turns on owner drawing through the paint overrides below, and Default gives
    ''' drawing back to the base TabControl.
    ''' </summary>
    Private _DisplayManager As TabControlDisplayManager = TabControlDisplayManager.Framework

    <DefaultValue(GetType(TabControlDisplayManager), "Framework"), Category("Appearance")> _
    Public Property DisplayManager() As TabControlDisplayManager
        Get
            Return Me._DisplayManager
        End Get
        Set(ByVal Value As TabControlDisplayManager)

            Me._DisplayManager = Value

            ' The property setter repeats the constructor's setup. Switching to Default also turns
            ' UserPaint off, so OnPaint's custom drawing no longer replaces the base control's
            ' drawing.
            If Me._DisplayManager.Equals(TabControlDisplayManager.Framework) Then
                Me.SetStyle(ControlStyles.UserPaint, True)
                Me.ItemSize = New Size(70, 21)
                Me.Padding = New Point(1, 0)

            Else
                Me.ItemSize = New Size(0, 0)
                Me.Padding = New Point(6, 3)

                Me.SetStyle(ControlStyles.UserPaint, False)

            End If
        End Set

    End Property

    ''' <summary>
    ''' The gradient start colour for normal tabs and for the background. It is also the outline
    ''' colour of unselected tabs.
    ''' </summary>
    Property tab_cap_color1() As Color
        Get
            Return _TCC1
        End Get
        Set(ByVal value As Color)
            _TCC1 = value
            Refresh()
        End Set
    End Property

    ''' <summary>
    ''' The gradient end colour for normal tabs and the background. It is also the outline drawn
    ''' around the selected tab in OnPaint.
    ''' </summary>
    Property tab_cap_color2() As Color
        Get
            Return _TCC2
        End Get
        Set(ByVal value As Color)
            _TCC2 = value
            Refresh()
        End Set
    End Property

    ''' <summary>
    ''' The gradient start colour used only for the tab at SelectedIndex.
    ''' </summary>
    Property tab_Sel_color1() As Color
        Get
            Return _TSC1
        End Get
        Set(ByVal value As Color)
            _TSC1 = value
            Refresh()
        End Set
    End Property

    Property tab_Sel_color2() As Color
        Get
            Return _TSC2
        End Get
        Set(ByVal value As Color)
            _TSC2 = value
            Refresh()
        End Set
    End Property

#End Region

#Region "Methods & Functions"
    ''' <summary>
    ''' Builds an open outline made of the left edge, the top edge and the right edge, with no
    ''' bottom line. Consecutive AddLine calls are joined, so for a 70x21 tab at (0,2) the points
    ''' run (0,23), (0,2), (21,2), (70,2), (70,23). The caller is responsible for disposing the
    ''' returned path.
    ''' </summary>
    Private Function GetPath(ByVal index As Integer) As GraphicsPath

        Dim tabpath As New GraphicsPath

        ' Resets tab path and get current tab rectangle
        tabpath.Reset()
        Dim tabbounds As Rectangle = Me.GetTabRect(index)

        ' Points for a single tabbounds not selected
        tabpath.AddLine(tabbounds.Left, tabbounds.Bottom, tabbounds.Left, tabbounds.Top)
        tabpath.AddLine(tabbounds.Left + tabbounds.Height, tabbounds.Top, tabbounds.Right, tabbounds.Top)
        tabpath.AddLine(tabbounds.Right, tabbounds.Top, tabbounds.Right, tabbounds.Bottom)

        Return tabpath
    End Function

    ''' <summary>
    ''' The order matters because each step paints over the one before it. The selected tab is
    ''' filled again at the end, so its text must then be drawn a second time.
    ''' </summary>
    Protected Overrides Sub OnPaint(ByVal e As PaintEventArgs)

        ' Fills background
        PaintTransparentBackground(e.Graphics, ClientRectangle)

        ' Draws tabbounds
        If TabCount > 0 Then
            For i As Integer = 0 To TabCount - 1

                PaintTab(e, i)
                ' Calls function to paint separately each tab

            Next
        End If

        ' Draws upper border of tabpages
        If (TabCount > 0) Then

            ' Falls back to the first page's bounds when no tab is selected, so the border still
            ' has a rectangle to draw.
            Dim bounds As Rectangle = TabPages(0).Bounds
            If SelectedTab IsNot Nothing Then
                bounds = SelectedTab.Bounds
            End If

            ' Inflating by 2 pixels puts the border just outside the page, so the page itself does
            ' not cover it.
            bounds.Inflate(2, 2)

            ControlPaint.DrawBorder(e.Graphics, bounds, ThemedColors.ToolBorder, ButtonBorderStyle.Solid)

        End If

        ' A SelectedIndex of -1 means no tab is selected, and GetTabRect would fail with that
        ' index.
        If SelectedIndex < 0 Then Return

        ' Paints selected item of tabcontrol
        Dim sel_tabbounds As Rectangle = Me.GetTabRect(SelectedIndex)
        ' The selected tab becomes a plain filled rectangle that covers the path-shaped fill
        ' PaintTab drew for it.
        Dim br2 As New LinearGradientBrush(sel_tabbounds, tab_Sel_color1, tab_Sel_color2, LinearGradientMode.Vertical)
        e.Graphics.FillRectangle(br2, sel_tabbounds)
        Dim pen2 As New Pen(tab_cap_color2)
        e.Graphics.DrawRectangle(pen2, sel_tabbounds)
        pen2.Dispose()
        br2.Dispose()

        ' Sets the color of selected tab page text
        PaintTabText(e.Graphics, SelectedIndex)

    End Sub
    ''' <summary>
    ''' In the designer, a gradient is filled instead of copying the parent's background.
    ''' </summary>
    Protected Overrides Sub OnPaintBackground(ByVal pevent As System.Windows.Forms.PaintEventArgs)

        ' Fills background
        If Not Me.DesignMode Then
            PaintTransparentBackground(pevent.Graphics, ClientRectangle)
        Else
            Dim gradientbrush As New LinearGradientBrush(ClientRectangle, tab_cap_color1, tab_cap_color2, LinearGradientMode.Vertical)
            pevent.Graphics.FillRectangle(gradientbrush, ClientRectangle)
            gradientbrush.Dispose()

        End If
    End Sub

    Protected Sub PaintTransparentBackground(ByVal g As Graphics, ByVal clipRect As Rectangle)

        ' Without a parent there is nothing to copy, so Bounds, which is in parent coordinates, is
        ' filled with the normal-tab gradient.
        If (Me.Parent Is Nothing) Then
            ' If the container is null, manually background with linear gradient
            Dim brush As New LinearGradientBrush(Me.Bounds, tab_cap_color1, tab_cap_color2, LinearGradientMode.Vertical)

            g.FillRectangle(brush, Me.Bounds)
            brush.Dispose()
            Return

        End If

        ' Moves the clip rectangle into the parent's coordinate space, so the parent paints only
        ' the area this control covers.
        clipRect.Offset(Me.Location)

        Dim e As New PaintEventArgs(g, clipRect)
        Dim state As GraphicsState = g.Save()

        g.SmoothingMode = SmoothingMode.HighSpeed

        Try
            ' Shifting the origin by minus Location lines the parent's drawing up with this
            ' control's surface. g.Restore in Finally undoes the shift and the smoothing change,
            ' even if the parent's paint throws an exception.
            g.TranslateTransform(-Me.Location.X, -Me.Location.Y)
            Me.InvokePaintBackground(Me.Parent, e)
            Me.InvokePaint(Me.Parent, e)

        Finally
            g.Restore(state)
            clipRect.Offset(-Me.Location.X, -Me.Location.Y)
        End Try
    End Sub


    Private Sub PaintTab(ByVal e As PaintEventArgs, ByVal index As Integer)

        Dim tabpath As GraphicsPath = GetPath(index)
        PaintTabBackground(e.Graphics, index, tabpath)
        PaintTabBorder(e.Graphics, index, tabpath)
        PaintTabText(e.Graphics, index)
        PaintTabImage(e.Graphics, index)

    End Sub
    Private Sub PaintTabBackground(ByVal graph As Graphics, ByVal index As Integer, ByVal path As GraphicsPath)

        Dim tabbounds As Rectangle = GetTabRect(index)
        ' A tab 1 pixel or less wide or tall is skipped, because it has no area to fill.
        If tabbounds.Height > 1 AndAlso tabbounds.Width > 1 Then
            Dim mainBrush As Brush = New LinearGradientBrush(tabbounds, tab_cap_color1, tab_cap_color2, LinearGradientMode.Vertical)

            ' Paints background for selected tab
            If index = SelectedIndex Then
                mainBrush.Dispose()
                mainBrush = New LinearGradientBrush(tabbounds, tab_Sel_color1, tab_Sel_color2, LinearGradientMode.Vertical)
            End If

            graph.FillPath(mainBrush, path)
            mainBrush.Dispose()

        End If

    End Sub

    Private Sub PaintTabBorder(ByVal graph As Graphics, ByVal index As Integer, ByVal path As GraphicsPath)

        ' Paints border
        Dim mainPen As Pen = New Pen(tab_cap_color1)
        ' Every tab but the selected one is outlined in tab_cap_color1. The selected tab uses
        ' ThemedColors.ToolBorder, the same colour as the page border.
        If index = SelectedIndex Then
            mainPen.Dispose()
            mainPen = New Pen(ThemedColors.ToolBorder)
        End If

        graph.DrawPath(mainPen, path)
        mainPen.Dispose()

    End Sub


    Private Sub PaintTabImage(ByVal graph As Graphics, ByVal index As Integer)

        ' Draws image
        Dim tabImage As Image = Nothing
        ' An image is drawn only when the page has an ImageIndex of 0 or more and an ImageList is
        ' assigned.
        If TabPages(index).ImageIndex > -1 AndAlso ImageList IsNot Nothing Then
            tabImage = ImageList.Images(TabPages(index).ImageIndex)
        End If

        If tabImage IsNot Nothing Then

            Dim img_rect As Rectangle = GetTabRect(index)
            ' Draws a square of side Height-2 near the right end. For a 70x21 tab at (0,2) this is
            ' 19x19 at (45,4).
            graph.DrawImage(tabImage, img_rect.Right - img_rect.Height - 4, img_rect.Top + 2, img_rect.Height - 2, img_rect.Height - 2)

        End If

    End Sub

    Private Sub PaintTabText(ByVal graph As Graphics, ByVal index As Integer)

        ' Gets text and formatting
        Dim tabbounds As Rectangle = GetTabRect(index)
        ' Insets the text 4 pixels from the left and 2 from the right, and moves it down 1 pixel.
        ' For a 70x21 tab at (0,2) this gives a 64x21 box at (4,3), where long text ends in an
        ' ellipsis.
        Dim tabtextbounds As Rectangle = New Rectangle(tabbounds.Left + 4, tabbounds.Top + 1, tabbounds.Width - 6, tabbounds.Height)
        Dim tabtext As String = TabPages(index).Text
        Dim stringflags As StringFormat = New StringFormat
        stringflags.Alignment = StringAlignment.Near
        stringflags.LineAlignment = StringAlignment.Center
        stringflags.Trimming = StringTrimming.EllipsisCharacter

        ' Sets tabtext color
        Dim tabTextbrush As Brush = Nothing
        If Not TabPages(index).Enabled Then
            tabTextbrush = SystemBrushes.ControlDark
        Else

            tabTextbrush = SystemBrushes.ControlText

        End If

        ' Sets Bold to selected font
        Dim tabfont As Font = Me.Font
        If index = SelectedIndex Then tabfont = New Font(Me.Font, FontStyle.Bold)

        ' Draws text
        Dim tabRectangleF As RectangleF = New RectangleF(tabtextbounds.X, tabtextbounds.Y, tabtextbounds.Width, tabtextbounds.Height)
        graph.DrawString(tabtext, tabfont, tabTextbrush, tabRectangleF, stringflags)
        If tabfont IsNot Me.Font Then tabfont.Dispose()
        stringflags.Dispose()

    End Sub

#End Region


End Class
