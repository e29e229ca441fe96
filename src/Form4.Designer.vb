Partial Class Form4
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.BackgroundWorker1 = New System.ComponentModel.BackgroundWorker()
        Me.TabPage3 = New TabPage()
        Me.PictureBox7 = New PictureBox()
        Me.Panel9 = New Panel()
        Me.Panel18 = New Panel()
        Me.PictureBox6 = New PictureBox()
        Me.Price1Button = New MaterialSkin.Controls.MaterialRadioButton()
        Me.Price2Button = New MaterialSkin.Controls.MaterialRadioButton()
        Me.Price4Button = New MaterialSkin.Controls.MaterialRadioButton()
        Me.Price6Button = New MaterialSkin.Controls.MaterialRadioButton()
        Me.Price8Button = New MaterialSkin.Controls.MaterialRadioButton()
        Me.Price10Button = New MaterialSkin.Controls.MaterialRadioButton()
        Me.Label7 = New Label()
        Me.Label4 = New Label()
        Me.Label3 = New Label()
        Me.Label5 = New Label()
        Me.PictureBox1 = New PictureBox()
        Me.Label6 = New Label()
        Me.PictureBox5 = New PictureBox()
        Me.PictureBox4 = New PictureBox()
        Me.PictureBox3 = New PictureBox()
        Me.PictureBox2 = New PictureBox()
        Me.CardCVC = New TextBox()
        Me.CardExpirationYear = New TextBox()
        Me.CardExpirationMonth = New TextBox()
        Me.CardNumber = New TextBox()
        Me.Email = New TextBox()
        Me.RichTextBox2 = New RichTextBox()
        Me.ReceiptNumber = New TextBox()
        Me.ActivationEmail = New TextBox()
        Me.ActivationCode = New TextBox()
        Me.RichTextBox1 = New RichTextBox()
        Me.Label21 = New Label()
        Me.Label20 = New Label()
        Me.Label19 = New Label()
        Me.Label18 = New Label()
        Me.Label17 = New Label()
        Me.Label16 = New Label()
        Me.Panel10 = New Panel()
        Me.TabPage2 = New TabPage()
        Me.MaterialTabControl1 = New MaterialSkin.Controls.MaterialTabControl()
        Me.Panel3 = New Panel()
        Me.Button3 = New Button()
        Me.Panel5 = New Panel()
        Me.Button5 = New Button()
        Me.Panel4 = New Panel()
        Me.Button4 = New Button()
        Me.Panel1 = New Panel()
        Me.Button1 = New Button()
        Me.Panel2 = New Panel()
        Me.Button2 = New Button()
        Me.Label13 = New Label()
        Me.Panel21 = New Panel()
        Me.Label1 = New Label()
        Me.Panel28 = New Panel()
        Me.Button21 = New Button()
        Me.Panel29 = New Panel()
        Me.Button22 = New Button()
        Me.Panel30 = New Panel()
        Me.Button23 = New Button()
        Me.Panel31 = New Panel()
        Me.Button24 = New Button()
        Me.Panel32 = New Panel()
        Me.Button25 = New Button()
        Me.Panel33 = New Panel()
        Me.Button26 = New Button()
        Me.Panel8 = New Panel()
        Me.Button15 = New Button()
        Me.Panel12 = New Panel()
        Me.Button16 = New Button()
        Me.Panel24 = New Panel()
        Me.Button17 = New Button()
        Me.Panel25 = New Panel()
        Me.Button18 = New Button()
        Me.Panel26 = New Panel()
        Me.Button19 = New Button()
        Me.Panel27 = New Panel()
        Me.Button20 = New Button()
        Me.Panel7 = New Panel()
        Me.Button7 = New Button()
        Me.Panel13 = New Panel()
        Me.Button8 = New Button()
        Me.Panel14 = New Panel()
        Me.MaterialCheckBox4 = New MaterialSkin.Controls.MaterialCheckBox()
        Me.Panel15 = New Panel()
        Me.Label2 = New Label()
        Me.Label15 = New Label()
        Me.PictureBox10 = New PictureBox()
        Me.PictureBox9 = New PictureBox()
        Me.Panel23 = New Panel()
        Me.Button12 = New Button()
        Me.RichTextBox3 = New RichTextBox()
        Me.Button10 = New Button()
        Me.MaterialRaisedButton1 = New Button()
        Me.MaterialRaisedButton2 = New Button()
        Me.MaterialRaisedButton3 = New Button()
        Me.Button9 = New Button()
        Me.MaterialTabSelector1 = New MaterialSkin.Controls.MaterialTabSelector()
        Me.TabPage1 = New TabPage()
        Me.MaterialCheckBox5 = New MaterialSkin.Controls.MaterialCheckBox()
        Me.Panel17 = New Panel()
        Me.Label24 = New Label()
        Me.Label25 = New Label()
        Me.PictureBox8 = New PictureBox()
        Me.MaterialCheckBox3 = New MaterialSkin.Controls.MaterialCheckBox()
        Me.Panel20 = New Panel()
        Me.Label11 = New Label()
        Me.Label12 = New Label()
        Me.Panel19 = New Panel()
        Me.Label8 = New Label()
        Me.Label9 = New Label()
        Me.MaterialCheckBox1 = New MaterialSkin.Controls.MaterialCheckBox()
        Me.PictureBox14 = New PictureBox()
        Me.PictureBox13 = New PictureBox()
        Me.PictureBox12 = New PictureBox()
        Me.TabPage4 = New TabPage()
        Me.PictureBox18 = New PictureBox()
        Me.PictureBox15 = New PictureBox()
        Me.PictureBox16 = New PictureBox()
        Me.PictureBox17 = New PictureBox()
        Me.Panel16 = New Panel()
        Me.Label22 = New Label()
        Me.Label23 = New Label()
        Me.Panel35 = New Panel()
        Me.Label28 = New Label()
        Me.Label29 = New Label()
        Me.Panel36 = New Panel()
        Me.Label30 = New Label()
        Me.Label31 = New Label()
        Me.MaterialRadioButton3 = New MaterialSkin.Controls.MaterialRadioButton()
        Me.MaterialRadioButton2 = New MaterialSkin.Controls.MaterialRadioButton()
        Me.MaterialRadioButton1 = New MaterialSkin.Controls.MaterialRadioButton()
        Me.Label32 = New Label()
        Me.Label33 = New Label()
        Me.Button13 = New Button()
        Me.PictureBox19 = New PictureBox()
        Me.Panel34 = New Panel()
        Me.Label26 = New Label()
        Me.Label27 = New Label()
        Me.Panel37 = New Panel()
        Me.Panel38 = New Panel()
        Me.Button14 = New Button()
        Me.Panel39 = New Panel()
        Me.Button27 = New Button()
        Me.Panel40 = New Panel()
        Me.Button28 = New Button()
        Me.Panel41 = New Panel()
        Me.Button29 = New Button()
        Me.Panel42 = New Panel()
        Me.Button30 = New Button()
        Me.Label34 = New Label()
        Me.Panel43 = New Panel()
        Me.Button31 = New Button()
        Me.Panel44 = New Panel()
        Me.Button32 = New Button()
        Me.Panel45 = New Panel()
        Me.Button33 = New Button()
        Me.Panel47 = New Panel()
        Me.Button35 = New Button()
        Me.Panel48 = New Panel()
        Me.Button36 = New Button()
        Me.Panel46 = New Panel()
        Me.Button34 = New Button()
        Me.Panel11 = New Panel()
        Me.Button11 = New Button()
        Me.Panel6 = New Panel()
        Me.Button6 = New Button()
        Me.MaterialTabSelector1.Dock = DockStyle.Top
        Me.MaterialTabSelector1.BaseTabControl = Me.MaterialTabControl1
        Me.MaterialTabControl1.Dock = DockStyle.Fill
        Me.MaterialTabControl1.Controls.AddRange(New Control() {Me.TabPage1, Me.TabPage2, Me.TabPage3, Me.TabPage4})
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Text = "TabPage1"
        Me.Button10.Location = New Point(0, 0)
        Me.MaterialRaisedButton1.Location = New Point(0, 30)
        Me.MaterialRaisedButton2.Location = New Point(0, 60)
        Me.MaterialRaisedButton3.Location = New Point(0, 90)
        Me.Button9.Location = New Point(0, 120)
        Me.MaterialCheckBox5.Location = New Point(0, 150)
        Me.MaterialCheckBox5.Text = "MaterialCheckBox5"
        Me.MaterialCheckBox3.Location = New Point(0, 180)
        Me.MaterialCheckBox3.Text = "MaterialCheckBox3"
        Me.MaterialCheckBox1.Location = New Point(0, 210)
        Me.MaterialCheckBox1.Text = "MaterialCheckBox1"
        Me.Button3.Location = New Point(160, 0)
        Me.Button5.Location = New Point(160, 30)
        Me.Button4.Location = New Point(160, 60)
        Me.Button1.Location = New Point(160, 90)
        Me.Button2.Location = New Point(160, 120)
        Me.Button21.Location = New Point(160, 150)
        Me.Button22.Location = New Point(160, 180)
        Me.Button23.Location = New Point(160, 210)
        Me.Button24.Location = New Point(320, 0)
        Me.Button25.Location = New Point(320, 30)
        Me.Button26.Location = New Point(320, 60)
        Me.Button15.Location = New Point(320, 90)
        Me.Button16.Location = New Point(320, 120)
        Me.Button17.Location = New Point(320, 150)
        Me.Button18.Location = New Point(320, 180)
        Me.Button19.Location = New Point(320, 210)
        Me.Button20.Location = New Point(480, 0)
        Me.Button7.Location = New Point(480, 30)
        Me.Button8.Location = New Point(480, 60)
        Me.MaterialCheckBox4.Location = New Point(480, 90)
        Me.MaterialCheckBox4.Text = "MaterialCheckBox4"
        Me.Button12.Location = New Point(480, 120)
        Me.RichTextBox3.Location = New Point(640, 0)
        Me.TabPage1.Controls.AddRange(New Control() {Me.RichTextBox3, Me.Button10, Me.MaterialRaisedButton1, Me.MaterialRaisedButton2, Me.MaterialRaisedButton3, Me.Button9, Me.MaterialCheckBox5, Me.MaterialCheckBox3, Me.MaterialCheckBox1, Me.Button3, Me.Button5, Me.Button4, Me.Button1, Me.Button2, Me.Button21, Me.Button22, Me.Button23, Me.Button24, Me.Button25, Me.Button26, Me.Button15, Me.Button16, Me.Button17, Me.Button18, Me.Button19, Me.Button20, Me.Button7, Me.Button8, Me.MaterialCheckBox4, Me.Button12, Me.Panel17, Me.Label24, Me.Label25, Me.PictureBox8, Me.Panel20, Me.Label11, Me.Label12, Me.Panel19, Me.Label8, Me.Label9, Me.PictureBox14, Me.PictureBox13, Me.PictureBox12, Me.Panel3, Me.Panel5, Me.Panel4, Me.Panel1, Me.Panel2, Me.Label13, Me.Panel21, Me.Label1, Me.Panel28, Me.Panel29, Me.Panel30, Me.Panel31, Me.Panel32, Me.Panel33, Me.Panel8, Me.Panel12, Me.Panel24, Me.Panel25, Me.Panel26, Me.Panel27, Me.Panel7, Me.Panel13, Me.Panel14, Me.Panel15, Me.Label2, Me.Label15, Me.PictureBox10, Me.PictureBox9, Me.Panel23})
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Text = "TabPage2"
        Me.ReceiptNumber.Location = New Point(0, 0)
        Me.ActivationEmail.Location = New Point(0, 30)
        Me.ActivationCode.Location = New Point(0, 60)
        Me.RichTextBox1.Location = New Point(160, 0)
        Me.TabPage2.Controls.AddRange(New Control() {Me.ReceiptNumber, Me.ActivationEmail, Me.ActivationCode, Me.RichTextBox1, Me.Label21, Me.Label20, Me.Label19, Me.Label18, Me.Label17, Me.Label16, Me.Panel10})
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Text = "TabPage3"
        Me.Price1Button.Location = New Point(0, 0)
        Me.Price1Button.Text = "Price1Button"
        Me.Price2Button.Location = New Point(0, 30)
        Me.Price2Button.Text = "Price2Button"
        Me.Price4Button.Location = New Point(0, 60)
        Me.Price4Button.Text = "Price4Button"
        Me.Price6Button.Location = New Point(0, 90)
        Me.Price6Button.Text = "Price6Button"
        Me.Price8Button.Location = New Point(0, 120)
        Me.Price8Button.Text = "Price8Button"
        Me.Price10Button.Location = New Point(0, 150)
        Me.Price10Button.Text = "Price10Button"
        Me.CardNumber.Location = New Point(0, 180)
        Me.CardExpirationMonth.Location = New Point(0, 210)
        Me.CardExpirationYear.Location = New Point(160, 0)
        Me.CardCVC.Location = New Point(160, 30)
        Me.Email.Location = New Point(160, 60)
        Me.RichTextBox2.Location = New Point(320, 0)
        Me.TabPage3.Controls.AddRange(New Control() {Me.Price1Button, Me.Price2Button, Me.Price4Button, Me.Price6Button, Me.Price8Button, Me.Price10Button, Me.CardNumber, Me.CardExpirationMonth, Me.CardExpirationYear, Me.CardCVC, Me.Email, Me.RichTextBox2, Me.PictureBox7, Me.Panel9, Me.Panel18, Me.PictureBox6, Me.Label7, Me.Label4, Me.Label3, Me.Label5, Me.PictureBox1, Me.Label6, Me.PictureBox5, Me.PictureBox4, Me.PictureBox3, Me.PictureBox2})
        Me.TabPage4.Name = "TabPage4"
        Me.TabPage4.Text = "TabPage4"
        Me.MaterialRadioButton3.Location = New Point(0, 0)
        Me.MaterialRadioButton3.Text = "MaterialRadioButton3"
        Me.MaterialRadioButton2.Location = New Point(0, 30)
        Me.MaterialRadioButton2.Text = "MaterialRadioButton2"
        Me.MaterialRadioButton1.Location = New Point(0, 60)
        Me.MaterialRadioButton1.Text = "MaterialRadioButton1"
        Me.Button13.Location = New Point(0, 90)
        Me.Button14.Location = New Point(0, 120)
        Me.Button27.Location = New Point(0, 150)
        Me.Button28.Location = New Point(0, 180)
        Me.Button29.Location = New Point(0, 210)
        Me.Button30.Location = New Point(160, 0)
        Me.Button31.Location = New Point(160, 30)
        Me.Button32.Location = New Point(160, 60)
        Me.Button33.Location = New Point(160, 90)
        Me.Button35.Location = New Point(160, 120)
        Me.Button36.Location = New Point(160, 150)
        Me.Button34.Location = New Point(160, 180)
        Me.Button11.Location = New Point(160, 210)
        Me.Button6.Location = New Point(320, 0)
        Me.TabPage4.Controls.AddRange(New Control() {Me.MaterialRadioButton3, Me.MaterialRadioButton2, Me.MaterialRadioButton1, Me.Button13, Me.Button14, Me.Button27, Me.Button28, Me.Button29, Me.Button30, Me.Button31, Me.Button32, Me.Button33, Me.Button35, Me.Button36, Me.Button34, Me.Button11, Me.Button6, Me.PictureBox18, Me.PictureBox15, Me.PictureBox16, Me.PictureBox17, Me.Panel16, Me.Label22, Me.Label23, Me.Panel35, Me.Label28, Me.Label29, Me.Panel36, Me.Label30, Me.Label31, Me.Label32, Me.Label33, Me.PictureBox19, Me.Panel34, Me.Label26, Me.Label27, Me.Panel37, Me.Panel38, Me.Panel39, Me.Panel40, Me.Panel41, Me.Panel42, Me.Label34, Me.Panel43, Me.Panel44, Me.Panel45, Me.Panel47, Me.Panel48, Me.Panel46, Me.Panel11, Me.Panel6})
        Me.ClientSize = New Size(760, 320)
        Me.Controls.AddRange(New Control() {Me.MaterialTabControl1, Me.MaterialTabSelector1})
        Me.Text = "Form4"
    End Sub

    Friend WithEvents BackgroundWorker1 As System.ComponentModel.BackgroundWorker
    Friend WithEvents TabPage3 As TabPage
    Friend WithEvents PictureBox7 As PictureBox
    Friend WithEvents Panel9 As Panel
    Friend WithEvents Panel18 As Panel
    Friend WithEvents PictureBox6 As PictureBox
    Friend WithEvents Price1Button As MaterialSkin.Controls.MaterialRadioButton
    Friend WithEvents Price2Button As MaterialSkin.Controls.MaterialRadioButton
    Friend WithEvents Price4Button As MaterialSkin.Controls.MaterialRadioButton
    Friend WithEvents Price6Button As MaterialSkin.Controls.MaterialRadioButton
    Friend WithEvents Price8Button As MaterialSkin.Controls.MaterialRadioButton
    Friend WithEvents Price10Button As MaterialSkin.Controls.MaterialRadioButton
    Friend WithEvents Label7 As Label
    Friend WithEvents Label4 As Label
    Friend WithEvents Label3 As Label
    Friend WithEvents Label5 As Label
    Friend WithEvents PictureBox1 As PictureBox
    Friend WithEvents Label6 As Label
    Friend WithEvents PictureBox5 As PictureBox
    Friend WithEvents PictureBox4 As PictureBox
    Friend WithEvents PictureBox3 As PictureBox
    Friend WithEvents PictureBox2 As PictureBox
    Friend WithEvents CardCVC As TextBox
    Friend WithEvents CardExpirationYear As TextBox
    Friend WithEvents CardExpirationMonth As TextBox
    Friend WithEvents CardNumber As TextBox
    Friend WithEvents Email As TextBox
    Friend WithEvents RichTextBox2 As RichTextBox
    Friend WithEvents ReceiptNumber As TextBox
    Friend WithEvents ActivationEmail As TextBox
    Friend WithEvents ActivationCode As TextBox
    Friend WithEvents RichTextBox1 As RichTextBox
    Friend WithEvents Label21 As Label
    Friend WithEvents Label20 As Label
    Friend WithEvents Label19 As Label
    Friend WithEvents Label18 As Label
    Friend WithEvents Label17 As Label
    Friend WithEvents Label16 As Label
    Friend WithEvents Panel10 As Panel
    Friend WithEvents TabPage2 As TabPage
    Friend WithEvents MaterialTabControl1 As MaterialSkin.Controls.MaterialTabControl
    Friend WithEvents Panel3 As Panel
    Friend WithEvents Button3 As Button
    Friend WithEvents Panel5 As Panel
    Friend WithEvents Button5 As Button
    Friend WithEvents Panel4 As Panel
    Friend WithEvents Button4 As Button
    Friend WithEvents Panel1 As Panel
    Friend WithEvents Button1 As Button
    Friend WithEvents Panel2 As Panel
    Friend WithEvents Button2 As Button
    Friend WithEvents Label13 As Label
    Friend WithEvents Panel21 As Panel
    Friend WithEvents Label1 As Label
    Friend WithEvents Panel28 As Panel
    Friend WithEvents Button21 As Button
    Friend WithEvents Panel29 As Panel
    Friend WithEvents Button22 As Button
    Friend WithEvents Panel30 As Panel
    Friend WithEvents Button23 As Button
    Friend WithEvents Panel31 As Panel
    Friend WithEvents Button24 As Button
    Friend WithEvents Panel32 As Panel
    Friend WithEvents Button25 As Button
    Friend WithEvents Panel33 As Panel
    Friend WithEvents Button26 As Button
    Friend WithEvents Panel8 As Panel
    Friend WithEvents Button15 As Button
    Friend WithEvents Panel12 As Panel
    Friend WithEvents Button16 As Button
    Friend WithEvents Panel24 As Panel
    Friend WithEvents Button17 As Button
    Friend WithEvents Panel25 As Panel
    Friend WithEvents Button18 As Button
    Friend WithEvents Panel26 As Panel
    Friend WithEvents Button19 As Button
    Friend WithEvents Panel27 As Panel
    Friend WithEvents Button20 As Button
    Friend WithEvents Panel7 As Panel
    Friend WithEvents Button7 As Button
    Friend WithEvents Panel13 As Panel
    Friend WithEvents Button8 As Button
    Friend WithEvents Panel14 As Panel
    Friend WithEvents MaterialCheckBox4 As MaterialSkin.Controls.MaterialCheckBox
    Friend WithEvents Panel15 As Panel
    Friend WithEvents Label2 As Label
    Friend WithEvents Label15 As Label
    Friend WithEvents PictureBox10 As PictureBox
    Friend WithEvents PictureBox9 As PictureBox
    Friend WithEvents Panel23 As Panel
    Friend WithEvents Button12 As Button
End Class
