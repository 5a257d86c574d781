Imports System.Drawing.Image
Imports System.Security

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Despite its name, this field holds a My_button, not a PictureBox.
    ''' </summary>
    Friend WithEvents PictureBox2 As My_button
    ''' <summary>
    ''' Controls from here to the MenuItems below are declared WithEvents, so a Form1 method with a
    ''' Handles clause on one of them receives its events. Handlers attach only after the field is
    ''' assigned, which happens in InitializeComponent.
    ''' </summary>
    Friend WithEvents txt0savefile As System.Windows.Forms.TextBox
    ''' <summary>
    ''' The Private fields in this group can be reached only from Form1 itself, while the Friend
    ''' fields can also be used by other code in the same assembly.
    ''' </summary>
    Private WithEvents btnDsyAc As Mytab.Mytab.MATRIXButton
    Private WithEvents MatrixButton1 As Mytab.Mytab.MATRIXButton
    ''' <summary>
    ''' The names do not show the control type. Button1, Button2, Button3, Button5 and Button9 are
    ''' plain WinForms Buttons, but Button4, Button6, Button7 and Button8 further down are XPButton
    ''' controls. A handler or cast written for one group will not fit the other.
    ''' </summary>
    Private WithEvents BtnSil As System.Windows.Forms.Button
    Private WithEvents btnAdd As System.Windows.Forms.Button
    Private WithEvents Button1 As System.Windows.Forms.Button
    Private WithEvents Button2 As System.Windows.Forms.Button
    Private WithEvents Button3 As System.Windows.Forms.Button
    Private WithEvents Button9 As System.Windows.Forms.Button
    Private WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents GroupBox6 As System.Windows.Forms.GroupBox
    Friend WithEvents replacetext As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Friend WithEvents findtext As System.Windows.Forms.TextBox
    Private WithEvents Button10 As System.Windows.Forms.Button
    Private WithEvents Button11 As System.Windows.Forms.Button
    Friend WithEvents GroupBox8 As System.Windows.Forms.GroupBox
    Private WithEvents MatrixButton2 As Mytab.Mytab.MATRIXButton
    Friend WithEvents GroupBox9 As System.Windows.Forms.GroupBox
    Friend WithEvents emailCount As System.Windows.Forms.TextBox
    Friend WithEvents RadioButton1 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton2 As System.Windows.Forms.RadioButton
    Friend WithEvents filecount As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox10 As System.Windows.Forms.GroupBox
    Friend WithEvents RadioButton3 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton4 As System.Windows.Forms.RadioButton
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents KayıtToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ContextMenuStrip1 As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents ProgramıGösterToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents KapatToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem

    ''' <summary>
    ''' Builds the form in a fixed order: the base Form constructor runs, then the non-control
    ''' fields are set, then visual styles are turned on, then InitializeComponent creates the
    ''' controls, and last the Mono check runs. The Mono check must come after InitializeComponent,
    ''' because that call is what sets the designer's scaling on the form.
    ''' </summary>
    Public Sub New()
        ' The base Form constructor has to run before any field or control is touched.
        MyBase.New()

        ' These fields are set before InitializeComponent, so they already hold values if any
        ' handler fires while the controls are being built.
        demo = True
        ' The flag is given an explicit False here. That is the same as the Boolean default, so
        ' the value is the same whether or not the designer code reads it.
        tektray = False
        ' Created before InitializeComponent, so xml_text is never Nothing by the time any control
        ' event handler runs.
        xml_text = New xml_text_class()
        ' fonk is declared WithEvents, so this assignment also attaches any Form1 handler written
        ' with a Handles clause on one of fonk's events. Those handlers are live from here on,
        ' before the controls exist.
        fonk = New fonksiyonlar()

        'This call is required by the Windows Form Designer.
        Application.EnableVisualStyles()
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call.
        ' Mono scales the designer's AutoScaleBaseSize to its own font and then moves the controls
        ' anchored right in the tab pages out of sight; the layout is kept as designed there.
        If Type.GetType("Mono.Runtime") IsNot Nothing Then Me.AutoScale = False

    End Sub

    'Form overrides dispose to clean up the component list.
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        ' When disposing is False the call comes from the finalizer, and managed objects such as
        ' components must not be touched then.
        If disposing Then
            ' components stays Nothing when the designer added no components, and this check
            ' avoids a NullReferenceException in that case.
            If Not (components Is Nothing) Then
                ' Disposing the container disposes each component it holds in one call, so the
                ' form needs no separate Dispose call for each of them.
                components.Dispose()
            End If
        End If
        ' The base call runs whether or not disposing is True, so the form's own resources are
        ' always released.
        MyBase.Dispose(disposing)
    End Sub

    ''' <summary>
    ''' Field order in a VB class has no effect, so these declarations placed after Dispose behave
    ''' the same as those at the top.
    ''' </summary>
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage3 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage4 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage5 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage6 As System.Windows.Forms.TabPage
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Button4 As XPButton.XPButton

    Friend WithEvents Button6 As XPButton.XPButton
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents SaveFileDialog1 As System.Windows.Forms.SaveFileDialog


    Friend WithEvents removeemaillist As System.Windows.Forms.TextBox
    Friend WithEvents ListBox2 As System.Windows.Forms.ListBox
    Friend WithEvents Button7 As XPButton.XPButton

    Friend WithEvents Button8 As XPButton.XPButton
    Friend WithEvents txtaddfiltre As System.Windows.Forms.TextBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents bannerpanel As System.Windows.Forms.Panel
    Friend WithEvents emailpanel As System.Windows.Forms.Panel
    Friend WithEvents TabPage7 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage8 As System.Windows.Forms.TabPage
    Friend WithEvents Label10 As System.Windows.Forms.Label
    ''' <summary>
    ''' This is the container that Dispose releases. It is only disposed when it is not Nothing,
    ''' which is why it carries no WithEvents.
    ''' </summary>
    Private components As System.ComponentModel.IContainer
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    ''' <summary>
    ''' ProgressBar1 shares its SPB.SmoothProgressBar type with SmoothProgressBar1 and
    ''' SmoothProgressBar2, despite a name that suggests the standard ProgressBar.
    ''' </summary>
    Friend WithEvents SmoothProgressBar2 As SPB.SmoothProgressBar
    Friend WithEvents ProgressBar1 As SPB.SmoothProgressBar
    Friend WithEvents XpButton2 As XPButton.XPButton
    Friend WithEvents SmoothProgressBar1 As SPB.SmoothProgressBar
    ''' <summary>
    ''' The StatusBar and StatusBarPanel types are the older WinForms status control. They use a
    ''' different API from the ToolStrip-based MenuStrip and ContextMenuStrip declared in the same
    ''' class.
    ''' </summary>
    Friend WithEvents StatusBar1 As System.Windows.Forms.StatusBar
    Friend WithEvents StatusBarPanel1 As System.Windows.Forms.StatusBarPanel
    Friend WithEvents StatusBarPanel2 As System.Windows.Forms.StatusBarPanel
    Friend WithEvents StatusBarPanel3 As System.Windows.Forms.StatusBarPanel
    Friend WithEvents XpButton1 As XPButton.XPButton
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents txt0email As System.Windows.Forms.TextBox
    Friend WithEvents XpButton3 As XPButton.XPButton
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents NotifyIcon1 As System.Windows.Forms.NotifyIcon
    ''' <summary>
    ''' Two menu systems are declared side by side. ContextMenu1 and its MenuItem8 to MenuItem10 use
    ''' the older Menu classes, while MenuStrip1's MenuItem1 to MenuItem17 are ToolStripMenuItems
    ''' even though their names match. Code must use the members of the actual type.
    ''' </summary>
    Friend WithEvents ContextMenu1 As System.Windows.Forms.ContextMenu
    Friend WithEvents MenuItem10 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem9 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem8 As System.Windows.Forms.MenuItem
    Friend WithEvents ImageList1 As System.Windows.Forms.ImageList
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents MenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuItem2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuItem3 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuItem7 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuItem4 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuItem5 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuItem6 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuItem11 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuItem12 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuItem13 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuItem14 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuItem15 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuItem16 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuItem17 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TabControl1 As Cool_Mail_Formatter.CustomTabControl
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents ListBox1 As System.Windows.Forms.ListBox
    Friend WithEvents PictureBox7 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox6 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox10 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox9 As System.Windows.Forms.PictureBox
    Friend WithEvents Panel22 As System.Windows.Forms.Panel
    Friend WithEvents Panel23 As System.Windows.Forms.Panel
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents CheckBox6 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox2 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox5 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox1 As System.Windows.Forms.CheckBox
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents PictureBox14 As System.Windows.Forms.PictureBox
    Friend WithEvents GroupBox7 As System.Windows.Forms.GroupBox
    Friend WithEvents find_savetext As System.Windows.Forms.TextBox
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents PictureBox5 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox4 As System.Windows.Forms.PictureBox
    Friend WithEvents XpButton5 As XPButton.XPButton
    Friend WithEvents ListBox3 As System.Windows.Forms.ListBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents XpButton6 As XPButton.XPButton
    Friend WithEvents XpButton4 As XPButton.XPButton
    Friend WithEvents PictureBox8 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox13 As System.Windows.Forms.PictureBox
    Friend WithEvents TabPage10 As System.Windows.Forms.TabPage
    Friend WithEvents Label9 As System.Windows.Forms.Label
    ''' <summary>
    ''' PictureBox1, PictureBox2 and PictureBox3 are My_button instances, while PictureBox4 to
    ''' PictureBox14 are real PictureBoxes. Code that treats the PictureBox-named fields as one type
    ''' will not compile or cast across both groups.
    ''' </summary>
    Friend WithEvents PictureBox3 As My_button
    Friend WithEvents stop_button As My_button
    Friend WithEvents PictureBox1 As My_button
    ''' <summary>
    ''' fonk is the only non-control field declared WithEvents, so handlers on its events attach as
    ''' soon as the constructor assigns it.
    ''' </summary>
    Friend WithEvents fonk As fonksiyonlar
    ''' <summary>
    ''' OfficeMenus1 is neither assigned in the constructor nor declared WithEvents. No Handles
    ''' clause can target it, and it stays Nothing until some other code sets it.
    ''' </summary>
    Private OfficeMenus1 As Dev4Arabs.OfficeMenus
    Private xml_text As xml_text_class
    ''' <summary>
    ''' Demo (trial) mode: set in the constructor and never switched off.
    ''' </summary>
    Private demo As Boolean
    ''' <summary>
    ''' Set to False in the constructor before any control exists.
    ''' </summary>
    Private tektray As Boolean
    ''' <summary>
    ''' The constructor does not assign this field, so it starts at the Integer default of 0, the
    ''' first code in the list.
    ''' </summary>
    Private r_dil As Integer '=0 tr ,1 EN,2 GR, 3 ES, 4 FR, 5 IT
    ''' <summary>
    ''' None of these four filter flags is set in the constructor, so each starts False until other
    ''' code changes it.
    ''' </summary>
    Private filterdoubledot As Boolean
    Private filtertrichr As Boolean
    Private filter5number As Boolean
    Private turkcekarakterengelli As Boolean
End Class
