Imports System.Reflection
Imports System.Text

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Runs Form1 as the program does: temple.dat and liste.xml in the startup folder, the form shown
''' (which loads it), its controls found by name and clicked.
''' </summary>
Public MustInherit Class FormTest
    Implements IDisposable

    Protected form As Cool_Mail_Formatter.Form1
    Protected finished As String
    Protected failure As Exception
    Protected ReadOnly work As String = Path.Combine(Path.GetTempPath(), "cmf-tests")
    Private ReadOnly timers As New List(Of Timer)

    Protected Shared Function StartupFile(ByVal name As String) As String
        Return Path.Combine(Application.StartupPath, name)
    End Function

    ''' <summary>Writes temple.dat (and liste.xml, or removes it), then shows Form1.</summary>
    Protected Sub Start(ByVal language As String, Optional ByVal xml As String = Nothing)
        File.WriteAllText(StartupFile("temple.dat"), language & vbNewLine)
        If xml Is Nothing Then
            File.Delete(StartupFile("liste.xml"))
        Else
            File.WriteAllText(StartupFile("liste.xml"), xml, Encoding.GetEncoding("iso-8859-9"))
        End If
        If Directory.Exists(work) Then Directory.Delete(work, True)
        Directory.CreateDirectory(work)
        form = New Cool_Mail_Formatter.Form1
        form.Show()
        Application.DoEvents()
        AddHandler form.fonk.Finish, Sub(msg) finished = msg
        AddHandler form.fonk.Return_Error, Sub(ex) failure = ex
    End Sub

    Protected Function Find(Of T As Control)(ByVal name As String) As T
        Return CType(form.Controls.Find(name, True)(0), T)
    End Function

    ''' <summary>Raises Click on any control, as a mouse click does.</summary>
    Protected Shared Sub Click(ByVal c As Control)
        GetType(Control).GetMethod("OnClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(c, New Object() {EventArgs.Empty})
    End Sub

    ''' <summary>
    ''' Answers the next modal form of type T (other than Form1) that opens, by calling answer on
    ''' it, from a timer on the modal loop; with T = Form this answers a message box.
    ''' </summary>
    Protected Sub AnswerNext(Of T As Form)(ByVal answer As Action(Of T))
        Dim timer As New Timer With {.Interval = 50}
        timers.Add(timer)
        AddHandler timer.Tick, Sub()
                                   For Each open As Form In Application.OpenForms
                                       If TypeOf open Is T AndAlso open IsNot form AndAlso open.Visible Then
                                           timer.Stop()
                                           answer(CType(open, T))
                                           Return
                                       End If
                                   Next
                               End Sub
        timer.Start()
    End Sub

    Protected Function WorkFile(ByVal name As String, ParamArray lines As String()) As String
        Dim p As String = Path.Combine(work, name)
        File.WriteAllLines(p, lines)
        Return p
    End Function

    ''' <summary>Selects the tab, then names the input file and the output file.</summary>
    Protected Function OnTab(ByVal tab As String, ByVal input As String) As String
        form.TabControl1.SelectedTab = Find(Of TabPage)(tab)
        form.txt0email.Text = input
        form.txt0savefile.Text = Path.Combine(work, "out.txt")
        Return form.txt0savefile.Text
    End Function

    ''' <summary>Clicks the start button and closes the message box that reports the end.</summary>
    Protected Sub ClickStart()
        AnswerNext(Of Form)(Sub(box) box.Close())
        Click(form.PictureBox1)
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        For Each timer As Timer In timers
            timer.Dispose()
        Next
        If form IsNot Nothing Then form.Dispose()
        File.Delete(StartupFile("temple.dat"))
        File.Delete(StartupFile("liste.xml"))
        If Directory.Exists(work) Then Directory.Delete(work, True)
    End Sub
End Class
