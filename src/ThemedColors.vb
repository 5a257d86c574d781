''' <summary>
''' Colours of the program's theme.
''' </summary>
Public Class ThemedColors
    ''' <summary>
    ''' Border of the selected tab, the blue of the tab page border.
    ''' </summary>
    Public Shared ReadOnly Property ToolBorder As Color
        Get
            Return Color.FromArgb(78, 135, 175)
        End Get
    End Property
End Class
