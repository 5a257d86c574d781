' Stand-in for the Visual Basic run-time's file members that fonksiyonlar.Birlestir calls (FreeFile,
' FileOpen, FileLen, FileGet, Print, FileClose), with the same signatures. Under Mono, FileGet turns
' the bytes it reads into letters as Windows-1252 while Print writes letters in the machine's
' default encoding, so letters outside ASCII came out changed. These read and write in one encoding,
' one byte a letter, so bytes pass through unchanged. A module in the global namespace is found
' before the project's Microsoft.VisualBasic import.
Imports System.Collections.Generic
Imports System.IO
Imports System.Text

Public Module VisualBasicFiles
    Private ReadOnly birBayt As Encoding = Encoding.GetEncoding(28591)
    Private ReadOnly dosyalar As New Dictionary(Of Integer, FileStream)

    Public Function FreeFile() As Integer
        Dim numara As Integer = 1
        While dosyalar.ContainsKey(numara)
            numara += 1
        End While
        Return numara
    End Function

    Public Sub FileOpen(ByVal FileNumber As Integer, ByVal FileName As String, ByVal Mode As OpenMode, Optional ByVal Access As OpenAccess = OpenAccess.Default, Optional ByVal Share As OpenShare = OpenShare.Default, Optional ByVal RecordLength As Integer = -1)
        If Mode = OpenMode.Append Then
            dosyalar.Add(FileNumber, New FileStream(FileName, FileMode.Append, FileAccess.Write))
        Else
            dosyalar.Add(FileNumber, New FileStream(FileName, FileMode.Open, If(Access = OpenAccess.Read, FileAccess.Read, FileAccess.ReadWrite)))
        End If
    End Sub

    Public Function FileLen(ByVal PathName As String) As Long
        Return New FileInfo(PathName).Length
    End Function

    ''' <summary>Reads as many bytes as Value has letters, from RecordNumber where one is given.</summary>
    Public Sub FileGet(ByVal FileNumber As Integer, ByRef Value As String, Optional ByVal RecordNumber As Long = -1, Optional ByVal StringIsFixedLength As Boolean = False)
        Dim dosya As FileStream = dosyalar(FileNumber)
        If RecordNumber > 0 Then dosya.Position = RecordNumber - 1
        Dim baytlar(Value.Length - 1) As Byte
        Dim okunan As Integer = 0
        While okunan < baytlar.Length
            Dim n As Integer = dosya.Read(baytlar, okunan, baytlar.Length - okunan)
            If n = 0 Then Exit While
            okunan += n
        End While
        Value = birBayt.GetString(baytlar, 0, okunan)
    End Sub

    Public Sub Print(ByVal FileNumber As Integer, ByVal ParamArray Output() As Object)
        For Each parca As Object In Output
            Dim baytlar As Byte() = birBayt.GetBytes(CStr(parca))
            dosyalar(FileNumber).Write(baytlar, 0, baytlar.Length)
        Next
    End Sub

    ''' <summary>Closes the files named, or all of them where none is named.</summary>
    Public Sub FileClose(ByVal ParamArray FileNumbers() As Integer)
        Dim numaralar As IEnumerable(Of Integer) = If(FileNumbers.Length = 0, New List(Of Integer)(dosyalar.Keys), FileNumbers)
        For Each numara As Integer In numaralar
            If dosyalar.ContainsKey(numara) Then
                dosyalar(numara).Close()
                dosyalar.Remove(numara)
            End If
        Next
    End Sub
End Module
