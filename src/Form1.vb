Imports System.Drawing.Image
Imports System.Security

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Despite its name, this field holds a My_button, not a PictureBox.
    ''' </summary>
    Friend WithEvents PictureBox2 As My_button
    Friend WithEvents txt0savefile As System.Windows.Forms.TextBox
    Private WithEvents btnDsyAc As Mytab.Mytab.MATRIXButton
    ''' <summary>
    ''' This name is spelled with a dotless ı, so every reference must use that exact character.
    ''' </summary>
    Private WithEvents MatrıxButton1 As Mytab.Mytab.MATRIXButton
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
    Private WithEvents MatrıxButton2 As Mytab.Mytab.MATRIXButton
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

    Public Sub New()
        MyBase.New()

        ' These fields are set before InitializeComponent, so they already hold values if any
        ' handler fires while the controls are being built.
        demo = True
        tektray = False
        a = New xml_text_class()
        fonk = New fonksiyonlar()

        'This call is required by the Windows Form Designer.
        Application.EnableVisualStyles()
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call.

    End Sub

    'Form overrides dispose to clean up the component list.
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        ' When disposing is False the call comes from the finalizer, and managed objects such as
        ' components must not be touched then.
        If disposing Then
            ' components stays Nothing when the designer added no components, and this check
            ' avoids a NullReferenceException in that case.
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        ' The base call runs whether or not disposing is True, so the form's own resources are
        ' always released.
        MyBase.Dispose(disposing)
    End Sub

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
End Class
