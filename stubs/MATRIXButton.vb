' Stand-in for the outside Mytab control library, whose DLL is not in the repository and which no
' package registry serves: a button that shows its Caption and Image and raises Click, with the
' properties the designer code sets.
Namespace Mytab.Mytab

    Public Enum Style
        Circle = 1
        vista_button_dark = 2
    End Enum

    Public Enum VState
        Pressed = 1
        onmouse_drop = 2
        onmouse_click = 3
    End Enum

    Public Class MATRIXButton
        Inherits UserControl

        Private _caption As String = String.Empty
        Private _image As Image

        Public Property ActiveAlpha As Integer
        Public Property ActiveColor As Color
        Public Property btnimage As Image
        Public Property HoverAlpha As Integer
        Public Property HoverColor As Color
        Public Property MoveColor1 As Color
        Public Property MoveColor2 As Color
        Public Property Movedown1 As Color
        Public Property Movedown2 As Color
        Public Property Movenormal1 As Color
        Public Property Movenormal2 As Color
        Public Property ShapeStyle As Style
        Public Property VievState As VState
        Public Property ViewImage As Boolean

        Public Property Caption As String
            Get
                Return _caption
            End Get
            Set(ByVal value As String)
                _caption = value
                Invalidate()
            End Set
        End Property

        Public Property Image As Image
            Get
                Return _image
            End Get
            Set(ByVal value As Image)
                _image = value
                Invalidate()
            End Set
        End Property

        Protected Overrides Sub OnPaint(ByVal e As PaintEventArgs)
            MyBase.OnPaint(e)
            Dim textLeft As Integer = 4
            If ViewImage AndAlso _image IsNot Nothing Then
                e.Graphics.DrawImage(_image, 4, (Height - _image.Height) \ 2)
                textLeft += _image.Width + 4
            End If
            Dim color As Color = If(Enabled, ForeColor, SystemColors.GrayText)
            TextRenderer.DrawText(e.Graphics, _caption, Font, New Rectangle(textLeft, 0, Width - textLeft, Height), color, TextFormatFlags.VerticalCenter)
            ControlPaint.DrawBorder(e.Graphics, ClientRectangle, Movenormal2, ButtonBorderStyle.Solid)
        End Sub
    End Class

End Namespace
