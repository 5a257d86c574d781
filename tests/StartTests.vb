''' <summary>
''' Drives the form's startup through FormTest's Start, then reads controls back with Find. One test
''' feeds a saved XML list and expects its filtre and listesec items in separate list boxes; the
''' other answers the Language dialog with Deutsch.
''' </summary>
Public Class StartTests
    Inherits FormTest

    <Fact>
    Public Sub Start_ShowsTheSavedLanguageAndTheSavedLists()
        Start("1", "<?xml version=""1.0"" encoding=""iso-8859-9""?>" & vbNewLine & "<node>" & vbNewLine &
              "<item type=""filtre""><![CDATA[spam]]></item>" & vbNewLine &
              "<item type=""listesec""><![CDATA[.edu.tr]]></item>" & vbNewLine & "</node>")

        Assert.Equal("Combine", Find(Of TabPage)("TabPage3").Text)
        Assert.Equal("Sort as A - Z", Find(Of TabPage)("TabPage10").Text)
        Assert.Equal(New Object() {"spam"}, Find(Of ListBox)("ListBox2").Items.Cast(Of Object).ToArray())
        Assert.Equal(New Object() {".edu.tr"}, Find(Of ListBox)("ListBox3").Items.Cast(Of Object).ToArray())
    End Sub

    <Fact>
    Public Sub FirstStart_AsksForTheLanguageAndKeepsTheChoice()
        ' Registered before Start, because the dialog is answered during startup.
        AnswerNext(Of Cool_Mail_Formatter.Language)(
            Sub(dialog) dialog.Controls.OfType(Of Button).First(Function(b) b.Text = "Deutsch").PerformClick())
        Start("-1")

        Assert.Equal("Zusammenfügen", Find(Of TabPage)("TabPage3").Text)
        ' The Deutsch choice is stored as 2 on the first line of temple.dat.
        Assert.Equal("2", File.ReadAllLines(StartupFile("temple.dat"))(0))
        Assert.Empty(Find(Of ListBox)("ListBox2").Items)
    End Sub
End Class
