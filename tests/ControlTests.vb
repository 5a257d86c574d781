''' <summary>
''' The buttons, menus and tray items of the main window.
''' </summary>
Public Class ControlTests
    Inherits FormTest

    ''' <summary>
    ''' xUnit builds a new instance for each test, so every test starts from a freshly shown Form1,
    ''' temple.dat holding 1, no liste.xml and an emptied work folder.
    ''' </summary>
    Public Sub New()
        Start("1")
    End Sub

    ''' <summary>
    ''' The empty text sits between items, so getting a, b, c back shows that Button2 skips it and
    ''' still adds the later ones.
    ''' </summary>
    <Fact>
    Public Sub FilterList_AddsRefusesEmptyTextAndRemovesTheSelected()
        Dim list As ListBox = form.ListBox2
        For Each text As String In {"a", "", "b", "c"}
            form.txtaddfiltre.Text = text
            Click(Find(Of Button)("Button2"))
        Next
        Assert.Equal({"a", "b", "c"}, list.Items.Cast(Of String).ToArray())

        list.SetSelected(0, True)
        ' Index 0 stays selected here only if ListBox2 allows several selected items; under
        ' SelectionMode.One this call would drop it, Button1 would remove c alone, and a would
        ' remain.
        list.SetSelected(2, True)
        Click(Find(Of Button)("Button1"))
        Assert.Equal({"b"}, list.Items.Cast(Of String).ToArray())
    End Sub

    <Fact>
    Public Sub SelectList_AddsRefusesEmptyTextAndRemovesTheSelected()
        Dim list As ListBox = form.ListBox3
        For Each text As String In {".edu", "", ".gov"}
            form.TextBox1.Text = text
            Click(Find(Of Button)("Button11"))
        Next
        Assert.Equal({".edu", ".gov"}, list.Items.Cast(Of String).ToArray())

        list.SetSelected(1, True)
        Click(Find(Of Button)("Button10"))
        Assert.Equal({".edu"}, list.Items.Cast(Of String).ToArray())
    End Sub

    <Fact>
    Public Sub SaveAndTakeCriteria_FromJustAfterTheFileDialog()
        form.ListBox2.Items.AddRange({"spam", "Ş@ğ"})
        Dim criteria As String = Path.Combine(work, "criteria.txt")
        ' Both methods take the path directly, so no file dialog opens; Ş@ğ checks that non-ASCII
        ' letters survive the write and the read.
        form.kriterleri_yaz(criteria)
        Assert.Equal({"spam", "Ş@ğ"}, File.ReadAllLines(criteria))

        form.ListBox2.Items.Clear()
        File.AppendAllText(criteria, vbNewLine & "x" & vbNewLine)
        form.kriterleri_oku(criteria)
        Assert.Equal({"spam", "Ş@ğ", "x"}, form.ListBox2.Items.Cast(Of String).ToArray())
    End Sub

    <Fact>
    Public Sub Advanced_ShowsAndHidesTheCleanerOptions()
        ' The tab is selected first because Control.Visible reads False while any parent is
        ' hidden, and an unselected tab page is hidden.
        form.TabControl1.SelectedTab = Find(Of TabPage)("TabPage5")
        Dim options As Panel = Find(Of Panel)("Panel22")
        Click(Find(Of Button)("Button3"))
        Assert.True(options.Visible)
        Click(Find(Of Button)("Button3"))
        Assert.False(options.Visible)
    End Sub

    <Fact>
    Public Sub Label29_ChoosesSortingByDomain()
        Click(form.Label29)
        Assert.True(form.RadioButton4.Checked)
        Assert.False(Find(Of RadioButton)("RadioButton3").Checked)
    End Sub

    <Fact>
    Public Sub CheckBox6_ReachesTheCleaner()
        ' Both addresses share one line; the one with five digits in a row is dropped and the one
        ' with four kept, as filter5number does in RuleTests.
        Dim output As String = OnTab("TabPage5", WorkFile("in.txt", "ali12345@x.com veli1234@x.com"))
        Find(Of CheckBox)("CheckBox6").Checked = True
        ClickStart()

        Assert.Equal({"veli1234@x.com"}, File.ReadAllLines(output))
    End Sub

    <Fact>
    Public Sub LanguageMenu_ChangesTheCaptions()
        form.MenuItem16.PerformClick()
        Assert.Equal("Combinez", form.TabPage3.Text)
        Assert.Equal("Langue", form.MenuItem11.Text)
    End Sub

    <Fact>
    Public Sub HideAndShow_MoveTheWindowToTheTrayAndBack()
        form.MenuItem7.PerformClick()
        Assert.False(form.Visible)
        Assert.True(form.NotifyIcon1.Visible)

        form.ProgramıGösterToolStripMenuItem.PerformClick()
        Assert.True(form.Visible)
        Assert.False(form.NotifyIcon1.Visible)
    End Sub
End Class
