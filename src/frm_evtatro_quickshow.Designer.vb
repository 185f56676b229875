<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frm_evtatro_quickshow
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frm_evtatro_quickshow))
        Me.Panel_btn = New System.Windows.Forms.Panel()
        Me.Panel_ButtonbarTopbar = New System.Windows.Forms.Panel()
        Me.btn_OK = New System.Windows.Forms.Button()
        Me.Panel_Input = New System.Windows.Forms.Panel()
        Me.ComboBox_P = New System.Windows.Forms.ComboBox()
        Me.txt_Nennmass = New System.Windows.Forms.TextBox()
        Me.Xlbl_Input = New System.Windows.Forms.Label()
        Me.Panel_PS_Auswahl = New System.Windows.Forms.Panel()
        Me.RadioButtonPS2 = New System.Windows.Forms.RadioButton()
        Me.RadioButtonPS1 = New System.Windows.Forms.RadioButton()
        Me.Xlbl_PS_Auswahl = New System.Windows.Forms.Label()
        Me.PanelHead = New System.Windows.Forms.Panel()
        Me.lbl_Head = New System.Windows.Forms.Label()
        Me.PanelHeadIcon = New System.Windows.Forms.Panel()
        Me.Panel_Bohrung = New System.Windows.Forms.Panel()
        Me.Panel_B7 = New System.Windows.Forms.Panel()
        Me.lbl_Tol2 = New System.Windows.Forms.Label()
        Me.Xlbl_Tol2 = New System.Windows.Forms.Label()
        Me.Panel_B6 = New System.Windows.Forms.Panel()
        Me.lbl_Mittel = New System.Windows.Forms.Label()
        Me.Xlbl_Mittel = New System.Windows.Forms.Label()
        Me.Panel_B5 = New System.Windows.Forms.Panel()
        Me.lbl_min = New System.Windows.Forms.Label()
        Me.Xlbl_min = New System.Windows.Forms.Label()
        Me.Panel_B4 = New System.Windows.Forms.Panel()
        Me.lbl_max = New System.Windows.Forms.Label()
        Me.Xlbl_max = New System.Windows.Forms.Label()
        Me.Panel_B3 = New System.Windows.Forms.Panel()
        Me.lbl_EI = New System.Windows.Forms.Label()
        Me.Xlbl_EI = New System.Windows.Forms.Label()
        Me.Panel_B2 = New System.Windows.Forms.Panel()
        Me.lbl_ES = New System.Windows.Forms.Label()
        Me.Xlbl_ES = New System.Windows.Forms.Label()
        Me.Panel_B1 = New System.Windows.Forms.Panel()
        Me.lbl_Tol = New System.Windows.Forms.Label()
        Me.Xlbl_Tol = New System.Windows.Forms.Label()
        Me.Panel_B = New System.Windows.Forms.Panel()
        Me.lbl_W_Passung = New System.Windows.Forms.Label()
        Me.lbl_B_Passung = New System.Windows.Forms.Label()
        Me.lbl_Nennmass = New System.Windows.Forms.Label()
        Me.Xlbl_Head = New System.Windows.Forms.Label()
        Me.Panel_btn.SuspendLayout()
        Me.Panel_Input.SuspendLayout()
        Me.Panel_PS_Auswahl.SuspendLayout()
        Me.PanelHead.SuspendLayout()
        Me.Panel_Bohrung.SuspendLayout()
        Me.Panel_B7.SuspendLayout()
        Me.Panel_B6.SuspendLayout()
        Me.Panel_B5.SuspendLayout()
        Me.Panel_B4.SuspendLayout()
        Me.Panel_B3.SuspendLayout()
        Me.Panel_B2.SuspendLayout()
        Me.Panel_B1.SuspendLayout()
        Me.Panel_B.SuspendLayout()
        Me.SuspendLayout()
        '
        'Panel_btn
        '
        Me.Panel_btn.BackColor = System.Drawing.Color.Black
        Me.Panel_btn.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Panel_btn.Controls.Add(Me.Panel_ButtonbarTopbar)
        Me.Panel_btn.Controls.Add(Me.btn_OK)
        Me.Panel_btn.Location = New System.Drawing.Point(0, 368)
        Me.Panel_btn.Name = "Panel_btn"
        Me.Panel_btn.Size = New System.Drawing.Size(347, 40)
        Me.Panel_btn.TabIndex = 35
        '
        'Panel_ButtonbarTopbar
        '
        Me.Panel_ButtonbarTopbar.BackgroundImage = My.Resources.Resources.buttonbar_woodbar_8
        Me.Panel_ButtonbarTopbar.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Panel_ButtonbarTopbar.Location = New System.Drawing.Point(0, 0)
        Me.Panel_ButtonbarTopbar.Name = "Panel_ButtonbarTopbar"
        Me.Panel_ButtonbarTopbar.Size = New System.Drawing.Size(435, 8)
        Me.Panel_ButtonbarTopbar.TabIndex = 4
        '
        'btn_OK
        '
        Me.btn_OK.BackColor = System.Drawing.SystemColors.Control
        Me.btn_OK.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btn_OK.Image = My.Resources.Resources.accept_161
        Me.btn_OK.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btn_OK.Location = New System.Drawing.Point(201, 10)
        Me.btn_OK.Name = "btn_OK"
        Me.btn_OK.Size = New System.Drawing.Size(116, 26)
        Me.btn_OK.TabIndex = 3
        Me.btn_OK.Text = "_OK"
        Me.btn_OK.UseVisualStyleBackColor = False
        '
        'Panel_Input
        '
        Me.Panel_Input.BackColor = System.Drawing.Color.FromArgb(CType(CType(210, Byte), Integer), CType(CType(213, Byte), Integer), CType(CType(221, Byte), Integer))
        Me.Panel_Input.BackgroundImage = My.Resources.Resources.bg_wood_800x400
        Me.Panel_Input.Controls.Add(Me.ComboBox_P)
        Me.Panel_Input.Controls.Add(Me.txt_Nennmass)
        Me.Panel_Input.Controls.Add(Me.Xlbl_Input)
        Me.Panel_Input.Location = New System.Drawing.Point(165, 39)
        Me.Panel_Input.Name = "Panel_Input"
        Me.Panel_Input.Size = New System.Drawing.Size(161, 73)
        Me.Panel_Input.TabIndex = 37
        '
        'ComboBox_P
        '
        Me.ComboBox_P.BackColor = System.Drawing.Color.WhiteSmoke
        Me.ComboBox_P.ForeColor = System.Drawing.Color.Black
        Me.ComboBox_P.FormattingEnabled = True
        Me.ComboBox_P.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.ComboBox_P.Location = New System.Drawing.Point(105, 34)
        Me.ComboBox_P.Margin = New System.Windows.Forms.Padding(3, 3, 3, 1)
        Me.ComboBox_P.Name = "ComboBox_P"
        Me.ComboBox_P.Size = New System.Drawing.Size(47, 21)
        Me.ComboBox_P.TabIndex = 13
        '
        'txt_Nennmass
        '
        Me.txt_Nennmass.BackColor = System.Drawing.Color.WhiteSmoke
        Me.txt_Nennmass.ForeColor = System.Drawing.Color.Black
        Me.txt_Nennmass.Location = New System.Drawing.Point(8, 34)
        Me.txt_Nennmass.Name = "txt_Nennmass"
        Me.txt_Nennmass.Size = New System.Drawing.Size(91, 20)
        Me.txt_Nennmass.TabIndex = 0
        Me.txt_Nennmass.Text = "5"
        Me.txt_Nennmass.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txt_Nennmass.WordWrap = False
        '
        'Xlbl_Input
        '
        Me.Xlbl_Input.BackColor = System.Drawing.Color.Transparent
        Me.Xlbl_Input.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Xlbl_Input.ForeColor = System.Drawing.Color.LightSteelBlue
        Me.Xlbl_Input.Image = My.Resources.Resources.headbar_800x22
        Me.Xlbl_Input.Location = New System.Drawing.Point(0, 0)
        Me.Xlbl_Input.Margin = New System.Windows.Forms.Padding(0)
        Me.Xlbl_Input.Name = "Xlbl_Input"
        Me.Xlbl_Input.Size = New System.Drawing.Size(161, 22)
        Me.Xlbl_Input.TabIndex = 7
        Me.Xlbl_Input.Text = "_Passmaß"
        Me.Xlbl_Input.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel_PS_Auswahl
        '
        Me.Panel_PS_Auswahl.BackColor = System.Drawing.Color.FromArgb(CType(CType(210, Byte), Integer), CType(CType(213, Byte), Integer), CType(CType(221, Byte), Integer))
        Me.Panel_PS_Auswahl.BackgroundImage = My.Resources.Resources.bg_wood_800x400
        Me.Panel_PS_Auswahl.Controls.Add(Me.RadioButtonPS2)
        Me.Panel_PS_Auswahl.Controls.Add(Me.RadioButtonPS1)
        Me.Panel_PS_Auswahl.Controls.Add(Me.Xlbl_PS_Auswahl)
        Me.Panel_PS_Auswahl.Location = New System.Drawing.Point(2, 39)
        Me.Panel_PS_Auswahl.Name = "Panel_PS_Auswahl"
        Me.Panel_PS_Auswahl.Size = New System.Drawing.Size(161, 73)
        Me.Panel_PS_Auswahl.TabIndex = 36
        '
        'RadioButtonPS2
        '
        Me.RadioButtonPS2.BackColor = System.Drawing.Color.Transparent
        Me.RadioButtonPS2.Location = New System.Drawing.Point(8, 47)
        Me.RadioButtonPS2.Name = "RadioButtonPS2"
        Me.RadioButtonPS2.Size = New System.Drawing.Size(145, 24)
        Me.RadioButtonPS2.TabIndex = 9
        Me.RadioButtonPS2.Text = "_Außenmaß / Welle"
        Me.RadioButtonPS2.UseVisualStyleBackColor = False
        '
        'RadioButtonPS1
        '
        Me.RadioButtonPS1.BackColor = System.Drawing.Color.Transparent
        Me.RadioButtonPS1.Checked = True
        Me.RadioButtonPS1.Location = New System.Drawing.Point(8, 24)
        Me.RadioButtonPS1.Name = "RadioButtonPS1"
        Me.RadioButtonPS1.Size = New System.Drawing.Size(145, 24)
        Me.RadioButtonPS1.TabIndex = 8
        Me.RadioButtonPS1.TabStop = True
        Me.RadioButtonPS1.Text = "_Innenmaß / Bohrung"
        Me.RadioButtonPS1.UseVisualStyleBackColor = False
        '
        'Xlbl_PS_Auswahl
        '
        Me.Xlbl_PS_Auswahl.BackColor = System.Drawing.Color.Transparent
        Me.Xlbl_PS_Auswahl.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Xlbl_PS_Auswahl.ForeColor = System.Drawing.Color.LightSteelBlue
        Me.Xlbl_PS_Auswahl.Image = My.Resources.Resources.headbar_800x22
        Me.Xlbl_PS_Auswahl.Location = New System.Drawing.Point(0, 0)
        Me.Xlbl_PS_Auswahl.Margin = New System.Windows.Forms.Padding(0)
        Me.Xlbl_PS_Auswahl.Name = "Xlbl_PS_Auswahl"
        Me.Xlbl_PS_Auswahl.Size = New System.Drawing.Size(161, 22)
        Me.Xlbl_PS_Auswahl.TabIndex = 7
        Me.Xlbl_PS_Auswahl.Text = "_Passmaß-Typ"
        Me.Xlbl_PS_Auswahl.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PanelHead
        '
        Me.PanelHead.BackgroundImage = My.Resources.Resources.woodbar3_80x37
        Me.PanelHead.Controls.Add(Me.lbl_Head)
        Me.PanelHead.Controls.Add(Me.PanelHeadIcon)
        Me.PanelHead.Location = New System.Drawing.Point(0, 0)
        Me.PanelHead.Name = "PanelHead"
        Me.PanelHead.Size = New System.Drawing.Size(347, 37)
        Me.PanelHead.TabIndex = 34
        '
        'lbl_Head
        '
        Me.lbl_Head.AutoSize = True
        Me.lbl_Head.BackColor = System.Drawing.Color.Transparent
        Me.lbl_Head.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_Head.ForeColor = System.Drawing.Color.DarkGoldenrod
        Me.lbl_Head.Location = New System.Drawing.Point(48, 10)
        Me.lbl_Head.Name = "lbl_Head"
        Me.lbl_Head.Size = New System.Drawing.Size(99, 23)
        Me.lbl_Head.TabIndex = 1
        Me.lbl_Head.Text = "_Quick Info"
        '
        'PanelHeadIcon
        '
        Me.PanelHeadIcon.BackColor = System.Drawing.Color.Transparent
        Me.PanelHeadIcon.BackgroundImage = CType(resources.GetObject("PanelHeadIcon.BackgroundImage"), System.Drawing.Image)
        Me.PanelHeadIcon.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.PanelHeadIcon.Location = New System.Drawing.Point(10, 0)
        Me.PanelHeadIcon.Name = "PanelHeadIcon"
        Me.PanelHeadIcon.Size = New System.Drawing.Size(28, 37)
        Me.PanelHeadIcon.TabIndex = 0
        '
        'Panel_Bohrung
        '
        Me.Panel_Bohrung.BackColor = System.Drawing.Color.FromArgb(CType(CType(210, Byte), Integer), CType(CType(213, Byte), Integer), CType(CType(221, Byte), Integer))
        Me.Panel_Bohrung.BackgroundImage = My.Resources.Resources.bg_wood_800x400
        Me.Panel_Bohrung.Controls.Add(Me.Panel_B7)
        Me.Panel_Bohrung.Controls.Add(Me.Panel_B6)
        Me.Panel_Bohrung.Controls.Add(Me.Panel_B5)
        Me.Panel_Bohrung.Controls.Add(Me.Panel_B4)
        Me.Panel_Bohrung.Controls.Add(Me.Panel_B3)
        Me.Panel_Bohrung.Controls.Add(Me.Panel_B2)
        Me.Panel_Bohrung.Controls.Add(Me.Panel_B1)
        Me.Panel_Bohrung.Controls.Add(Me.Panel_B)
        Me.Panel_Bohrung.Controls.Add(Me.Xlbl_Head)
        Me.Panel_Bohrung.Location = New System.Drawing.Point(2, 114)
        Me.Panel_Bohrung.Name = "Panel_Bohrung"
        Me.Panel_Bohrung.Size = New System.Drawing.Size(324, 252)
        Me.Panel_Bohrung.TabIndex = 21
        '
        'Panel_B7
        '
        Me.Panel_B7.BackColor = System.Drawing.Color.Transparent
        Me.Panel_B7.BackgroundImage = My.Resources.Resources.input_305x22
        Me.Panel_B7.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Panel_B7.Controls.Add(Me.lbl_Tol2)
        Me.Panel_B7.Controls.Add(Me.Xlbl_Tol2)
        Me.Panel_B7.Location = New System.Drawing.Point(49, 221)
        Me.Panel_B7.Name = "Panel_B7"
        Me.Panel_B7.Size = New System.Drawing.Size(225, 22)
        Me.Panel_B7.TabIndex = 29
        '
        'lbl_Tol2
        '
        Me.lbl_Tol2.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.lbl_Tol2.ForeColor = System.Drawing.Color.Black
        Me.lbl_Tol2.Location = New System.Drawing.Point(135, 2)
        Me.lbl_Tol2.Name = "lbl_Tol2"
        Me.lbl_Tol2.Size = New System.Drawing.Size(87, 18)
        Me.lbl_Tol2.TabIndex = 11
        Me.lbl_Tol2.Text = "0,000"
        Me.lbl_Tol2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Xlbl_Tol2
        '
        Me.Xlbl_Tol2.BackColor = System.Drawing.Color.Transparent
        Me.Xlbl_Tol2.ForeColor = System.Drawing.Color.Black
        Me.Xlbl_Tol2.Location = New System.Drawing.Point(5, 2)
        Me.Xlbl_Tol2.Name = "Xlbl_Tol2"
        Me.Xlbl_Tol2.Size = New System.Drawing.Size(128, 18)
        Me.Xlbl_Tol2.TabIndex = 0
        Me.Xlbl_Tol2.Text = "_Zweiseitige Toleranz:"
        Me.Xlbl_Tol2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel_B6
        '
        Me.Panel_B6.BackColor = System.Drawing.Color.Transparent
        Me.Panel_B6.BackgroundImage = My.Resources.Resources.input_305x22
        Me.Panel_B6.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Panel_B6.Controls.Add(Me.lbl_Mittel)
        Me.Panel_B6.Controls.Add(Me.Xlbl_Mittel)
        Me.Panel_B6.Location = New System.Drawing.Point(49, 200)
        Me.Panel_B6.Name = "Panel_B6"
        Me.Panel_B6.Size = New System.Drawing.Size(225, 22)
        Me.Panel_B6.TabIndex = 28
        '
        'lbl_Mittel
        '
        Me.lbl_Mittel.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.lbl_Mittel.ForeColor = System.Drawing.Color.Black
        Me.lbl_Mittel.Location = New System.Drawing.Point(135, 2)
        Me.lbl_Mittel.Name = "lbl_Mittel"
        Me.lbl_Mittel.Size = New System.Drawing.Size(87, 18)
        Me.lbl_Mittel.TabIndex = 11
        Me.lbl_Mittel.Text = "0,000"
        Me.lbl_Mittel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Xlbl_Mittel
        '
        Me.Xlbl_Mittel.BackColor = System.Drawing.Color.Transparent
        Me.Xlbl_Mittel.ForeColor = System.Drawing.Color.Black
        Me.Xlbl_Mittel.Location = New System.Drawing.Point(5, 2)
        Me.Xlbl_Mittel.Name = "Xlbl_Mittel"
        Me.Xlbl_Mittel.Size = New System.Drawing.Size(128, 18)
        Me.Xlbl_Mittel.TabIndex = 0
        Me.Xlbl_Mittel.Text = "_Mittleres Nennmaß:"
        Me.Xlbl_Mittel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel_B5
        '
        Me.Panel_B5.BackColor = System.Drawing.Color.Transparent
        Me.Panel_B5.BackgroundImage = My.Resources.Resources.input_305x22
        Me.Panel_B5.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Panel_B5.Controls.Add(Me.lbl_min)
        Me.Panel_B5.Controls.Add(Me.Xlbl_min)
        Me.Panel_B5.Location = New System.Drawing.Point(49, 171)
        Me.Panel_B5.Name = "Panel_B5"
        Me.Panel_B5.Size = New System.Drawing.Size(225, 22)
        Me.Panel_B5.TabIndex = 27
        '
        'lbl_min
        '
        Me.lbl_min.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.lbl_min.ForeColor = System.Drawing.Color.Black
        Me.lbl_min.Location = New System.Drawing.Point(135, 2)
        Me.lbl_min.Name = "lbl_min"
        Me.lbl_min.Size = New System.Drawing.Size(87, 18)
        Me.lbl_min.TabIndex = 11
        Me.lbl_min.Text = "0,000"
        Me.lbl_min.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Xlbl_min
        '
        Me.Xlbl_min.BackColor = System.Drawing.Color.Transparent
        Me.Xlbl_min.ForeColor = System.Drawing.Color.Black
        Me.Xlbl_min.Location = New System.Drawing.Point(5, 2)
        Me.Xlbl_min.Name = "Xlbl_min"
        Me.Xlbl_min.Size = New System.Drawing.Size(128, 18)
        Me.Xlbl_min.TabIndex = 0
        Me.Xlbl_min.Text = "_Mindestmaß:"
        Me.Xlbl_min.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel_B4
        '
        Me.Panel_B4.BackColor = System.Drawing.Color.Transparent
        Me.Panel_B4.BackgroundImage = My.Resources.Resources.input_305x22
        Me.Panel_B4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Panel_B4.Controls.Add(Me.lbl_max)
        Me.Panel_B4.Controls.Add(Me.Xlbl_max)
        Me.Panel_B4.Location = New System.Drawing.Point(49, 150)
        Me.Panel_B4.Name = "Panel_B4"
        Me.Panel_B4.Size = New System.Drawing.Size(225, 22)
        Me.Panel_B4.TabIndex = 26
        '
        'lbl_max
        '
        Me.lbl_max.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.lbl_max.ForeColor = System.Drawing.Color.Black
        Me.lbl_max.Location = New System.Drawing.Point(135, 2)
        Me.lbl_max.Name = "lbl_max"
        Me.lbl_max.Size = New System.Drawing.Size(87, 18)
        Me.lbl_max.TabIndex = 11
        Me.lbl_max.Text = "0,000"
        Me.lbl_max.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Xlbl_max
        '
        Me.Xlbl_max.BackColor = System.Drawing.Color.Transparent
        Me.Xlbl_max.ForeColor = System.Drawing.Color.Black
        Me.Xlbl_max.Location = New System.Drawing.Point(5, 2)
        Me.Xlbl_max.Name = "Xlbl_max"
        Me.Xlbl_max.Size = New System.Drawing.Size(128, 18)
        Me.Xlbl_max.TabIndex = 0
        Me.Xlbl_max.Text = "_Höchstmaß:"
        Me.Xlbl_max.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel_B3
        '
        Me.Panel_B3.BackColor = System.Drawing.Color.Transparent
        Me.Panel_B3.BackgroundImage = My.Resources.Resources.input_305x22
        Me.Panel_B3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Panel_B3.Controls.Add(Me.lbl_EI)
        Me.Panel_B3.Controls.Add(Me.Xlbl_EI)
        Me.Panel_B3.Location = New System.Drawing.Point(49, 121)
        Me.Panel_B3.Name = "Panel_B3"
        Me.Panel_B3.Size = New System.Drawing.Size(225, 22)
        Me.Panel_B3.TabIndex = 25
        '
        'lbl_EI
        '
        Me.lbl_EI.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.lbl_EI.ForeColor = System.Drawing.Color.Black
        Me.lbl_EI.Location = New System.Drawing.Point(135, 2)
        Me.lbl_EI.Name = "lbl_EI"
        Me.lbl_EI.Size = New System.Drawing.Size(87, 18)
        Me.lbl_EI.TabIndex = 11
        Me.lbl_EI.Text = "0,000"
        Me.lbl_EI.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Xlbl_EI
        '
        Me.Xlbl_EI.BackColor = System.Drawing.Color.Transparent
        Me.Xlbl_EI.ForeColor = System.Drawing.Color.Black
        Me.Xlbl_EI.Location = New System.Drawing.Point(5, 2)
        Me.Xlbl_EI.Name = "Xlbl_EI"
        Me.Xlbl_EI.Size = New System.Drawing.Size(128, 18)
        Me.Xlbl_EI.TabIndex = 0
        Me.Xlbl_EI.Text = "_Unteres Abmaß (EI):"
        Me.Xlbl_EI.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel_B2
        '
        Me.Panel_B2.BackColor = System.Drawing.Color.Transparent
        Me.Panel_B2.BackgroundImage = My.Resources.Resources.input_305x22
        Me.Panel_B2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Panel_B2.Controls.Add(Me.lbl_ES)
        Me.Panel_B2.Controls.Add(Me.Xlbl_ES)
        Me.Panel_B2.Location = New System.Drawing.Point(49, 100)
        Me.Panel_B2.Name = "Panel_B2"
        Me.Panel_B2.Size = New System.Drawing.Size(225, 22)
        Me.Panel_B2.TabIndex = 24
        '
        'lbl_ES
        '
        Me.lbl_ES.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.lbl_ES.ForeColor = System.Drawing.Color.Black
        Me.lbl_ES.Location = New System.Drawing.Point(135, 2)
        Me.lbl_ES.Name = "lbl_ES"
        Me.lbl_ES.Size = New System.Drawing.Size(87, 18)
        Me.lbl_ES.TabIndex = 11
        Me.lbl_ES.Text = "0,000"
        Me.lbl_ES.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Xlbl_ES
        '
        Me.Xlbl_ES.BackColor = System.Drawing.Color.Transparent
        Me.Xlbl_ES.ForeColor = System.Drawing.Color.Black
        Me.Xlbl_ES.Location = New System.Drawing.Point(5, 2)
        Me.Xlbl_ES.Name = "Xlbl_ES"
        Me.Xlbl_ES.Size = New System.Drawing.Size(128, 18)
        Me.Xlbl_ES.TabIndex = 0
        Me.Xlbl_ES.Text = "_Oberes Abmaß (ES):"
        Me.Xlbl_ES.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel_B1
        '
        Me.Panel_B1.BackColor = System.Drawing.Color.Transparent
        Me.Panel_B1.BackgroundImage = My.Resources.Resources.input_305x22
        Me.Panel_B1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Panel_B1.Controls.Add(Me.lbl_Tol)
        Me.Panel_B1.Controls.Add(Me.Xlbl_Tol)
        Me.Panel_B1.Location = New System.Drawing.Point(49, 70)
        Me.Panel_B1.Name = "Panel_B1"
        Me.Panel_B1.Size = New System.Drawing.Size(225, 22)
        Me.Panel_B1.TabIndex = 23
        '
        'lbl_Tol
        '
        Me.lbl_Tol.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.lbl_Tol.ForeColor = System.Drawing.Color.Black
        Me.lbl_Tol.Location = New System.Drawing.Point(135, 2)
        Me.lbl_Tol.Name = "lbl_Tol"
        Me.lbl_Tol.Size = New System.Drawing.Size(87, 18)
        Me.lbl_Tol.TabIndex = 11
        Me.lbl_Tol.Text = "0,000"
        Me.lbl_Tol.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Xlbl_Tol
        '
        Me.Xlbl_Tol.BackColor = System.Drawing.Color.Transparent
        Me.Xlbl_Tol.ForeColor = System.Drawing.Color.Black
        Me.Xlbl_Tol.Location = New System.Drawing.Point(5, 2)
        Me.Xlbl_Tol.Name = "Xlbl_Tol"
        Me.Xlbl_Tol.Size = New System.Drawing.Size(128, 18)
        Me.Xlbl_Tol.TabIndex = 0
        Me.Xlbl_Tol.Text = "_Toleranz:"
        Me.Xlbl_Tol.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel_B
        '
        Me.Panel_B.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Panel_B.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel_B.Controls.Add(Me.lbl_W_Passung)
        Me.Panel_B.Controls.Add(Me.lbl_B_Passung)
        Me.Panel_B.Controls.Add(Me.lbl_Nennmass)
        Me.Panel_B.Location = New System.Drawing.Point(113, 28)
        Me.Panel_B.Name = "Panel_B"
        Me.Panel_B.Size = New System.Drawing.Size(96, 35)
        Me.Panel_B.TabIndex = 8
        '
        'lbl_W_Passung
        '
        Me.lbl_W_Passung.AutoSize = True
        Me.lbl_W_Passung.ForeColor = System.Drawing.Color.Black
        Me.lbl_W_Passung.Location = New System.Drawing.Point(66, 15)
        Me.lbl_W_Passung.Name = "lbl_W_Passung"
        Me.lbl_W_Passung.Size = New System.Drawing.Size(22, 13)
        Me.lbl_W_Passung.TabIndex = 6
        Me.lbl_W_Passung.Text = "f11"
        '
        'lbl_B_Passung
        '
        Me.lbl_B_Passung.AutoSize = True
        Me.lbl_B_Passung.ForeColor = System.Drawing.Color.Black
        Me.lbl_B_Passung.Location = New System.Drawing.Point(66, 5)
        Me.lbl_B_Passung.Name = "lbl_B_Passung"
        Me.lbl_B_Passung.Size = New System.Drawing.Size(27, 13)
        Me.lbl_B_Passung.TabIndex = 5
        Me.lbl_B_Passung.Text = "H11"
        '
        'lbl_Nennmass
        '
        Me.lbl_Nennmass.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.lbl_Nennmass.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_Nennmass.ForeColor = System.Drawing.Color.Black
        Me.lbl_Nennmass.Location = New System.Drawing.Point(0, 5)
        Me.lbl_Nennmass.Name = "lbl_Nennmass"
        Me.lbl_Nennmass.Size = New System.Drawing.Size(68, 23)
        Me.lbl_Nennmass.TabIndex = 4
        Me.lbl_Nennmass.Text = "123,456"
        Me.lbl_Nennmass.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lbl_Nennmass.UseMnemonic = False
        '
        'Xlbl_Head
        '
        Me.Xlbl_Head.BackColor = System.Drawing.Color.Transparent
        Me.Xlbl_Head.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Xlbl_Head.ForeColor = System.Drawing.Color.LightSteelBlue
        Me.Xlbl_Head.Image = My.Resources.Resources.headbar_800x22
        Me.Xlbl_Head.Location = New System.Drawing.Point(0, 0)
        Me.Xlbl_Head.Margin = New System.Windows.Forms.Padding(0)
        Me.Xlbl_Head.Name = "Xlbl_Head"
        Me.Xlbl_Head.Size = New System.Drawing.Size(324, 22)
        Me.Xlbl_Head.TabIndex = 7
        Me.Xlbl_Head.Text = "_Bohrung"
        Me.Xlbl_Head.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'frm_evtatro_quickshow
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.BackColor = System.Drawing.Color.Black
        Me.CancelButton = Me.btn_OK
        Me.ClientSize = New System.Drawing.Size(328, 409)
        Me.Controls.Add(Me.Panel_Input)
        Me.Controls.Add(Me.Panel_PS_Auswahl)
        Me.Controls.Add(Me.Panel_btn)
        Me.Controls.Add(Me.PanelHead)
        Me.Controls.Add(Me.Panel_Bohrung)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frm_evtatro_quickshow"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "_Fit Selector"
        Me.Panel_btn.ResumeLayout(False)
        Me.Panel_Input.ResumeLayout(False)
        Me.Panel_Input.PerformLayout()
        Me.Panel_PS_Auswahl.ResumeLayout(False)
        Me.PanelHead.ResumeLayout(False)
        Me.PanelHead.PerformLayout()
        Me.Panel_Bohrung.ResumeLayout(False)
        Me.Panel_B7.ResumeLayout(False)
        Me.Panel_B6.ResumeLayout(False)
        Me.Panel_B5.ResumeLayout(False)
        Me.Panel_B4.ResumeLayout(False)
        Me.Panel_B3.ResumeLayout(False)
        Me.Panel_B2.ResumeLayout(False)
        Me.Panel_B1.ResumeLayout(False)
        Me.Panel_B.ResumeLayout(False)
        Me.Panel_B.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Panel_Bohrung As System.Windows.Forms.Panel
    Friend WithEvents Panel_B7 As System.Windows.Forms.Panel
    Friend WithEvents lbl_Tol2 As System.Windows.Forms.Label
    Friend WithEvents Xlbl_Tol2 As System.Windows.Forms.Label
    Friend WithEvents Panel_B6 As System.Windows.Forms.Panel
    Friend WithEvents lbl_Mittel As System.Windows.Forms.Label
    Friend WithEvents Xlbl_Mittel As System.Windows.Forms.Label
    Friend WithEvents Panel_B5 As System.Windows.Forms.Panel
    Friend WithEvents lbl_min As System.Windows.Forms.Label
    Friend WithEvents Xlbl_min As System.Windows.Forms.Label
    Friend WithEvents Panel_B4 As System.Windows.Forms.Panel
    Friend WithEvents lbl_max As System.Windows.Forms.Label
    Friend WithEvents Xlbl_max As System.Windows.Forms.Label
    Friend WithEvents Panel_B3 As System.Windows.Forms.Panel
    Friend WithEvents lbl_EI As System.Windows.Forms.Label
    Friend WithEvents Xlbl_EI As System.Windows.Forms.Label
    Friend WithEvents Panel_B2 As System.Windows.Forms.Panel
    Friend WithEvents lbl_ES As System.Windows.Forms.Label
    Friend WithEvents Xlbl_ES As System.Windows.Forms.Label
    Friend WithEvents Panel_B1 As System.Windows.Forms.Panel
    Friend WithEvents lbl_Tol As System.Windows.Forms.Label
    Friend WithEvents Xlbl_Tol As System.Windows.Forms.Label
    Friend WithEvents Panel_B As System.Windows.Forms.Panel
    Friend WithEvents lbl_B_Passung As System.Windows.Forms.Label
    Friend WithEvents lbl_Nennmass As System.Windows.Forms.Label
    Friend WithEvents Xlbl_Head As System.Windows.Forms.Label
    Friend WithEvents PanelHead As System.Windows.Forms.Panel
    Friend WithEvents lbl_Head As System.Windows.Forms.Label
    Friend WithEvents PanelHeadIcon As System.Windows.Forms.Panel
    Friend WithEvents Panel_btn As System.Windows.Forms.Panel
    Friend WithEvents btn_OK As System.Windows.Forms.Button
    Friend WithEvents Panel_Input As System.Windows.Forms.Panel
    Friend WithEvents txt_Nennmass As System.Windows.Forms.TextBox
    Friend WithEvents Xlbl_Input As System.Windows.Forms.Label
    Friend WithEvents Panel_PS_Auswahl As System.Windows.Forms.Panel
    Friend WithEvents RadioButtonPS2 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButtonPS1 As System.Windows.Forms.RadioButton
    Friend WithEvents Xlbl_PS_Auswahl As System.Windows.Forms.Label
    Friend WithEvents ComboBox_P As System.Windows.Forms.ComboBox
    Friend WithEvents lbl_W_Passung As System.Windows.Forms.Label
    Friend WithEvents Panel_ButtonbarTopbar As System.Windows.Forms.Panel
End Class
