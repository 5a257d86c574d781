Imports Mytab
Imports SPB
Imports XPButton
Imports System.Threading.Thread
Imports System.Net.Mail
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.GroupBox4 = New System.Windows.Forms.GroupBox
        Me.MatrixButton1 = New Mytab.Mytab.MATRIXButton
        Me.txt0savefile = New System.Windows.Forms.TextBox
        Me.SmoothProgressBar2 = New SPB.SmoothProgressBar
        Me.ProgressBar1 = New SPB.SmoothProgressBar
        Me.XpButton2 = New XPButton.XPButton
        Me.SmoothProgressBar1 = New SPB.SmoothProgressBar
        Me.StatusBar1 = New System.Windows.Forms.StatusBar
        Me.StatusBarPanel1 = New System.Windows.Forms.StatusBarPanel
        Me.StatusBarPanel2 = New System.Windows.Forms.StatusBarPanel
        Me.StatusBarPanel3 = New System.Windows.Forms.StatusBarPanel
        Me.XpButton1 = New XPButton.XPButton
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog
        Me.SaveFileDialog1 = New System.Windows.Forms.SaveFileDialog
        Me.emailpanel = New System.Windows.Forms.Panel
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.btnDsyAc = New Mytab.Mytab.MATRIXButton
        Me.txt0email = New System.Windows.Forms.TextBox
        Me.XpButton3 = New XPButton.XPButton
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.NotifyIcon1 = New System.Windows.Forms.NotifyIcon(Me.components)
        Me.ContextMenuStrip1 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.ProgramıGösterToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.KapatToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ContextMenu1 = New System.Windows.Forms.ContextMenu
        Me.MenuItem10 = New System.Windows.Forms.MenuItem
        Me.MenuItem9 = New System.Windows.Forms.MenuItem
        Me.MenuItem8 = New System.Windows.Forms.MenuItem
        Me.ImageList1 = New System.Windows.Forms.ImageList(Me.components)
        Me.Label18 = New System.Windows.Forms.Label
        Me.Label24 = New System.Windows.Forms.Label
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip
        Me.MenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.MenuItem2 = New System.Windows.Forms.ToolStripMenuItem
        Me.MenuItem3 = New System.Windows.Forms.ToolStripMenuItem
        Me.MenuItem7 = New System.Windows.Forms.ToolStripMenuItem
        Me.MenuItem4 = New System.Windows.Forms.ToolStripMenuItem
        Me.MenuItem5 = New System.Windows.Forms.ToolStripMenuItem
        Me.MenuItem6 = New System.Windows.Forms.ToolStripMenuItem
        Me.MenuItem11 = New System.Windows.Forms.ToolStripMenuItem
        Me.MenuItem12 = New System.Windows.Forms.ToolStripMenuItem
        Me.MenuItem13 = New System.Windows.Forms.ToolStripMenuItem
        Me.MenuItem14 = New System.Windows.Forms.ToolStripMenuItem
        Me.MenuItem15 = New System.Windows.Forms.ToolStripMenuItem
        Me.MenuItem16 = New System.Windows.Forms.ToolStripMenuItem
        Me.MenuItem17 = New System.Windows.Forms.ToolStripMenuItem
        Me.KayıtToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.bannerpanel = New System.Windows.Forms.Panel
        Me.TabControl1 = New Cool_Mail_Formatter.CustomTabControl
        Me.TabPage3 = New System.Windows.Forms.TabPage
        Me.BtnSil = New System.Windows.Forms.Button
        Me.btnAdd = New System.Windows.Forms.Button
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.ListBox1 = New System.Windows.Forms.ListBox
        Me.PictureBox7 = New System.Windows.Forms.PictureBox
        Me.PictureBox6 = New System.Windows.Forms.PictureBox
        Me.Button6 = New XPButton.XPButton
        Me.Button4 = New XPButton.XPButton
        Me.Label4 = New System.Windows.Forms.Label
        Me.TabPage4 = New System.Windows.Forms.TabPage
        Me.Button1 = New System.Windows.Forms.Button
        Me.Button9 = New System.Windows.Forms.Button
        Me.Button5 = New System.Windows.Forms.Button
        Me.txtaddfiltre = New System.Windows.Forms.TextBox
        Me.Button2 = New System.Windows.Forms.Button
        Me.PictureBox10 = New System.Windows.Forms.PictureBox
        Me.PictureBox9 = New System.Windows.Forms.PictureBox
        Me.Button7 = New XPButton.XPButton
        Me.ListBox2 = New System.Windows.Forms.ListBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.Button8 = New XPButton.XPButton
        Me.TabPage5 = New System.Windows.Forms.TabPage
        Me.Button3 = New System.Windows.Forms.Button
        Me.Panel22 = New System.Windows.Forms.Panel
        Me.Panel23 = New System.Windows.Forms.Panel
        Me.Label1 = New System.Windows.Forms.Label
        Me.CheckBox6 = New System.Windows.Forms.CheckBox
        Me.CheckBox2 = New System.Windows.Forms.CheckBox
        Me.CheckBox5 = New System.Windows.Forms.CheckBox
        Me.CheckBox1 = New System.Windows.Forms.CheckBox
        Me.Label17 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.PictureBox14 = New System.Windows.Forms.PictureBox
        Me.TabPage1 = New System.Windows.Forms.TabPage
        Me.Label2 = New System.Windows.Forms.Label
        Me.TabPage7 = New System.Windows.Forms.TabPage
        Me.GroupBox6 = New System.Windows.Forms.GroupBox
        Me.replacetext = New System.Windows.Forms.TextBox
        Me.GroupBox5 = New System.Windows.Forms.GroupBox
        Me.findtext = New System.Windows.Forms.TextBox
        Me.Label10 = New System.Windows.Forms.Label
        Me.TabPage8 = New System.Windows.Forms.TabPage
        Me.Button10 = New System.Windows.Forms.Button
        Me.Button11 = New System.Windows.Forms.Button
        Me.GroupBox7 = New System.Windows.Forms.GroupBox
        Me.find_savetext = New System.Windows.Forms.TextBox
        Me.TextBox1 = New System.Windows.Forms.TextBox
        Me.PictureBox5 = New System.Windows.Forms.PictureBox
        Me.PictureBox4 = New System.Windows.Forms.PictureBox
        Me.XpButton5 = New XPButton.XPButton
        Me.ListBox3 = New System.Windows.Forms.ListBox
        Me.Label11 = New System.Windows.Forms.Label
        Me.XpButton6 = New XPButton.XPButton
        Me.TabPage6 = New System.Windows.Forms.TabPage
        Me.GroupBox8 = New System.Windows.Forms.GroupBox
        Me.MatrixButton2 = New Mytab.Mytab.MATRIXButton
        Me.removeemaillist = New System.Windows.Forms.TextBox
        Me.Label7 = New System.Windows.Forms.Label
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.XpButton4 = New XPButton.XPButton
        Me.PictureBox8 = New System.Windows.Forms.PictureBox
        Me.PictureBox13 = New System.Windows.Forms.PictureBox
        Me.TabPage2 = New System.Windows.Forms.TabPage
        Me.GroupBox9 = New System.Windows.Forms.GroupBox
        Me.emailCount = New System.Windows.Forms.TextBox
        Me.RadioButton1 = New System.Windows.Forms.RadioButton
        Me.RadioButton2 = New System.Windows.Forms.RadioButton
        Me.filecount = New System.Windows.Forms.TextBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.TabPage10 = New System.Windows.Forms.TabPage
        Me.GroupBox10 = New System.Windows.Forms.GroupBox
        Me.Label29 = New System.Windows.Forms.Label
        Me.RadioButton3 = New System.Windows.Forms.RadioButton
        Me.Label9 = New System.Windows.Forms.Label
        Me.RadioButton4 = New System.Windows.Forms.RadioButton
        Me.PictureBox3 = New My_button
        Me.PictureBox2 = New My_button
        Me.stop_button = New My_button
        Me.PictureBox1 = New My_button
        Me.Panel1.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        CType(Me.StatusBarPanel1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.StatusBarPanel2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.StatusBarPanel3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.emailpanel.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.ContextMenuStrip1.SuspendLayout()
        Me.MenuStrip1.SuspendLayout()
        Me.TabControl1.SuspendLayout()
        Me.TabPage3.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        CType(Me.PictureBox7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage4.SuspendLayout()
        CType(Me.PictureBox10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox9, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage5.SuspendLayout()
        Me.Panel22.SuspendLayout()
        Me.Panel23.SuspendLayout()
        CType(Me.PictureBox14, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage1.SuspendLayout()
        Me.TabPage7.SuspendLayout()
        Me.GroupBox6.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        Me.TabPage8.SuspendLayout()
        Me.GroupBox7.SuspendLayout()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage6.SuspendLayout()
        Me.GroupBox8.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        CType(Me.PictureBox8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox13, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage2.SuspendLayout()
        Me.GroupBox9.SuspendLayout()
        Me.TabPage10.SuspendLayout()
        Me.GroupBox10.SuspendLayout()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.stop_button, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(243, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.Panel1.Controls.Add(Me.GroupBox4)
        Me.Panel1.Controls.Add(Me.SmoothProgressBar2)
        Me.Panel1.Controls.Add(Me.ProgressBar1)
        Me.Panel1.Controls.Add(Me.stop_button)
        Me.Panel1.Controls.Add(Me.XpButton2)
        Me.Panel1.Controls.Add(Me.PictureBox1)
        Me.Panel1.Controls.Add(Me.SmoothProgressBar1)
        Me.Panel1.Controls.Add(Me.StatusBar1)
        Me.Panel1.Controls.Add(Me.XpButton1)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel1.Location = New System.Drawing.Point(0, 371)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(751, 136)
        Me.Panel1.TabIndex = 2
        '
        'GroupBox4
        '
        Me.GroupBox4.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox4.Controls.Add(Me.MatrixButton1)
        Me.GroupBox4.Controls.Add(Me.PictureBox2)
        Me.GroupBox4.Controls.Add(Me.txt0savefile)
        Me.GroupBox4.Location = New System.Drawing.Point(12, 0)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(732, 73)
        Me.GroupBox4.TabIndex = 10
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Çıktı Listeleri"
        '
        'MatrixButton1
        '
        Me.MatrixButton1.ActiveAlpha = 100
        Me.MatrixButton1.ActiveColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(243, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.MatrixButton1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.MatrixButton1.AutoScroll = True
        Me.MatrixButton1.BackColor = System.Drawing.Color.Transparent
        Me.MatrixButton1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.MatrixButton1.btnimage = Nothing
        Me.MatrixButton1.Caption = "Kaydet"
        Me.MatrixButton1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MatrixButton1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MatrixButton1.HoverAlpha = 100
        Me.MatrixButton1.HoverColor = System.Drawing.Color.SteelBlue
        Me.MatrixButton1.Image = My.Resources.Resources.disket
        Me.MatrixButton1.Location = New System.Drawing.Point(584, 23)
        Me.MatrixButton1.MoveColor1 = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(243, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.MatrixButton1.MoveColor2 = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(243, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.MatrixButton1.Movedown1 = System.Drawing.Color.Silver
        Me.MatrixButton1.Movedown2 = System.Drawing.Color.DarkGray
        Me.MatrixButton1.Movenormal1 = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(243, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.MatrixButton1.Movenormal2 = System.Drawing.Color.Silver
        Me.MatrixButton1.Name = "MatrixButton1"
        Me.MatrixButton1.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.MatrixButton1.ShapeStyle = Mytab.Mytab.Style.vista_button_dark
        Me.MatrixButton1.Size = New System.Drawing.Size(143, 33)
        Me.MatrixButton1.TabIndex = 28
        Me.MatrixButton1.VievState = Mytab.Mytab.VState.onmouse_drop
        Me.MatrixButton1.ViewImage = True
        '
        'txt0savefile
        '
        Me.txt0savefile.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txt0savefile.Location = New System.Drawing.Point(10, 31)
        Me.txt0savefile.Name = "txt0savefile"
        Me.txt0savefile.Size = New System.Drawing.Size(568, 20)
        Me.txt0savefile.TabIndex = 6
        '
        'SmoothProgressBar2
        '
        Me.SmoothProgressBar2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.SmoothProgressBar2.BackColor1 = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(243, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.SmoothProgressBar2.BackColor2 = System.Drawing.SystemColors.Control
        Me.SmoothProgressBar2.BackColorStyle = SPB.SmoothProgressBar.ColorStyle.UseTwoColor
        Me.SmoothProgressBar2.BackGradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.SmoothProgressBar2.BarColor1 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.SmoothProgressBar2.BarColor2 = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.SmoothProgressBar2.BarColorStyle = SPB.SmoothProgressBar.ColorStyle.UseTwoColor
        Me.SmoothProgressBar2.BarGradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.SmoothProgressBar2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.SmoothProgressBar2.Location = New System.Drawing.Point(140, 116)
        Me.SmoothProgressBar2.Name = "SmoothProgressBar2"
        Me.SmoothProgressBar2.Size = New System.Drawing.Size(384, 20)
        Me.SmoothProgressBar2.TabIndex = 3
        Me.SmoothProgressBar2.VisualType = SPB.SmoothProgressBar.Visual_type.eYaptirGroup2000
        '
        'ProgressBar1
        '
        Me.ProgressBar1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ProgressBar1.BackColor1 = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(243, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.ProgressBar1.BackColor2 = System.Drawing.SystemColors.Control
        Me.ProgressBar1.BackColorStyle = SPB.SmoothProgressBar.ColorStyle.UseTwoColor
        Me.ProgressBar1.BackGradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.ProgressBar1.BarColor1 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.ProgressBar1.BarColor2 = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.ProgressBar1.BarColorStyle = SPB.SmoothProgressBar.ColorStyle.UseTwoColor
        Me.ProgressBar1.BarGradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.ProgressBar1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.ProgressBar1.Location = New System.Drawing.Point(525, 116)
        Me.ProgressBar1.Name = "ProgressBar1"
        Me.ProgressBar1.Size = New System.Drawing.Size(224, 20)
        Me.ProgressBar1.TabIndex = 3
        Me.ProgressBar1.VisualType = SPB.SmoothProgressBar.Visual_type.eYaptirGroup2000
        '
        'XpButton2
        '
        Me.XpButton2.AdjustImageLocation = New System.Drawing.Point(0, 0)
        Me.XpButton2.BtnShape = XPButton.emunType.BtnShape.Auto
        Me.XpButton2.BtnStyle = XPButton.emunType.XPStyle.Default
        Me.XpButton2.Location = New System.Drawing.Point(608, 24)
        Me.XpButton2.Name = "XpButton2"
        Me.XpButton2.Size = New System.Drawing.Size(104, 32)
        Me.XpButton2.TabIndex = 9
        Me.XpButton2.Text = "XpButton2"
        Me.XpButton2.Visible = False
        '
        'SmoothProgressBar1
        '
        Me.SmoothProgressBar1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.SmoothProgressBar1.BackColor1 = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(243, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.SmoothProgressBar1.BackColor2 = System.Drawing.SystemColors.Control
        Me.SmoothProgressBar1.BackColorStyle = SPB.SmoothProgressBar.ColorStyle.UseTwoColor
        Me.SmoothProgressBar1.BackGradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.SmoothProgressBar1.BarColor1 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.SmoothProgressBar1.BarColor2 = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.SmoothProgressBar1.BarColorStyle = SPB.SmoothProgressBar.ColorStyle.UseTwoColor
        Me.SmoothProgressBar1.BarGradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.SmoothProgressBar1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.SmoothProgressBar1.Location = New System.Drawing.Point(-2, 116)
        Me.SmoothProgressBar1.Name = "SmoothProgressBar1"
        Me.SmoothProgressBar1.Size = New System.Drawing.Size(142, 20)
        Me.SmoothProgressBar1.TabIndex = 3
        Me.SmoothProgressBar1.Text = "Durum: Beklemede"
        Me.SmoothProgressBar1.VisualType = SPB.SmoothProgressBar.Visual_type.eYaptirGroup2000
        '
        'StatusBar1
        '
        Me.StatusBar1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.StatusBar1.Dock = System.Windows.Forms.DockStyle.None
        Me.StatusBar1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.StatusBar1.Location = New System.Drawing.Point(0, 114)
        Me.StatusBar1.Name = "StatusBar1"
        Me.StatusBar1.Panels.AddRange(New System.Windows.Forms.StatusBarPanel() {Me.StatusBarPanel1, Me.StatusBarPanel2, Me.StatusBarPanel3})
        Me.StatusBar1.ShowPanels = True
        Me.StatusBar1.Size = New System.Drawing.Size(751, 22)
        Me.StatusBar1.SizingGrip = False
        Me.StatusBar1.TabIndex = 4
        '
        'StatusBarPanel1
        '
        Me.StatusBarPanel1.AutoSize = System.Windows.Forms.StatusBarPanelAutoSize.Contents
        Me.StatusBarPanel1.Name = "StatusBarPanel1"
        Me.StatusBarPanel1.Text = "%0"
        Me.StatusBarPanel1.Width = 31
        '
        'StatusBarPanel2
        '
        Me.StatusBarPanel2.AutoSize = System.Windows.Forms.StatusBarPanelAutoSize.Contents
        Me.StatusBarPanel2.Name = "StatusBarPanel2"
        Me.StatusBarPanel2.Text = "Durum: Beklemede"
        Me.StatusBarPanel2.Width = 111
        '
        'StatusBarPanel3
        '
        Me.StatusBarPanel3.AutoSize = System.Windows.Forms.StatusBarPanelAutoSize.Spring
        Me.StatusBarPanel3.Name = "StatusBarPanel3"
        Me.StatusBarPanel3.Width = 609
        '
        'XpButton1
        '
        Me.XpButton1.AdjustImageLocation = New System.Drawing.Point(0, 0)
        Me.XpButton1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.XpButton1.BtnShape = XPButton.emunType.BtnShape.Auto
        Me.XpButton1.BtnStyle = XPButton.emunType.XPStyle.Default
        Me.XpButton1.Image = CType(resources.GetObject("XpButton1.Image"), System.Drawing.Image)
        Me.XpButton1.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.XpButton1.Location = New System.Drawing.Point(333, 88)
        Me.XpButton1.Name = "XpButton1"
        Me.XpButton1.Size = New System.Drawing.Size(80, 23)
        Me.XpButton1.TabIndex = 5
        Me.XpButton1.Text = "Başlat"
        Me.XpButton1.Visible = False
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.Filter = "*.txt|*.txt"
        Me.OpenFileDialog1.Title = "Liste Aç"
        '
        'SaveFileDialog1
        '
        Me.SaveFileDialog1.Filter = "*.txt|*.txt"
        Me.SaveFileDialog1.Title = "Kaydet"
        '
        'emailpanel
        '
        Me.emailpanel.BackColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(243, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.emailpanel.Controls.Add(Me.GroupBox1)
        Me.emailpanel.Controls.Add(Me.XpButton3)
        Me.emailpanel.Dock = System.Windows.Forms.DockStyle.Top
        Me.emailpanel.Location = New System.Drawing.Point(0, 43)
        Me.emailpanel.Name = "emailpanel"
        Me.emailpanel.Size = New System.Drawing.Size(751, 101)
        Me.emailpanel.TabIndex = 4
        '
        'GroupBox1
        '
        Me.GroupBox1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox1.Controls.Add(Me.btnDsyAc)
        Me.GroupBox1.Controls.Add(Me.PictureBox3)
        Me.GroupBox1.Controls.Add(Me.txt0email)
        Me.GroupBox1.Location = New System.Drawing.Point(12, 7)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(732, 84)
        Me.GroupBox1.TabIndex = 9
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "E-mail Listesi"
        '
        'btnDsyAc
        '
        Me.btnDsyAc.ActiveAlpha = 100
        Me.btnDsyAc.ActiveColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(243, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.btnDsyAc.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnDsyAc.AutoScroll = True
        Me.btnDsyAc.BackColor = System.Drawing.Color.Transparent
        Me.btnDsyAc.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.btnDsyAc.btnimage = Nothing
        Me.btnDsyAc.Caption = "Dosyadan Aç"
        Me.btnDsyAc.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnDsyAc.Enabled = False
        Me.btnDsyAc.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnDsyAc.HoverAlpha = 100
        Me.btnDsyAc.HoverColor = System.Drawing.Color.SteelBlue
        Me.btnDsyAc.Image = My.Resources.Resources.dosya
        Me.btnDsyAc.Location = New System.Drawing.Point(573, 22)
        Me.btnDsyAc.MoveColor1 = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(243, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.btnDsyAc.MoveColor2 = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(243, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.btnDsyAc.Movedown1 = System.Drawing.Color.Silver
        Me.btnDsyAc.Movedown2 = System.Drawing.Color.DarkGray
        Me.btnDsyAc.Movenormal1 = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(243, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.btnDsyAc.Movenormal2 = System.Drawing.Color.Silver
        Me.btnDsyAc.Name = "btnDsyAc"
        Me.btnDsyAc.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.btnDsyAc.ShapeStyle = Mytab.Mytab.Style.vista_button_dark
        Me.btnDsyAc.Size = New System.Drawing.Size(155, 33)
        Me.btnDsyAc.TabIndex = 28
        Me.btnDsyAc.VievState = Mytab.Mytab.VState.onmouse_click
        Me.btnDsyAc.ViewImage = True
        '
        'txt0email
        '
        Me.txt0email.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txt0email.Enabled = False
        Me.txt0email.Location = New System.Drawing.Point(10, 30)
        Me.txt0email.Name = "txt0email"
        Me.txt0email.Size = New System.Drawing.Size(557, 20)
        Me.txt0email.TabIndex = 7
        '
        'XpButton3
        '
        Me.XpButton3.AdjustImageLocation = New System.Drawing.Point(0, 0)
        Me.XpButton3.BtnShape = XPButton.emunType.BtnShape.Auto
        Me.XpButton3.BtnStyle = XPButton.emunType.XPStyle.Default
        Me.XpButton3.Location = New System.Drawing.Point(608, 24)
        Me.XpButton3.Name = "XpButton3"
        Me.XpButton3.Size = New System.Drawing.Size(104, 32)
        Me.XpButton3.TabIndex = 8
        Me.XpButton3.Text = "XpButton3"
        Me.XpButton3.Visible = False
        '
        'NotifyIcon1
        '
        Me.NotifyIcon1.ContextMenuStrip = Me.ContextMenuStrip1
        Me.NotifyIcon1.Icon = CType(resources.GetObject("NotifyIcon1.Icon"), System.Drawing.Icon)
        Me.NotifyIcon1.Text = "Cool Mail Formatter 2.0"
        '
        'ContextMenuStrip1
        '
        Me.ContextMenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ProgramıGösterToolStripMenuItem, Me.KapatToolStripMenuItem})
        Me.ContextMenuStrip1.Name = "ContextMenuStrip1"
        Me.ContextMenuStrip1.Size = New System.Drawing.Size(131, 48)
        '
        'ProgramıGösterToolStripMenuItem
        '
        Me.ProgramıGösterToolStripMenuItem.Name = "ProgramıGösterToolStripMenuItem"
        Me.ProgramıGösterToolStripMenuItem.Size = New System.Drawing.Size(130, 22)
        Me.ProgramıGösterToolStripMenuItem.Text = "Tam Ekran"
        '
        'KapatToolStripMenuItem
        '
        Me.KapatToolStripMenuItem.Name = "KapatToolStripMenuItem"
        Me.KapatToolStripMenuItem.Size = New System.Drawing.Size(130, 22)
        Me.KapatToolStripMenuItem.Text = "Kapat"
        '
        'ContextMenu1
        '
        Me.ContextMenu1.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.MenuItem10, Me.MenuItem9, Me.MenuItem8})
        '
        'MenuItem10
        '
        Me.MenuItem10.Index = 0
        Me.MenuItem10.Text = "Kapat"
        '
        'MenuItem9
        '
        Me.MenuItem9.Index = 1
        Me.MenuItem9.Text = "-"
        '
        'MenuItem8
        '
        Me.MenuItem8.DefaultItem = True
        Me.MenuItem8.Index = 2
        Me.MenuItem8.Text = "Programı Göster"
        '
        'ImageList1
        '
        Me.ImageList1.ImageStream = CType(resources.GetObject("ImageList1.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageList1.TransparentColor = System.Drawing.Color.Magenta
        Me.ImageList1.Images.SetKeyName(0, "")
        Me.ImageList1.Images.SetKeyName(1, "")
        Me.ImageList1.Images.SetKeyName(2, "")
        Me.ImageList1.Images.SetKeyName(3, "")
        Me.ImageList1.Images.SetKeyName(4, "")
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label18.ForeColor = System.Drawing.Color.Red
        Me.Label18.Location = New System.Drawing.Point(112, 8)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(78, 13)
        Me.Label18.TabIndex = 2
        Me.Label18.Text = """A'dan Z'ye"""
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label24.Location = New System.Drawing.Point(8, 8)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(326, 13)
        Me.Label24.TabIndex = 1
        Me.Label24.Text = "Tüm mail listenizi ""A'dan Z'ye""  alfabetik olarak  sıralar."
        '
        'MenuStrip1
        '
        Me.MenuStrip1.BackColor = System.Drawing.Color.WhiteSmoke
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MenuItem1, Me.MenuItem3, Me.MenuItem4, Me.MenuItem11, Me.KayıtToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(751, 24)
        Me.MenuStrip1.TabIndex = 6
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'MenuItem1
        '
        Me.MenuItem1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MenuItem2})
        Me.MenuItem1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.MenuItem1.ForeColor = System.Drawing.Color.SteelBlue
        Me.MenuItem1.Name = "MenuItem1"
        Me.MenuItem1.Size = New System.Drawing.Size(54, 20)
        Me.MenuItem1.Text = "Dosya"
        '
        'MenuItem2
        '
        Me.MenuItem2.ForeColor = System.Drawing.Color.SteelBlue
        Me.MenuItem2.Name = "MenuItem2"
        Me.MenuItem2.Size = New System.Drawing.Size(100, 22)
        Me.MenuItem2.Text = "Çıkış"
        '
        'MenuItem3
        '
        Me.MenuItem3.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MenuItem7})
        Me.MenuItem3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.MenuItem3.ForeColor = System.Drawing.Color.SteelBlue
        Me.MenuItem3.Name = "MenuItem3"
        Me.MenuItem3.Size = New System.Drawing.Size(53, 20)
        Me.MenuItem3.Text = "Eylem"
        '
        'MenuItem7
        '
        Me.MenuItem7.ForeColor = System.Drawing.Color.SteelBlue
        Me.MenuItem7.Name = "MenuItem7"
        Me.MenuItem7.Size = New System.Drawing.Size(156, 22)
        Me.MenuItem7.Text = "Programı Gizle"
        '
        'MenuItem4
        '
        Me.MenuItem4.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MenuItem5, Me.MenuItem6})
        Me.MenuItem4.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.MenuItem4.ForeColor = System.Drawing.Color.SteelBlue
        Me.MenuItem4.Name = "MenuItem4"
        Me.MenuItem4.Size = New System.Drawing.Size(72, 20)
        Me.MenuItem4.Text = "Hakkında"
        '
        'MenuItem5
        '
        Me.MenuItem5.ForeColor = System.Drawing.Color.SteelBlue
        Me.MenuItem5.Name = "MenuItem5"
        Me.MenuItem5.Size = New System.Drawing.Size(179, 22)
        Me.MenuItem5.Text = "Program Hakkında"
        '
        'MenuItem6
        '
        Me.MenuItem6.ForeColor = System.Drawing.Color.SteelBlue
        Me.MenuItem6.Name = "MenuItem6"
        Me.MenuItem6.Size = New System.Drawing.Size(179, 22)
        Me.MenuItem6.Text = "Web sitesine git"
        '
        'MenuItem11
        '
        Me.MenuItem11.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MenuItem12, Me.MenuItem13, Me.MenuItem14, Me.MenuItem15, Me.MenuItem16, Me.MenuItem17})
        Me.MenuItem11.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.MenuItem11.ForeColor = System.Drawing.Color.SteelBlue
        Me.MenuItem11.Name = "MenuItem11"
        Me.MenuItem11.Size = New System.Drawing.Size(33, 20)
        Me.MenuItem11.Text = "Dil"
        '
        'MenuItem12
        '
        Me.MenuItem12.ForeColor = System.Drawing.Color.SteelBlue
        Me.MenuItem12.Name = "MenuItem12"
        Me.MenuItem12.Size = New System.Drawing.Size(136, 22)
        Me.MenuItem12.Text = "Türkçe"
        '
        'MenuItem13
        '
        Me.MenuItem13.ForeColor = System.Drawing.Color.SteelBlue
        Me.MenuItem13.Name = "MenuItem13"
        Me.MenuItem13.Size = New System.Drawing.Size(136, 22)
        Me.MenuItem13.Text = "İngilizce"
        '
        'MenuItem14
        '
        Me.MenuItem14.ForeColor = System.Drawing.Color.SteelBlue
        Me.MenuItem14.Name = "MenuItem14"
        Me.MenuItem14.Size = New System.Drawing.Size(136, 22)
        Me.MenuItem14.Text = "Almanca"
        '
        'MenuItem15
        '
        Me.MenuItem15.ForeColor = System.Drawing.Color.SteelBlue
        Me.MenuItem15.Name = "MenuItem15"
        Me.MenuItem15.Size = New System.Drawing.Size(136, 22)
        Me.MenuItem15.Text = "İspanyolca"
        '
        'MenuItem16
        '
        Me.MenuItem16.ForeColor = System.Drawing.Color.SteelBlue
        Me.MenuItem16.Name = "MenuItem16"
        Me.MenuItem16.Size = New System.Drawing.Size(136, 22)
        Me.MenuItem16.Text = "Fransızca"
        '
        'MenuItem17
        '
        Me.MenuItem17.ForeColor = System.Drawing.Color.SteelBlue
        Me.MenuItem17.Name = "MenuItem17"
        Me.MenuItem17.Size = New System.Drawing.Size(136, 22)
        Me.MenuItem17.Text = "İtalyanca"
        '
        'KayıtToolStripMenuItem
        '
        Me.KayıtToolStripMenuItem.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold)
        Me.KayıtToolStripMenuItem.ForeColor = System.Drawing.Color.SteelBlue
        Me.KayıtToolStripMenuItem.Name = "KayıtToolStripMenuItem"
        Me.KayıtToolStripMenuItem.Size = New System.Drawing.Size(47, 20)
        Me.KayıtToolStripMenuItem.Text = "Kayıt"
        Me.KayıtToolStripMenuItem.Visible = False
        '
        'bannerpanel
        '
        Me.bannerpanel.BackgroundImage = My.Resources.Resources.line
        Me.bannerpanel.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.bannerpanel.Dock = System.Windows.Forms.DockStyle.Top
        Me.bannerpanel.Location = New System.Drawing.Point(0, 24)
        Me.bannerpanel.Name = "bannerpanel"
        Me.bannerpanel.Size = New System.Drawing.Size(751, 19)
        Me.bannerpanel.TabIndex = 3
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage3)
        Me.TabControl1.Controls.Add(Me.TabPage4)
        Me.TabControl1.Controls.Add(Me.TabPage5)
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage7)
        Me.TabControl1.Controls.Add(Me.TabPage8)
        Me.TabControl1.Controls.Add(Me.TabPage6)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Controls.Add(Me.TabPage10)
        Me.TabControl1.Cursor = System.Windows.Forms.Cursors.Default
        Me.TabControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControl1.ItemSize = New System.Drawing.Size(65, 21)
        Me.TabControl1.Location = New System.Drawing.Point(0, 144)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.Padding = New System.Drawing.Point(1, 0)
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(751, 227)
        Me.TabControl1.tab_cap_color1 = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(243, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.TabControl1.tab_cap_color2 = System.Drawing.Color.Silver
        Me.TabControl1.tab_Sel_color1 = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(243, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.TabControl1.tab_Sel_color2 = System.Drawing.Color.WhiteSmoke
        Me.TabControl1.TabIndex = 0
        Me.TabControl1.Tag = ""
        '
        'TabPage3
        '
        Me.TabPage3.BackColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(243, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.TabPage3.Controls.Add(Me.BtnSil)
        Me.TabPage3.Controls.Add(Me.btnAdd)
        Me.TabPage3.Controls.Add(Me.GroupBox3)
        Me.TabPage3.Controls.Add(Me.PictureBox7)
        Me.TabPage3.Controls.Add(Me.PictureBox6)
        Me.TabPage3.Controls.Add(Me.Button6)
        Me.TabPage3.Controls.Add(Me.Button4)
        Me.TabPage3.Controls.Add(Me.Label4)
        Me.TabPage3.Location = New System.Drawing.Point(4, 25)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Size = New System.Drawing.Size(743, 198)
        Me.TabPage3.TabIndex = 2
        Me.TabPage3.Text = "Birleştir"
        Me.TabPage3.UseVisualStyleBackColor = True
        '
        'BtnSil
        '
        Me.BtnSil.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BtnSil.BackColor = System.Drawing.Color.WhiteSmoke
        Me.BtnSil.Image = My.Resources.Resources.sil
        Me.BtnSil.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.BtnSil.Location = New System.Drawing.Point(656, 20)
        Me.BtnSil.Name = "BtnSil"
        Me.BtnSil.Size = New System.Drawing.Size(82, 25)
        Me.BtnSil.TabIndex = 30
        Me.BtnSil.Text = "Sil"
        Me.BtnSil.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.BtnSil.UseVisualStyleBackColor = False
        '
        'btnAdd
        '
        Me.btnAdd.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnAdd.BackColor = System.Drawing.Color.WhiteSmoke
        Me.btnAdd.Image = My.Resources.Resources.ekle
        Me.btnAdd.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnAdd.Location = New System.Drawing.Point(563, 20)
        Me.btnAdd.Name = "btnAdd"
        Me.btnAdd.Size = New System.Drawing.Size(82, 25)
        Me.btnAdd.TabIndex = 30
        Me.btnAdd.Text = "Ekle"
        Me.btnAdd.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnAdd.UseVisualStyleBackColor = False
        '
        'GroupBox3
        '
        Me.GroupBox3.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox3.Controls.Add(Me.ListBox1)
        Me.GroupBox3.Location = New System.Drawing.Point(11, 45)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(727, 150)
        Me.GroupBox3.TabIndex = 19
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "E-Mail Listeleri"
        '
        'ListBox1
        '
        Me.ListBox1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ListBox1.IntegralHeight = False
        Me.ListBox1.Location = New System.Drawing.Point(24, 19)
        Me.ListBox1.Name = "ListBox1"
        Me.ListBox1.ScrollAlwaysVisible = True
        Me.ListBox1.Size = New System.Drawing.Size(682, 121)
        Me.ListBox1.TabIndex = 1
        '
        'PictureBox7
        '
        Me.PictureBox7.Image = CType(resources.GetObject("PictureBox7.Image"), System.Drawing.Image)
        Me.PictureBox7.Location = New System.Drawing.Point(691, -14)
        Me.PictureBox7.Name = "PictureBox7"
        Me.PictureBox7.Size = New System.Drawing.Size(59, 25)
        Me.PictureBox7.TabIndex = 11
        Me.PictureBox7.TabStop = False
        Me.PictureBox7.Visible = False
        '
        'PictureBox6
        '
        Me.PictureBox6.Image = CType(resources.GetObject("PictureBox6.Image"), System.Drawing.Image)
        Me.PictureBox6.Location = New System.Drawing.Point(527, -12)
        Me.PictureBox6.Name = "PictureBox6"
        Me.PictureBox6.Size = New System.Drawing.Size(59, 25)
        Me.PictureBox6.TabIndex = 10
        Me.PictureBox6.TabStop = False
        Me.PictureBox6.Visible = False
        '
        'Button6
        '
        Me.Button6.AdjustImageLocation = New System.Drawing.Point(0, 0)
        Me.Button6.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button6.BtnShape = XPButton.emunType.BtnShape.Auto
        Me.Button6.BtnStyle = XPButton.emunType.XPStyle.Default
        Me.Button6.Image = CType(resources.GetObject("Button6.Image"), System.Drawing.Image)
        Me.Button6.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button6.Location = New System.Drawing.Point(669, 6)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(48, 24)
        Me.Button6.TabIndex = 4
        Me.Button6.Text = "Sil"
        Me.Button6.Visible = False
        '
        'Button4
        '
        Me.Button4.AdjustImageLocation = New System.Drawing.Point(0, 0)
        Me.Button4.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button4.BtnShape = XPButton.emunType.BtnShape.Auto
        Me.Button4.BtnStyle = XPButton.emunType.XPStyle.Default
        Me.Button4.Image = CType(resources.GetObject("Button4.Image"), System.Drawing.Image)
        Me.Button4.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button4.Location = New System.Drawing.Point(589, 6)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(56, 24)
        Me.Button4.TabIndex = 3
        Me.Button4.Text = "Ekle"
        Me.Button4.Visible = False
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.Blue
        Me.Label4.Location = New System.Drawing.Point(8, 8)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(549, 39)
        Me.Label4.TabIndex = 1
        Me.Label4.Text = "Ayrı dosyalarda bulunan mail listelerinizi veya mail adreslerinizi ""BİRLEŞTİRİR""."
        '
        'TabPage4
        '
        Me.TabPage4.BackColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(243, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.TabPage4.Controls.Add(Me.Button1)
        Me.TabPage4.Controls.Add(Me.Button9)
        Me.TabPage4.Controls.Add(Me.Button5)
        Me.TabPage4.Controls.Add(Me.txtaddfiltre)
        Me.TabPage4.Controls.Add(Me.Button2)
        Me.TabPage4.Controls.Add(Me.PictureBox10)
        Me.TabPage4.Controls.Add(Me.PictureBox9)
        Me.TabPage4.Controls.Add(Me.Button7)
        Me.TabPage4.Controls.Add(Me.ListBox2)
        Me.TabPage4.Controls.Add(Me.Label5)
        Me.TabPage4.Controls.Add(Me.Button8)
        Me.TabPage4.Location = New System.Drawing.Point(4, 25)
        Me.TabPage4.Name = "TabPage4"
        Me.TabPage4.Size = New System.Drawing.Size(743, 198)
        Me.TabPage4.TabIndex = 3
        Me.TabPage4.Text = "Filtre"
        Me.TabPage4.UseVisualStyleBackColor = True
        '
        'Button1
        '
        Me.Button1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button1.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Button1.Image = My.Resources.Resources.sil
        Me.Button1.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button1.Location = New System.Drawing.Point(647, 80)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(76, 25)
        Me.Button1.TabIndex = 32
        Me.Button1.Text = "Sil"
        Me.Button1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button1.UseVisualStyleBackColor = False
        '
        'Button9
        '
        Me.Button9.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button9.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Button9.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button9.Location = New System.Drawing.Point(661, 157)
        Me.Button9.Name = "Button9"
        Me.Button9.Size = New System.Drawing.Size(82, 25)
        Me.Button9.TabIndex = 31
        Me.Button9.Text = "Kaydet"
        Me.Button9.UseVisualStyleBackColor = False
        '
        'Button5
        '
        Me.Button5.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button5.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Button5.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button5.Location = New System.Drawing.Point(558, 157)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(101, 25)
        Me.Button5.TabIndex = 31
        Me.Button5.Text = "Kriter Al"
        Me.Button5.UseVisualStyleBackColor = False
        '
        'txtaddfiltre
        '
        Me.txtaddfiltre.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtaddfiltre.Location = New System.Drawing.Point(565, 46)
        Me.txtaddfiltre.Name = "txtaddfiltre"
        Me.txtaddfiltre.Size = New System.Drawing.Size(152, 20)
        Me.txtaddfiltre.TabIndex = 3
        '
        'Button2
        '
        Me.Button2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button2.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Button2.Image = My.Resources.Resources.ekle
        Me.Button2.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button2.Location = New System.Drawing.Point(563, 80)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(78, 25)
        Me.Button2.TabIndex = 31
        Me.Button2.Text = "Ekle"
        Me.Button2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button2.UseVisualStyleBackColor = False
        '
        'PictureBox10
        '
        Me.PictureBox10.Image = CType(resources.GetObject("PictureBox10.Image"), System.Drawing.Image)
        Me.PictureBox10.Location = New System.Drawing.Point(664, 80)
        Me.PictureBox10.Name = "PictureBox10"
        Me.PictureBox10.Size = New System.Drawing.Size(59, 25)
        Me.PictureBox10.TabIndex = 12
        Me.PictureBox10.TabStop = False
        Me.PictureBox10.Visible = False
        '
        'PictureBox9
        '
        Me.PictureBox9.Image = CType(resources.GetObject("PictureBox9.Image"), System.Drawing.Image)
        Me.PictureBox9.Location = New System.Drawing.Point(600, 80)
        Me.PictureBox9.Name = "PictureBox9"
        Me.PictureBox9.Size = New System.Drawing.Size(59, 25)
        Me.PictureBox9.TabIndex = 11
        Me.PictureBox9.TabStop = False
        Me.PictureBox9.Visible = False
        '
        'Button7
        '
        Me.Button7.AdjustImageLocation = New System.Drawing.Point(0, 0)
        Me.Button7.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button7.BtnShape = XPButton.emunType.BtnShape.Auto
        Me.Button7.BtnStyle = XPButton.emunType.XPStyle.Default
        Me.Button7.Image = CType(resources.GetObject("Button7.Image"), System.Drawing.Image)
        Me.Button7.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button7.Location = New System.Drawing.Point(597, 75)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(56, 23)
        Me.Button7.TabIndex = 4
        Me.Button7.Text = "Ekle"
        Me.Button7.Visible = False
        '
        'ListBox2
        '
        Me.ListBox2.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ListBox2.IntegralHeight = False
        Me.ListBox2.Location = New System.Drawing.Point(24, 46)
        Me.ListBox2.Name = "ListBox2"
        Me.ListBox2.ScrollAlwaysVisible = True
        Me.ListBox2.SelectionMode = System.Windows.Forms.SelectionMode.MultiExtended
        Me.ListBox2.Size = New System.Drawing.Size(533, 136)
        Me.ListBox2.TabIndex = 2
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.Blue
        Me.Label5.Location = New System.Drawing.Point(8, 8)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(559, 13)
        Me.Label5.TabIndex = 1
        Me.Label5.Text = "Belirleyeceğiniz kriterlere göre mail listenizi ""FİLTRE"" den geçirerek farklı bir d" & _
            "osyaya kaydeder."
        '
        'Button8
        '
        Me.Button8.AdjustImageLocation = New System.Drawing.Point(0, 0)
        Me.Button8.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button8.BtnShape = XPButton.emunType.BtnShape.Auto
        Me.Button8.BtnStyle = XPButton.emunType.XPStyle.Default
        Me.Button8.Image = CType(resources.GetObject("Button8.Image"), System.Drawing.Image)
        Me.Button8.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button8.Location = New System.Drawing.Point(661, 75)
        Me.Button8.Name = "Button8"
        Me.Button8.Size = New System.Drawing.Size(56, 23)
        Me.Button8.TabIndex = 4
        Me.Button8.Text = "Sil"
        Me.Button8.Visible = False
        '
        'TabPage5
        '
        Me.TabPage5.BackColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(243, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.TabPage5.Controls.Add(Me.Button3)
        Me.TabPage5.Controls.Add(Me.Panel22)
        Me.TabPage5.Controls.Add(Me.Label8)
        Me.TabPage5.Controls.Add(Me.Label6)
        Me.TabPage5.Controls.Add(Me.PictureBox14)
        Me.TabPage5.Location = New System.Drawing.Point(4, 25)
        Me.TabPage5.Name = "TabPage5"
        Me.TabPage5.Size = New System.Drawing.Size(743, 198)
        Me.TabPage5.TabIndex = 4
        Me.TabPage5.Text = "Temizleyici"
        Me.TabPage5.UseVisualStyleBackColor = True
        '
        'Button3
        '
        Me.Button3.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button3.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Button3.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button3.Location = New System.Drawing.Point(646, 7)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(73, 25)
        Me.Button3.TabIndex = 32
        Me.Button3.Text = "Gelişmiş"
        Me.Button3.UseVisualStyleBackColor = False
        '
        'Panel22
        '
        Me.Panel22.BackColor = System.Drawing.Color.FromArgb(CType(CType(78, Byte), Integer), CType(CType(135, Byte), Integer), CType(CType(175, Byte), Integer))
        Me.Panel22.Controls.Add(Me.Panel23)
        Me.Panel22.Location = New System.Drawing.Point(24, 48)
        Me.Panel22.Name = "Panel22"
        Me.Panel22.Size = New System.Drawing.Size(696, 120)
        Me.Panel22.TabIndex = 6
        Me.Panel22.Visible = False
        '
        'Panel23
        '
        Me.Panel23.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel23.BackColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(243, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.Panel23.Controls.Add(Me.Label1)
        Me.Panel23.Controls.Add(Me.CheckBox6)
        Me.Panel23.Controls.Add(Me.CheckBox2)
        Me.Panel23.Controls.Add(Me.CheckBox5)
        Me.Panel23.Controls.Add(Me.CheckBox1)
        Me.Panel23.Controls.Add(Me.Label17)
        Me.Panel23.Location = New System.Drawing.Point(1, 1)
        Me.Panel23.Name = "Panel23"
        Me.Panel23.Size = New System.Drawing.Size(694, 118)
        Me.Panel23.TabIndex = 0
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(243, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Red
        Me.Label1.Location = New System.Drawing.Point(8, 6)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(675, 15)
        Me.Label1.TabIndex = 7
        Me.Label1.Text = "TEMİZLEYİCİ  AYARLARI"
        '
        'CheckBox6
        '
        Me.CheckBox6.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.CheckBox6.BackColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(243, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.CheckBox6.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CheckBox6.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.CheckBox6.Location = New System.Drawing.Point(16, 96)
        Me.CheckBox6.Name = "CheckBox6"
        Me.CheckBox6.Size = New System.Drawing.Size(640, 16)
        Me.CheckBox6.TabIndex = 5
        Me.CheckBox6.Text = "Maillin içinde yanyana  5 ve daha fazla rakam olduğunda mailli kaldır."
        Me.CheckBox6.UseVisualStyleBackColor = False
        '
        'CheckBox2
        '
        Me.CheckBox2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.CheckBox2.BackColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(243, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.CheckBox2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CheckBox2.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.CheckBox2.Location = New System.Drawing.Point(16, 64)
        Me.CheckBox2.Name = "CheckBox2"
        Me.CheckBox2.Size = New System.Drawing.Size(675, 16)
        Me.CheckBox2.TabIndex = 4
        Me.CheckBox2.Text = "Maillin içinde iki nokta ve sonunda nokta olan mailleri kaldır."
        Me.CheckBox2.UseVisualStyleBackColor = False
        '
        'CheckBox5
        '
        Me.CheckBox5.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.CheckBox5.BackColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(243, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.CheckBox5.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CheckBox5.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.CheckBox5.Location = New System.Drawing.Point(16, 80)
        Me.CheckBox5.Name = "CheckBox5"
        Me.CheckBox5.Size = New System.Drawing.Size(675, 16)
        Me.CheckBox5.TabIndex = 2
        Me.CheckBox5.Text = "Maillin içinde yanyana aynı harfden 3 ve daha fazla olduğunda mailli kaldır."
        Me.CheckBox5.UseVisualStyleBackColor = False
        '
        'CheckBox1
        '
        Me.CheckBox1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.CheckBox1.BackColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(243, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.CheckBox1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CheckBox1.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.CheckBox1.Location = New System.Drawing.Point(16, 48)
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Size = New System.Drawing.Size(675, 16)
        Me.CheckBox1.TabIndex = 3
        Me.CheckBox1.Text = "Türkçe karakter içeren mailleri düzelt"
        Me.CheckBox1.UseVisualStyleBackColor = False
        '
        'Label17
        '
        Me.Label17.BackColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(243, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.Label17.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label17.ForeColor = System.Drawing.Color.Black
        Me.Label17.Location = New System.Drawing.Point(8, 24)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(675, 13)
        Me.Label17.TabIndex = 6
        Me.Label17.Text = "Temizleyici bölümdeki kriterleri bu bölümden seçebilirsiniz."
        '
        'Label8
        '
        Me.Label8.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.Red
        Me.Label8.Location = New System.Drawing.Point(0, 160)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(743, 40)
        Me.Label8.TabIndex = 1
        Me.Label8.Text = "Mailleriniz ile diğer yazılar veya karekterler arasında boşluk olmalıdır. Yoksa pr" & _
            "ogram bunu algılıyamaz ve mail adreslerini olduğu gibi ekler."
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.Color.Transparent
        Me.Label6.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.Blue
        Me.Label6.Location = New System.Drawing.Point(8, 8)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(634, 32)
        Me.Label6.TabIndex = 0
        Me.Label6.Text = "Mail adreslerinde yazım hatası olan mail adreslerini kaldırır ve mail listenizi ""TEMİZLER"""
        '
        'PictureBox14
        '
        Me.PictureBox14.Image = CType(resources.GetObject("PictureBox14.Image"), System.Drawing.Image)
        Me.PictureBox14.Location = New System.Drawing.Point(648, 8)
        Me.PictureBox14.Name = "PictureBox14"
        Me.PictureBox14.Size = New System.Drawing.Size(71, 24)
        Me.PictureBox14.TabIndex = 7
        Me.PictureBox14.TabStop = False
        Me.PictureBox14.Visible = False
        '
        'TabPage1
        '
        Me.TabPage1.BackColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(243, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.TabPage1.Controls.Add(Me.Label2)
        Me.TabPage1.Cursor = System.Windows.Forms.Cursors.Default
        Me.TabPage1.Location = New System.Drawing.Point(4, 25)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Size = New System.Drawing.Size(743, 198)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "Tekrarları Sil"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Blue
        Me.Label2.Location = New System.Drawing.Point(8, 8)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(700, 32)
        Me.Label2.TabIndex = 0
        Me.Label2.Text = "Mail listenizdeki '' AYNI '' mail adreslerini, mail listenizden çıkartır. Her mai" & _
            "lden 1 tane olmasını sağlar."
        '
        'TabPage7
        '
        Me.TabPage7.BackColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(243, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.TabPage7.Controls.Add(Me.GroupBox6)
        Me.TabPage7.Controls.Add(Me.GroupBox5)
        Me.TabPage7.Controls.Add(Me.Label10)
        Me.TabPage7.Location = New System.Drawing.Point(4, 25)
        Me.TabPage7.Name = "TabPage7"
        Me.TabPage7.Size = New System.Drawing.Size(743, 198)
        Me.TabPage7.TabIndex = 6
        Me.TabPage7.Text = "Değiştirme"
        Me.TabPage7.UseVisualStyleBackColor = True
        '
        'GroupBox6
        '
        Me.GroupBox6.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox6.Controls.Add(Me.replacetext)
        Me.GroupBox6.Location = New System.Drawing.Point(32, 134)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(677, 54)
        Me.GroupBox6.TabIndex = 3
        Me.GroupBox6.TabStop = False
        Me.GroupBox6.Text = "Değiştir"
        '
        'replacetext
        '
        Me.replacetext.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.replacetext.Location = New System.Drawing.Point(9, 17)
        Me.replacetext.Name = "replacetext"
        Me.replacetext.Size = New System.Drawing.Size(662, 20)
        Me.replacetext.TabIndex = 2
        '
        'GroupBox5
        '
        Me.GroupBox5.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox5.Controls.Add(Me.findtext)
        Me.GroupBox5.Location = New System.Drawing.Point(32, 71)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(677, 54)
        Me.GroupBox5.TabIndex = 2
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "Bul"
        '
        'findtext
        '
        Me.findtext.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.findtext.Location = New System.Drawing.Point(9, 19)
        Me.findtext.Name = "findtext"
        Me.findtext.Size = New System.Drawing.Size(662, 20)
        Me.findtext.TabIndex = 2
        '
        'Label10
        '
        Me.Label10.BackColor = System.Drawing.Color.Transparent
        Me.Label10.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label10.ForeColor = System.Drawing.Color.Blue
        Me.Label10.Location = New System.Drawing.Point(8, 8)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(712, 40)
        Me.Label10.TabIndex = 0
        Me.Label10.Text = "Tüm mail listenizdeki mevcut  kelimeleri veya uzantıları  bulur ve sizin  belirliy" & _
            "eceğiniz 2. bir kriter ile yer ""DEĞİŞTİRİR""."
        '
        'TabPage8
        '
        Me.TabPage8.BackColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(243, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.TabPage8.Controls.Add(Me.Button10)
        Me.TabPage8.Controls.Add(Me.Button11)
        Me.TabPage8.Controls.Add(Me.GroupBox7)
        Me.TabPage8.Controls.Add(Me.TextBox1)
        Me.TabPage8.Controls.Add(Me.PictureBox5)
        Me.TabPage8.Controls.Add(Me.PictureBox4)
        Me.TabPage8.Controls.Add(Me.XpButton5)
        Me.TabPage8.Controls.Add(Me.ListBox3)
        Me.TabPage8.Controls.Add(Me.Label11)
        Me.TabPage8.Controls.Add(Me.XpButton6)
        Me.TabPage8.Location = New System.Drawing.Point(4, 25)
        Me.TabPage8.Name = "TabPage8"
        Me.TabPage8.Size = New System.Drawing.Size(743, 198)
        Me.TabPage8.TabIndex = 7
        Me.TabPage8.Text = "Listeden Seç"
        Me.TabPage8.UseVisualStyleBackColor = True
        '
        'Button10
        '
        Me.Button10.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button10.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Button10.Image = My.Resources.Resources.sil
        Me.Button10.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button10.Location = New System.Drawing.Point(631, 75)
        Me.Button10.Name = "Button10"
        Me.Button10.Size = New System.Drawing.Size(86, 25)
        Me.Button10.TabIndex = 34
        Me.Button10.Text = "Sil"
        Me.Button10.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button10.UseVisualStyleBackColor = False
        '
        'Button11
        '
        Me.Button11.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button11.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Button11.Image = My.Resources.Resources.ekle
        Me.Button11.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button11.Location = New System.Drawing.Point(541, 75)
        Me.Button11.Name = "Button11"
        Me.Button11.Size = New System.Drawing.Size(84, 25)
        Me.Button11.TabIndex = 33
        Me.Button11.Text = "Ekle"
        Me.Button11.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button11.UseVisualStyleBackColor = False
        '
        'GroupBox7
        '
        Me.GroupBox7.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox7.Controls.Add(Me.find_savetext)
        Me.GroupBox7.Location = New System.Drawing.Point(568, 142)
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.Size = New System.Drawing.Size(125, 48)
        Me.GroupBox7.TabIndex = 0
        Me.GroupBox7.TabStop = False
        Me.GroupBox7.Text = "Kelimeyi yazın"
        Me.GroupBox7.Visible = False
        '
        'find_savetext
        '
        Me.find_savetext.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.find_savetext.Location = New System.Drawing.Point(8, 16)
        Me.find_savetext.Name = "find_savetext"
        Me.find_savetext.Size = New System.Drawing.Size(109, 20)
        Me.find_savetext.TabIndex = 0
        '
        'TextBox1
        '
        Me.TextBox1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBox1.Location = New System.Drawing.Point(541, 46)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(176, 20)
        Me.TextBox1.TabIndex = 6
        Me.ToolTip1.SetToolTip(Me.TextBox1, "Adresin tamamını veya bir parçasını yazınız.")
        '
        'PictureBox5
        '
        Me.PictureBox5.Image = CType(resources.GetObject("PictureBox5.Image"), System.Drawing.Image)
        Me.PictureBox5.Location = New System.Drawing.Point(664, 75)
        Me.PictureBox5.Name = "PictureBox5"
        Me.PictureBox5.Size = New System.Drawing.Size(59, 25)
        Me.PictureBox5.TabIndex = 10
        Me.PictureBox5.TabStop = False
        Me.PictureBox5.Visible = False
        '
        'PictureBox4
        '
        Me.PictureBox4.Image = CType(resources.GetObject("PictureBox4.Image"), System.Drawing.Image)
        Me.PictureBox4.Location = New System.Drawing.Point(600, 75)
        Me.PictureBox4.Name = "PictureBox4"
        Me.PictureBox4.Size = New System.Drawing.Size(59, 25)
        Me.PictureBox4.TabIndex = 9
        Me.PictureBox4.TabStop = False
        Me.PictureBox4.Visible = False
        '
        'XpButton5
        '
        Me.XpButton5.AdjustImageLocation = New System.Drawing.Point(0, 0)
        Me.XpButton5.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.XpButton5.BtnShape = XPButton.emunType.BtnShape.Auto
        Me.XpButton5.BtnStyle = XPButton.emunType.XPStyle.Default
        Me.XpButton5.Image = CType(resources.GetObject("XpButton5.Image"), System.Drawing.Image)
        Me.XpButton5.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.XpButton5.Location = New System.Drawing.Point(597, 70)
        Me.XpButton5.Name = "XpButton5"
        Me.XpButton5.Size = New System.Drawing.Size(56, 23)
        Me.XpButton5.TabIndex = 8
        Me.XpButton5.Text = "Ekle"
        Me.XpButton5.Visible = False
        '
        'ListBox3
        '
        Me.ListBox3.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ListBox3.Location = New System.Drawing.Point(24, 44)
        Me.ListBox3.Name = "ListBox3"
        Me.ListBox3.ScrollAlwaysVisible = True
        Me.ListBox3.SelectionMode = System.Windows.Forms.SelectionMode.MultiExtended
        Me.ListBox3.Size = New System.Drawing.Size(509, 147)
        Me.ListBox3.TabIndex = 5
        '
        'Label11
        '
        Me.Label11.BackColor = System.Drawing.Color.Transparent
        Me.Label11.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label11.ForeColor = System.Drawing.Color.Blue
        Me.Label11.Location = New System.Drawing.Point(9, 9)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(727, 32)
        Me.Label11.TabIndex = 1
        Me.Label11.Text = "Sağ taraftan ekleyeceğiniz  kelimelere - maillere veya belirleyeceğiniz herhangi b" & _
            "ir  uzantıya göre tarama yapar ve  bu kelimelerin geçtiği mail adreslerini farkl" & _
            "ı bir "" DOSYAYA KAYDEDER""."
        '
        'XpButton6
        '
        Me.XpButton6.AdjustImageLocation = New System.Drawing.Point(0, 0)
        Me.XpButton6.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.XpButton6.BtnShape = XPButton.emunType.BtnShape.Auto
        Me.XpButton6.BtnStyle = XPButton.emunType.XPStyle.Default
        Me.XpButton6.Image = CType(resources.GetObject("XpButton6.Image"), System.Drawing.Image)
        Me.XpButton6.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.XpButton6.Location = New System.Drawing.Point(661, 70)
        Me.XpButton6.Name = "XpButton6"
        Me.XpButton6.Size = New System.Drawing.Size(56, 23)
        Me.XpButton6.TabIndex = 7
        Me.XpButton6.Text = "Sil"
        Me.XpButton6.Visible = False
        '
        'TabPage6
        '
        Me.TabPage6.BackColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(243, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.TabPage6.Controls.Add(Me.GroupBox8)
        Me.TabPage6.Controls.Add(Me.Label7)
        Me.TabPage6.Controls.Add(Me.GroupBox2)
        Me.TabPage6.Controls.Add(Me.PictureBox8)
        Me.TabPage6.Controls.Add(Me.PictureBox13)
        Me.TabPage6.Location = New System.Drawing.Point(4, 25)
        Me.TabPage6.Name = "TabPage6"
        Me.TabPage6.Size = New System.Drawing.Size(743, 198)
        Me.TabPage6.TabIndex = 5
        Me.TabPage6.Text = "Listeye göre sil"
        Me.TabPage6.UseVisualStyleBackColor = True
        '
        'GroupBox8
        '
        Me.GroupBox8.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox8.Controls.Add(Me.MatrixButton2)
        Me.GroupBox8.Controls.Add(Me.removeemaillist)
        Me.GroupBox8.Location = New System.Drawing.Point(8, 118)
        Me.GroupBox8.Name = "GroupBox8"
        Me.GroupBox8.Size = New System.Drawing.Size(732, 55)
        Me.GroupBox8.TabIndex = 9
        Me.GroupBox8.TabStop = False
        Me.GroupBox8.Text = "Silinecekler Listesi"
        '
        'MatrixButton2
        '
        Me.MatrixButton2.ActiveAlpha = 100
        Me.MatrixButton2.ActiveColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(243, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.MatrixButton2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.MatrixButton2.AutoScroll = True
        Me.MatrixButton2.BackColor = System.Drawing.Color.Transparent
        Me.MatrixButton2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.MatrixButton2.btnimage = Nothing
        Me.MatrixButton2.Caption = "Dosya Aç"
        Me.MatrixButton2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MatrixButton2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MatrixButton2.HoverAlpha = 100
        Me.MatrixButton2.HoverColor = System.Drawing.Color.SteelBlue
        Me.MatrixButton2.Image = CType(resources.GetObject("MatrixButton2.Image"), System.Drawing.Image)
        Me.MatrixButton2.Location = New System.Drawing.Point(573, 15)
        Me.MatrixButton2.MoveColor1 = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(243, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.MatrixButton2.MoveColor2 = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(243, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.MatrixButton2.Movedown1 = System.Drawing.Color.Silver
        Me.MatrixButton2.Movedown2 = System.Drawing.Color.DarkGray
        Me.MatrixButton2.Movenormal1 = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(243, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.MatrixButton2.Movenormal2 = System.Drawing.Color.Silver
        Me.MatrixButton2.Name = "MatrixButton2"
        Me.MatrixButton2.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.MatrixButton2.ShapeStyle = Mytab.Mytab.Style.vista_button_dark
        Me.MatrixButton2.Size = New System.Drawing.Size(144, 33)
        Me.MatrixButton2.TabIndex = 28
        Me.MatrixButton2.VievState = Mytab.Mytab.VState.onmouse_click
        Me.MatrixButton2.ViewImage = True
        '
        'removeemaillist
        '
        Me.removeemaillist.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.removeemaillist.Location = New System.Drawing.Point(10, 22)
        Me.removeemaillist.Name = "removeemaillist"
        Me.removeemaillist.Size = New System.Drawing.Size(557, 20)
        Me.removeemaillist.TabIndex = 0
        '
        'Label7
        '
        Me.Label7.BackColor = System.Drawing.Color.Transparent
        Me.Label7.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.Blue
        Me.Label7.Location = New System.Drawing.Point(8, 8)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(700, 33)
        Me.Label7.TabIndex = 4
        Me.Label7.Text = "Farklı iki mail listesini karşılaştırır ve aynı mail adreslerini ""LİSTEDEN ÇIKAR" & _
            "TIR""."
        '
        'GroupBox2
        '
        Me.GroupBox2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox2.Controls.Add(Me.XpButton4)
        Me.GroupBox2.Location = New System.Drawing.Point(8, 179)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(725, 8)
        Me.GroupBox2.TabIndex = 3
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Silinecekler Listesi"
        Me.GroupBox2.Visible = False
        '
        'XpButton4
        '
        Me.XpButton4.AdjustImageLocation = New System.Drawing.Point(0, 0)
        Me.XpButton4.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.XpButton4.BtnShape = XPButton.emunType.BtnShape.Auto
        Me.XpButton4.BtnStyle = XPButton.emunType.XPStyle.Default
        Me.XpButton4.Image = CType(resources.GetObject("XpButton4.Image"), System.Drawing.Image)
        Me.XpButton4.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.XpButton4.Location = New System.Drawing.Point(631, 24)
        Me.XpButton4.Name = "XpButton4"
        Me.XpButton4.Size = New System.Drawing.Size(88, 24)
        Me.XpButton4.TabIndex = 6
        Me.XpButton4.Text = "Dosya Aç"
        Me.XpButton4.Visible = False
        '
        'PictureBox8
        '
        Me.PictureBox8.Image = CType(resources.GetObject("PictureBox8.Image"), System.Drawing.Image)
        Me.PictureBox8.Location = New System.Drawing.Point(604, 78)
        Me.PictureBox8.Name = "PictureBox8"
        Me.PictureBox8.Size = New System.Drawing.Size(104, 28)
        Me.PictureBox8.TabIndex = 7
        Me.PictureBox8.TabStop = False
        Me.PictureBox8.Visible = False
        '
        'PictureBox13
        '
        Me.PictureBox13.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox13.Location = New System.Drawing.Point(0, 112)
        Me.PictureBox13.Name = "PictureBox13"
        Me.PictureBox13.Size = New System.Drawing.Size(744, 80)
        Me.PictureBox13.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PictureBox13.TabIndex = 8
        Me.PictureBox13.TabStop = False
        '
        'TabPage2
        '
        Me.TabPage2.BackColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(243, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.TabPage2.Controls.Add(Me.GroupBox9)
        Me.TabPage2.Controls.Add(Me.Label3)
        Me.TabPage2.Location = New System.Drawing.Point(4, 25)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Size = New System.Drawing.Size(743, 198)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "Dosyaları Böl"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'GroupBox9
        '
        Me.GroupBox9.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox9.Controls.Add(Me.emailCount)
        Me.GroupBox9.Controls.Add(Me.RadioButton1)
        Me.GroupBox9.Controls.Add(Me.RadioButton2)
        Me.GroupBox9.Controls.Add(Me.filecount)
        Me.GroupBox9.Location = New System.Drawing.Point(18, 101)
        Me.GroupBox9.Name = "GroupBox9"
        Me.GroupBox9.Size = New System.Drawing.Size(704, 86)
        Me.GroupBox9.TabIndex = 23
        Me.GroupBox9.TabStop = False
        Me.GroupBox9.Text = "Bölme Modu"
        '
        'emailCount
        '
        Me.emailCount.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.emailCount.Location = New System.Drawing.Point(483, 19)
        Me.emailCount.Name = "emailCount"
        Me.emailCount.Size = New System.Drawing.Size(208, 20)
        Me.emailCount.TabIndex = 6
        Me.emailCount.Text = "1000"
        '
        'RadioButton1
        '
        Me.RadioButton1.Checked = True
        Me.RadioButton1.Location = New System.Drawing.Point(14, 19)
        Me.RadioButton1.Name = "RadioButton1"
        Me.RadioButton1.Size = New System.Drawing.Size(320, 24)
        Me.RadioButton1.TabIndex = 3
        Me.RadioButton1.TabStop = True
        Me.RadioButton1.Text = "E-Mail sayısına göre"
        '
        'RadioButton2
        '
        Me.RadioButton2.Location = New System.Drawing.Point(14, 43)
        Me.RadioButton2.Name = "RadioButton2"
        Me.RadioButton2.Size = New System.Drawing.Size(320, 24)
        Me.RadioButton2.TabIndex = 4
        Me.RadioButton2.Text = "Dosya sayısına göre"
        '
        'filecount
        '
        Me.filecount.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.filecount.Enabled = False
        Me.filecount.Location = New System.Drawing.Point(483, 43)
        Me.filecount.Name = "filecount"
        Me.filecount.Size = New System.Drawing.Size(208, 20)
        Me.filecount.TabIndex = 5
        Me.filecount.Text = "10"
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.Blue
        Me.Label3.Location = New System.Drawing.Point(8, 8)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(727, 35)
        Me.Label3.TabIndex = 2
        Me.Label3.Text = "Mail listenizdeki mail adreslerini, istediğiniz mail adedine göre  veya dosya ade" & _
            "dine göre ""BÖLME""  işlemi yapar."
        '
        'TabPage10
        '
        Me.TabPage10.BackColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(243, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.TabPage10.Controls.Add(Me.GroupBox10)
        Me.TabPage10.Location = New System.Drawing.Point(4, 25)
        Me.TabPage10.Name = "TabPage10"
        Me.TabPage10.Size = New System.Drawing.Size(743, 198)
        Me.TabPage10.TabIndex = 9
        Me.TabPage10.Text = "Sırala A - Z"
        Me.TabPage10.UseVisualStyleBackColor = True
        '
        'GroupBox10
        '
        Me.GroupBox10.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox10.Controls.Add(Me.Label29)
        Me.GroupBox10.Controls.Add(Me.RadioButton3)
        Me.GroupBox10.Controls.Add(Me.Label9)
        Me.GroupBox10.Controls.Add(Me.RadioButton4)
        Me.GroupBox10.Location = New System.Drawing.Point(8, 27)
        Me.GroupBox10.Name = "GroupBox10"
        Me.GroupBox10.Size = New System.Drawing.Size(724, 86)
        Me.GroupBox10.TabIndex = 24
        Me.GroupBox10.TabStop = False
        Me.GroupBox10.Text = "Bölme Modu"
        '
        'Label29
        '
        Me.Label29.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label29.ForeColor = System.Drawing.Color.Blue
        Me.Label29.Location = New System.Drawing.Point(36, 49)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(671, 18)
        Me.Label29.TabIndex = 5
        Me.Label29.Text = "Tüm mail listenizi ""Domain'a göre""  A'dan Z' ye sıralar."
        '
        'RadioButton3
        '
        Me.RadioButton3.Checked = True
        Me.RadioButton3.Location = New System.Drawing.Point(14, 19)
        Me.RadioButton3.Name = "RadioButton3"
        Me.RadioButton3.Size = New System.Drawing.Size(25, 24)
        Me.RadioButton3.TabIndex = 3
        Me.RadioButton3.TabStop = True
        '
        'Label9
        '
        Me.Label9.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label9.ForeColor = System.Drawing.Color.Blue
        Me.Label9.Location = New System.Drawing.Point(36, 25)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(673, 18)
        Me.Label9.TabIndex = 1
        Me.Label9.Text = "Tüm mail listenizi ""A'dan Z'ye""  alfabetik olarak  sıralar."
        '
        'RadioButton4
        '
        Me.RadioButton4.Location = New System.Drawing.Point(14, 45)
        Me.RadioButton4.Name = "RadioButton4"
        Me.RadioButton4.Size = New System.Drawing.Size(25, 24)
        Me.RadioButton4.TabIndex = 4
        '
        'PictureBox3
        '
        Me.PictureBox3.Disable_image = CType(resources.GetObject("PictureBox3.Disable_image"), System.Drawing.Image)
        Me.PictureBox3.Enable_image = CType(resources.GetObject("PictureBox3.Enable_image"), System.Drawing.Image)
        Me.PictureBox3.Image = CType(resources.GetObject("PictureBox3.Image"), System.Drawing.Image)
        Me.PictureBox3.Location = New System.Drawing.Point(6, 73)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(104, 28)
        Me.PictureBox3.TabIndex = 8
        Me.PictureBox3.TabStop = False
        Me.PictureBox3.Visible = False
        '
        'PictureBox2
        '
        Me.PictureBox2.Disable_image = CType(resources.GetObject("PictureBox2.Disable_image"), System.Drawing.Image)
        Me.PictureBox2.Enable_image = CType(resources.GetObject("PictureBox2.Enable_image"), System.Drawing.Image)
        Me.PictureBox2.Image = CType(resources.GetObject("PictureBox2.Image"), System.Drawing.Image)
        Me.PictureBox2.Location = New System.Drawing.Point(6, 66)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(104, 28)
        Me.PictureBox2.TabIndex = 7
        Me.PictureBox2.TabStop = False
        Me.PictureBox2.Visible = False
        '
        'stop_button
        '
        Me.stop_button.BackColor = System.Drawing.Color.Transparent
        Me.stop_button.Cursor = System.Windows.Forms.Cursors.Hand
        Me.stop_button.Disable_image = CType(resources.GetObject("stop_button.Disable_image"), System.Drawing.Image)
        Me.stop_button.Enable_image = CType(resources.GetObject("stop_button.Enable_image"), System.Drawing.Image)
        Me.stop_button.Image = CType(resources.GetObject("stop_button.Image"), System.Drawing.Image)
        Me.stop_button.Location = New System.Drawing.Point(224, 76)
        Me.stop_button.Name = "stop_button"
        Me.stop_button.Size = New System.Drawing.Size(216, 32)
        Me.stop_button.TabIndex = 7
        Me.stop_button.TabStop = False
        Me.stop_button.Visible = False
        '
        'PictureBox1
        '
        Me.PictureBox1.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox1.Disable_image = CType(resources.GetObject("PictureBox1.Disable_image"), System.Drawing.Image)
        Me.PictureBox1.Enable_image = CType(resources.GetObject("PictureBox1.Enable_image"), System.Drawing.Image)
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(276, 78)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(216, 32)
        Me.PictureBox1.TabIndex = 7
        Me.PictureBox1.TabStop = False
        '
        'Form1
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(243, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(751, 507)
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.emailpanel)
        Me.Controls.Add(Me.bannerpanel)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MainMenuStrip = Me.MenuStrip1
        Me.MinimumSize = New System.Drawing.Size(432, 464)
        Me.Name = "Form1"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Cool Mail Formatter 2.0 Tam Sürüm  ' www.vendor.example '"
        Me.Panel1.ResumeLayout(False)
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        CType(Me.StatusBarPanel1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.StatusBarPanel2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.StatusBarPanel3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.emailpanel.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.ContextMenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage3.ResumeLayout(False)
        Me.GroupBox3.ResumeLayout(False)
        CType(Me.PictureBox7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage4.ResumeLayout(False)
        Me.TabPage4.PerformLayout()
        CType(Me.PictureBox10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox9, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage5.ResumeLayout(False)
        Me.Panel22.ResumeLayout(False)
        Me.Panel23.ResumeLayout(False)
        CType(Me.PictureBox14, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage7.ResumeLayout(False)
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox6.PerformLayout()
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        Me.TabPage8.ResumeLayout(False)
        Me.TabPage8.PerformLayout()
        Me.GroupBox7.ResumeLayout(False)
        Me.GroupBox7.PerformLayout()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage6.ResumeLayout(False)
        Me.GroupBox8.ResumeLayout(False)
        Me.GroupBox8.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        CType(Me.PictureBox8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox13, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage2.ResumeLayout(False)
        Me.GroupBox9.ResumeLayout(False)
        Me.GroupBox9.PerformLayout()
        Me.TabPage10.ResumeLayout(False)
        Me.GroupBox10.ResumeLayout(False)
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.stop_button, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

#End Region

End Class
