<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class V_Orderform1
    Inherits System.Windows.Forms.Form

    'Das Formular überschreibt den Löschvorgang, um die Komponentenliste zu bereinigen.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Wird vom Windows Form-Designer benötigt.
    Private components As System.ComponentModel.IContainer

    'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(V_Orderform1))
        Me.Panel_Buttonbar = New System.Windows.Forms.Panel
        Me.btn_Info = New System.Windows.Forms.Button
        Me.btn_OrderForm = New System.Windows.Forms.Button
        Me.btn_PriceList = New System.Windows.Forms.Button
        Me.btn_Mail = New System.Windows.Forms.Button
        Me.btn_Exit = New System.Windows.Forms.Button
        Me.Panel_ButtonbarTopbar = New System.Windows.Forms.Panel
        Me.Panel_General = New System.Windows.Forms.Panel
        Me.GroupBox4 = New System.Windows.Forms.GroupBox
        Me.txt_Remarks = New System.Windows.Forms.TextBox
        Me.lbl_GP4_1 = New System.Windows.Forms.Label
        Me.CheckBox_InfoMail = New System.Windows.Forms.CheckBox
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.lbl_GP3_2 = New System.Windows.Forms.Label
        Me.lbl_GP3_1 = New System.Windows.Forms.Label
        Me.RadioButton3 = New System.Windows.Forms.RadioButton
        Me.RadioButton2 = New System.Windows.Forms.RadioButton
        Me.RadioButton1 = New System.Windows.Forms.RadioButton
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.txt_Name = New System.Windows.Forms.TextBox
        Me.ComboBox_Anrede = New System.Windows.Forms.ComboBox
        Me.ComboBox_Country = New System.Windows.Forms.ComboBox
        Me.lbl_GP2_6 = New System.Windows.Forms.Label
        Me.txt_Email = New System.Windows.Forms.TextBox
        Me.txt_Register = New System.Windows.Forms.TextBox
        Me.lbl_GP2_7 = New System.Windows.Forms.Label
        Me.lbl_GP2_5 = New System.Windows.Forms.Label
        Me.txt_City = New System.Windows.Forms.TextBox
        Me.txt_ZIP = New System.Windows.Forms.TextBox
        Me.lbl_GP2_4 = New System.Windows.Forms.Label
        Me.txt_Street = New System.Windows.Forms.TextBox
        Me.lbl_GP2_3 = New System.Windows.Forms.Label
        Me.txt_Vorname = New System.Windows.Forms.TextBox
        Me.txt_Company = New System.Windows.Forms.TextBox
        Me.lbl_GP2_2 = New System.Windows.Forms.Label
        Me.lbl_GP2_1 = New System.Windows.Forms.Label
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.lbl_GP1_UPrice = New System.Windows.Forms.Label
        Me.lbl_GP1_5 = New System.Windows.Forms.Label
        Me.lbl_GP1_4 = New System.Windows.Forms.Label
        Me.txt_UAnz = New System.Windows.Forms.TextBox
        Me.lbl_GP1_3 = New System.Windows.Forms.Label
        Me.lbl_GP1_Price = New System.Windows.Forms.Label
        Me.lbl_GP1_2 = New System.Windows.Forms.Label
        Me.txt_Anz = New System.Windows.Forms.TextBox
        Me.lbl_GP1_1 = New System.Windows.Forms.Label
        Me.Panel_Head = New System.Windows.Forms.Panel
        Me.lbl_KdNr = New System.Windows.Forms.Label
        Me.lbl_Head = New System.Windows.Forms.Label
        Me.Panel_HeadIcon = New System.Windows.Forms.Panel
        Me.Panel_Buttonbar.SuspendLayout()
        Me.Panel_General.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.Panel_Head.SuspendLayout()
        Me.SuspendLayout()
        '
        'Panel_Buttonbar
        '
        Me.Panel_Buttonbar.BackColor = System.Drawing.Color.Black
        Me.Panel_Buttonbar.Controls.Add(Me.btn_Info)
        Me.Panel_Buttonbar.Controls.Add(Me.btn_OrderForm)
        Me.Panel_Buttonbar.Controls.Add(Me.btn_PriceList)
        Me.Panel_Buttonbar.Controls.Add(Me.btn_Mail)
        Me.Panel_Buttonbar.Controls.Add(Me.btn_Exit)
        Me.Panel_Buttonbar.Controls.Add(Me.Panel_ButtonbarTopbar)
        Me.Panel_Buttonbar.Location = New System.Drawing.Point(0, 552)
        Me.Panel_Buttonbar.Name = "Panel_Buttonbar"
        Me.Panel_Buttonbar.Size = New System.Drawing.Size(710, 48)
        Me.Panel_Buttonbar.TabIndex = 7
        '
        'btn_Info
        '
        Me.btn_Info.Image = My.Resources.Resources.infobubble_16
        Me.btn_Info.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btn_Info.Location = New System.Drawing.Point(12, 10)
        Me.btn_Info.Name = "btn_Info"
        Me.btn_Info.Size = New System.Drawing.Size(116, 26)
        Me.btn_Info.TabIndex = 10
        Me.btn_Info.Text = "_Info"
        Me.btn_Info.UseVisualStyleBackColor = True
        Me.btn_Info.BackColor = System.Drawing.SystemColors.Control
        '
        'btn_OrderForm
        '
        Me.btn_OrderForm.Image = My.Resources.Resources.orderform_16
        Me.btn_OrderForm.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btn_OrderForm.Location = New System.Drawing.Point(256, 10)
        Me.btn_OrderForm.Name = "btn_OrderForm"
        Me.btn_OrderForm.Size = New System.Drawing.Size(116, 26)
        Me.btn_OrderForm.TabIndex = 9
        Me.btn_OrderForm.Text = "_Bestellformular"
        Me.btn_OrderForm.UseVisualStyleBackColor = True
        Me.btn_OrderForm.BackColor = System.Drawing.SystemColors.Control
        '
        'btn_PriceList
        '
        Me.btn_PriceList.Image = My.Resources.Resources.euro_16
        Me.btn_PriceList.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btn_PriceList.Location = New System.Drawing.Point(134, 10)
        Me.btn_PriceList.Name = "btn_PriceList"
        Me.btn_PriceList.Size = New System.Drawing.Size(116, 26)
        Me.btn_PriceList.TabIndex = 8
        Me.btn_PriceList.Text = "_Preisliste"
        Me.btn_PriceList.UseVisualStyleBackColor = True
        Me.btn_PriceList.BackColor = System.Drawing.SystemColors.Control
        '
        'btn_Mail
        '
        Me.btn_Mail.Image = My.Resources.Resources.email_16
        Me.btn_Mail.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btn_Mail.Location = New System.Drawing.Point(584, 10)
        Me.btn_Mail.Name = "btn_Mail"
        Me.btn_Mail.Size = New System.Drawing.Size(116, 26)
        Me.btn_Mail.TabIndex = 7
        Me.btn_Mail.Text = "_e-mail erstellen"
        Me.btn_Mail.UseVisualStyleBackColor = True
        Me.btn_Mail.BackColor = System.Drawing.SystemColors.Control
        '
        'btn_Exit
        '
        Me.btn_Exit.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btn_Exit.Image = My.Resources.Resources.cancel_16
        Me.btn_Exit.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btn_Exit.Location = New System.Drawing.Point(462, 10)
        Me.btn_Exit.Name = "btn_Exit"
        Me.btn_Exit.Size = New System.Drawing.Size(116, 26)
        Me.btn_Exit.TabIndex = 6
        Me.btn_Exit.Text = "_Abbrechen"
        Me.btn_Exit.UseVisualStyleBackColor = True
        Me.btn_Exit.BackColor = System.Drawing.SystemColors.Control
        '
        'Panel_ButtonbarTopbar
        '
        Me.Panel_ButtonbarTopbar.BackgroundImage = My.Resources.Resources.buttonbar_topbar_8
        Me.Panel_ButtonbarTopbar.Location = New System.Drawing.Point(0, 0)
        Me.Panel_ButtonbarTopbar.Name = "Panel_ButtonbarTopbar"
        Me.Panel_ButtonbarTopbar.Size = New System.Drawing.Size(710, 8)
        Me.Panel_ButtonbarTopbar.TabIndex = 5
        '
        'Panel_General
        '
        Me.Panel_General.BackColor = System.Drawing.Color.FromArgb(CType(CType(210, Byte), Integer), CType(CType(213, Byte), Integer), CType(CType(221, Byte), Integer))
        Me.Panel_General.Controls.Add(Me.GroupBox4)
        Me.Panel_General.Controls.Add(Me.GroupBox3)
        Me.Panel_General.Controls.Add(Me.GroupBox2)
        Me.Panel_General.Controls.Add(Me.GroupBox1)
        Me.Panel_General.Location = New System.Drawing.Point(0, 36)
        Me.Panel_General.Name = "Panel_General"
        Me.Panel_General.Size = New System.Drawing.Size(710, 520)
        Me.Panel_General.TabIndex = 8
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.txt_Remarks)
        Me.GroupBox4.Controls.Add(Me.lbl_GP4_1)
        Me.GroupBox4.Controls.Add(Me.CheckBox_InfoMail)
        Me.GroupBox4.ForeColor = System.Drawing.Color.Black
        Me.GroupBox4.Location = New System.Drawing.Point(10, 391)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(690, 119)
        Me.GroupBox4.TabIndex = 11
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "_Sonstiges"
        '
        'txt_Remarks
        '
        Me.txt_Remarks.BackColor = System.Drawing.Color.WhiteSmoke
        Me.txt_Remarks.ForeColor = System.Drawing.Color.Black
        Me.txt_Remarks.Location = New System.Drawing.Point(331, 45)
        Me.txt_Remarks.MaxLength = 1000
        Me.txt_Remarks.Multiline = True
        Me.txt_Remarks.Name = "txt_Remarks"
        Me.txt_Remarks.Size = New System.Drawing.Size(350, 64)
        Me.txt_Remarks.TabIndex = 16
        Me.txt_Remarks.Text = "XY"
        '
        'lbl_GP4_1
        '
        Me.lbl_GP4_1.BackColor = System.Drawing.Color.Transparent
        Me.lbl_GP4_1.ForeColor = System.Drawing.Color.Black
        Me.lbl_GP4_1.Location = New System.Drawing.Point(9, 45)
        Me.lbl_GP4_1.Name = "lbl_GP4_1"
        Me.lbl_GP4_1.Size = New System.Drawing.Size(320, 18)
        Me.lbl_GP4_1.TabIndex = 19
        Me.lbl_GP4_1.Text = "_Verbesserungsvorschläge / Anmerkungen:"
        Me.lbl_GP4_1.TextAlign = System.Drawing.ContentAlignment.BottomRight
        '
        'CheckBox_InfoMail
        '
        Me.CheckBox_InfoMail.AutoSize = True
        Me.CheckBox_InfoMail.BackColor = System.Drawing.Color.Transparent
        Me.CheckBox_InfoMail.Location = New System.Drawing.Point(10, 20)
        Me.CheckBox_InfoMail.Name = "CheckBox_InfoMail"
        Me.CheckBox_InfoMail.Size = New System.Drawing.Size(466, 17)
        Me.CheckBox_InfoMail.TabIndex = 15
        Me.CheckBox_InfoMail.Text = "_Ich möchte über Neuerscheinungen bzw. Updates von lormelin per e-mail informiert" & _
            " werden."
        Me.CheckBox_InfoMail.UseVisualStyleBackColor = False
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.lbl_GP3_2)
        Me.GroupBox3.Controls.Add(Me.lbl_GP3_1)
        Me.GroupBox3.Controls.Add(Me.RadioButton3)
        Me.GroupBox3.Controls.Add(Me.RadioButton2)
        Me.GroupBox3.Controls.Add(Me.RadioButton1)
        Me.GroupBox3.ForeColor = System.Drawing.Color.Black
        Me.GroupBox3.Location = New System.Drawing.Point(10, 260)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(690, 125)
        Me.GroupBox3.TabIndex = 10
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "_Gewünschte Zahlungsweise"
        '
        'lbl_GP3_2
        '
        Me.lbl_GP3_2.BackColor = System.Drawing.Color.Transparent
        Me.lbl_GP3_2.ForeColor = System.Drawing.Color.Black
        Me.lbl_GP3_2.Location = New System.Drawing.Point(26, 75)
        Me.lbl_GP3_2.Name = "lbl_GP3_2"
        Me.lbl_GP3_2.Size = New System.Drawing.Size(463, 18)
        Me.lbl_GP3_2.TabIndex = 11
        Me.lbl_GP3_2.Text = "_Hinweis: Lieferung per Nachnahme ist nur innerhalb Deutschlands möglich."
        Me.lbl_GP3_2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbl_GP3_1
        '
        Me.lbl_GP3_1.BackColor = System.Drawing.Color.Transparent
        Me.lbl_GP3_1.ForeColor = System.Drawing.Color.Black
        Me.lbl_GP3_1.Location = New System.Drawing.Point(26, 35)
        Me.lbl_GP3_1.Name = "lbl_GP3_1"
        Me.lbl_GP3_1.Size = New System.Drawing.Size(463, 18)
        Me.lbl_GP3_1.TabIndex = 10
        Me.lbl_GP3_1.Text = "_Sie erhalten zusammen mit der Auftragsbestätigung per e-mail eine Vorab-Rechnung " & _
            "zugesandt."
        Me.lbl_GP3_1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'RadioButton3
        '
        Me.RadioButton3.AutoSize = True
        Me.RadioButton3.Location = New System.Drawing.Point(10, 100)
        Me.RadioButton3.Name = "RadioButton3"
        Me.RadioButton3.Size = New System.Drawing.Size(448, 17)
        Me.RadioButton3.TabIndex = 14
        Me.RadioButton3.Text = "_Die Lieferung erfolgt auf Rechnung (nur für registrierte Kunden bzw. nach Vereinb" & _
            "arung)."
        Me.RadioButton3.UseVisualStyleBackColor = True
        '
        'RadioButton2
        '
        Me.RadioButton2.AutoSize = True
        Me.RadioButton2.Location = New System.Drawing.Point(10, 60)
        Me.RadioButton2.Name = "RadioButton2"
        Me.RadioButton2.Size = New System.Drawing.Size(497, 17)
        Me.RadioButton2.TabIndex = 13
        Me.RadioButton2.Text = "_Die Lieferung erfolgt per Nachnahme (zuzüglich EUR 3,00 sowie zuzüglich EUR 2,00 " & _
            "für die Post). "
        Me.RadioButton2.UseVisualStyleBackColor = True
        '
        'RadioButton1
        '
        Me.RadioButton1.AutoSize = True
        Me.RadioButton1.Checked = True
        Me.RadioButton1.Location = New System.Drawing.Point(10, 20)
        Me.RadioButton1.Name = "RadioButton1"
        Me.RadioButton1.Size = New System.Drawing.Size(304, 17)
        Me.RadioButton1.TabIndex = 12
        Me.RadioButton1.TabStop = True
        Me.RadioButton1.Text = "_Die Lieferung erfolgt gegen Vorkasse durch Überweisung."
        Me.RadioButton1.UseVisualStyleBackColor = True
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.txt_Name)
        Me.GroupBox2.Controls.Add(Me.ComboBox_Anrede)
        Me.GroupBox2.Controls.Add(Me.ComboBox_Country)
        Me.GroupBox2.Controls.Add(Me.lbl_GP2_6)
        Me.GroupBox2.Controls.Add(Me.txt_Email)
        Me.GroupBox2.Controls.Add(Me.txt_Register)
        Me.GroupBox2.Controls.Add(Me.lbl_GP2_7)
        Me.GroupBox2.Controls.Add(Me.lbl_GP2_5)
        Me.GroupBox2.Controls.Add(Me.txt_City)
        Me.GroupBox2.Controls.Add(Me.txt_ZIP)
        Me.GroupBox2.Controls.Add(Me.lbl_GP2_4)
        Me.GroupBox2.Controls.Add(Me.txt_Street)
        Me.GroupBox2.Controls.Add(Me.lbl_GP2_3)
        Me.GroupBox2.Controls.Add(Me.txt_Vorname)
        Me.GroupBox2.Controls.Add(Me.txt_Company)
        Me.GroupBox2.Controls.Add(Me.lbl_GP2_2)
        Me.GroupBox2.Controls.Add(Me.lbl_GP2_1)
        Me.GroupBox2.ForeColor = System.Drawing.Color.Black
        Me.GroupBox2.Location = New System.Drawing.Point(10, 79)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(690, 175)
        Me.GroupBox2.TabIndex = 9
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "_Allgemeine Angaben"
        '
        'txt_Name
        '
        Me.txt_Name.BackColor = System.Drawing.Color.WhiteSmoke
        Me.txt_Name.ForeColor = System.Drawing.Color.Black
        Me.txt_Name.Location = New System.Drawing.Point(551, 36)
        Me.txt_Name.MaxLength = 255
        Me.txt_Name.Name = "txt_Name"
        Me.txt_Name.Size = New System.Drawing.Size(128, 20)
        Me.txt_Name.TabIndex = 5
        Me.txt_Name.Text = "XY"
        Me.txt_Name.WordWrap = False
        '
        'ComboBox_Anrede
        '
        Me.ComboBox_Anrede.BackColor = System.Drawing.Color.WhiteSmoke
        Me.ComboBox_Anrede.ForeColor = System.Drawing.Color.Black
        Me.ComboBox_Anrede.FormattingEnabled = True
        Me.ComboBox_Anrede.Location = New System.Drawing.Point(329, 36)
        Me.ComboBox_Anrede.Name = "ComboBox_Anrede"
        Me.ComboBox_Anrede.Size = New System.Drawing.Size(80, 21)
        Me.ComboBox_Anrede.TabIndex = 3
        '
        'ComboBox_Country
        '
        Me.ComboBox_Country.BackColor = System.Drawing.Color.WhiteSmoke
        Me.ComboBox_Country.ForeColor = System.Drawing.Color.Black
        Me.ComboBox_Country.FormattingEnabled = True
        Me.ComboBox_Country.Location = New System.Drawing.Point(329, 99)
        Me.ComboBox_Country.Name = "ComboBox_Country"
        Me.ComboBox_Country.Size = New System.Drawing.Size(350, 21)
        Me.ComboBox_Country.TabIndex = 9
        '
        'lbl_GP2_6
        '
        Me.lbl_GP2_6.BackColor = System.Drawing.Color.Transparent
        Me.lbl_GP2_6.ForeColor = System.Drawing.Color.Black
        Me.lbl_GP2_6.Location = New System.Drawing.Point(6, 121)
        Me.lbl_GP2_6.Name = "lbl_GP2_6"
        Me.lbl_GP2_6.Size = New System.Drawing.Size(320, 18)
        Me.lbl_GP2_6.TabIndex = 31
        Me.lbl_GP2_6.Text = "_e-mail:"
        Me.lbl_GP2_6.TextAlign = System.Drawing.ContentAlignment.BottomRight
        '
        'txt_Email
        '
        Me.txt_Email.BackColor = System.Drawing.Color.WhiteSmoke
        Me.txt_Email.ForeColor = System.Drawing.Color.Black
        Me.txt_Email.Location = New System.Drawing.Point(329, 121)
        Me.txt_Email.MaxLength = 255
        Me.txt_Email.Name = "txt_Email"
        Me.txt_Email.Size = New System.Drawing.Size(350, 20)
        Me.txt_Email.TabIndex = 10
        Me.txt_Email.Text = "@"
        Me.txt_Email.WordWrap = False
        '
        'txt_Register
        '
        Me.txt_Register.BackColor = System.Drawing.Color.WhiteSmoke
        Me.txt_Register.ForeColor = System.Drawing.Color.Black
        Me.txt_Register.Location = New System.Drawing.Point(329, 142)
        Me.txt_Register.MaxLength = 255
        Me.txt_Register.Name = "txt_Register"
        Me.txt_Register.Size = New System.Drawing.Size(350, 20)
        Me.txt_Register.TabIndex = 11
        Me.txt_Register.Text = "XY"
        Me.txt_Register.WordWrap = False
        '
        'lbl_GP2_7
        '
        Me.lbl_GP2_7.BackColor = System.Drawing.Color.Transparent
        Me.lbl_GP2_7.ForeColor = System.Drawing.Color.Black
        Me.lbl_GP2_7.Location = New System.Drawing.Point(6, 142)
        Me.lbl_GP2_7.Name = "lbl_GP2_7"
        Me.lbl_GP2_7.Size = New System.Drawing.Size(320, 18)
        Me.lbl_GP2_7.TabIndex = 29
        Me.lbl_GP2_7.Text = "_Software-Lizenz(en)  ist/sind zu registrieren für:"
        Me.lbl_GP2_7.TextAlign = System.Drawing.ContentAlignment.BottomRight
        '
        'lbl_GP2_5
        '
        Me.lbl_GP2_5.BackColor = System.Drawing.Color.Transparent
        Me.lbl_GP2_5.ForeColor = System.Drawing.Color.Black
        Me.lbl_GP2_5.Location = New System.Drawing.Point(6, 99)
        Me.lbl_GP2_5.Name = "lbl_GP2_5"
        Me.lbl_GP2_5.Size = New System.Drawing.Size(320, 18)
        Me.lbl_GP2_5.TabIndex = 27
        Me.lbl_GP2_5.Text = "_Land:"
        Me.lbl_GP2_5.TextAlign = System.Drawing.ContentAlignment.BottomRight
        '
        'txt_City
        '
        Me.txt_City.BackColor = System.Drawing.Color.WhiteSmoke
        Me.txt_City.ForeColor = System.Drawing.Color.Black
        Me.txt_City.Location = New System.Drawing.Point(392, 78)
        Me.txt_City.MaxLength = 255
        Me.txt_City.Name = "txt_City"
        Me.txt_City.Size = New System.Drawing.Size(287, 20)
        Me.txt_City.TabIndex = 8
        Me.txt_City.Text = "XY"
        Me.txt_City.WordWrap = False
        '
        'txt_ZIP
        '
        Me.txt_ZIP.BackColor = System.Drawing.Color.WhiteSmoke
        Me.txt_ZIP.ForeColor = System.Drawing.Color.Black
        Me.txt_ZIP.Location = New System.Drawing.Point(329, 78)
        Me.txt_ZIP.MaxLength = 12
        Me.txt_ZIP.Name = "txt_ZIP"
        Me.txt_ZIP.Size = New System.Drawing.Size(57, 20)
        Me.txt_ZIP.TabIndex = 7
        Me.txt_ZIP.Text = "12345"
        Me.txt_ZIP.WordWrap = False
        '
        'lbl_GP2_4
        '
        Me.lbl_GP2_4.BackColor = System.Drawing.Color.Transparent
        Me.lbl_GP2_4.ForeColor = System.Drawing.Color.Black
        Me.lbl_GP2_4.Location = New System.Drawing.Point(6, 78)
        Me.lbl_GP2_4.Name = "lbl_GP2_4"
        Me.lbl_GP2_4.Size = New System.Drawing.Size(320, 18)
        Me.lbl_GP2_4.TabIndex = 24
        Me.lbl_GP2_4.Text = "_PLZ / Ort:"
        Me.lbl_GP2_4.TextAlign = System.Drawing.ContentAlignment.BottomRight
        '
        'txt_Street
        '
        Me.txt_Street.BackColor = System.Drawing.Color.WhiteSmoke
        Me.txt_Street.ForeColor = System.Drawing.Color.Black
        Me.txt_Street.Location = New System.Drawing.Point(329, 57)
        Me.txt_Street.MaxLength = 255
        Me.txt_Street.Name = "txt_Street"
        Me.txt_Street.Size = New System.Drawing.Size(350, 20)
        Me.txt_Street.TabIndex = 6
        Me.txt_Street.Text = "XY"
        Me.txt_Street.WordWrap = False
        '
        'lbl_GP2_3
        '
        Me.lbl_GP2_3.BackColor = System.Drawing.Color.Transparent
        Me.lbl_GP2_3.ForeColor = System.Drawing.Color.Black
        Me.lbl_GP2_3.Location = New System.Drawing.Point(6, 57)
        Me.lbl_GP2_3.Name = "lbl_GP2_3"
        Me.lbl_GP2_3.Size = New System.Drawing.Size(320, 18)
        Me.lbl_GP2_3.TabIndex = 22
        Me.lbl_GP2_3.Text = "_Straße:"
        Me.lbl_GP2_3.TextAlign = System.Drawing.ContentAlignment.BottomRight
        '
        'txt_Vorname
        '
        Me.txt_Vorname.BackColor = System.Drawing.Color.WhiteSmoke
        Me.txt_Vorname.ForeColor = System.Drawing.Color.Black
        Me.txt_Vorname.Location = New System.Drawing.Point(416, 36)
        Me.txt_Vorname.MaxLength = 255
        Me.txt_Vorname.Name = "txt_Vorname"
        Me.txt_Vorname.Size = New System.Drawing.Size(128, 20)
        Me.txt_Vorname.TabIndex = 4
        Me.txt_Vorname.Text = "XY"
        Me.txt_Vorname.WordWrap = False
        '
        'txt_Company
        '
        Me.txt_Company.BackColor = System.Drawing.Color.WhiteSmoke
        Me.txt_Company.ForeColor = System.Drawing.Color.Black
        Me.txt_Company.Location = New System.Drawing.Point(329, 15)
        Me.txt_Company.MaxLength = 255
        Me.txt_Company.Name = "txt_Company"
        Me.txt_Company.Size = New System.Drawing.Size(350, 20)
        Me.txt_Company.TabIndex = 2
        Me.txt_Company.Text = "XY"
        Me.txt_Company.WordWrap = False
        '
        'lbl_GP2_2
        '
        Me.lbl_GP2_2.BackColor = System.Drawing.Color.Transparent
        Me.lbl_GP2_2.ForeColor = System.Drawing.Color.Black
        Me.lbl_GP2_2.Location = New System.Drawing.Point(6, 36)
        Me.lbl_GP2_2.Name = "lbl_GP2_2"
        Me.lbl_GP2_2.Size = New System.Drawing.Size(320, 18)
        Me.lbl_GP2_2.TabIndex = 19
        Me.lbl_GP2_2.Text = "_Anrede, Vorname, Nachname"
        Me.lbl_GP2_2.TextAlign = System.Drawing.ContentAlignment.BottomRight
        '
        'lbl_GP2_1
        '
        Me.lbl_GP2_1.BackColor = System.Drawing.Color.Transparent
        Me.lbl_GP2_1.ForeColor = System.Drawing.Color.Black
        Me.lbl_GP2_1.Location = New System.Drawing.Point(6, 15)
        Me.lbl_GP2_1.Name = "lbl_GP2_1"
        Me.lbl_GP2_1.Size = New System.Drawing.Size(320, 18)
        Me.lbl_GP2_1.TabIndex = 18
        Me.lbl_GP2_1.Text = "_Firma (sofern zutreffend):"
        Me.lbl_GP2_1.TextAlign = System.Drawing.ContentAlignment.BottomRight
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.lbl_GP1_UPrice)
        Me.GroupBox1.Controls.Add(Me.lbl_GP1_5)
        Me.GroupBox1.Controls.Add(Me.lbl_GP1_4)
        Me.GroupBox1.Controls.Add(Me.txt_UAnz)
        Me.GroupBox1.Controls.Add(Me.lbl_GP1_3)
        Me.GroupBox1.Controls.Add(Me.lbl_GP1_Price)
        Me.GroupBox1.Controls.Add(Me.lbl_GP1_2)
        Me.GroupBox1.Controls.Add(Me.txt_Anz)
        Me.GroupBox1.Controls.Add(Me.lbl_GP1_1)
        Me.GroupBox1.ForeColor = System.Drawing.Color.Black
        Me.GroupBox1.Location = New System.Drawing.Point(10, 10)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(690, 63)
        Me.GroupBox1.TabIndex = 8
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "_Bestellung"
        '
        'lbl_GP1_UPrice
        '
        Me.lbl_GP1_UPrice.BackColor = System.Drawing.Color.Transparent
        Me.lbl_GP1_UPrice.ForeColor = System.Drawing.Color.Black
        Me.lbl_GP1_UPrice.Location = New System.Drawing.Point(599, 36)
        Me.lbl_GP1_UPrice.Name = "lbl_GP1_UPrice"
        Me.lbl_GP1_UPrice.Size = New System.Drawing.Size(82, 18)
        Me.lbl_GP1_UPrice.TabIndex = 10
        Me.lbl_GP1_UPrice.Text = "_EUR 20,00"
        Me.lbl_GP1_UPrice.TextAlign = System.Drawing.ContentAlignment.BottomRight
        '
        'lbl_GP1_5
        '
        Me.lbl_GP1_5.BackColor = System.Drawing.Color.Transparent
        Me.lbl_GP1_5.ForeColor = System.Drawing.Color.Black
        Me.lbl_GP1_5.Location = New System.Drawing.Point(452, 36)
        Me.lbl_GP1_5.Name = "lbl_GP1_5"
        Me.lbl_GP1_5.Size = New System.Drawing.Size(155, 18)
        Me.lbl_GP1_5.TabIndex = 9
        Me.lbl_GP1_5.Text = "_Update-Preis pro Lizenz:"
        Me.lbl_GP1_5.TextAlign = System.Drawing.ContentAlignment.BottomRight
        '
        'lbl_GP1_4
        '
        Me.lbl_GP1_4.BackColor = System.Drawing.Color.Transparent
        Me.lbl_GP1_4.ForeColor = System.Drawing.Color.Black
        Me.lbl_GP1_4.Location = New System.Drawing.Point(202, 36)
        Me.lbl_GP1_4.Name = "lbl_GP1_4"
        Me.lbl_GP1_4.Size = New System.Drawing.Size(274, 18)
        Me.lbl_GP1_4.TabIndex = 8
        Me.lbl_GP1_4.Text = "_Updates von lormelin RasterCalc 3.0"
        Me.lbl_GP1_4.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'txt_UAnz
        '
        Me.txt_UAnz.BackColor = System.Drawing.Color.WhiteSmoke
        Me.txt_UAnz.ForeColor = System.Drawing.Color.Black
        Me.txt_UAnz.Location = New System.Drawing.Point(172, 37)
        Me.txt_UAnz.MaxLength = 3
        Me.txt_UAnz.Name = "txt_UAnz"
        Me.txt_UAnz.Size = New System.Drawing.Size(24, 20)
        Me.txt_UAnz.TabIndex = 7
        Me.txt_UAnz.Text = "99"
        Me.txt_UAnz.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txt_UAnz.WordWrap = False
        '
        'lbl_GP1_3
        '
        Me.lbl_GP1_3.BackColor = System.Drawing.Color.Transparent
        Me.lbl_GP1_3.ForeColor = System.Drawing.Color.Black
        Me.lbl_GP1_3.Location = New System.Drawing.Point(455, 13)
        Me.lbl_GP1_3.Name = "lbl_GP1_3"
        Me.lbl_GP1_3.Size = New System.Drawing.Size(152, 18)
        Me.lbl_GP1_3.TabIndex = 6
        Me.lbl_GP1_3.Text = "_Preis pro Lizenz:"
        Me.lbl_GP1_3.TextAlign = System.Drawing.ContentAlignment.BottomRight
        '
        'lbl_GP1_Price
        '
        Me.lbl_GP1_Price.BackColor = System.Drawing.Color.Transparent
        Me.lbl_GP1_Price.ForeColor = System.Drawing.Color.Black
        Me.lbl_GP1_Price.Location = New System.Drawing.Point(599, 13)
        Me.lbl_GP1_Price.Name = "lbl_GP1_Price"
        Me.lbl_GP1_Price.Size = New System.Drawing.Size(82, 18)
        Me.lbl_GP1_Price.TabIndex = 5
        Me.lbl_GP1_Price.Text = "_EUR 20,00"
        Me.lbl_GP1_Price.TextAlign = System.Drawing.ContentAlignment.BottomRight
        '
        'lbl_GP1_2
        '
        Me.lbl_GP1_2.BackColor = System.Drawing.Color.Transparent
        Me.lbl_GP1_2.ForeColor = System.Drawing.Color.Black
        Me.lbl_GP1_2.Location = New System.Drawing.Point(202, 13)
        Me.lbl_GP1_2.Name = "lbl_GP1_2"
        Me.lbl_GP1_2.Size = New System.Drawing.Size(274, 18)
        Me.lbl_GP1_2.TabIndex = 4
        Me.lbl_GP1_2.Text = "_Lizenz(en) von lormelin RasterCalc 3.0"
        Me.lbl_GP1_2.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'txt_Anz
        '
        Me.txt_Anz.BackColor = System.Drawing.Color.WhiteSmoke
        Me.txt_Anz.ForeColor = System.Drawing.Color.Black
        Me.txt_Anz.Location = New System.Drawing.Point(172, 13)
        Me.txt_Anz.MaxLength = 3
        Me.txt_Anz.Name = "txt_Anz"
        Me.txt_Anz.Size = New System.Drawing.Size(24, 20)
        Me.txt_Anz.TabIndex = 1
        Me.txt_Anz.Text = "99"
        Me.txt_Anz.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txt_Anz.WordWrap = False
        '
        'lbl_GP1_1
        '
        Me.lbl_GP1_1.BackColor = System.Drawing.Color.Transparent
        Me.lbl_GP1_1.ForeColor = System.Drawing.Color.Black
        Me.lbl_GP1_1.Location = New System.Drawing.Point(6, 15)
        Me.lbl_GP1_1.Name = "lbl_GP1_1"
        Me.lbl_GP1_1.Size = New System.Drawing.Size(160, 18)
        Me.lbl_GP1_1.TabIndex = 1
        Me.lbl_GP1_1.Text = "_Hiermit bestelle ich (Anzahl)"
        Me.lbl_GP1_1.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'Panel_Head
        '
        Me.Panel_Head.BackgroundImage = My.Resources.Resources.headbar_37
        Me.Panel_Head.Controls.Add(Me.lbl_KdNr)
        Me.Panel_Head.Controls.Add(Me.lbl_Head)
        Me.Panel_Head.Controls.Add(Me.Panel_HeadIcon)
        Me.Panel_Head.Location = New System.Drawing.Point(0, 0)
        Me.Panel_Head.Name = "Panel_Head"
        Me.Panel_Head.Size = New System.Drawing.Size(710, 37)
        Me.Panel_Head.TabIndex = 5
        '
        'lbl_KdNr
        '
        Me.lbl_KdNr.BackColor = System.Drawing.Color.Transparent
        Me.lbl_KdNr.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_KdNr.ForeColor = System.Drawing.Color.LightSkyBlue
        Me.lbl_KdNr.Location = New System.Drawing.Point(424, 6)
        Me.lbl_KdNr.Name = "lbl_KdNr"
        Me.lbl_KdNr.Size = New System.Drawing.Size(274, 27)
        Me.lbl_KdNr.TabIndex = 2
        Me.lbl_KdNr.Text = "_Ihre Kunden-Nr.: 12345"
        Me.lbl_KdNr.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lbl_Head
        '
        Me.lbl_Head.AutoSize = True
        Me.lbl_Head.BackColor = System.Drawing.Color.Transparent
        Me.lbl_Head.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_Head.ForeColor = System.Drawing.Color.LightSkyBlue
        Me.lbl_Head.Location = New System.Drawing.Point(48, 6)
        Me.lbl_Head.Name = "lbl_Head"
        Me.lbl_Head.Size = New System.Drawing.Size(231, 23)
        Me.lbl_Head.TabIndex = 1
        Me.lbl_Head.Text = "_RasterCalc - Bestellassistent"
        '
        'Panel_HeadIcon
        '
        Me.Panel_HeadIcon.BackColor = System.Drawing.Color.Transparent
        Me.Panel_HeadIcon.BackgroundImage = My.Resources.Resources.orderassistent_16
        Me.Panel_HeadIcon.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.Panel_HeadIcon.Location = New System.Drawing.Point(12, 6)
        Me.Panel_HeadIcon.Name = "Panel_HeadIcon"
        Me.Panel_HeadIcon.Size = New System.Drawing.Size(24, 24)
        Me.Panel_HeadIcon.TabIndex = 0
        '
        'V_Orderform1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.CancelButton = Me.btn_Exit
        Me.ClientSize = New System.Drawing.Size(710, 595)
        Me.Controls.Add(Me.Panel_Buttonbar)
        Me.Controls.Add(Me.Panel_Head)
        Me.Controls.Add(Me.Panel_General)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "V_Orderform1"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "V_Orderform1"
        Me.Panel_Buttonbar.ResumeLayout(False)
        Me.Panel_General.ResumeLayout(False)
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.Panel_Head.ResumeLayout(False)
        Me.Panel_Head.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Panel_Head As System.Windows.Forms.Panel
    Friend WithEvents lbl_Head As System.Windows.Forms.Label
    Friend WithEvents Panel_HeadIcon As System.Windows.Forms.Panel
    Friend WithEvents Panel_Buttonbar As System.Windows.Forms.Panel
    Friend WithEvents btn_Mail As System.Windows.Forms.Button
    Friend WithEvents btn_Exit As System.Windows.Forms.Button
    Friend WithEvents Panel_ButtonbarTopbar As System.Windows.Forms.Panel
    Friend WithEvents Panel_General As System.Windows.Forms.Panel
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents lbl_GP1_2 As System.Windows.Forms.Label
    Friend WithEvents txt_Anz As System.Windows.Forms.TextBox
    Friend WithEvents lbl_GP1_1 As System.Windows.Forms.Label
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents lbl_GP3_2 As System.Windows.Forms.Label
    Friend WithEvents lbl_GP3_1 As System.Windows.Forms.Label
    Friend WithEvents RadioButton3 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton2 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton1 As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents txt_Register As System.Windows.Forms.TextBox
    Friend WithEvents lbl_GP2_7 As System.Windows.Forms.Label
    Friend WithEvents lbl_GP2_5 As System.Windows.Forms.Label
    Friend WithEvents txt_City As System.Windows.Forms.TextBox
    Friend WithEvents txt_ZIP As System.Windows.Forms.TextBox
    Friend WithEvents lbl_GP2_4 As System.Windows.Forms.Label
    Friend WithEvents txt_Street As System.Windows.Forms.TextBox
    Friend WithEvents lbl_GP2_3 As System.Windows.Forms.Label
    Friend WithEvents txt_Vorname As System.Windows.Forms.TextBox
    Friend WithEvents txt_Company As System.Windows.Forms.TextBox
    Friend WithEvents lbl_GP2_2 As System.Windows.Forms.Label
    Friend WithEvents lbl_GP2_1 As System.Windows.Forms.Label
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents txt_Remarks As System.Windows.Forms.TextBox
    Friend WithEvents lbl_GP4_1 As System.Windows.Forms.Label
    Friend WithEvents CheckBox_InfoMail As System.Windows.Forms.CheckBox
    Friend WithEvents btn_Info As System.Windows.Forms.Button
    Friend WithEvents btn_OrderForm As System.Windows.Forms.Button
    Friend WithEvents btn_PriceList As System.Windows.Forms.Button
    Friend WithEvents lbl_GP1_Price As System.Windows.Forms.Label
    Friend WithEvents lbl_GP1_3 As System.Windows.Forms.Label
    Friend WithEvents lbl_GP2_6 As System.Windows.Forms.Label
    Friend WithEvents txt_Email As System.Windows.Forms.TextBox
    Friend WithEvents ComboBox_Country As System.Windows.Forms.ComboBox
    Friend WithEvents txt_Name As System.Windows.Forms.TextBox
    Friend WithEvents ComboBox_Anrede As System.Windows.Forms.ComboBox
    Friend WithEvents lbl_KdNr As System.Windows.Forms.Label
    Friend WithEvents lbl_GP1_UPrice As System.Windows.Forms.Label
    Friend WithEvents lbl_GP1_5 As System.Windows.Forms.Label
    Friend WithEvents lbl_GP1_4 As System.Windows.Forms.Label
    Friend WithEvents txt_UAnz As System.Windows.Forms.TextBox

End Class
