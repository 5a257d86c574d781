' Stand-in for the outside Dev4Arabs menu renderer, whose DLL is not in the repository and which
' no package registry serves: it takes the ImageList and Start call and leaves the menus as they are.
Namespace Dev4Arabs

    Public Class OfficeMenus
        Public Property ImageList As ImageList

        Public Sub Start(ByVal form As Form)
        End Sub
    End Class

End Namespace
