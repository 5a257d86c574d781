' Asks the user to confirm stopping the running process. The caller sets r_dil before showing the
' form; Load then clips the window to a rectangle and fills in the prompt and button captions for
' that language, and each button, along with the picture box wired to it, closes the dialog with
' Yes or No.
Option Explicit On 

Public Class cancel

    ''' <summary>
    ''' Language index read once in Load: 0 to 5 pick a language, and any other value keeps the
    ''' designer's text.
    ''' </summary>
    Public r_dil As Integer

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call

    End Sub

    Private Sub PictureBox2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox2.Click, btnEvet.Click
        ' On a modal form, setting DialogResult closes it and ShowDialog returns this value.
        Me.DialogResult = System.Windows.Forms.DialogResult.Yes
    End Sub

    Private Sub PictureBox3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox3.Click, btnHayir.Click
        Me.DialogResult = System.Windows.Forms.DialogResult.No

    End Sub

    Private Sub cancel_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        'Shape

        Dim myGraphicPath As New System.Drawing.Drawing2D.GraphicsPath
        myGraphicPath.AddRectangle(New Rectangle(0, 0, Me.Width, Me.Height))
        ' The region covers the Width and Height at load time, and the path can be disposed once
        ' the Region is built from it.
        Me.Region = New System.Drawing.Region(myGraphicPath)
        myGraphicPath.Dispose()

        If r_dil = 0 Then
            Label1.Text = "Çalışmakta olan işlemi durdurmak istediğinizden emin misiniz?"
            btnEvet.Caption = "Evet"
            btnHayir.Caption = "Hayır"
        ElseIf r_dil = 1 Then
            Label1.Text = "Are you sure you want to stop the current process?"
            btnEvet.Caption = "Yes"
            btnHayir.Caption = "No"
        ElseIf r_dil = 2 Then
            Label1.Text = "Sind Sie sicher, dass Sie das laufende Verfahren stoppen möchten?"
            btnEvet.Caption = "Ja"
            btnHayir.Caption = "Nein"
        ElseIf r_dil = 3 Then
            Label1.Text = "¿Estás seguro quieres parar la acción en curso?"
            btnEvet.Caption = "Si"
            btnHayir.Caption = "No"
        ElseIf r_dil = 4 Then
            Label1.Text = "Êtes-vous sûr de vouloir arrêter le processus en cours?"
            btnEvet.Caption = "Oui"
            btnHayir.Caption = "Non"
        ElseIf r_dil = 5 Then
            Label1.Text = "Sei sicuro di voler interrompere il processo in corso?"
            btnEvet.Caption = "Si"
            btnHayir.Caption = "No"
        End If

    End Sub
End Class
