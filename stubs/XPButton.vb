' Stand-in for the outside XPButton control library, whose DLL is not in the repository and which
' no package registry serves: a plain Button with the properties the designer code sets.
Namespace XPButton

    Public Class emunType
        Public Enum BtnShape
            Auto = 0
        End Enum

        Public Enum XPStyle
            [Default] = 0
        End Enum
    End Class

    Public Class XPButton
        Inherits Button

        Public Property AdjustImageLocation As Point
        Public Property BtnShape As emunType.BtnShape
        Public Property BtnStyle As emunType.XPStyle
    End Class

End Namespace
