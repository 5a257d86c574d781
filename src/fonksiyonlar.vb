Option Explicit On
Imports System.IO
''' <summary>
''' Merges the files in emailfilelist into outputfile and reports the result through the progress,
''' Finish and Return_Error events.
''' </summary>
Public Class fonksiyonlar
    Private _emailfile As String
    Private _outputfile As String
    Private _splitcase As Boolean
    Private _splitvalue As Integer
    Private _removeemailfiletext As String
    Private _emailfilelist() As String
    Private _filterlist As ListBox
    Private _replace_find, _replace_change, _find_save As String
    Public r_dil As Integer '=0 tr ,1 EN,2 GR, 3 ES, 4 FR, 5 IT
    Public filterdoubledot As Boolean
    Public filtertrichr As Boolean
    Public filter5number As Boolean
    Public turkcekarakterengelli As Boolean
    Public cancel As Boolean
    Private global_msj As String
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
    Public Sub Birlestir()
        Dim x, bildiri, satir, dosyaboyut, okunan, okunanstr As Integer
        Dim str As String
        satir = 0
        Dim h As Integer
        str = String.Empty
        Dim sure As Date
        bildiri = FreeFile()
        sure = Now
        satir = 0
        Try
            ' Append mode keeps whatever the output file already holds.
            FileOpen(bildiri, outputfile, OpenMode.Append, OpenAccess.ReadWrite)
            Dim h2 As Integer = 1
            ' If emailfilelist is Nothing, UBound throws, and the error is reported through
            ' Return_Error.
            For i As Integer = 0 To UBound(emailfilelist)
                ' The e-mail count is the line count from satirbul, taken before the file is
                ' copied.
                satir += satirbul(emailfilelist(i))
                x = FreeFile()
                FileOpen(x, _
                     emailfilelist(i), OpenMode.Binary, OpenAccess.Read)
                dosyaboyut = FileLen(emailfilelist(i))

                ' Each file is copied in chunks of at most 2097152 bytes. For example, a
                ' 5000000-byte file is read as 2097152 + 2097152 + 805696 bytes.
                While (dosyaboyut > 0)
                    ' Cancellation is checked once per chunk, so it takes effect at the next chunk
                    ' boundary. The flag is reset so the next run is not cancelled at once, and no
                    ' Finish event is raised.
                    If Me.cancel = True Then
                        FileClose(bildiri)
                        Me.cancel = False
                        Exit Sub
                    End If
                    okunan = 0
                    okunanstr = 2097152
                    If (dosyaboyut <= okunanstr) Then
                        okunan = dosyaboyut
                        dosyaboyut = 0
                    Else
                        okunan = okunanstr
                        dosyaboyut -= 2097152
                    End If
                    str = Space(okunan)
                    FileGet(x, str, , False)
                    If (str.ToString <> String.Empty) Then
                        Print(bildiri, str.ToString)
                        h += UBound(str.Split(Chr(13)))
                        ' A line break goes after the last chunk of every file except the final
                        ' one, so the last line of one file does not run into the first line of
                        ' the next.
                        If i <> UBound(emailfilelist) And dosyaboyut = 0 Then
                            Print(bildiri, Chr(13) & Chr(10))
                        End If
                    End If

                    ' Lets the form handle its events between chunks, which is how a cancel
                    ' request from the UI can reach this loop.
                    Application.DoEvents()

                End While
                FileClose(x)
                ' With h2 = 1, any i Mod h2 is 0, so progress is raised after every file.
                If i Mod h2 = 0 Or i = UBound(emailfilelist) Then
                    RaiseEvent progress(i, UBound(emailfilelist))
                End If
            Next i
            FileClose(bildiri)
            Select Case r_dil
                Case 0
                    ' global_msj is appended to rather than assigned, so only clear() empties it.
                    global_msj += "İşlem Başarıyla Tamamlandı!|Dosya sayısı: " & UBound(emailfilelist) + 1 & vbNewLine & "Email sayısı: " & satir
                    global_msj += vbNewLine & "|İşlem süresi: " & get_sure(DateDiff(DateInterval.Second, sure, Now))
                Case 1
                    global_msj += " Process was successfully completed!|Number of files: " & UBound(emailfilelist) + 1 & vbNewLine & "Number of emails: " & satir
                    global_msj += vbNewLine & "| Process time: " & get_sure(DateDiff(DateInterval.Second, sure, Now))
                Case 2
                    global_msj += "Verfahren wurde erfolgreich beendet!|Anzahl der Ordner: " & UBound(emailfilelist) + 1 & vbNewLine & "Anzahl der E-Mails: " & satir
                    global_msj += vbNewLine & "|Verfahrensdauer: " & get_sure(DateDiff(DateInterval.Second, sure, Now))
                Case 3
                    global_msj += "¡Acción terminada con éxito!|número de archivos:" & UBound(emailfilelist) + 1 & vbNewLine & "número de correos electronicos:" & satir
                    global_msj += vbNewLine & "|duración de la acción:" & get_sure(DateDiff(DateInterval.Second, sure, Now))
                Case 4
                    global_msj += " Processus a été mené à bien!|Nombre de fichiers: " & UBound(emailfilelist) + 1 & vbNewLine & "Nombre de emails: " & satir
                    global_msj += vbNewLine & "| Temps de processus: " & get_sure(DateDiff(DateInterval.Second, sure, Now))
                Case 5
                    global_msj += " Il processo è stato completato con successo!|Numero dei documenti: " & UBound(emailfilelist) + 1 & vbNewLine & "Numero delle email: " & satir
                    global_msj += vbNewLine & "| Tempo Processo: " & get_sure(DateDiff(DateInterval.Second, sure, Now))
            End Select
            ' Raising progress(0, 0) before Finish signals that the run is over.
            RaiseEvent progress(0, 0)
            RaiseEvent Finish(global_msj)
        Catch ex As Exception
            RaiseEvent Return_Error(ex)

        End Try

    End Sub
    Public Event progress(ByVal value As Integer, ByVal max As Integer)
    Public Event Finish(msg As String)
    Public Event Return_Error(msg As Exception)
    Public Function cancel_event() As Boolean
        cancel = True
    End Function
    ''' <summary>
    ''' Resets every input and the collected message, so the object can be reused for a new run.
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
    ''' Values of 10 or more are divided by 10 and rounded to an Integer, so 47 gives 5. Values
    ''' below 10 are returned unchanged.
    ''' </summary>
    Public Function Onlukbul(ByVal satir As Integer) As Integer
        If satir >= 10 Then
            Return satir / 10
        Else : Return satir
        End If
    End Function
    Public Function get_sure(ByVal str_sure As String) As String
        Dim sure() As String
        Dim dk, sn As String
        If str_sure.IndexOf(",") > -1 Then
            Dim a As Integer = str_sure.IndexOf(",")
            sure = str_sure.Split(",")
            dk = sure(0)
            ' A zero part after the comma is raised to 1 before it is turned into seconds.
            sn = IIf(CInt(sure(1)) = 0, 1, CInt(sure(1)))
            Dim DbSn As Double = CDbl("0," & sn)
            Return dk & " dk, " & CInt(DbSn * 60) & " sn"
        Else
            ' A zero elapsed time is reported as 1 second, so "0" gives "1 sn".
            Return IIf(CInt(str_sure) = 0, 1, CInt(str_sure)) & " sn"
        End If
    End Function
    Public Function satirbul(ByVal filename As String) As Integer
        Dim fi As FileInfo
        Dim objStream As StreamReader
        Dim sonuc As Integer
        Try
            fi = New FileInfo(filename)
            objStream = fi.OpenText
            ' A final line break does not add an empty line to the count.
            While (objStream.Peek <> -1)
                objStream.ReadLine()
                sonuc += 1
            End While
        Catch ex As Exception
            ' The error goes back to the caller, and the reader is still closed in Finally.
            Throw (ex)
        Finally
            If objStream IsNot Nothing Then objStream.Close()
            objStream = Nothing
            fi = Nothing
        End Try
        Return sonuc
    End Function
    ''' <summary>
    ''' Returns False to reject the address and True to keep it.
    ''' </summary>
    Public Function filtered(ByVal text As String) As Boolean
        Dim n As Integer = text.IndexOf(".")
        Dim karakter As String
        If filterdoubledot = True Then
            If text.IndexOf("..") > -1 Then Return False
            ' With filterdoubledot on, empty text throws here, because Substring gets -1.
            If text.Substring(text.Length - 1) = "." Then Return False
        End If
        If Me.filtertrichr = True Then
            For i = 0 To text.Length - 1
                karakter = text.Substring(i, 1)
                ' A digit repeated four times in a row is rejected ("1111"). Any other character
                ' is rejected after three in a row ("aaa").
                If IsNumeric(karakter) Then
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
    ''' Changes the caller's string through ByRef. Returns True only when the replacement ran;
    ''' otherwise it returns the default False.
    ''' </summary>
    Public Function turkcekarakterengelle(ByRef text As String, Optional ByVal enable As Boolean = False) As Boolean

        If turkcekarakterengelli = True Then
            Dim t2 As String()
            Dim t3 As String()
            ' The text is lowercased first, so uppercase Turkish letters are replaced too and the
            ' result is all lowercase.
            text = text.ToLower
            Dim t4() As String = {"ş", "ü", "ö", "ç", "ı", "ğ"}
            t2 = t4
            Dim t5() As String = {"s", "u", "o", "c", "i", "g"}
            t3 = t5

            For i = 0 To UBound(t2)
                While (text.IndexOf(t2(i)) > -1)
                    ' Each pass replaces the first remaining occurrence until none is left.
                    text = text.Substring(0, text.IndexOf(t2(i))) & t3(i) & text.Substring(text.IndexOf(t2(i)) + 1)
                End While
            Next
            turkcekarakterengelle = True
        Else
        End If

    End Function
    Public Function İsTurkceKarakter(ByVal text As String) As Boolean
        text = text.ToLower
        Dim t As String() = {"ş", "ü", "ö", "ç", "ı", "ğ"}
        For i = 0 To UBound(t)
            ' The first match returns True. With no match, the default False is returned.
            While (text.IndexOf(t(i)) > -1)
                İsTurkceKarakter = True : Exit Function
            End While
        Next
    End Function
End Class
