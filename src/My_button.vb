''' <summary>
''' Picture button: shows Enable_image while enabled and Disable_image while disabled.
''' </summary>
Public Class My_button
    Inherits PictureBox

    Public Property Enable_image As Image
    Public Property Disable_image As Image

    Protected Overrides Sub OnEnabledChanged(ByVal e As EventArgs)
        MyBase.OnEnabledChanged(e)
        Me.Image = If(Me.Enabled, Enable_image, Disable_image)
    End Sub
End Class
