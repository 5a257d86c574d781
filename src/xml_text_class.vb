Imports System.IO
Imports System.Xml
''' <summary>
''' Keeps the Filtre list (ListBox2) and the ListeSec list (ListBox3) in one XML file in the
''' startup folder, as items whose type attribute names the list.
''' </summary>
Public Class xml_text_class
    Public Enum tabenum
        Filtre
        ListeSec
    End Enum

    Private ReadOnly Property dosya() As String
        Get
            Return Path.Combine(Application.StartupPath, "liste.xml")
        End Get
    End Property

    ''' <summary>
    ''' Saves the document in the iso-8859-9 encoding that its declaration names.
    ''' </summary>
    Public Sub write(ByVal text As String)
        File.WriteAllText(dosya, text, System.Text.Encoding.GetEncoding("iso-8859-9"))
    End Sub

    ''' <summary>
    ''' Returns the texts of the items of that type, or Nothing where the file or such items are
    ''' absent.
    ''' </summary>
    Public Function read(ByVal tab As tabenum) As String()
        If Not File.Exists(dosya) Then Return Nothing
        Dim doc As New XmlDocument
        doc.Load(dosya)
        Dim list As New List(Of String)
        For Each item As XmlElement In doc.SelectNodes("/node/item[@type='" & tab.ToString().ToLower() & "']")
            list.Add(item.InnerText)
        Next
        If list.Count = 0 Then Return Nothing
        Return list.ToArray()
    End Function
End Class
