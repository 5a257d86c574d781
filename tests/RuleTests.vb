''' <summary>
''' The rules the jobs rest on: the cleaner's checks, the Turkish-letter fix, errors and stop.
''' </summary>
Public Class RuleTests
    Inherits FormTest

    <Fact>
    Public Sub Filtered_AppliesEachCheckOnlyWhenItIsOn()
        Dim fonk As New Cool_Mail_Formatter.fonksiyonlar
        Assert.True(fonk.filtered("a..b@x.com."))
        fonk.filterdoubledot = True
        Assert.False(fonk.filtered("a..b@x.com"))
        Assert.False(fonk.filtered("ab@x.com."))
        Assert.True(fonk.filtered("a.b@x.com"))

        fonk = New Cool_Mail_Formatter.fonksiyonlar With {.filtertrichr = True}
        Assert.False(fonk.filtered("aaa@x.com"))
        Assert.True(fonk.filtered("aa111@x.com"))
        Assert.False(fonk.filtered("a1111@x.com"))

        ' 12a345 has five digits but no more than three in a row, so only a run of five, as in
        ' ali12345, is rejected.
        fonk = New Cool_Mail_Formatter.fonksiyonlar With {.filter5number = True}
        Assert.False(fonk.filtered("ali12345@x.com"))
        Assert.True(fonk.filtered("ali1234@x.com"))
        Assert.True(fonk.filtered("12a345@x.com"))

        ' RuleTests has no constructor calling Start, so form stays Nothing until here.
        Start("1")
        Assert.True(form.filtered("a..b@x.com"))
    End Sub

    <Fact>
    Public Sub TurkishLetters_AreReplacedOnlyWhenTheOptionIsOn()
        Dim fonk As New Cool_Mail_Formatter.fonksiyonlar
        Dim text As String = "ŞÜKRÜ.çığ@ör.com"
        Assert.False(fonk.turkcekarakterengelle(text))
        Assert.Equal("ŞÜKRÜ.çığ@ör.com", text)
        fonk.turkcekarakterengelli = True
        Assert.True(fonk.turkcekarakterengelle(text))
        Assert.Equal("sukru.cig@or.com", text)
    End Sub

    <Fact>
    Public Sub Errors_ReachReturnErrorAndGiveTheStartButtonBack()
        Start("1")
        OnTab("TabPage1", Path.Combine(work, "missing.txt"))
        ClickStart()
        Assert.IsType(Of FileNotFoundException)(failure)
        Assert.True(form.PictureBox1.Enabled And form.PictureBox1.Visible)
        Assert.False(form.stop_button.Visible)

        ' failure is cleared so the next IsType checks the second run's error; a non-numeric count
        ' fails before any part is written and without Finish.
        failure = Nothing
        Dim output As String = OnTab("TabPage2", WorkFile("in.txt", "a@x.com"))
        form.emailCount.Text = "abc"
        ClickStart()
        Assert.IsType(Of ArgumentException)(failure)
        Assert.False(File.Exists(Path.Combine(work, "out_1.txt")))
        Assert.Null(finished)
    End Sub

    <Fact>
    Public Sub Stop_YesInTheCancelDialogStopsTheJobWithoutFinish()
        Start("1")
        Dim output As String = OnTab("TabPage1", WorkFile("in.txt", "a@x.com", "b@x.com", "c@x.com"))
        Dim stopped As Boolean
        ' The stop button is clicked from the first progress event, while the job runs; the
        ' stopped flag keeps later events from opening the dialog again.
        AddHandler form.fonk.progress, Sub(value, max)
                                           If stopped Then Return
                                           stopped = True
                                           Assert.True(form.stop_button.Visible)
                                           AnswerNext(Of Cool_Mail_Formatter.cancel)(Sub(dialog) Click(dialog.Controls.Find("btnEvet", True)(0)))
                                           Click(form.stop_button)
                                       End Sub
        ' ClickStart is not used because its pending answer for any Form would also catch the
        ' cancel dialog and close it without Yes; the single output line shows the job stopped
        ' after its first line.
        Click(form.PictureBox1)

        Assert.Null(finished)
        Assert.Null(failure)
        Assert.True(form.PictureBox1.Enabled)
        Assert.False(form.stop_button.Visible)
        Assert.Equal({"a@x.com"}, File.ReadAllLines(output))
    End Sub
End Class
