' Switches the form's visible language at run time. Each of six language menu items passes a fixed
' index from 0 to 5 to MultiLanguage, which stores it in r_dil, runs the matching Translate_
' routine and then copies the same index into fonk.r_dil. Each Translate_ routine overwrites the
' form title, menu texts, tab captions, labels, check box and radio texts, button captions and the
' start and stop images with one language's strings, and ends with UpdateStyles. When demo is
' True, the title is picked from r_dil rather than from the routine's own language, so r_dil must
' hold the new index before a Translate_ routine runs.
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Turkish is index 0, the first Case in MultiLanguage. A click here runs Translate_Turkish and
    ''' leaves both r_dil and fonk.r_dil at 0.
    ''' </summary>
    Private Sub MenuItem12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem12.Click


        MultiLanguage(0)
    End Sub

    ''' <summary>
    ''' English is index 1. The label of this item is rewritten by every translate routine, but it
    ''' always maps to index 1 whatever language is showing.
    ''' </summary>
    Private Sub MenuItem13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem13.Click
        MultiLanguage(1)
    End Sub

    ''' <summary>
    ''' German is index 2. After this click, r_dil and fonk.r_dil both hold 2 and Translate_German
    ''' has rewritten every caption listed in these routines.
    ''' </summary>
    Private Sub MenuItem14_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem14.Click
        MultiLanguage(2)
    End Sub

    ''' <summary>
    ''' Spanish is index 3. Example in demo mode: r_dil becomes 3, Translate_Spanish writes its
    ''' full-version title, shows the registration item as "Registro", and then replaces the title
    ''' with the r_dil = 3 demo branch.
    ''' </summary>
    Private Sub MenuItem15_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem15.Click
        MultiLanguage(3)
    End Sub

    ''' <summary>
    ''' French is index 4. This is the only path in this file that reaches Translate_French, and it
    ''' guarantees r_dil is already 4 when that routine tests it.
    ''' </summary>
    Private Sub MenuItem16_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem16.Click
        MultiLanguage(4)
    End Sub

    ''' <summary>
    ''' Italian is index 5, the last Case. No handler here passes anything outside 0 to 5.
    ''' </summary>
    Private Sub MenuItem17_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem17.Click
        MultiLanguage(5)
    End Sub
    ''' <summary>
    ''' Maps dil to a language: 0 Turkish, 1 English, 2 German, 3 Spanish, 4 French, 5 Italian. Any
    ''' other value matches no Case, so r_dil, every caption and fonk.r_dil keep their previous
    ''' values. In each Case the index goes into r_dil before the translate call and into fonk.r_dil
    ''' only after the call returns.
    ''' </summary>
    Private Sub MultiLanguage(ByVal dil As Integer)
        Select Case dil
            Case 0
                ' r_dil is assigned before Translate_Turkish because the demo branch inside that
                ' routine chooses the title by r_dil. If the assignment came afterwards, a demo
                ' title in the previous language would sit above captions that had already turned
                ' Turkish.
                r_dil = 0
                Translate_Turkish()
                ' fonk.r_dil gets the index only once every caption has been rewritten, so it
                ' always equals r_dil after a switch. For dil = 0 both end at 0.
                fonk.r_dil = r_dil


            Case 1
                ' Example: with demo True and r_dil previously 0, this assignment moves the later
                ' title choice from the Turkish demo text to the r_dil = 1 demo text. Without it,
                ' the English routine would show a Turkish title.
                r_dil = 1
                Translate_English()
                fonk.r_dil = r_dil

            Case 2
                r_dil = 2
                ' Translate_German gives the registration item the same word, "Register", as the
                ' English routine. The demo title still follows r_dil, which is 2 at this point.
                Translate_German()
                fonk.r_dil = r_dil


            Case 3
                r_dil = 3
                ' All six Cases have the same three-step shape. A new language needs a new Case
                ' with its index, a translate routine, and a matching menu handler.
                Translate_Spanish()
                fonk.r_dil = r_dil


            Case 4
                r_dil = 4
                ' Translate_French tests r_dil through a nested If/Else chain rather than ElseIf,
                ' but the title it selects for r_dil = 4 is the same as the ElseIf form would
                ' give.
                Translate_French()
                fonk.r_dil = r_dil

            Case 5
                r_dil = 5
                Translate_Italiano()
                ' This last copy follows the same rule as Case 0: fonk.r_dil reflects the new
                ' language only after Translate_Italiano has finished.
                fonk.r_dil = r_dil

        End Select
    End Sub
    ''' <summary>
    ''' Applies Turkish strings to the form. It reads demo and r_dil but changes neither, so calling
    ''' it outside MultiLanguage gives a demo title in whatever language r_dil currently names.
    ''' </summary>
    Private Sub Translate_Turkish()
        ' The full-version title is always written first. It remains only when demo is False, or
        ' when demo is True but r_dil is outside 0 to 5, because then none of the branches below
        ' matches.
        Me.Text = "Cool Mail Formatter 2.0 Tam Sürüm   'www.mailtools.example' "
        If demo = True Then
            ' These routines only ever set this item's Visible property to True, never to False.
            ' Once a demo run has shown it, it stays visible through later language switches.
            KayıtToolStripMenuItem.Visible = True
            KayıtToolStripMenuItem.Text = "Kayıt"
            ' The six title branches are identical in all six translate routines. Through
            ' MultiLanguage(0), r_dil is 0 and the first branch wins, giving the Turkish demo
            ' title.
            If r_dil = 0 Then
                Me.Text = "Cool Mail Formatter 2.0 - Demo Sürüm ' www.mailtools.example '"
            ElseIf r_dil = 1 Then
                Me.Text = "Cool Mail Formatter 2.0 - Demo Version ' www.mailtools.example '"
            ElseIf r_dil = 2 Then
                Me.Text = "Cool Mail Formatter 2.0 - Demoversion ' www.mailtools.example '"
            ElseIf r_dil = 3 Then
                Me.Text = "Cool Mail Formatter 2.0 – Versión demo ' www.mailtools.example '"
            ElseIf r_dil = 4 Then
                Me.Text = "Cool Mail Formatter 2.0 – Démonstration de la version '"
            ElseIf r_dil = 5 Then
                Me.Text = "Cool Mail Formatter 2.0 – Versione Demo ' www.mailtools.example '"
            End If

        End If
        'menüler
        'menü başlıkları
        MenuItem1.Text = "Dosya"
        MenuItem2.Text = "Çıkış"
        MenuItem3.Text = "Eylem"
        MenuItem4.Text = "Hakkında"
        ' In menu text, an ampersand marks the next letter as the access key, so H is underlined
        ' here and W is underlined in the next item.
        MenuItem5.Text = "Program &Hakkında"
        MenuItem6.Text = "&Web sitesine git"
        MenuItem7.Text = "Programı Gizle"
        'dil menüsü
        MenuItem11.Text = "Dil"
        ' MenuItem12 to MenuItem17 are the items whose Click handlers call MultiLanguage(0) to
        ' MultiLanguage(5). Each routine labels them in that same index order: Turkish, English,
        ' German, Spanish, French, Italian.
        MenuItem12.Text = "Türkçe"
        MenuItem13.Text = "İngilizce"
        MenuItem14.Text = "Almanca"
        MenuItem15.Text = "İspanyolca"
        MenuItem16.Text = "Fransızca"
        MenuItem17.Text = "İtalyanca"
        'tab yazıları

        TabPage3.Text = "Birleştir"
        Label4.Text = "Ayrı dosyalarda bulunan mail listelerinizi veya mail adreslerinizi 'BİRLEŞTİRİR'."
        Button4.Text = "Ekle"
        Button6.Text = "Sil"
        TabPage4.Text = "Filtre"
        ' In a VB string literal, a doubled quote yields one quote character, so the label shows
        ' the filter word wrapped in double quotes.
        Label5.Text = "Belirleyeceğiniz kriterlere göre mail listenizi ""FİLTRE"" den geçirerek farklı bir dosyaya kaydeder."
        Button7.Text = "Ekle"
        Button8.Text = "Sil"


        TabPage5.Text = "Temizleyici"
        Label6.Text = "Mail adreslerinde yazım hatası olan mail adreslerini kaldırır ve mail listenizi ""TEMİZLER"""
        Label1.Text = "TEMİZLEYİCİ  AYARLARI"
        Label17.Text = "Temizleyici bölümdeki kriterleri bu bölümden seçebilirsiniz."

        ' Only the Text of CheckBox1, CheckBox2, CheckBox5 and CheckBox6 changes. Their Checked
        ' state is left as it was, so cleaner choices survive a language switch.
        CheckBox1.Text = "Türkçe karakter içeren mailleri düzelt"
        CheckBox2.Text = "Maillin içinde iki nokta ve sonunda nokta olan mailleri kaldır."

        CheckBox5.Text = "Maillin içinde yanyana aynı harfden 3 ve daha fazla olduğunda mailli kaldır."
        CheckBox6.Text = "Maillin içinde yanyana  5 ve daha fazla rakam olduğunda mailli kaldır."

        Label8.Text = "Mailleriniz ile diğer yazılar veya karekterler arasında boşluk olmalıdır. Yoksa program bunu algılıyamaz ve mail adreslerini olduğu gibi ekler."
        TabPage1.Text = "Tekrarları Sil"
        Label2.Text = "Mail listenizdeki '' AYNI '' mail adreslerini, mail listenizden çıkartır. Her mailden 1 tane olmasını sağlar."
        TabPage7.Text = "Değiştirme"
        Label10.Text = "Tüm mail listenizdeki mevcut  kelimeleri veya uzantıları  bulur ve sizin  belirliyeceğiniz 2. bir kriter ile yer ""DEĞİŞTİRİR""."
        GroupBox5.Text = "Bul"
        GroupBox6.Text = "Değiştir"
        TabPage8.Text = "Listeden Seç"
        Label11.Text = "Sağ taraftan ekleyeceğiniz  kelimelere - maillere veya belirleyeceğiniz herhangi bir  uzantıya göre tarama yapar ve  bu kelimelerin geçtiği mail adreslerini farklı bir "" DOSYAYA KAYDEDER""."
        XpButton5.Text = "Ekle"
        XpButton6.Text = "Sil"
        GroupBox7.Text = "Kelimeyi yazın"
        TabPage6.Text = "Listeye göre sil"
        Label7.Text = "Farklı iki mail listesini karşılaştırır ve aynı mail adreslerini ""LİSTEDEN ÇIKARTIR""."
        GroupBox8.Text = "Silinecekler Listesi"
        TabPage2.Text = "Dosyaları Böl"
        Label3.Text = "Mail listenizdeki mail adreslerini, istediğiniz mail adedine göre  veya dosya adedine göre ""BÖLME""  işlemi yapar."
        RadioButton1.Text = "E-Mail sayısına göre"
        RadioButton2.Text = "Dosya sayısına göre"
        TabPage10.Text = "Sırala A - Z"
        Label9.Text = "Tüm mail listenizi ""A'dan Z'ye""  alfabetik olarak  sıralar."
        Label29.Text = "Tüm mail listenizi ""Domain'a göre""  A'dan Z' ye sıralar."
        ' SmoothProgressBar1 is given its waiting status through Text, the same property the
        ' labels use, and every routine resets it to the idle wording.
        SmoothProgressBar1.Text = "Durum: Beklemede"

        'buttons-----------

        btnDsyAc.Caption = "Dosyadan Aç"
        MatrixButton1.Caption = "Kaydet"
        btnAdd.Text = "Ekle"
        BtnSil.Text = "Sil"
        Button2.Text = "Ekle"
        Button1.Text = "Sil"
        Button5.Text = "Kriter Al"
        Button9.Text = "Kaydet"
        Button3.Text = "Gelişmiş"
        Button11.Text = "Ekle"
        Button10.Text = "Sil"
        MatrixButton2.Caption = "Dosya Aç"

        ' stop_button gets one resource for Image, Disable_image and Enable_image, so it shows the
        ' same picture in either state. Turkish uses Enable_image1, while each other language uses
        ' its own stop_ resource.
        stop_button.Image = My.Resources.Enable_image1

        stop_button.Disable_image = My.Resources.Enable_image1
        stop_button.Enable_image = My.Resources.Enable_image1
        'progrees_bar image 

        PictureBox1.Image = My.Resources.Enable_image
        PictureBox1.Disable_image = My.Resources.Enable_image
        PictureBox1.Enable_image = My.Resources.Enable_image

        'groupbox yazıları
        GroupBox1.Text = "E-mail Listesi"
        GroupBox3.Text = "E-Mail Listeleri"
        GroupBox4.Text = "Çıktı Listeleri"
        GroupBox9.Text = "Bölme Modu"
        GroupBox10.Text = "Sıralama Modu"

        ' These two items sit outside the MenuItem series, but every routine still rewrites them,
        ' so they never keep a previous language's text.
        KapatToolStripMenuItem.Text = "Kapat"
        ProgramıGösterToolStripMenuItem.Text = "Tam Ekran"


        ' UpdateStyles runs after all texts and images are assigned, so the form reapplies its
        ' styles once, with the new content in place. Every translate routine ends this way.
        Me.UpdateStyles()
    End Sub
    ''' <summary>
    ''' English counterpart of Translate_Turkish. It sets the same controls in the same order and
    ''' names the registration item "Register".
    ''' </summary>
    Private Sub Translate_English()
        ' Example: with demo False, this full-version text is the final title. With demo True and
        ' r_dil = 1, the second branch below replaces it.
        Me.Text = "Cool Mail Formatter 2.0 Full Version  'www.mailtools.example' "
        If demo = True Then
            KayıtToolStripMenuItem.Visible = True
            KayıtToolStripMenuItem.Text = "Register"
            ' If this routine ran while r_dil was still 0, the title would come out in Turkish
            ' while the rest turned English. MultiLanguage prevents that by setting r_dil to 1
            ' first.
            If r_dil = 0 Then
                Me.Text = "Cool Mail Formatter 2.0 - Demo Sürüm ' www.mailtools.example '"
            ElseIf r_dil = 1 Then
                Me.Text = "Cool Mail Formatter 2.0 - Demo Version ' www.mailtools.example '"
            ElseIf r_dil = 2 Then
                Me.Text = "Cool Mail Formatter 2.0 - Demoversion ' www.mailtools.example '"
            ElseIf r_dil = 3 Then
                Me.Text = "Cool Mail Formatter 2.0 – Versión demo ' www.mailtools.example '"
            ElseIf r_dil = 4 Then
                Me.Text = "Cool Mail Formatter 2.0 – Démonstration de la version '"
            ElseIf r_dil = 5 Then
                Me.Text = "Cool Mail Formatter 2.0 – Versione Demo ' www.mailtools.example '"
            End If

        End If

        'menü başlıkları
        MenuItem1.Text = "File"
        MenuItem2.Text = "Exit"
        MenuItem3.Text = "Operation"
        MenuItem4.Text = "About "
        MenuItem5.Text = "Program & About "
        MenuItem6.Text = "Visit Web Site "
        MenuItem7.Text = "Hide the Program "
        'dil menüsü
        MenuItem11.Text = "Language"
        ' These labels name each language in English, but the menu positions and the indexes their
        ' clicks send do not change.
        MenuItem12.Text = "Turkish"
        MenuItem13.Text = "English"
        MenuItem14.Text = "German"
        MenuItem15.Text = "Spanish"
        MenuItem16.Text = "French"
        MenuItem17.Text = "Italian"

        TabPage3.Text = "Combine"
        Label4.Text = "This COMBINES mail lists or mail addresses you have in seperate files."
        Button4.Text = "Add"
        Button6.Text = "Remove"
        TabPage4.Text = "Filter"

        Label5.Text = "This command ""FILTERS"" your mail list according to the criteria you will determine and saves it in a different file."
        Button7.Text = "Add"
        Button8.Text = "Remove"
        TabPage5.Text = "Cleaner"
        Label6.Text = "This removes the mail addresses which  include typing errors and ""CLEANS"" your mail list"""
        Label1.Text = "CLEANER SETTINGS "
        Label17.Text = "Here you can select the criteria in cleaner section."
        CheckBox1.Text = "correct the texts including Turkish characters"
        CheckBox2.Text = "Remove the mails including double dots and having dots at end."

        CheckBox5.Text = "Remove the mails including same letters written alongside 3 times or more."
        CheckBox6.Text = "Remove the mails including 5 or more numbers written alongside."

        Label8.Text = "There should be spaces between your mails and other writings and characters. Otherwise the prgoram cannot detect this and adds the mail addresses as they are."
        TabPage1.Text = "Remove Repetitions "
        Label2.Text = "This removes ""SAME"" mail addresses in your mail list. It provides you to have 1 from each mail address."
        TabPage7.Text = "Replacing"
        Label10.Text = "This finds all the present words and extensions in your mail list and ""REPLACES"" them with a 2nd criteria  you will determine."
        GroupBox5.Text = "Find"
        GroupBox6.Text = "Replace"
        TabPage8.Text = "Select from the list"
        Label11.Text = "This makes a scan according to the words – mails you will add from right side or according to any extension you will determine and saves the e-mails including these words into another"" FILE ""."
        XpButton5.Text = "Add"
        XpButton6.Text = "Remove"
        GroupBox7.Text = "Write the word"
        TabPage6.Text = "Remove accoridng to the list"
        Label7.Text = "Compares two different mail lists and ""EXCLUDES"" the same mail lists from the list."
        GroupBox8.Text = "List of Items to be Removed"
        TabPage2.Text = "Divide the Files"
        Label3.Text = "According to number of mails or number of files you desired, this ""DIVIDES"" mail addresses in your mail list."
        RadioButton1.Text = "According to number of e-mails"
        RadioButton2.Text = "According to number of files"
        TabPage10.Text = "Sort as A - Z"
        Label9.Text = "This sorts your whole e-mail list alphabetically as ""A to Z""."
        Label29.Text = "This sorts your whole e-mail list  as ""Domain""."
        SmoothProgressBar1.Text = "Status: Pending"
        'buttons-----------

        btnDsyAc.Caption = "From File"
        MatrixButton1.Caption = "Save"
        btnAdd.Text = "Add"
        BtnSil.Text = "Remove"
        Button2.Text = "Add"
        Button1.Text = "Remove"
        Button5.Text = "Take Criteria"
        Button9.Text = "Save"
        Button3.Text = "Advance"
        Button11.Text = "Add"
        Button10.Text = "Remove"
        MatrixButton2.Caption = "Open File"

        ' English uses stop_en and start_en for the two picture controls. Each language routine
        ' names its own pair of resources, so adding a language means adding or reusing such a
        ' pair in My.Resources.
        stop_button.Image = My.Resources.stop_en
        stop_button.Disable_image = My.Resources.stop_en
        stop_button.Enable_image = My.Resources.stop_en
        'progrees_bar image 

        PictureBox1.Image = My.Resources.start_en
        PictureBox1.Disable_image = My.Resources.start_en
        PictureBox1.Enable_image = My.Resources.start_en

        'groupbox yazıları
        GroupBox1.Text = "E-mail List"
        GroupBox3.Text = "E-Mail Lists"
        GroupBox4.Text = "Output Lists"
        GroupBox9.Text = "Divine Mode"
        GroupBox10.Text = "Sort Mode"

        KapatToolStripMenuItem.Text = "Close"
        ProgramıGösterToolStripMenuItem.Text = "Full Screen"


        Me.UpdateStyles()
    End Sub
    ''' <summary>
    ''' German counterpart. Its structure is identical to the Turkish and English routines, so a
    ''' control added to one of them has to be added here as well to avoid a stale caption.
    ''' </summary>
    Private Sub Translate_German()
        Me.Text = "Cool Mail Formatter 2.0 Vollversion    'www.mailtools.example' "
        If demo = True Then
            KayıtToolStripMenuItem.Visible = True
            ' The registration item gets the same text as in the English routine. The title branch
            ' still depends only on r_dil.
            KayıtToolStripMenuItem.Text = "Register"
            If r_dil = 0 Then
                Me.Text = "Cool Mail Formatter 2.0 - Demo Sürüm ' www.mailtools.example '"
            ElseIf r_dil = 1 Then
                Me.Text = "Cool Mail Formatter 2.0 - Demo Version ' www.mailtools.example '"
            ElseIf r_dil = 2 Then
                Me.Text = "Cool Mail Formatter 2.0 - Demoversion ' www.mailtools.example '"
            ElseIf r_dil = 3 Then
                Me.Text = "Cool Mail Formatter 2.0 – Versión demo ' www.mailtools.example '"
            ElseIf r_dil = 4 Then
                Me.Text = "Cool Mail Formatter 2.0 – Démonstration de la version '"
            ElseIf r_dil = 5 Then
                Me.Text = "Cool Mail Formatter 2.0 – Versione Demo ' www.mailtools.example '"
            End If

        End If
        'menüler
        'menü başlıkları
        MenuItem1.Text = "Ordner"
        MenuItem2.Text = "Ausgang"
        MenuItem3.Text = "Aktion"
        MenuItem4.Text = "Über"
        MenuItem5.Text = "Programm &Über"
        ' The ampersand makes Z the access key for the web site item in German.
        MenuItem6.Text = "&Zur Website gehen"
        MenuItem7.Text = "Das Programm verbergen"
        'dil menüsü
        MenuItem11.Text = "Sprache"
        MenuItem12.Text = "Türkisch"
        MenuItem13.Text = "Englisch"
        MenuItem14.Text = "Deutsch"
        MenuItem15.Text = "Spanisch"
        MenuItem16.Text = "Französisch"
        MenuItem17.Text = "Italienisch"
        'tab yazıları

        TabPage3.Text = "Zusammenfügen"
        Label4.Text = "FÜGT Ihre Mail-Listen oder Mail-Adressen aus unterschiedlichen Ordnern 'ZUSAMMEN'."
        Button4.Text = "Hinzufügen"
        Button6.Text = "Löschen"
        TabPage4.Text = "Filter"
        Label5.Text = """FILTERT"" Ihre Mail-Liste nach Ihren festgesetzten Kriterien und speichert in einen anderen Ordner."
        Button7.Text = "Hinzufügen"
        Button8.Text = "Löschen"

        TabPage5.Text = "Reiniger"
        Label6.Text = "Entfernt Mail-Adressen, die Tippfehler beinhalten und ""REINIGT"" Ihre Mail-Liste"
        Label1.Text = "REINIGER-EINSTELLUNGEN"
        Label17.Text = "Die Kriterien des Reinigungsbereichs können Sie hier auswählen."

        CheckBox1.Text = "Korrigiere diejenigen Mails, die türkische Zeichen beinhalten"
        CheckBox2.Text = "Entferne diejenigen Mails, die zwei Punkte und am Ende einen Punkt beinhalten."

        CheckBox5.Text = "Entferne diejenigen Mails, wenn sie 3 oder mehr gleiche Zeichen nebeneinander beinhalten."
        CheckBox6.Text = "Entferne diejenigen Mails, wenn sie 5 oder mehr gleiche Zahlen nebeneinander beinhalten."

        Label8.Text = "Zwischen Ihren Mails und anderen Schriften oder Zeichen muss ein Leerzeichen sein. Andernfalls kanns das Programm nicht wahrnehmen und fügt die Mail-Adressen so wie sie sind, ein."
        TabPage1.Text = "Lösche Wiederholungen"
        Label2.Text = "Entfernt '' DIESELBEN '' Mail-Adressen aus Ihrer Mail-Liste. Sorgt dafür, dass sich jeweils 1 Mail-Adresse befindet, die genauso lautet."
        TabPage7.Text = "Austauschen"
        Label10.Text = "Findet bestehende Wörter oder Endungen aus Ihrer gesamten Mail-Liste und ""TAUSCHT"" diese mit der von Ihnen gewählten 2. Kriterie aus."
        GroupBox5.Text = "Finde"
        GroupBox6.Text = "Tausche aus"
        TabPage8.Text = "Wähle aus der Liste"
        Label11.Text = "Sucht Wörter, die Sie von der linken Seite hinzufügen werden, Mails oder irgendeine Endung, die von Ihnen festgesetzt wird ab und ""SPEICHERT"" die Mail-Adressen, in denen diese Wörter vorkommen, unter einem anderen ""ORDNER""."
        XpButton5.Text = "Hinzufügen"
        XpButton6.Text = "Löschen"
        GroupBox7.Text = "Schreiben Sie das Wort hin"
        TabPage6.Text = "Gemäss Liste Löschen"
        Label7.Text = "Vergleicht zwei unterschiedliche Mail-Listen und ENTFERNT gleich vorkommende Mail-Adressen aus der ""LISTE""."
        GroupBox8.Text = "Liste der zu Löschenden"
        TabPage2.Text = "Ordner Teilen"
        Label3.Text = """TEILT"" Ihre Mail-Adressen aus Ihrer Mail-Liste nach Mail- oder Ordner-Anzahl."
        RadioButton1.Text = "Nach Mail-Anzahl"
        RadioButton2.Text = "Nach Ordner-Anzahl"
        TabPage10.Text = "Ordne von A - Z"
        Label9.Text = "Ordnet Ihre gesamte Mail-Liste in alphabetischer Reihenfolge ""von A - Z""."
        Label29.Text = "Ordnet Ihre gesamte Mail-Liste in Reihenfolge ""von Domain""."
        SmoothProgressBar1.Text = "Status: Wartet"
        'buttons-----------

        btnDsyAc.Caption = "Aus Datei"
        MatrixButton1.Caption = "Sichern"
        btnAdd.Text = "Hinzufügen"
        BtnSil.Text = "Entfernen"
        Button2.Text = "Hinzufügen"
        Button1.Text = "Entfernen"
        Button5.Text = "Nehmen Kriterien"
        Button9.Text = "Sichern"
        ' Button3 gets the same text here as in the English, Spanish, French and Italian routines.
        ' Only the Turkish routine uses a different word.
        Button3.Text = "Advance"
        Button11.Text = "Hinzufügen"
        Button10.Text = "Entfernen"
        ' MatrixButton2 gets the same caption as btnDsyAc in this language.
        MatrixButton2.Caption = "Aus Datei"

        ' stoppen_ger and start_ger below supply the German pictures, each assigned to all three
        ' image properties.
        stop_button.Image = My.Resources.stoppen_ger

        stop_button.Disable_image = My.Resources.stoppen_ger
        stop_button.Enable_image = My.Resources.stoppen_ger
        'progrees_bar image 

        PictureBox1.Image = My.Resources.start_ger
        PictureBox1.Disable_image = My.Resources.start_ger
        PictureBox1.Enable_image = My.Resources.start_ger

        'groupbox yazıları
        GroupBox1.Text = "E-Mail-Liste"
        GroupBox3.Text = "E-Mail-Listen"
        GroupBox4.Text = "Output-Listen"
        GroupBox9.Text = "Göttliche Mode"
        GroupBox10.Text = "Sortieren Mode"

        KapatToolStripMenuItem.Text = "Schliessen"
        ProgramıGösterToolStripMenuItem.Text = "Vollbild-Fenster"


        Me.UpdateStyles()
    End Sub
    ''' <summary>
    ''' Spanish counterpart. It names the registration item "Registro", the same text the Italian
    ''' routine uses.
    ''' </summary>
    Private Sub Translate_Spanish()
        Me.Text = "Cool Mail Formatter 2.0 Versión completo  'www.mailtools.example' "
        If demo = True Then
            KayıtToolStripMenuItem.Visible = True
            KayıtToolStripMenuItem.Text = "Registro"
            ' Through MultiLanguage(3), the branches for 0, 1 and 2 fail and the fourth sets the
            ' Spanish demo title.
            If r_dil = 0 Then
                Me.Text = "Cool Mail Formatter 2.0 - Demo Sürüm ' www.mailtools.example '"
            ElseIf r_dil = 1 Then
                Me.Text = "Cool Mail Formatter 2.0 - Demo Version ' www.mailtools.example '"
            ElseIf r_dil = 2 Then
                Me.Text = "Cool Mail Formatter 2.0 - Demoversion ' www.mailtools.example '"
            ElseIf r_dil = 3 Then
                Me.Text = "Cool Mail Formatter 2.0 – Versión demo ' www.mailtools.example '"
            ElseIf r_dil = 4 Then
                Me.Text = "Cool Mail Formatter 2.0 – Démonstration de la version '"
            ElseIf r_dil = 5 Then
                Me.Text = "Cool Mail Formatter 2.0 – Versione Demo ' www.mailtools.example '"
            End If

        End If
        'menüler
        'menü başlıkları
        MenuItem1.Text = "Archivo"
        MenuItem2.Text = "Salida"
        MenuItem3.Text = "Acción"
        MenuItem4.Text = "Sobre"
        MenuItem5.Text = "Programa &Sobre"
        ' The ampersand makes V the access key for the web site item.
        MenuItem6.Text = "&Vaya al sitio de Web"
        MenuItem7.Text = "Esconda Programa"
        'dil menüsü
        MenuItem11.Text = "Lengua"
        MenuItem12.Text = "Turco"
        MenuItem13.Text = "Inglés"
        MenuItem14.Text = "Alemán"
        MenuItem15.Text = "Español"
        MenuItem16.Text = "Francés"
        MenuItem17.Text = "Italiano"
        'tab yazıları

        TabPage3.Text = "Una"
        Label4.Text = " ""UNE"" tus direcciónes de las listas de personas a quienes se mandan correos o de las direcciónes de correos en diversas carpetas"
        Button4.Text = "Añade"
        Button6.Text = "Borre"
        TabPage4.Text = "Filtro"
        Label5.Text = "Según los criterias que determinarás ahorra tu lista de personas a quienes se mandan correos en un diverso archivo con una cierta  "" Filtración ""."
        Button7.Text = "Añade"
        Button8.Text = "Borre"


        TabPage5.Text = "Limpiador"
        Label6.Text = "Quita las direcciónes del correos que contienen errores de mecanografía y ""LIMPIA"" tu lista de personas a quienes se mandan correos."
        Label1.Text = "AJUSTES DE LIMPIADOR"
        Label17.Text = "Puedes elegir los criterias para limpiador de aquí."

        CheckBox1.Text = "Corrija los correos (E-mails) que contienen letras turcas"
        CheckBox2.Text = "Quitar los correos (E-mails)que contienen dos puntos y que terminan con los puntos."

        CheckBox5.Text = "Quitar el correo cuando hay 3 o más de las mismas letras de lado a lado."
        CheckBox6.Text = "Quitar el correo cuando hay 5 o más de las mismas letras de lado a lado."

        Label8.Text = "Debe haber un cierto espacio entre tus correos y los otros artículos. Si no, el programa no puede percibir esto y no agrega los direcciónes de correos  mientras que son."
        TabPage1.Text = "Borre repeticiónes"
        Label2.Text = "Quita las ""mismas"" direcciónes del correo de tu lista. Hace cada dirección del correo para ser una vez en la lista."
        TabPage7.Text = "No cambies"
        Label10.Text = "Encuentra todas las palabras o partes extendidas en tus correos y los ""CAMBIA"" por los criterios secundarios que determinarás."
        GroupBox5.Text = "Busque"
        GroupBox6.Text = "Cambie"
        TabPage8.Text = "Recoja de la lista"
        Label11.Text = " Busca a fondo según las palabras que puedes agregar del derecho o de las piezas extendidas que puedes determinar y ""AHORRA EL CORREO TRATA CONTENER ESTAS PALABRAS EN OTRO ARCHIVO""."
        XpButton5.Text = "Añade"
        XpButton6.Text = "Borre"
        GroupBox7.Text = "Escriba la palabra"
        TabPage6.Text = "Borre según la lista"
        Label7.Text = "Compara dos diversas listas y ""QUITA LAS MISMAS DIRECCIÓN DEL CORREO DE LA LISTA""."
        GroupBox8.Text = "Lista de artículos que se suprimirán"
        TabPage2.Text = "Divida los archivos"
        Label3.Text = "  ""Divide"" las direcciónes del correo en tu lista según el número de correos o el número de archivos."
        RadioButton1.Text = "Según el número de correos"
        RadioButton2.Text = "Según el número de archivos"
        TabPage10.Text = "Puesto en orden de A a Z"
        Label9.Text = "Pone toda tu lista del correo en el orden alfabético ""de A a Z""."
        Label29.Text = "Pone toda tu lista del correo en el orden  ""de Domain""."
        SmoothProgressBar1.Text = "Estado:Esperando"
        'buttons-----------

        btnDsyAc.Caption = "Abierto de archivo"
        MatrixButton1.Caption = "Salvar"
        btnAdd.Text = "Agregar"
        BtnSil.Text = "Eliminar"
        Button2.Text = "Agregar"
        Button1.Text = "Eliminar"
        Button5.Text = "Tome criterios"
        Button9.Text = "Salvar"
        Button3.Text = "Advance"
        Button11.Text = "Agregar"
        Button10.Text = "Eliminar"
        ' As in German, MatrixButton2 and btnDsyAc share one caption.
        MatrixButton2.Caption = "Abierto de archivo"

        ' stop_sp and start_sp are the Spanish resources used for both picture controls.
        stop_button.Image = My.Resources.stop_sp

        stop_button.Disable_image = My.Resources.stop_sp
        stop_button.Enable_image = My.Resources.stop_sp
        'progrees_bar image 

        PictureBox1.Image = My.Resources.start_sp
        PictureBox1.Disable_image = My.Resources.start_sp
        PictureBox1.Enable_image = My.Resources.start_sp

        'groupbox yazıları
        GroupBox1.Text = "E-mail Lista"
        GroupBox3.Text = "E-mail listas"
        GroupBox4.Text = "Listas de salida"
        GroupBox9.Text = "Modo Divino"
        GroupBox10.Text = "Ordenar Modo"

        KapatToolStripMenuItem.Text = "Cierre"
        ProgramıGösterToolStripMenuItem.Text = "Pantalla llena"


        Me.UpdateStyles()
    End Sub

#Region "translates"

    ''' <summary>
    ''' French counterpart, written with a reused Boolean boo and nested If/Else in place of ElseIf.
    ''' For every r_dil value it reaches the same title as the other routines' chains.
    ''' </summary>
    Private Sub Translate_French()
        Me.Text = "Cool Mail Formatter 2.0 Version entière  'www.mailtools.example' "
        ' boo starts as a copy of demo. Reassigning boo below never touches demo itself.
        Dim boo As Boolean = demo
        If boo = True Then
            KayıtToolStripMenuItem.Visible = True
            KayıtToolStripMenuItem.Text = "Registre"
            ' In this statement, the first = is assignment and the second is comparison, so boo
            ' becomes True only when r_dil is 0. Example: with r_dil = 4, the tests for 0 to 3
            ' give False and the fifth gives True, selecting the French demo title.
            boo = r_dil = 0
            If boo = True Then
                Me.Text = "Cool Mail Formatter 2.0 - Demo Sürüm ' www.mailtools.example '"
            Else
                boo = r_dil = 1
                If boo = True Then
                    Me.Text = "Cool Mail Formatter 2.0 - Demo Version ' www.mailtools.example '"
                Else
                    boo = r_dil = 2
                    If boo = True Then
                        Me.Text = "Cool Mail Formatter 2.0 - Demoversion ' www.mailtools.example '"
                    Else
                        boo = r_dil = 3
                        If boo = True Then
                            Me.Text = "Cool Mail Formatter 2.0 – Versión demo ' www.mailtools.example '"
                        Else
                            boo = r_dil = 4
                            If boo = True Then
                                Me.Text = "Cool Mail Formatter 2.0 – Démonstration de la version '"
                            Else
                                boo = r_dil = 5
                                ' When r_dil is outside 0 to 5, this last test also fails and the
                                ' full-version title set at the top remains.
                                If boo = True Then Me.Text = "Cool Mail Formatter 2.0 – Versione Demo ' www.mailtools.example '"
                            End If
                        End If
                    End If
                End If
            End If
        End If
        ' Statements joined by colons run left to right, exactly as separate lines would. This
        ' line covers the same seven menu items as the other routines, with V as the access key
        ' for the web site item.
        MenuItem1.Text = "Document" : MenuItem2.Text = "Fermer" : MenuItem3.Text = "Opération" : MenuItem4.Text = "À propos de " : MenuItem5.Text = "Programmes et extensions" : MenuItem6.Text = "&Visitez le site Internet" : MenuItem7.Text = "Cachez il Programmle Programme "
        ' The language items keep the fixed index order used by the Click handlers.
        MenuItem11.Text = "Langue" : MenuItem12.Text = "Turc" : MenuItem13.Text = "Anglais" : MenuItem14.Text = "Allemand" : MenuItem15.Text = "Espagnol" : MenuItem16.Text = "Français" : MenuItem17.Text = "Italien"
        TabPage3.Text = "Combinez" : Label4.Text = "Celui-ci COMBINE les listes ou les adresses e-mails dans des fichiers séparés." : Button4.Text = "Ajouter" : Button6.Text = "Enlever"
        TabPage4.Text = "Filtre" : Label5.Text = "Cette option ""FILTRES"" votre liste d’adresses selon les critères choisis par vous et l’enregistrer dans un autre document." : Button7.Text = "Ajouter" : Button8.Text = "Enlever"
        ' This line holds the whole cleaner tab: its caption, both descriptive labels, the four
        ' check boxes and Label8, in the same order as the other routines.
        TabPage5.Text = "Nettoyage" : Label6.Text = "Cela enlève l’email Adresseses qui inclut des erreurs de battre et ""il Nettoie"" votre liste de email""" : Label1.Text = "OPTIONS NETTOYAGE " : Label17.Text = "Ici vous pouvez sélectionner les critères dans la section NETTOYAGE." : CheckBox1.Text = "Corrigez les textes y compris les lettres turques" : CheckBox2.Text = "Enlever les email qui a des doubles points ou le point à la fin." : CheckBox5.Text = "Enlever les emails qui ont la même lettre répété 3 fois ou plus un après l’autre." : CheckBox6.Text = "Enlever les emails qui ont 5 ou plus d’écrit des nombres un après les autres." : Label8.Text = " Il doit être d’ espace entre vos emails et les autres lettres ou écrit. Autrement le programme n’a pas la possibilité de vérifier les emails et feuilles comme ils sont."
        TabPage1.Text = "Enlever les répétitions " : Label2.Text = "Ceci enlève la ""Même"" adresses email dans votre liste d’envoi. Vous aurez la possibilité d’avoir tous les e-mails adresse par écrit une fois."
        TabPage7.Text = "Remplacez" : Label10.Text = "Cela permettra de trouver tous les mots et les extensions dans votre liste d’email et il ""REPLACE"" avec une 2ème critères que vous définirez." : GroupBox5.Text = "Rechercher" : GroupBox6.Text = "Remplacez"
        ' Concatenating vbTab appends a tab character to the GroupBox7 caption. Label7, Label3 and
        ' SmoothProgressBar1 below get the same trailing tab in this routine.
        TabPage8.Text = "Sélectionnez dans la liste" : Label11.Text = "Cela fera un balayage selon les termes des courriers électroniques que vous devez ajouter du côté droit ou selon certaines extensions que vous définirez et il enregistre les e-mails d’inclure ces mots dans un autre"" DOCUMENT ""." : XpButton5.Text = "Ajouter" : XpButton6.Text = "Supprimer" : GroupBox7.Text = "Ecrire le mot" & vbTab
        TabPage6.Text = "Enlever conformément à la liste" : Label7.Text = "Compare deux différentes listes de courrier et ""EXCLUT"" les mêmes listes de diffusion de la liste" & vbTab & "." : GroupBox8.Text = "Liste des postes à enlever "
        TabPage2.Text = "Répartissez les fichiers" : Label3.Text = "Selon le nombre de mails ou le nombre de fichiers que vous le souhaitez, ce ""SÉPARE"" mail du destinataire dans votre liste d’adresses" & vbTab & "." : RadioButton1.Text = "Selon le nombre d’e-mails" : RadioButton2.Text = "Selon le nombre de fichiers"
        TabPage10.Text = "TriA-z" : Label9.Text = "Cette sorte l’ensemble de votre e-mail liste par ordre alphabétique "" A à Z ." : Label29.Text = "Cette sorte l’ensemble de votre e-mail liste par ordre "" Domain ." : SmoothProgressBar1.Text = "Situation: En attendant" & vbTab
        btnDsyAc.Caption = "À partir du fichier" : MatrixButton1.Caption = "Sauver"
        btnAdd.Text = "Ajouter" : BtnSil.Text = "Supprimer" : Button2.Text = "Ajouter" : Button1.Text = "Supprimer" : Button5.Text = "Prendre Critères" : Button9.Text = "Sauver" : Button3.Text = "Advance" : Button11.Text = "Ajouter" : Button10.Text = "Supprimer"
        MatrixButton2.Caption = "À partir du fichier"
        ' stop_fr goes to all three stop_button image properties.
        stop_button.Image = My.Resources.stop_fr : stop_button.Disable_image = My.Resources.stop_fr : stop_button.Enable_image = My.Resources.stop_fr
        ' The Me. prefix changes nothing; it is the same PictureBox1 the other routines address
        ' without it.
        Me.PictureBox1.Image = My.Resources.start_fr : Me.PictureBox1.Disable_image = My.Resources.start_fr : Me.PictureBox1.Enable_image = My.Resources.start_fr
        GroupBox1.Text = "E-mail List" : GroupBox3.Text = "E-mail listes" : GroupBox4.Text = "Listes de sortie"
        GroupBox9.Text = "Divine Mode" : GroupBox10.Text = "Trier Mode"
        KapatToolStripMenuItem.Text = "Fermez" : ProgramıGösterToolStripMenuItem.Text = "Écran entier"
        Me.UpdateStyles()

    End Sub

    ''' <summary>
    ''' Italian counterpart, built exactly like Translate_French, with the boo chain and
    ''' colon-joined assignments.
    ''' </summary>
    Private Sub Translate_Italiano()
        Me.Text = "Cool Mail Formatter 2.0 Versione intera  'www.mailtools.example' "
        ' As in French, only the local boo is reassigned and demo stays unchanged.
        Dim boo As Boolean = demo
        If boo = True Then
            KayıtToolStripMenuItem.Visible = True
            KayıtToolStripMenuItem.Text = "Registro"
            boo = r_dil = 0
            If boo = True Then
                Me.Text = "Cool Mail Formatter 2.0 - Demo Sürüm ' www.mailtools.example '"
            Else
                boo = r_dil = 1
                If boo = True Then
                    Me.Text = "Cool Mail Formatter 2.0 - Demo Version ' www.mailtools.example '"
                Else
                    boo = r_dil = 2
                    If boo = True Then
                        Me.Text = "Cool Mail Formatter 2.0 - Demoversion ' www.mailtools.example '"
                    Else
                        boo = r_dil = 3
                        If boo = True Then
                            Me.Text = "Cool Mail Formatter 2.0 – Versión demo ' www.mailtools.example '"
                        Else
                            boo = r_dil = 4
                            If boo = True Then
                                Me.Text = "Cool Mail Formatter 2.0 – Démonstration de la version '"
                            Else
                                ' Example: through MultiLanguage(5), every earlier comparison is
                                ' False and this one gives True, so the Italian demo title
                                ' replaces the full-version one.
                                boo = r_dil = 5
                                If boo = True Then Me.Text = "Cool Mail Formatter 2.0 – Versione Demo ' www.mailtools.example '"
                            End If
                        End If
                    End If
                End If
            End If
        End If
        ' Same seven menu items as the other routines, with an ampersand marking the access key of
        ' the web site item.
        MenuItem1.Text = "Documento" : MenuItem2.Text = "Esci" : MenuItem3.Text = "Operazione" : MenuItem4.Text = "Riguardo a " : MenuItem5.Text = "Programmi e correlati " : MenuItem6.Text = "&visita il Sito Web" : MenuItem7.Text = "Nascondi il Programma "
        MenuItem11.Text = "Lingua" : MenuItem12.Text = "Turco" : MenuItem13.Text = "Inglese" : MenuItem14.Text = "Tedesco" : MenuItem15.Text = "Spagnolo" : MenuItem16.Text = "Francese" : MenuItem17.Text = "Italiano"
        TabPage3.Text = "Unisci" : Label4.Text = "Questa opzione UNISCE le liste di posta o gli indirizzi email presenti in documenti separati." : Button4.Text = "Aggiungi" : Button6.Text = "Rimuovi"
        TabPage4.Text = "Filtro" : Label5.Text = "Questa opzione ""FILTRA"" la vostra lista di posta in accordo ai criteri scelti da voi e la salva in un documento diverso." : Button7.Text = "Aggiungi" : Button8.Text = "Rimuovi"
        TabPage5.Text = "Pulizia" : Label6.Text = "Questa opzione rimuove gli indirizzi email che includono errori di battitura e ""PULISCE"" la tua lista email""" : Label1.Text = "OPZIONI PULIZIA " : Label17.Text = "Qui puoi selezionare i criteri nella sezione pulizia." : CheckBox1.Text = "Correggi i testi includendo le lettere turche" : CheckBox2.Text = "Rimuovere gli indirizzi email che hanno doppi punti o il punto alla fine." : CheckBox5.Text = "Rimuovere gli indirizzi email che hanno la stessa lettera ripetuta 3 volte o più una dopo l’altra." : CheckBox6.Text = "Rimuovere gli indirizzi email che hanno 5 o più numeri scritti uno dopo l’altro." : Label8.Text = "Ci deve essere spazio tra le tue email e le altre lettere o scritte. Altrimenti il programma non ha la possibilità di controllarle e le lascia così come sono."
        TabPage1.Text = "Rimuovi le ripetizioni " : Label2.Text = "Questa opzione rimuove gli ""STESSI"" indirizzi email presenti nella tua lista di posta. Da la possibilità di avere ogni indirizzo email scritto una singola volta."
        TabPage7.Text = "Sostituisci" : Label10.Text = "Questa opzione trova tutte le parole presenti e gli annessi nella tua lista email e li ""SOSTITUISCE"" con un 2° criterio che tu determinerai." : GroupBox5.Text = "Trova" : GroupBox6.Text = "Sostituisci"
        ' No tab is appended to the Italian captions, unlike the French ones.
        TabPage8.Text = "Seleziona dalla lista" : Label11.Text = "Questa opzione fa una scansione in accordo alle parole – delle email che aggiungerai dal lato destro o in accordo ad alcuni annessi che determinerai e salva le email incluedendo queste parole in un altro"" DOCUMENTO ""." : XpButton5.Text = "Aggiungi" : XpButton6.Text = "Rimuovi" : GroupBox7.Text = "Scrivi la parola"
        TabPage6.Text = "Rimuovi in accordo alla lista" : Label7.Text = "Metti a confronto due liste di indirizzi email e ""ESCLUDI"" le stesse liste di email dalla lista." : GroupBox8.Text = "Lista di unità da rimuovere "
        TabPage2.Text = "Dividi i documenti" : Label3.Text = "in accordo al numero di email o al numero di documenti che desideri, questa opzione ""DIVIDE"" gli indirizzi email nella tua lista email." : RadioButton1.Text = "In accordo al numero di email" : RadioButton2.Text = "In accordo al numero di Documenti"
        TabPage10.Text = "Classifica come A - Z" : Label9.Text = "Questa opzione clessifica l'intera lista delle tue email in ordine alfabetico da ""A a Z""." : Label29.Text = "Questa opzione clessifica l'intera lista delle tue email in ordine da ""Domain""." : SmoothProgressBar1.Text = "Stato: in attesa"
        btnDsyAc.Caption = "Da file" : MatrixButton1.Caption = "Salvare"
        ' Button3 again gets the same text as in the other non-Turkish routines.
        btnAdd.Text = "Aggiungere" : BtnSil.Text = "Rimuovere" : Button2.Text = "Aggiungere" : Button1.Text = "Rimuovere" : Button5.Text = "Prendete Criteri" : Button9.Text = "Salvare" : Button3.Text = "Advance" : Button11.Text = "Aggiungere" : Button10.Text = "Rimuovere"
        MatrixButton2.Caption = "Da file"
        ' stop_it and start_it below supply the Italian pictures for both controls.
        stop_button.Image = My.Resources.stop_it : stop_button.Disable_image = My.Resources.stop_it : stop_button.Enable_image = My.Resources.stop_it
        Me.PictureBox1.Image = My.Resources.start_it : Me.PictureBox1.Disable_image = My.Resources.start_it : Me.PictureBox1.Enable_image = My.Resources.start_it
        GroupBox1.Text = "E-mail List" : GroupBox3.Text = "E-mail elenchi" : GroupBox4.Text = "Elenco di uscita"
        GroupBox9.Text = "Modalità Divina" : GroupBox10.Text = "Ordina Mode"
        KapatToolStripMenuItem.Text = "Chiudi" : ProgramıGösterToolStripMenuItem.Text = "Schermo intero"
        ' UpdateStyles closes the routine, as in the other five, after all texts and images are
        ' set.
        Me.UpdateStyles()

    End Sub

#End Region

End Class
