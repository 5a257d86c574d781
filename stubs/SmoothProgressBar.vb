' Stand-in for the outside SPB control library, whose DLL is not in the repository and which no
' package registry serves: a progress bar that paints Value out of Maximum in two-colour
' gradients, with its Text over it.
Imports System.Drawing.Drawing2D

Namespace SPB

    Public Class SmoothProgressBar
        Inherits Control

        Public Enum ColorStyle
            UseTwoColor = 1
        End Enum

        Public Enum Visual_type
            eYaptirGroup2000 = 1
        End Enum

        Private _value As Integer
        Private _maximum As Integer = 100

        Public Property BackColor1 As Color
        Public Property BackColor2 As Color
        Public Property BackColorStyle As ColorStyle
        Public Property BackGradientMode As LinearGradientMode
        Public Property BarColor1 As Color
        Public Property BarColor2 As Color
        Public Property BarColorStyle As ColorStyle
        Public Property BarGradientMode As LinearGradientMode
        Public Property VisualType As Visual_type

        Public Sub New()
            SetStyle(ControlStyles.OptimizedDoubleBuffer Or ControlStyles.ResizeRedraw, True)
        End Sub

        Public Property Maximum As Integer
            Get
                Return _maximum
            End Get
            Set(ByVal value As Integer)
                _maximum = value
                Invalidate()
            End Set
        End Property

        Public Property Value As Integer
            Get
                Return _value
            End Get
            Set(ByVal value As Integer)
                _value = value
                Invalidate()
            End Set
        End Property

        Protected Overrides Sub OnTextChanged(ByVal e As EventArgs)
            MyBase.OnTextChanged(e)
            Invalidate()
        End Sub

        Protected Overrides Sub OnPaint(ByVal e As PaintEventArgs)
            If Width < 1 OrElse Height < 1 Then Return
            Using back As New LinearGradientBrush(ClientRectangle, BackColor1, BackColor2, BackGradientMode)
                e.Graphics.FillRectangle(back, ClientRectangle)
            End Using
            Dim barWidth As Integer = 0
            If _maximum > 0 Then barWidth = CInt(Math.Min(_value, _maximum) * CLng(Width) \ _maximum)
            If barWidth > 0 Then
                Dim bar As New Rectangle(0, 0, barWidth, Height)
                Using brush As New LinearGradientBrush(bar, BarColor1, BarColor2, BarGradientMode)
                    e.Graphics.FillRectangle(brush, bar)
                End Using
            End If
            TextRenderer.DrawText(e.Graphics, Text, Font, ClientRectangle, ForeColor, TextFormatFlags.HorizontalCenter Or TextFormatFlags.VerticalCenter)
        End Sub
    End Class

End Namespace
