' Runs text jobs over e-mail list files: merging several files, keeping or dropping lines by a
' word list, pulling out addresses, removing duplicates, replacing text, removing by a second
' list, splitting and sorting. The caller sets the properties, calls one public job and listens to
' progress, Finish and Return_Error, and each job catches its own failures and reports them
' through Return_Error. The line jobs read emailfile through satirlari_oku, which satir_isi, Bol
' and Sirala wrap, and end in bitir, which appends a summary to global_msj and raises Finish. The
' cancel flag set by cancel_event is polled between lines or chunks, and Application.DoEvents lets
' the form run meanwhile; a cancelled job raises no Finish and resets the flag.
Option Explicit On
Imports System.IO
Public Class fonksiyonlar
    Private _emailfile As String
    Private _outputfile As String
    Private _splitcase As Boolean
    Private _splitvalue As Integer
    Private _removeemailfiletext As String
    ''' <summary>
    ''' Files Birlestir merges, in index order from 0 to UBound.
    ''' </summary>
    Private _emailfilelist() As String
    ''' <summary>
    ''' Filtre and ListedenSec compare lines with each item's ToString text.
    ''' </summary>
    Private _filterlist As ListBox
    Private _replace_find, _replace_change, _find_save As String
    Public r_dil As Integer '=0 tr ,1 EN,2 GR, 3 ES, 4 FR, 5 IT
    ''' <summary>
    ''' Switches read by filtered; each one that is set adds a rule that can reject an address.
    ''' </summary>
    Public filterdoubledot As Boolean
    Public filtertrichr As Boolean
    Public filter5number As Boolean
    ''' <summary>
    ''' When set, turkcekarakterengelle lowercases and transliterates the text it is given; Temizle
    ''' calls it on every address.
    ''' </summary>
    Public turkcekarakterengelli As Boolean
    ''' <summary>
    ''' Polled by the job loops, which reset it when they stop on it, so one request stops one job.
    ''' </summary>
    Public cancel As Boolean
    ''' <summary>
    ''' Summary text built by bitir; it is only appended to between runs, so clear must be called
    ''' for a fresh message.
    ''' </summary>
    Private global_msj As String
    ''' <summary>
    ''' The machine's text encoding for the jobs' files, without the byte-order mark that Mono's UTF-8
    ''' default would write at the start of every output file.
    ''' </summary>
    Friend Shared ReadOnly kodlama As System.Text.Encoding = If(System.Text.Encoding.Default.GetPreamble().Length > 0, New System.Text.UTF8Encoding(False), System.Text.Encoding.Default)
    Sub New()
        cancel = False
    End Sub
    Public Property emailfile() As String
        Get
            Return _emailfile
        End Get
        Set(ByVal Value As String)
            _emailfile = Value
        End Set
    End Property
    Public Property outputfile() As String
        Get
            Return _outputfile
        End Get
        Set(ByVal Value As String)
            _outputfile = Value
        End Set
    End Property
    Public Property splitcase() As Boolean
        Get
            Return _splitcase
        End Get
        Set(ByVal Value As Boolean)
            _splitcase = Value
        End Set
    End Property
    Public Property splitvalue() As Integer
        Get
            Return _splitvalue
        End Get
        Set(ByVal Value As Integer)
            _splitvalue = Value
        End Set
    End Property
    Public Property emailfilelist() As String()
        Get
            Return _emailfilelist
        End Get
        Set(ByVal Value As String())
            _emailfilelist = Value
        End Set
    End Property
    Public Property removeemailfiletext As String
        Get
            Return _removeemailfiletext
        End Get
        Set(ByVal Value As String)
            _removeemailfiletext = Value
        End Set
    End Property
    Public Property filterlist As ListBox
        Get
            Return _filterlist
        End Get
        Set(ByVal Value As ListBox)
            _filterlist = Value
        End Set
    End Property
    Public Property replace_find As String
        Get
            Return _replace_find
        End Get
        Set(ByVal Value As String)
            _replace_find = Value
        End Set
    End Property
    Public Property replace_change As String
        Get
            Return _replace_change
        End Get
        Set(ByVal Value As String)
            _replace_change = Value
        End Set
    End Property
    Public Property find_save As String
        Get
            Return _find_save
        End Get
        Set(ByVal Value As String)
            _find_save = Value
        End Set
    End Property
    ''' <summary>
    ''' Appends every file of emailfilelist to outputfile in list order; Append mode keeps any
    ''' earlier content in front. Each file is copied raw in chunks of at most 2097152 bytes, so a 5
    ''' MiB file goes out as 2, 2 and 1 MiB. The e-mail count is the sum of satirbul over the
    ''' inputs.
    ''' </summary>
    Public Sub Birlestir()
        Dim x, bildiri, satir, dosyaboyut, okunan, parcaboyut As Integer
        Dim str As String
        satir = 0
        str = String.Empty
        Dim sure As Date
        ' FreeFile gives the next unused number for the FileOpen API; x is taken only after the
        ' output is opened, so the two numbers differ.
        bildiri = FreeFile()
        sure = Now
        satir = 0
        Try
            FileOpen(bildiri, outputfile, OpenMode.Append, OpenAccess.ReadWrite)
            Dim h2 As Integer = 1
            For i As Integer = 0 To UBound(emailfilelist)
                satir += satirbul(emailfilelist(i))
                x = FreeFile()
                FileOpen(x, _
                     emailfilelist(i), OpenMode.Binary, OpenAccess.Read)
                dosyaboyut = FileLen(emailfilelist(i))

                While (dosyaboyut > 0)
                    ' Cancelling closes both files and returns without bitir, so no Finish is
                    ' raised and the bytes already appended stay in outputfile.
                    If Me.cancel = True Then
                        FileClose(bildiri, x)
                        Me.cancel = False
                        Exit Sub
                    End If
                    okunan = 0
                    parcaboyut = 2097152
                    If (dosyaboyut <= parcaboyut) Then
                        okunan = dosyaboyut
                        dosyaboyut = 0
                    Else
                        okunan = parcaboyut
                        dosyaboyut -= parcaboyut
                    End If
                    ' Space sizes the string buffer; FileGet fills it from the current position,
                    ' which moves on chunk by chunk.
                    str = Space(okunan)
                    FileGet(x, str, , False)
                    If (str <> String.Empty) Then
                        Print(bildiri, str)
                        ' The CRLF goes only after a file's last chunk, when dosyaboyut is 0, and
                        ' never after the last file, so the next file starts on a new line.
                        If i <> UBound(emailfilelist) And dosyaboyut = 0 Then
                            Print(bildiri, Chr(13) & Chr(10))
                        End If
                    End If

                    Application.DoEvents()

                End While
                FileClose(x)
                ' With h2 = 1, i Mod h2 is always 0, so progress is raised after each file as
                ' (index, last index) on a zero-based scale.
                If i Mod h2 = 0 Or i = UBound(emailfilelist) Then
                    RaiseEvent progress(i, UBound(emailfilelist))
                End If
            Next i
            FileClose(bildiri)
            bitir(UBound(emailfilelist) + 1, satir, sure)
        Catch ex As Exception
            FileClose(bildiri, x)
            RaiseEvent Return_Error(ex)

        End Try

    End Sub
    ''' <summary>
    ''' Ends a run: appends the message in the language of r_dil (done, the number of files where
    ''' dosyasayisi is above 0, the number of e-mails and the time), then raises progress(0, 0)
    ''' and Finish.
    ''' </summary>
    Private Sub bitir(ByVal dosyasayisi As Integer, ByVal satir As Integer, ByVal sure As Date)
        Dim k As String() = Nothing
        ' r_dil picks the language; any value outside 0 to 5 leaves k Nothing, so nothing is
        ' appended, but progress(0, 0) and Finish still fire with the earlier text.
        Select Case r_dil
            Case 0
                k = {"İşlem Başarıyla Tamamlandı!", "Dosya sayısı: ", "Email sayısı: ", "İşlem süresi: "}
            Case 1
                k = {" Process was successfully completed!", "Number of files: ", "Number of emails: ", " Process time: "}
            Case 2
                k = {"Verfahren wurde erfolgreich beendet!", "Anzahl der Ordner: ", "Anzahl der E-Mails: ", "Verfahrensdauer: "}
            Case 3
                k = {"¡Acción terminada con éxito!", "número de archivos:", "número de correos electronicos:", "duración de la acción:"}
            Case 4
                k = {" Processus a été mené à bien!", "Nombre de fichiers: ", "Nombre de emails: ", " Temps de processus: "}
            Case 5
                k = {" Il processo è stato completato con successo!", "Numero dei documenti: ", "Numero delle email: ", " Tempo Processo: "}
        End Select
        If k IsNot Nothing Then
            ' The parts are joined by "|"; the file-count part appears only when dosyasayisi is
            ' above 0, and the line jobs pass 0. For 3 files and 120 e-mails in English this gives
            ' " Process was successfully completed!|Number of files: 3", a line break, then
            ' "Number of emails: 120".
            global_msj += k(0) & "|" & If(dosyasayisi > 0, k(1) & dosyasayisi & vbNewLine, "") & k(2) & satir
            ' DateDiff gives whole seconds, so get_sure takes its branch without a comma and shows
            ' at least 1 sn, in Turkish units whatever r_dil is.
            global_msj += vbNewLine & "|" & k(3) & get_sure(DateDiff(DateInterval.Second, sure, Now))
        End If
        RaiseEvent progress(0, 0)
        RaiseEvent Finish(global_msj)
    End Sub
    ''' <summary>
    ''' Reads emailfile a line at a time and hands each line that is not blank to islem, raising
    ''' progress and checking the cancel flag on every line. Returns False when the run was
    ''' cancelled; the flag is then reset, as in Birlestir.
    ''' </summary>
    Private Function satirlari_oku(ByVal islem As Action(Of String)) As Boolean
        ' toplam counts every line, blank ones too, and i moves on for each line, so progress ends
        ' at toplam even though blank lines are not passed on.
        Dim toplam As Integer = satirbul(emailfile)
        Dim i As Integer
        Using okuyucu As New StreamReader(emailfile, kodlama)
            Dim satir As String = okuyucu.ReadLine()
            While satir IsNot Nothing
                ' Checked before the current line is handled, so after a cancel that line and the
                ' rest are left unprocessed.
                If Me.cancel = True Then
                    Me.cancel = False
                    Return False
                End If
                ' Lines made only of whitespace are skipped, and islem gets the line untrimmed.
                If satir.Trim() <> String.Empty Then islem(satir)
                i += 1
                RaiseEvent progress(i, toplam)
                Application.DoEvents()
                satir = okuyucu.ReadLine()
            End While
        End Using
        Return True
    End Function
    ''' <summary>
    ''' Writes a new outputfile with the lines that donustur returns for each line of emailfile.
    ''' </summary>
    Private Sub satir_isi(ByVal donustur As Func(Of String, IEnumerable(Of String)))
        Dim sure As Date = Now
        Dim yazilan As Integer
        Try
            ' False overwrites outputfile; the Using block disposes the writer on cancel too, so
            ' the lines already written remain.
            Using yazici As New StreamWriter(outputfile, False, kodlama)
                Dim bitti As Boolean = satirlari_oku(Sub(satir)
                                                         For Each yeni As String In donustur(satir)
                                                             ' Output lines that are blank after trimming are
                                                             ' dropped and not counted in yazilan.
                                                             If yeni.Trim() <> String.Empty Then
                                                                 yazici.WriteLine(yeni)
                                                                 yazilan += 1
                                                             End If
                                                         Next
                                                     End Sub)
                ' A cancelled run leaves without bitir, so no Finish is raised.
                If Not bitti Then Exit Sub
            End Using
            ' A file count of 0 keeps the file part out of the message; yazilan is the number of
            ' lines written.
            bitir(0, yazilan, sure)
        Catch ex As Exception
            RaiseEvent Return_Error(ex)
        End Try
    End Sub
    Private Function listede_var(ByVal satir As String) As Boolean
        For Each kelime As Object In filterlist.Items
            If satir.ToLower().Contains(kelime.ToString().ToLower()) Then Return True
        Next
        Return False
    End Function
    ''' <summary>
    ''' Filtre: the lines that hold none of the criteria in filterlist, letter case aside.
    ''' </summary>
    Public Sub Filtre()
        ' An empty array writes nothing for the line; a one-item array writes it unchanged.
        satir_isi(Function(satir) If(listede_var(satir), New String() {}, New String() {satir}))
    End Sub
    ''' <summary>
    ''' Listeden Seç: the lines that hold any of the words in filterlist, letter case aside.
    ''' </summary>
    Public Sub ListedenSec()
        satir_isi(Function(satir) If(listede_var(satir), New String() {satir}, New String() {}))
    End Sub
    ''' <summary>
    ''' Temizleyici: every word that holds "@" is an address; it is freed of Turkish letters when
    ''' turkcekarakterengelli is set, and written when filtered keeps it.
    ''' </summary>
    Public Sub Temizle()
        satir_isi(Function(satir)
                      Dim adresler As New List(Of String)
                      For Each kelime As String In satir.Split(" "c)
                          If kelime.IndexOf("@") > -1 Then
                              ' kelime is passed ByRef, so the transliterated form is the one that
                              ' filtered checks and that is written.
                              turkcekarakterengelle(kelime)
                              If filtered(kelime) Then adresler.Add(kelime)
                          End If
                      Next
                      Return adresler
                  End Function)
    End Sub
    ''' <summary>
    ''' Tekrarları Sil: each line once, where it first appears; letter case and surrounding spaces
    ''' aside.
    ''' </summary>
    Public Sub TekrarSil()
        Dim gorulen As New HashSet(Of String)
        satir_isi(Function(satir) If(gorulen.Add(satir.Trim().ToLower()), New String() {satir}, New String() {}))
    End Sub
    ''' <summary>
    ''' Değiştirme: every replace_find in a line becomes replace_change.
    ''' </summary>
    Public Sub Degistir()
        ' String.Replace throws when replace_find is empty or Nothing, and satir_isi reports this
        ' through Return_Error. A line that becomes blank is dropped.
        satir_isi(Function(satir) New String() {satir.Replace(replace_find, replace_change)})
    End Sub
    ''' <summary>
    ''' Listeye göre sil: the lines that are not in the file removeemailfiletext, letter case and
    ''' surrounding spaces aside.
    ''' </summary>
    Public Sub ListeyeGoreSil()
        Dim silinecek As New HashSet(Of String)
        Try
            ' The whole removal list is read first; if it can't be read, the job stops before
            ' outputfile is opened.
            For Each satir As String In File.ReadAllLines(removeemailfiletext, kodlama)
                silinecek.Add(satir.Trim().ToLower())
            Next
        Catch ex As Exception
            RaiseEvent Return_Error(ex)
            Exit Sub
        End Try
        ' Unlike Filtre, a line goes only when it equals an entry as a whole, not when it contains
        ' one.
        satir_isi(Function(satir) If(silinecek.Contains(satir.Trim().ToLower()), New String() {}, New String() {satir}))
    End Sub
    ''' <summary>
    ''' Dosyaları Böl: with splitcase, parts of splitvalue lines each; otherwise splitvalue parts of
    ''' nearly equal size. The parts are named after outputfile with _1, _2, … before its extension.
    ''' </summary>
    Public Sub Bol()
        Dim sure As Date = Now
        Dim yazici As StreamWriter = Nothing
        Dim parca, yazilan As Integer
        Dim onceki As Integer = -1
        Try
            ' The exception is thrown inside Try, so a bad splitvalue reaches the caller as
            ' Return_Error; the message is Turkish only for r_dil 0.
            If splitvalue < 1 Then
                Throw New ArgumentException(If(r_dil = 0, "Bölme sayısı pozitif bir sayı olmalıdır.", "The split count must be a positive number."))
            End If
            ' toplam counts only non-blank lines, the same lines satirlari_oku hands over, so
            ' yazilan runs from 0 to toplam - 1, and an empty input never reaches the division.
            Dim toplam As Integer = File.ReadLines(emailfile, kodlama).Count(Function(s) s.Trim() <> String.Empty)
            Dim bitti As Boolean = satirlari_oku(Sub(satir)
                                                     ' bolum is the part index of the current line. By
                                                     ' lines it is yazilan \ splitvalue, so 10 lines with
                                                     ' splitvalue 4 give parts of 4, 4 and 2. By parts it
                                                     ' is yazilan * splitvalue \ toplam, worked in Long
                                                     ' so the product cannot overflow, so 10 lines with
                                                     ' splitvalue 3 give 0,0,0,0,1,1,1,2,2,2, which is
                                                     ' parts of 4, 3 and 3. With fewer lines than
                                                     ' splitvalue some indexes are skipped, so fewer
                                                     ' parts are written.
                                                     Dim bolum As Integer = If(splitcase, yazilan \ splitvalue, CInt(CLng(yazilan) * splitvalue \ toplam))
                                                     ' A new part file opens whenever the index changes;
                                                     ' parca numbers the files actually opened, starting
                                                     ' at 1.
                                                     If bolum <> onceki Then
                                                         If yazici IsNot Nothing Then yazici.Close()
                                                         parca += 1
                                                         onceki = bolum
                                                         yazici = New StreamWriter(parca_adi(parca), False, kodlama)
                                                     End If
                                                     yazici.WriteLine(satir)
                                                     yazilan += 1
                                                 End Sub)
            ' Closed here so the last part is flushed before bitir; the Finally close repeats it
            ' on error paths.
            If yazici IsNot Nothing Then yazici.Close()
            ' A cancelled split keeps the parts already written but raises no Finish; an empty
            ' input reports parca 0, so the file count is left out.
            If bitti Then bitir(parca, yazilan, sure)
        Catch ex As Exception
            RaiseEvent Return_Error(ex)
        Finally
            If yazici IsNot Nothing Then yazici.Close()
        End Try
    End Sub
    Private Function parca_adi(ByVal parca As Integer) As String
        ' For outputfile "list.txt", part 2 is "list_2.txt" in the same folder, and an existing
        ' file of that name is overwritten.
        Return Path.Combine(Path.GetDirectoryName(outputfile), Path.GetFileNameWithoutExtension(outputfile) & "_" & parca & Path.GetExtension(outputfile))
    End Function
    ''' <summary>
    ''' Sırala A - Z: all lines sorted A to Z; with splitcase, by the domain after "@" first.
    ''' </summary>
    Public Sub Sirala()
        Dim sure As Date = Now
        Dim satirlar As New List(Of String)
        Try
            ' All non-blank lines are held in memory, because the sort needs them all.
            If Not satirlari_oku(AddressOf satirlar.Add) Then Exit Sub
            Dim harf As StringComparer = StringComparer.CurrentCultureIgnoreCase
            File.WriteAllLines(outputfile, satirlar.OrderBy(Function(s) If(splitcase, s.Substring(s.IndexOf("@") + 1), String.Empty), harf).ThenBy(Function(s) s, harf), kodlama)
            bitir(0, satirlar.Count, sure)
        Catch ex As Exception
            RaiseEvent Return_Error(ex)
        End Try
    End Sub
    ''' <summary>
    ''' value and max use the caller's own scale: zero-based file indexes in Birlestir, line counts
    ''' in the line jobs, and (0, 0) from bitir.
    ''' </summary>
    Public Event progress(ByVal value As Integer, ByVal max As Integer)
    Public Event Finish(msg As String)
    Public Event Return_Error(msg As Exception)
    ''' <summary>
    ''' Only sets the flag; a running job sees it at its next check, since handlers can run during
    ''' its DoEvents calls. The function returns its default False.
    ''' </summary>
    Public Function cancel_event() As Boolean
        cancel = True
    End Function
    ''' <summary>
    ''' Resets every setting, the summary text and the flag; it returns its default False.
    ''' </summary>
    Public Function clear() As Boolean
        _emailfile = String.Empty
        _outputfile = String.Empty
        _splitcase = False
        _splitvalue = 0
        _removeemailfiletext = String.Empty
        _emailfilelist = Nothing
        _filterlist = Nothing
        _replace_find = String.Empty
        _replace_change = String.Empty
        _find_save = String.Empty
        global_msj = String.Empty
        cancel = False
    End Function
    ''' <summary>
    ''' The / gives a Double that is turned back into an Integer with banker's rounding, so 15 gives
    ''' 2, 25 gives 2, and 9 stays 9.
    ''' </summary>
    Public Function Onlukbul(ByVal satir As Integer) As Integer
        If satir >= 10 Then
            Return satir / 10
        Else : Return satir
        End If
    End Function
    ''' <summary>
    ''' A comma splits minutes from a fraction of a minute: "2,5" gives 2 dk and CDbl("0,5") × 60 =
    ''' 30 sn where the culture's decimal separator is a comma, and a fraction of 0 is taken as 1.
    ''' Without a comma the value is whole seconds, and 0 is shown as 1 sn.
    ''' </summary>
    Public Function get_sure(ByVal str_sure As String) As String
        Dim sure() As String
        Dim dk, sn As String
        If str_sure.IndexOf(",") > -1 Then
            sure = str_sure.Split(",")
            dk = sure(0)
            sn = IIf(CInt(sure(1)) = 0, 1, CInt(sure(1)))
            Dim DbSn As Double = CDbl("0," & sn)
            Return dk & " dk, " & CInt(DbSn * 60) & " sn"
        Else
            Return IIf(CInt(str_sure) = 0, 1, CInt(str_sure)) & " sn"
        End If
    End Function
    ''' <summary>
    ''' Counts lines by reading until Peek reports the end, so a final line break adds no extra line
    ''' and an empty file gives 0; errors are passed back to the caller.
    ''' </summary>
    Public Function satirbul(ByVal filename As String) As Integer
        Dim fi As FileInfo
        Dim objStream As StreamReader
        Dim sonuc As Integer
        Try
            fi = New FileInfo(filename)
            objStream = fi.OpenText
            While (objStream.Peek <> -1)
                objStream.ReadLine()
                sonuc += 1
            End While
        Catch ex As Exception
            Throw (ex)
        Finally
            If objStream IsNot Nothing Then objStream.Close()
            objStream = Nothing
            fi = Nothing
        End Try
        Return sonuc
    End Function
    Public Function filtered(ByVal text As String) As Boolean
        Dim karakter As String
        If filterdoubledot = True Then
            If text.IndexOf("..") > -1 Then Return False
            ' text must not be empty here; Temizle passes only words that hold "@".
            If text.Substring(text.Length - 1) = "." Then Return False
        End If
        If Me.filtertrichr = True Then
            For i = 0 To text.Length - 1
                karakter = text.Substring(i, 1)
                If IsNumeric(karakter) Then
                    ' A digit run needs four equal characters, so the window reaches i + 3 and
                    ' must stay inside the text.
                    If (i + 3) <= (text.Length - 1) Then
                        If karakter = text.Substring(i + 1, 1) Then
                            If karakter = text.Substring(i + 2, 1) Then
                                If karakter = text.Substring(i + 3, 1) Then
                                    Return False
                                End If
                            End If
                        End If
                    End If
                Else
                    If (i + 2) <= (text.Length - 1) Then
                        If karakter = text.Substring(i + 1, 1) Then
                            If karakter = text.Substring(i + 2, 1) Then
                                Return False
                            End If
                        End If
                    End If

                End If
            Next
        End If
        If filter5number = True Then
            For i = 0 To text.Length - 1
                If IsNumeric(text.Substring(i, 1)) Then
                    ' (i + 1) + 4 <= Length keeps i + 4 inside the text; the inner loop stops at
                    ' the first non-digit and rejects only when it reaches i + 4.
                    If (i + 1) + 4 <= text.Length Then
                        For i2 = i To i + 4
                            If Not IsNumeric(text.Substring(i2, 1)) Then Exit For
                            If i2 = i + 4 Then Return False
                        Next
                    End If
                End If
            Next
        End If
        Return True
    End Function
    ''' <summary>
    ''' Works only when turkcekarakterengelli is set. The text is lowercased first, so capitals such
    ''' as "Ç" are caught too; then each of the six letters is replaced until none is left, so
    ''' "Göğüş" becomes "gogus". Returns True whenever the flag is set, otherwise its default False.
    ''' </summary>
    Public Function turkcekarakterengelle(ByRef text As String, Optional ByVal enable As Boolean = False) As Boolean

        If turkcekarakterengelli = True Then
            text = text.ToLower
            Dim t2() As String = {"ş", "ü", "ö", "ç", "ı", "ğ"}
            Dim t3() As String = {"s", "u", "o", "c", "i", "g"}

            For i = 0 To UBound(t2)
                While (text.IndexOf(t2(i)) > -1)
                    text = text.Substring(0, text.IndexOf(t2(i))) & t3(i) & text.Substring(text.IndexOf(t2(i)) + 1)
                End While
            Next
            turkcekarakterengelle = True
        Else
        End If

    End Function
    ''' <summary>
    ''' Checks the same six letters after lowercasing; the While acts as an If and returns True at
    ''' the first one found, otherwise the default False.
    ''' </summary>
    Public Function IsTurkceKarakter(ByVal text As String) As Boolean
        text = text.ToLower
        Dim t As String() = {"ş", "ü", "ö", "ç", "ı", "ğ"}
        For i = 0 To UBound(t)
            While (text.IndexOf(t(i)) > -1)
                IsTurkceKarakter = True : Exit Function
            End While
        Next
    End Function
End Class
