''' <summary>
''' Shows a yes/no confirmation dialog. Clicking either button, or the picture paired with it, sets
''' DialogResult to Yes or No for the caller to read. The caller sets r_dil before the form loads,
''' and Load uses it to fill in the label and button captions.
''' </summary>
Public Class cikis
    ''' <summary>
    ''' Must be set before Load runs. Only the values 0 to 5 change the texts.
    ''' </summary>
    Public r_dil As Integer
    '' Evet butunu
    Private Sub PictureBox2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEvet.Click, PictureBox2.Click
        ' On a form shown with ShowDialog, assigning DialogResult closes the form and returns that
        ' value.
        Me.DialogResult = DialogResult.Yes
    End Sub
    ''Hayır butonu
    Private Sub PictureBox3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnHayir.Click, PictureBox3.Click
        Me.DialogResult = DialogResult.No
    End Sub

    Private Sub cikis_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Form acilirken sekli
        Dim MyPath As New System.Drawing.Drawing2D.GraphicsPath
        With MyPath
            ' The region covers the whole form rectangle, so nothing is clipped away.
            .AddRectangle(New Rectangle(0, 0, Me.Width, Me.Height))
        End With
        Me.Region = New Region(MyPath)

        ' Dile gore yazi belirleme
        If r_dil = 0 Then
            ' Each branch sets the message and both captions in one language. Any r_dil value
            ' outside 0 to 5 keeps the texts set in the designer.
            Label1.Text = "Cool Mail Formatter'dan çıkmak istediğinizden emin misiniz?"
            btnEvet.Caption = "Evet"
            btnHayir.Caption = "Hayır"
        ElseIf r_dil = 1 Then
            Label1.Text = "Are you sure want to quit Cool Mail Formatter?"
            btnEvet.Caption = "Yes"
            btnHayir.Caption = "No"
        ElseIf r_dil = 2 Then
            Label1.Text = "Sind Sie sicher, dass Sie Cool Mail Formatter verlassen möchten?"
            btnEvet.Caption = "Ja"
            btnHayir.Caption = "Nein"
        ElseIf r_dil = 3 Then
            Label1.Text = "¿Estás seguro quieres terminar Cool Mail Formatter?"
            btnEvet.Caption = "Si"
            btnHayir.Caption = "No"
        ElseIf r_dil = 4 Then
            Label1.Text = "Voulez-vous vraiment à la sortie deCool Mail Formatter?"
            btnEvet.Caption = "Oui"
            btnHayir.Caption = "Non"
        ElseIf r_dil = 5 Then
            Label1.Text = "Sei sicuro di voler uscire da Cool Mail Formatter?"
            btnEvet.Caption = "Si"
            btnHayir.Caption = "No"
        End If
    End Sub

    Private Sub PictureBox1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox1.Click

    End Sub
End Class
