''' <summary>
''' Each tab's job, started with the start button on a list typed into the form.
''' </summary>
Public Class JobTests
    Inherits FormTest

    Public Sub New()
        Start("1")
    End Sub

    <Fact>
    Public Sub Merge_WritesTheListedFilesByteForByteWithALineBreakBetween()
        Dim output As String = OnTab("TabPage3", "")
        Dim first As Byte() = Text.Encoding.UTF8.GetBytes("şğü@x.com" & vbCrLf & "b@x.com")
        Dim second As Byte() = Text.Encoding.UTF8.GetBytes("öçı@y.com" & vbCrLf)
        File.WriteAllBytes(Path.Combine(work, "a.txt"), first)
        File.WriteAllBytes(Path.Combine(work, "b.txt"), second)
        form.ListBox1.Items.Add(Path.Combine(work, "a.txt"))
        form.ListBox1.Items.Add(Path.Combine(work, "b.txt"))
        ClickStart()

        Assert.Null(failure)
        Assert.Equal(first.Concat(New Byte() {13, 10}).Concat(second).ToArray(), File.ReadAllBytes(output))
        Assert.Contains("Number of files: 2", finished)

        form.ListBox1.Items.Add(Path.Combine(work, "missing.txt"))
        ClickStart()
        ' The write below throws IOException if the job still holds the output open through
        ' FileOpen, which shares files for reading only.
        Assert.IsType(Of FileNotFoundException)(failure)
        File.WriteAllText(output, "")
    End Sub

    <Fact>
    Public Sub Filter_DropsTheLinesHoldingACriterion()
        Dim output As String = OnTab("TabPage4", WorkFile("in.txt", "a@spam.com", "b@x.com", "", "C@SPAM.net"))
        form.ListBox2.Items.Add("Spam")
        ClickStart()

        Assert.Equal({"b@x.com"}, File.ReadAllLines(output))
        Assert.True(form.PictureBox1.Enabled)
    End Sub

    <Fact>
    Public Sub Clean_KeepsTheAddressesThatPassTheChosenChecks()
        Dim output As String = OnTab("TabPage5", WorkFile("in.txt", "mail: Şükrü@örnek.com and ali..veli@x.com", "no address here", "x@y.com"))
        Find(Of CheckBox)("CheckBox1").Checked = True
        Find(Of CheckBox)("CheckBox2").Checked = True
        ClickStart()

        Assert.Equal({"sukru@ornek.com", "x@y.com"}, File.ReadAllLines(output))
    End Sub

    <Fact>
    Public Sub RemoveRepeats_KeepsTheFirstOfLinesAlikeButForCaseAndSpaces()
        Dim output As String = OnTab("TabPage1", WorkFile("in.txt", "a@x.com", "b@x.com", " A@X.com ", "b@x.com", "c@x.com"))
        ClickStart()

        Assert.Equal({"a@x.com", "b@x.com", "c@x.com"}, File.ReadAllLines(output))
    End Sub

    <Fact>
    Public Sub Replace_ChangesEveryOccurrence()
        Dim output As String = OnTab("TabPage7", WorkFile("in.txt", "a@hotmial.com", "hotmial@hotmial.com", "b@x.com"))
        form.findtext.Text = "hotmial"
        form.replacetext.Text = "hötmail"
        ClickStart()

        Dim expected As String = String.Join(Environment.NewLine, {"a@hötmail.com", "hötmail@hötmail.com", "b@x.com", ""})
        Assert.Equal(Text.Encoding.UTF8.GetBytes(expected), File.ReadAllBytes(output))
    End Sub

    <Fact>
    Public Sub SelectFromList_KeepsTheLinesHoldingAWordOfTheList()
        Dim output As String = OnTab("TabPage8", WorkFile("in.txt", "a@x.edu.tr", "b@x.com", "c@Y.GOV.tr"))
        form.ListBox3.Items.Add(".edu.")
        form.ListBox3.Items.Add(".gov.")
        ClickStart()

        Assert.Equal({"a@x.edu.tr", "c@Y.GOV.tr"}, File.ReadAllLines(output))
    End Sub

    <Fact>
    Public Sub RemoveByList_DropsTheAddressesOfTheOtherList()
        Dim output As String = OnTab("TabPage6", WorkFile("in.txt", "a@x.com", "b@x.com", "c@x.com"))
        form.removeemaillist.Text = WorkFile("remove.txt", " B@X.COM", "z@x.com")
        ClickStart()

        Assert.Equal({"a@x.com", "c@x.com"}, File.ReadAllLines(output))
    End Sub

    <Fact>
    Public Sub Split_ByNumberOfEmails_WritesNumberedParts()
        Dim output As String = OnTab("TabPage2", WorkFile("in.txt", "1@x", "2@x", "3@x", "4@x", "5@x"))
        form.emailCount.Text = "2"
        ClickStart()

        Assert.False(File.Exists(output))
        Assert.Equal({"1@x", "2@x"}, File.ReadAllLines(Path.Combine(work, "out_1.txt")))
        Assert.Equal({"3@x", "4@x"}, File.ReadAllLines(Path.Combine(work, "out_2.txt")))
        Assert.Equal({"5@x"}, File.ReadAllLines(Path.Combine(work, "out_3.txt")))
        Assert.Contains("Number of files: 3", finished)
    End Sub

    <Fact>
    Public Sub Split_ByNumberOfFiles_WritesPartsOfNearlyEqualSize()
        OnTab("TabPage2", WorkFile("in.txt", "1@x", "2@x", "3@x", "4@x", "5@x", "6@x", "7@x"))
        form.RadioButton2.Checked = True
        form.filecount.Text = "3"
        ClickStart()

        Assert.Equal({3, 2, 2}, Enumerable.Range(1, 3).Select(Function(i) File.ReadAllLines(Path.Combine(work, "out_" & i & ".txt")).Length).ToArray())
        Assert.False(File.Exists(Path.Combine(work, "out_4.txt")))
    End Sub

    <Fact>
    Public Sub Sort_AToZ_AndByDomain()
        Dim output As String = OnTab("TabPage10", WorkFile("in.txt", "c@b.com", "B@z.com", "a@c.com"))
        ClickStart()
        Assert.Equal({"a@c.com", "B@z.com", "c@b.com"}, File.ReadAllLines(output))

        form.RadioButton4.Checked = True
        ClickStart()
        Assert.Equal({"c@b.com", "a@c.com", "B@z.com"}, File.ReadAllLines(output))
    End Sub
End Class
