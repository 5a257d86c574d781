''' <summary>
''' First-start dialog: the user picks the interface language, and the dialog closes with r_dil set
''' to its number, in the order of the Dil menu.
''' </summary>
Public Class Language
    Inherits System.Windows.Forms.Form

    Public r_dil As Integer = 0

    Public Sub New()
        Dim diller As String() = {"Türkçe", "English", "Deutsch", "Español", "Français", "Italiano"}
        Me.Text = "Cool Mail Formatter 2.0"
        Me.FormBorderStyle = FormBorderStyle.FixedDialog
        Me.StartPosition = FormStartPosition.CenterScreen
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.ClientSize = New Size(200, 12 + 34 * diller.Length)
        For i As Integer = 0 To UBound(diller)
            Dim dil As New Button
            dil.Text = diller(i)
            dil.Tag = i
            dil.SetBounds(20, 10 + 34 * i, 160, 28)
            AddHandler dil.Click, AddressOf dil_Click
            Me.Controls.Add(dil)
        Next
    End Sub

    Private Sub dil_Click(ByVal sender As Object, ByVal e As EventArgs)
        r_dil = CType(sender, Button).Tag
        Me.DialogResult = DialogResult.OK
    End Sub
End Class
