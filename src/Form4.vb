' Declares the controls and a little purchase state for a tabbed window built on MaterialSkin and
' WinForms, and lets a caller choose which tab it opens on. The constructor builds the controls
' through InitializeComponent, after which a caller may set TabSender. The Load handler then reads
' TabSender and selects the matching tab page. Dispose releases the component container before
' handing off to the base form.
Imports MaterialSkin
Imports MaterialSkin.Controls
Imports System.Net.Mail
Imports Stripe
Imports System.IO

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Form4
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Each WithEvents control field is filled by InitializeComponent. Assigning a new object to a
    ''' WithEvents field moves any Handles-clause handlers onto that object, so swapping a control
    ''' at run time carries its events with it. Friend lets other code in the same assembly reach
    ''' these controls.
    ''' </summary>
    Friend WithEvents RichTextBox3 As System.Windows.Forms.RichTextBox
    Friend WithEvents Button10 As System.Windows.Forms.Button
    Friend WithEvents MaterialRaisedButton1 As System.Windows.Forms.Button
    Friend WithEvents MaterialRaisedButton2 As System.Windows.Forms.Button
    Friend WithEvents MaterialRaisedButton3 As System.Windows.Forms.Button
    Friend WithEvents Button9 As System.Windows.Forms.Button
    Friend WithEvents MaterialTabSelector1 As MaterialSkin.Controls.MaterialTabSelector
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents MaterialCheckBox5 As MaterialSkin.Controls.MaterialCheckBox
    Friend WithEvents Panel17 As System.Windows.Forms.Panel
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents PictureBox8 As System.Windows.Forms.PictureBox
    Friend WithEvents MaterialCheckBox3 As MaterialSkin.Controls.MaterialCheckBox
    Friend WithEvents Panel20 As System.Windows.Forms.Panel
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Panel19 As System.Windows.Forms.Panel
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents MaterialCheckBox1 As MaterialSkin.Controls.MaterialCheckBox
    Friend WithEvents PictureBox14 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox13 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox12 As System.Windows.Forms.PictureBox
    Friend WithEvents TabPage4 As System.Windows.Forms.TabPage
    Friend WithEvents PictureBox18 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox15 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox16 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox17 As System.Windows.Forms.PictureBox
    Friend WithEvents Panel16 As System.Windows.Forms.Panel
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents Panel35 As System.Windows.Forms.Panel
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents Panel36 As System.Windows.Forms.Panel
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents MaterialRadioButton3 As MaterialSkin.Controls.MaterialRadioButton
    Friend WithEvents MaterialRadioButton2 As MaterialSkin.Controls.MaterialRadioButton
    Friend WithEvents MaterialRadioButton1 As MaterialSkin.Controls.MaterialRadioButton
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents Label33 As System.Windows.Forms.Label
    Friend WithEvents Button13 As System.Windows.Forms.Button
    Friend WithEvents PictureBox19 As System.Windows.Forms.PictureBox
    Friend WithEvents Panel34 As System.Windows.Forms.Panel
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents Panel37 As System.Windows.Forms.Panel
    Friend WithEvents Panel38 As System.Windows.Forms.Panel
    Friend WithEvents Button14 As System.Windows.Forms.Button
    Friend WithEvents Panel39 As System.Windows.Forms.Panel
    Friend WithEvents Button27 As System.Windows.Forms.Button
    Friend WithEvents Panel40 As System.Windows.Forms.Panel
    Friend WithEvents Button28 As System.Windows.Forms.Button
    Friend WithEvents Panel41 As System.Windows.Forms.Panel
    Friend WithEvents Button29 As System.Windows.Forms.Button
    Friend WithEvents Panel42 As System.Windows.Forms.Panel
    Friend WithEvents Button30 As System.Windows.Forms.Button
    Friend WithEvents Label34 As System.Windows.Forms.Label
    Friend WithEvents Panel43 As System.Windows.Forms.Panel
    Friend WithEvents Button31 As System.Windows.Forms.Button
    Friend WithEvents Panel44 As System.Windows.Forms.Panel
    Friend WithEvents Button32 As System.Windows.Forms.Button
    Friend WithEvents Panel45 As System.Windows.Forms.Panel
    Friend WithEvents Button33 As System.Windows.Forms.Button
    Friend WithEvents Panel47 As System.Windows.Forms.Panel
    Friend WithEvents Button35 As System.Windows.Forms.Button
    Friend WithEvents Panel48 As System.Windows.Forms.Panel
    Friend WithEvents Button36 As System.Windows.Forms.Button
    Friend WithEvents Panel46 As System.Windows.Forms.Panel
    Friend WithEvents Button34 As System.Windows.Forms.Button
    Friend WithEvents Panel11 As System.Windows.Forms.Panel
    Friend WithEvents Button11 As System.Windows.Forms.Button
    Friend WithEvents Panel6 As System.Windows.Forms.Panel
    Friend WithEvents Button6 As System.Windows.Forms.Button

    ''' <summary>
    ''' Price and VisiblePrice are kept as text rather than numbers, so any arithmetic on them needs
    ''' an explicit conversion first.
    ''' </summary>
    Dim Price As String            'The price of the product
    Dim VisiblePrice As String      'The price in DollarSigns
    ''' <summary>
    ''' Both flags stay False until something assigns them.
    ''' </summary>
    Dim CouponApplied As Boolean    'True if a coupon was applyed
    Dim Connection As Boolean       'True if there is an  internet connection
    ''' <summary>
    ''' Having no As clause, Appdata is typed Object, so uses of it are late bound. Its initializer
    ''' runs once per instance, before the constructor body and so before InitializeComponent.
    ''' </summary>
    Dim Appdata = System.Environment.GetFolderPath(Environment.SpecialFolder.ApplicationData)       'The appdata path
    ''' <summary>
    ''' Set this after New and before the form is first shown, because Load fires only on the first
    ''' show. It holds a tab page's Name, not its caption.
    ''' </summary>
    Public TabSender As String      'The tab to jump to

    ''' <summary>
    ''' Builds every control declared above. The Load handler depends on those controls existing, so
    ''' InitializeComponent must stay the first step here.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    Private Sub Form4_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' TabPages(key) matches on the page's Name property without regard to case, for example
        ' "TabPage4" or "tabpage4". When TabSender is Nothing, the tab chosen in the designer is
        ' kept.
        If TabSender IsNot Nothing Then MaterialTabControl1.SelectedTab = MaterialTabControl1.TabPages(TabSender)   'Open on the tab asked for
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            ' disposing is True when called through Dispose and False when called from the
            ' finalizer, where managed objects such as components must not be touched. components
            ' is Nothing when the designer created no components.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' Placed in Finally so the base form is still disposed even if releasing the
            ' components throws.
            MyBase.Dispose(disposing)
        End Try
    End Sub
End Class
