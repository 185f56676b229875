Partial Class frm_rtol_main
    Inherits System.Windows.Forms.Form

    'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.ms_File = New System.Windows.Forms.ToolStripMenuItem()
        Me.ms_File_Copy = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem1 = New System.Windows.Forms.ToolStripSeparator()
        Me.ms_File_Print = New System.Windows.Forms.ToolStripMenuItem()
        Me.ms_File_Printpreview = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem2 = New System.Windows.Forms.ToolStripSeparator()
        Me.ms_File_Exit = New System.Windows.Forms.ToolStripMenuItem()
        Me.ms_Extras = New System.Windows.Forms.ToolStripMenuItem()
        Me.ms_Extras_QuickInfo = New System.Windows.Forms.ToolStripMenuItem()
        Me.ms_Extras_ToleranceCalc = New System.Windows.Forms.ToolStripMenuItem()
        Me.ms_Settings = New System.Windows.Forms.ToolStripMenuItem()
        Me.ms_Settings_Settings = New System.Windows.Forms.ToolStripMenuItem()
        Me.ms_Help = New System.Windows.Forms.ToolStripMenuItem()
        Me.ms_Help_ShowHelpfile = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem3 = New System.Windows.Forms.ToolStripSeparator()
        Me.ms_Help_License = New System.Windows.Forms.ToolStripMenuItem()
        Me.ms_Help_OrderForm = New System.Windows.Forms.ToolStripMenuItem()
        Me.ms_Help_Activate = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem4 = New System.Windows.Forms.ToolStripSeparator()
        Me.ms_Help_Intro = New System.Windows.Forms.ToolStripMenuItem()
        Me.ms_Help_Homepage = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem5 = New System.Windows.Forms.ToolStripSeparator()
        Me.ms_Help_CheckVersion = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem6 = New System.Windows.Forms.ToolStripSeparator()
        Me.ms_Help_Info = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip()
        Me.ts_Exit = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.ts_Copy = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.ts_Print = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator()
        Me.ts_QuickInfo = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator4 = New System.Windows.Forms.ToolStripSeparator()
        Me.ts_ToleranceCalc = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator5 = New System.Windows.Forms.ToolStripSeparator()
        Me.ts_Help = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator6 = New System.Windows.Forms.ToolStripSeparator()
        Me.ts_Orderform = New System.Windows.Forms.ToolStripButton()
        Me.ts_Activate = New System.Windows.Forms.ToolStripButton()
        Me.ts_SeparatorX = New System.Windows.Forms.ToolStripSeparator()
        Me.ts_SharewareLabel = New System.Windows.Forms.ToolStripLabel()
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip()
        Me.ToolStripStatusLabel1 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.ToolStripStatusLabel2 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.ToolStripStatusLabel3 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.ToolStripStatusLabel4 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.ToolStripStatusLabel5 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.Panel_Input = New System.Windows.Forms.Panel()
        Me.Xlbl_Input = New System.Windows.Forms.Label()
        Me.txt_Nennmass = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.btn_P_anzeigen = New System.Windows.Forms.Button()
        Me.Panel_PS_Auswahl = New System.Windows.Forms.Panel()
        Me.Xlbl_PS_Auswahl = New System.Windows.Forms.Label()
        Me.RadioButtonPS1 = New System.Windows.Forms.RadioButton()
        Me.RadioButtonPS2 = New System.Windows.Forms.RadioButton()
        Me.Panel_PA_Auswahl = New System.Windows.Forms.Panel()
        Me.Xlbl_PA_Auswahl = New System.Windows.Forms.Label()
        Me.RadioButtonPA1 = New System.Windows.Forms.RadioButton()
        Me.RadioButtonPA2 = New System.Windows.Forms.RadioButton()
        Me.RadioButtonPA3 = New System.Windows.Forms.RadioButton()
        Me.ListView1 = New System.Windows.Forms.ListView()
        Me.Panel_Bohrung = New System.Windows.Forms.Panel()
        Me.Xlbl_B_Head = New System.Windows.Forms.Label()
        Me.Panel_B = New System.Windows.Forms.Panel()
        Me.lbl_B_Nennmass = New System.Windows.Forms.Label()
        Me.lbl_B_Passung = New System.Windows.Forms.Label()
        Me.Panel_B1 = New System.Windows.Forms.Panel()
        Me.Xlbl_B_Tol = New System.Windows.Forms.Label()
        Me.lbl_B_Tol = New System.Windows.Forms.Label()
        Me.Panel_B2 = New System.Windows.Forms.Panel()
        Me.Xlbl_B_ES = New System.Windows.Forms.Label()
        Me.lbl_B_ES = New System.Windows.Forms.Label()
        Me.Panel_B3 = New System.Windows.Forms.Panel()
        Me.Xlbl_B_EI = New System.Windows.Forms.Label()
        Me.lbl_B_EI = New System.Windows.Forms.Label()
        Me.Panel_B4 = New System.Windows.Forms.Panel()
        Me.Xlbl_B_max = New System.Windows.Forms.Label()
        Me.lbl_B_max = New System.Windows.Forms.Label()
        Me.Panel_B5 = New System.Windows.Forms.Panel()
        Me.Xlbl_B_min = New System.Windows.Forms.Label()
        Me.lbl_B_min = New System.Windows.Forms.Label()
        Me.Panel_B6 = New System.Windows.Forms.Panel()
        Me.Xlbl_B_Mittel = New System.Windows.Forms.Label()
        Me.lbl_B_Mittel = New System.Windows.Forms.Label()
        Me.Panel_B7 = New System.Windows.Forms.Panel()
        Me.Xlbl_B_Tol2 = New System.Windows.Forms.Label()
        Me.lbl_B_Tol2 = New System.Windows.Forms.Label()
        Me.Panel_Welle = New System.Windows.Forms.Panel()
        Me.Xlbl_W_Head = New System.Windows.Forms.Label()
        Me.Panel_W = New System.Windows.Forms.Panel()
        Me.lbl_W_Nennmass = New System.Windows.Forms.Label()
        Me.lbl_W_Passung = New System.Windows.Forms.Label()
        Me.Panel_W1 = New System.Windows.Forms.Panel()
        Me.Xlbl_W_Tol = New System.Windows.Forms.Label()
        Me.lbl_W_Tol = New System.Windows.Forms.Label()
        Me.Panel_W2 = New System.Windows.Forms.Panel()
        Me.Xlbl_W_es = New System.Windows.Forms.Label()
        Me.lbl_W_es = New System.Windows.Forms.Label()
        Me.Panel_W3 = New System.Windows.Forms.Panel()
        Me.Xlbl_W_ei = New System.Windows.Forms.Label()
        Me.lbl_W_ei = New System.Windows.Forms.Label()
        Me.Panel_W4 = New System.Windows.Forms.Panel()
        Me.Xlbl_W_max = New System.Windows.Forms.Label()
        Me.lbl_W_max = New System.Windows.Forms.Label()
        Me.Panel_W5 = New System.Windows.Forms.Panel()
        Me.Xlbl_W_min = New System.Windows.Forms.Label()
        Me.lbl_W_min = New System.Windows.Forms.Label()
        Me.Panel_W6 = New System.Windows.Forms.Panel()
        Me.Xlbl_W_Mittel = New System.Windows.Forms.Label()
        Me.lbl_W_Mittel = New System.Windows.Forms.Label()
        Me.Panel_W7 = New System.Windows.Forms.Panel()
        Me.Xlbl_W_Tol2 = New System.Windows.Forms.Label()
        Me.lbl_W_Tol2 = New System.Windows.Forms.Label()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.Panel_Info = New System.Windows.Forms.Panel()
        Me.txt_Info = New System.Windows.Forms.TextBox()
        Me.btn_InfoEdit = New System.Windows.Forms.Button()
        Me.WebBrowser1 = New System.Windows.Forms.WebBrowser()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.PrintDialog1 = New System.Windows.Forms.PrintDialog()
        Me.PrintDocument1 = New System.Drawing.Printing.PrintDocument()
        Me.PrintPreviewDialog1 = New System.Windows.Forms.PrintPreviewDialog()
        Me.MenuStrip1.SuspendLayout()
        Me.ToolStrip1.SuspendLayout()
        Me.StatusStrip1.SuspendLayout()
        Me.Panel_Input.SuspendLayout()
        Me.Panel_PS_Auswahl.SuspendLayout()
        Me.Panel_PA_Auswahl.SuspendLayout()
        Me.Panel_Bohrung.SuspendLayout()
        Me.Panel_B.SuspendLayout()
        Me.Panel_B1.SuspendLayout()
        Me.Panel_B2.SuspendLayout()
        Me.Panel_B3.SuspendLayout()
        Me.Panel_B4.SuspendLayout()
        Me.Panel_B5.SuspendLayout()
        Me.Panel_B6.SuspendLayout()
        Me.Panel_B7.SuspendLayout()
        Me.Panel_Welle.SuspendLayout()
        Me.Panel_W.SuspendLayout()
        Me.Panel_W1.SuspendLayout()
        Me.Panel_W2.SuspendLayout()
        Me.Panel_W3.SuspendLayout()
        Me.Panel_W4.SuspendLayout()
        Me.Panel_W5.SuspendLayout()
        Me.Panel_W6.SuspendLayout()
        Me.Panel_W7.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel_Info.SuspendLayout()
        Me.SuspendLayout()
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Dock = System.Windows.Forms.DockStyle.Top
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ms_File, Me.ms_Extras, Me.ms_Settings, Me.ms_Help})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(898, 24)
        Me.MenuStrip1.TabIndex = 0
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'ms_File
        '
        Me.ms_File.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ms_File_Copy, Me.ToolStripMenuItem1, Me.ms_File_Print, Me.ms_File_Printpreview, Me.ToolStripMenuItem2, Me.ms_File_Exit})
        Me.ms_File.Name = "ms_File"
        Me.ms_File.Size = New System.Drawing.Size(52, 20)
        Me.ms_File.Text = "_Datei"
        '
        'ms_File_Copy
        '
        Me.ms_File_Copy.Name = "ms_File_Copy"
        Me.ms_File_Copy.Size = New System.Drawing.Size(220, 22)
        Me.ms_File_Copy.Text = "_Kopieren"
        '
        'ToolStripMenuItem1
        '
        Me.ToolStripMenuItem1.Name = "ToolStripMenuItem1"
        Me.ToolStripMenuItem1.Size = New System.Drawing.Size(217, 6)
        '
        'ms_File_Print
        '
        Me.ms_File_Print.Name = "ms_File_Print"
        Me.ms_File_Print.Size = New System.Drawing.Size(220, 22)
        Me.ms_File_Print.Text = "_Drucken..."
        '
        'ms_File_Printpreview
        '
        Me.ms_File_Printpreview.Name = "ms_File_Printpreview"
        Me.ms_File_Printpreview.Size = New System.Drawing.Size(220, 22)
        Me.ms_File_Printpreview.Text = "_Druckvorschau..."
        '
        'ToolStripMenuItem2
        '
        Me.ToolStripMenuItem2.Name = "ToolStripMenuItem2"
        Me.ToolStripMenuItem2.Size = New System.Drawing.Size(217, 6)
        '
        'ms_File_Exit
        '
        Me.ms_File_Exit.Image = My.Resources.Resources.cancel_16
        Me.ms_File_Exit.Name = "ms_File_Exit"
        Me.ms_File_Exit.Size = New System.Drawing.Size(220, 22)
        Me.ms_File_Exit.Text = "_Beenden"
        '
        'ms_Extras
        '
        Me.ms_Extras.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ms_Extras_QuickInfo, Me.ms_Extras_ToleranceCalc})
        Me.ms_Extras.Name = "ms_Extras"
        Me.ms_Extras.Size = New System.Drawing.Size(55, 20)
        Me.ms_Extras.Text = "_Extras"
        '
        'ms_Extras_QuickInfo
        '
        Me.ms_Extras_QuickInfo.Name = "ms_Extras_QuickInfo"
        Me.ms_Extras_QuickInfo.Size = New System.Drawing.Size(220, 22)
        Me.ms_Extras_QuickInfo.Text = "_Quick Info"
        '
        'ms_Extras_ToleranceCalc
        '
        Me.ms_Extras_ToleranceCalc.Image = My.Resources.Resources.calc_16
        Me.ms_Extras_ToleranceCalc.Name = "ms_Extras_ToleranceCalc"
        Me.ms_Extras_ToleranceCalc.Size = New System.Drawing.Size(220, 22)
        Me.ms_Extras_ToleranceCalc.Text = "_Toleranzrechner"
        '
        'ms_Settings
        '
        Me.ms_Settings.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ms_Settings_Settings})
        Me.ms_Settings.Name = "ms_Settings"
        Me.ms_Settings.Size = New System.Drawing.Size(98, 20)
        Me.ms_Settings.Text = "_Einstellungen"
        '
        'ms_Settings_Settings
        '
        Me.ms_Settings_Settings.Name = "ms_Settings_Settings"
        Me.ms_Settings_Settings.Size = New System.Drawing.Size(220, 22)
        Me.ms_Settings_Settings.Text = "_Einstellungen..."
        '
        'ms_Help
        '
        Me.ms_Help.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ms_Help_ShowHelpfile, Me.ToolStripMenuItem3, Me.ms_Help_License, Me.ms_Help_OrderForm, Me.ms_Help_Activate, Me.ToolStripMenuItem4, Me.ms_Help_Intro, Me.ms_Help_Homepage, Me.ToolStripMenuItem5, Me.ms_Help_CheckVersion, Me.ToolStripMenuItem6, Me.ms_Help_Info})
        Me.ms_Help.Name = "ms_Help"
        Me.ms_Help.Size = New System.Drawing.Size(52, 20)
        Me.ms_Help.Text = "_Hilfe"
        '
        'ms_Help_ShowHelpfile
        '
        Me.ms_Help_ShowHelpfile.Image = My.Resources.Resources.infobubble_16
        Me.ms_Help_ShowHelpfile.Name = "ms_Help_ShowHelpfile"
        Me.ms_Help_ShowHelpfile.Size = New System.Drawing.Size(220, 22)
        Me.ms_Help_ShowHelpfile.Text = "_Hilfe anzeigen"
        '
        'ToolStripMenuItem3
        '
        Me.ToolStripMenuItem3.Name = "ToolStripMenuItem3"
        Me.ToolStripMenuItem3.Size = New System.Drawing.Size(217, 6)
        '
        'ms_Help_License
        '
        Me.ms_Help_License.Name = "ms_Help_License"
        Me.ms_Help_License.Size = New System.Drawing.Size(220, 22)
        Me.ms_Help_License.Text = "_Lizenzvereinbarung"
        '
        'ms_Help_OrderForm
        '
        Me.ms_Help_OrderForm.Image = My.Resources.Resources.orderform_16
        Me.ms_Help_OrderForm.Name = "ms_Help_OrderForm"
        Me.ms_Help_OrderForm.Size = New System.Drawing.Size(220, 22)
        Me.ms_Help_OrderForm.Text = "_Bestellformular"
        '
        'ms_Help_Activate
        '
        Me.ms_Help_Activate.Image = My.Resources.Resources.accept_161
        Me.ms_Help_Activate.Name = "ms_Help_Activate"
        Me.ms_Help_Activate.Size = New System.Drawing.Size(220, 22)
        Me.ms_Help_Activate.Text = "_Aktivieren"
        '
        'ToolStripMenuItem4
        '
        Me.ToolStripMenuItem4.Name = "ToolStripMenuItem4"
        Me.ToolStripMenuItem4.Size = New System.Drawing.Size(217, 6)
        '
        'ms_Help_Intro
        '
        Me.ms_Help_Intro.Name = "ms_Help_Intro"
        Me.ms_Help_Intro.Size = New System.Drawing.Size(220, 22)
        Me.ms_Help_Intro.Text = "_Intro"
        '
        'ms_Help_Homepage
        '
        Me.ms_Help_Homepage.Name = "ms_Help_Homepage"
        Me.ms_Help_Homepage.Size = New System.Drawing.Size(220, 22)
        Me.ms_Help_Homepage.Text = "_Homepage"
        '
        'ToolStripMenuItem5
        '
        Me.ToolStripMenuItem5.Name = "ToolStripMenuItem5"
        Me.ToolStripMenuItem5.Size = New System.Drawing.Size(217, 6)
        '
        'ms_Help_CheckVersion
        '
        Me.ms_Help_CheckVersion.Name = "ms_Help_CheckVersion"
        Me.ms_Help_CheckVersion.Size = New System.Drawing.Size(220, 22)
        Me.ms_Help_CheckVersion.Text = "_Nach Updates suchen"
        '
        'ToolStripMenuItem6
        '
        Me.ToolStripMenuItem6.Name = "ToolStripMenuItem6"
        Me.ToolStripMenuItem6.Size = New System.Drawing.Size(217, 6)
        '
        'ms_Help_Info
        '
        Me.ms_Help_Info.Name = "ms_Help_Info"
        Me.ms_Help_Info.Size = New System.Drawing.Size(220, 22)
        Me.ms_Help_Info.Text = "_Info"
        '
        'ToolStrip1
        '
        Me.ToolStrip1.Dock = System.Windows.Forms.DockStyle.Top
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ts_Exit, Me.ToolStripSeparator1, Me.ts_Copy, Me.ToolStripSeparator2, Me.ts_Print, Me.ToolStripSeparator3, Me.ts_QuickInfo, Me.ToolStripSeparator4, Me.ts_ToleranceCalc, Me.ToolStripSeparator5, Me.ts_Help, Me.ToolStripSeparator6, Me.ts_Orderform, Me.ts_Activate, Me.ts_SeparatorX, Me.ts_SharewareLabel})
        Me.ToolStrip1.Location = New System.Drawing.Point(0, 24)
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.ToolStrip1.Size = New System.Drawing.Size(898, 25)
        Me.ToolStrip1.TabIndex = 1
        Me.ToolStrip1.Text = "ToolStrip1"
        '
        'ts_Exit
        '
        Me.ts_Exit.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.ImageAndText
        Me.ts_Exit.Image = My.Resources.Resources.cancel_16
        Me.ts_Exit.Name = "ts_Exit"
        Me.ts_Exit.Size = New System.Drawing.Size(75, 22)
        Me.ts_Exit.Text = "_Beenden"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(6, 25)
        '
        'ts_Copy
        '
        Me.ts_Copy.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ts_Copy.Name = "ts_Copy"
        Me.ts_Copy.Size = New System.Drawing.Size(60, 22)
        Me.ts_Copy.Text = "_Kopieren"
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(6, 25)
        '
        'ts_Print
        '
        Me.ts_Print.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ts_Print.Name = "ts_Print"
        Me.ts_Print.Size = New System.Drawing.Size(55, 22)
        Me.ts_Print.Text = "_Drucken"
        '
        'ToolStripSeparator3
        '
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        Me.ToolStripSeparator3.Size = New System.Drawing.Size(6, 25)
        '
        'ts_QuickInfo
        '
        Me.ts_QuickInfo.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ts_QuickInfo.Name = "ts_QuickInfo"
        Me.ts_QuickInfo.Size = New System.Drawing.Size(70, 22)
        Me.ts_QuickInfo.Text = "_Quick Info"
        '
        'ToolStripSeparator4
        '
        Me.ToolStripSeparator4.Name = "ToolStripSeparator4"
        Me.ToolStripSeparator4.Size = New System.Drawing.Size(6, 25)
        '
        'ts_ToleranceCalc
        '
        Me.ts_ToleranceCalc.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.ImageAndText
        Me.ts_ToleranceCalc.Image = My.Resources.Resources.calc_16
        Me.ts_ToleranceCalc.Name = "ts_ToleranceCalc"
        Me.ts_ToleranceCalc.Size = New System.Drawing.Size(115, 22)
        Me.ts_ToleranceCalc.Text = "_Toleranzrechner"
        '
        'ToolStripSeparator5
        '
        Me.ToolStripSeparator5.Name = "ToolStripSeparator5"
        Me.ToolStripSeparator5.Size = New System.Drawing.Size(6, 25)
        '
        'ts_Help
        '
        Me.ts_Help.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.ImageAndText
        Me.ts_Help.Image = My.Resources.Resources.infobubble_16
        Me.ts_Help.Name = "ts_Help"
        Me.ts_Help.Size = New System.Drawing.Size(60, 22)
        Me.ts_Help.Text = "_Hilfe"
        '
        'ToolStripSeparator6
        '
        Me.ToolStripSeparator6.Name = "ToolStripSeparator6"
        Me.ToolStripSeparator6.Size = New System.Drawing.Size(6, 25)
        '
        'ts_Orderform
        '
        Me.ts_Orderform.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.ImageAndText
        Me.ts_Orderform.Image = My.Resources.Resources.orderform_16
        Me.ts_Orderform.Name = "ts_Orderform"
        Me.ts_Orderform.Size = New System.Drawing.Size(110, 22)
        Me.ts_Orderform.Text = "_Bestellformular"
        '
        'ts_Activate
        '
        Me.ts_Activate.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.ImageAndText
        Me.ts_Activate.Image = My.Resources.Resources.accept_161
        Me.ts_Activate.Name = "ts_Activate"
        Me.ts_Activate.Size = New System.Drawing.Size(85, 22)
        Me.ts_Activate.Text = "_Aktivieren"
        '
        'ts_SeparatorX
        '
        Me.ts_SeparatorX.Name = "ts_SeparatorX"
        Me.ts_SeparatorX.Size = New System.Drawing.Size(6, 25)
        '
        'ts_SharewareLabel
        '
        Me.ts_SharewareLabel.ForeColor = System.Drawing.Color.Firebrick
        Me.ts_SharewareLabel.Name = "ts_SharewareLabel"
        Me.ts_SharewareLabel.Overflow = System.Windows.Forms.ToolStripItemOverflow.Never
        Me.ts_SharewareLabel.Size = New System.Drawing.Size(120, 22)
        Me.ts_SharewareLabel.Text = "_Shareware-Version"
        '
        'StatusStrip1
        '
        Me.StatusStrip1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.StatusStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripStatusLabel1, Me.ToolStripStatusLabel2, Me.ToolStripStatusLabel3, Me.ToolStripStatusLabel4, Me.ToolStripStatusLabel5})
        Me.StatusStrip1.Location = New System.Drawing.Point(0, 466)
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.StatusStrip1.Size = New System.Drawing.Size(898, 22)
        Me.StatusStrip1.TabIndex = 2
        Me.StatusStrip1.Text = "StatusStrip1"
        '
        'ToolStripStatusLabel1
        '
        Me.ToolStripStatusLabel1.Name = "ToolStripStatusLabel1"
        Me.ToolStripStatusLabel1.Size = New System.Drawing.Size(160, 17)
        Me.ToolStripStatusLabel1.Text = "_Datum"
        '
        'ToolStripStatusLabel2
        '
        Me.ToolStripStatusLabel2.Name = "ToolStripStatusLabel2"
        Me.ToolStripStatusLabel2.Size = New System.Drawing.Size(70, 17)
        Me.ToolStripStatusLabel2.Text = "_Uhrzeit"
        '
        'ToolStripStatusLabel3
        '
        Me.ToolStripStatusLabel3.Name = "ToolStripStatusLabel3"
        Me.ToolStripStatusLabel3.Size = New System.Drawing.Size(250, 17)
        Me.ToolStripStatusLabel3.Text = "_Passungssystem"
        '
        'ToolStripStatusLabel4
        '
        Me.ToolStripStatusLabel4.Name = "ToolStripStatusLabel4"
        Me.ToolStripStatusLabel4.Size = New System.Drawing.Size(250, 17)
        Me.ToolStripStatusLabel4.Text = "_Passungsart"
        '
        'ToolStripStatusLabel5
        '
        Me.ToolStripStatusLabel5.Name = "ToolStripStatusLabel5"
        Me.ToolStripStatusLabel5.Size = New System.Drawing.Size(153, 17)
        Me.ToolStripStatusLabel5.Spring = True
        '
        'Panel_Input
        '
        Me.Panel_Input.BackColor = System.Drawing.Color.FromArgb(CType(CType(210, Byte), Integer), CType(CType(213, Byte), Integer), CType(CType(221, Byte), Integer))
        Me.Panel_Input.BackgroundImage = My.Resources.Resources.bg_wood_800x400
        Me.Panel_Input.Controls.Add(Me.Xlbl_Input)
        Me.Panel_Input.Controls.Add(Me.txt_Nennmass)
        Me.Panel_Input.Controls.Add(Me.Label1)
        Me.Panel_Input.Controls.Add(Me.btn_P_anzeigen)
        Me.Panel_Input.Location = New System.Drawing.Point(4, 52)
        Me.Panel_Input.Name = "Panel_Input"
        Me.Panel_Input.Size = New System.Drawing.Size(130, 96)
        Me.Panel_Input.TabIndex = 3
        '
        'Xlbl_Input
        '
        Me.Xlbl_Input.BackColor = System.Drawing.Color.Transparent
        Me.Xlbl_Input.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Xlbl_Input.ForeColor = System.Drawing.Color.LightSteelBlue
        Me.Xlbl_Input.Image = My.Resources.Resources.headbar_800x22
        Me.Xlbl_Input.Location = New System.Drawing.Point(0, 0)
        Me.Xlbl_Input.Name = "Xlbl_Input"
        Me.Xlbl_Input.Size = New System.Drawing.Size(130, 22)
        Me.Xlbl_Input.TabIndex = 0
        Me.Xlbl_Input.Text = "_Nennmaß"
        Me.Xlbl_Input.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txt_Nennmass
        '
        Me.txt_Nennmass.BackColor = System.Drawing.Color.WhiteSmoke
        Me.txt_Nennmass.ForeColor = System.Drawing.Color.Black
        Me.txt_Nennmass.Location = New System.Drawing.Point(8, 30)
        Me.txt_Nennmass.Name = "txt_Nennmass"
        Me.txt_Nennmass.Size = New System.Drawing.Size(80, 20)
        Me.txt_Nennmass.TabIndex = 1
        Me.txt_Nennmass.Text = "10"
        Me.txt_Nennmass.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.ForeColor = System.Drawing.Color.Black
        Me.Label1.Location = New System.Drawing.Point(93, 33)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(23, 13)
        Me.Label1.TabIndex = 2
        Me.Label1.Text = "mm"
        '
        'btn_P_anzeigen
        '
        Me.btn_P_anzeigen.Image = My.Resources.Resources.accept_161
        Me.btn_P_anzeigen.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btn_P_anzeigen.Location = New System.Drawing.Point(8, 60)
        Me.btn_P_anzeigen.Name = "btn_P_anzeigen"
        Me.btn_P_anzeigen.Size = New System.Drawing.Size(114, 26)
        Me.btn_P_anzeigen.TabIndex = 3
        Me.btn_P_anzeigen.Text = "_Anzeigen"
        Me.btn_P_anzeigen.UseVisualStyleBackColor = True
        '
        'Panel_PS_Auswahl
        '
        Me.Panel_PS_Auswahl.BackColor = System.Drawing.Color.FromArgb(CType(CType(210, Byte), Integer), CType(CType(213, Byte), Integer), CType(CType(221, Byte), Integer))
        Me.Panel_PS_Auswahl.BackgroundImage = My.Resources.Resources.bg_wood_800x400
        Me.Panel_PS_Auswahl.Controls.Add(Me.Xlbl_PS_Auswahl)
        Me.Panel_PS_Auswahl.Controls.Add(Me.RadioButtonPS1)
        Me.Panel_PS_Auswahl.Controls.Add(Me.RadioButtonPS2)
        Me.Panel_PS_Auswahl.Location = New System.Drawing.Point(137, 52)
        Me.Panel_PS_Auswahl.Name = "Panel_PS_Auswahl"
        Me.Panel_PS_Auswahl.Size = New System.Drawing.Size(130, 96)
        Me.Panel_PS_Auswahl.TabIndex = 4
        '
        'Xlbl_PS_Auswahl
        '
        Me.Xlbl_PS_Auswahl.BackColor = System.Drawing.Color.Transparent
        Me.Xlbl_PS_Auswahl.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Xlbl_PS_Auswahl.ForeColor = System.Drawing.Color.LightSteelBlue
        Me.Xlbl_PS_Auswahl.Image = My.Resources.Resources.headbar_800x22
        Me.Xlbl_PS_Auswahl.Location = New System.Drawing.Point(0, 0)
        Me.Xlbl_PS_Auswahl.Name = "Xlbl_PS_Auswahl"
        Me.Xlbl_PS_Auswahl.Size = New System.Drawing.Size(130, 22)
        Me.Xlbl_PS_Auswahl.TabIndex = 0
        Me.Xlbl_PS_Auswahl.Text = "_Passungssystem"
        Me.Xlbl_PS_Auswahl.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'RadioButtonPS1
        '
        Me.RadioButtonPS1.BackColor = System.Drawing.Color.Transparent
        Me.RadioButtonPS1.Checked = True
        Me.RadioButtonPS1.Location = New System.Drawing.Point(8, 30)
        Me.RadioButtonPS1.Name = "RadioButtonPS1"
        Me.RadioButtonPS1.Size = New System.Drawing.Size(118, 24)
        Me.RadioButtonPS1.TabIndex = 1
        Me.RadioButtonPS1.TabStop = True
        Me.RadioButtonPS1.Text = "_Einheitsbohrung"
        Me.RadioButtonPS1.UseVisualStyleBackColor = False
        '
        'RadioButtonPS2
        '
        Me.RadioButtonPS2.BackColor = System.Drawing.Color.Transparent
        Me.RadioButtonPS2.Location = New System.Drawing.Point(8, 58)
        Me.RadioButtonPS2.Name = "RadioButtonPS2"
        Me.RadioButtonPS2.Size = New System.Drawing.Size(118, 24)
        Me.RadioButtonPS2.TabIndex = 2
        Me.RadioButtonPS2.Text = "_Einheitswelle"
        Me.RadioButtonPS2.UseVisualStyleBackColor = False
        '
        'Panel_PA_Auswahl
        '
        Me.Panel_PA_Auswahl.BackColor = System.Drawing.Color.FromArgb(CType(CType(210, Byte), Integer), CType(CType(213, Byte), Integer), CType(CType(221, Byte), Integer))
        Me.Panel_PA_Auswahl.BackgroundImage = My.Resources.Resources.bg_wood_800x400
        Me.Panel_PA_Auswahl.Controls.Add(Me.Xlbl_PA_Auswahl)
        Me.Panel_PA_Auswahl.Controls.Add(Me.RadioButtonPA1)
        Me.Panel_PA_Auswahl.Controls.Add(Me.RadioButtonPA2)
        Me.Panel_PA_Auswahl.Controls.Add(Me.RadioButtonPA3)
        Me.Panel_PA_Auswahl.Location = New System.Drawing.Point(270, 52)
        Me.Panel_PA_Auswahl.Name = "Panel_PA_Auswahl"
        Me.Panel_PA_Auswahl.Size = New System.Drawing.Size(134, 96)
        Me.Panel_PA_Auswahl.TabIndex = 5
        '
        'Xlbl_PA_Auswahl
        '
        Me.Xlbl_PA_Auswahl.BackColor = System.Drawing.Color.Transparent
        Me.Xlbl_PA_Auswahl.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Xlbl_PA_Auswahl.ForeColor = System.Drawing.Color.LightSteelBlue
        Me.Xlbl_PA_Auswahl.Image = My.Resources.Resources.headbar_800x22
        Me.Xlbl_PA_Auswahl.Location = New System.Drawing.Point(0, 0)
        Me.Xlbl_PA_Auswahl.Name = "Xlbl_PA_Auswahl"
        Me.Xlbl_PA_Auswahl.Size = New System.Drawing.Size(134, 22)
        Me.Xlbl_PA_Auswahl.TabIndex = 0
        Me.Xlbl_PA_Auswahl.Text = "_Passungsart"
        Me.Xlbl_PA_Auswahl.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'RadioButtonPA1
        '
        Me.RadioButtonPA1.BackColor = System.Drawing.Color.Transparent
        Me.RadioButtonPA1.Checked = True
        Me.RadioButtonPA1.Location = New System.Drawing.Point(8, 26)
        Me.RadioButtonPA1.Name = "RadioButtonPA1"
        Me.RadioButtonPA1.Size = New System.Drawing.Size(122, 22)
        Me.RadioButtonPA1.TabIndex = 1
        Me.RadioButtonPA1.TabStop = True
        Me.RadioButtonPA1.Text = "_Spielpassung"
        Me.RadioButtonPA1.UseVisualStyleBackColor = False
        '
        'RadioButtonPA2
        '
        Me.RadioButtonPA2.BackColor = System.Drawing.Color.Transparent
        Me.RadioButtonPA2.Location = New System.Drawing.Point(8, 48)
        Me.RadioButtonPA2.Name = "RadioButtonPA2"
        Me.RadioButtonPA2.Size = New System.Drawing.Size(122, 22)
        Me.RadioButtonPA2.TabIndex = 2
        Me.RadioButtonPA2.Text = "_Übergangspassung"
        Me.RadioButtonPA2.UseVisualStyleBackColor = False
        '
        'RadioButtonPA3
        '
        Me.RadioButtonPA3.BackColor = System.Drawing.Color.Transparent
        Me.RadioButtonPA3.Location = New System.Drawing.Point(8, 70)
        Me.RadioButtonPA3.Name = "RadioButtonPA3"
        Me.RadioButtonPA3.Size = New System.Drawing.Size(122, 22)
        Me.RadioButtonPA3.TabIndex = 3
        Me.RadioButtonPA3.Text = "_Presspassung"
        Me.RadioButtonPA3.UseVisualStyleBackColor = False
        '
        'ListView1
        '
        Me.ListView1.FullRowSelect = True
        Me.ListView1.HideSelection = False
        Me.ListView1.Location = New System.Drawing.Point(4, 152)
        Me.ListView1.Name = "ListView1"
        Me.ListView1.Size = New System.Drawing.Size(400, 310)
        Me.ListView1.TabIndex = 6
        Me.ListView1.UseCompatibleStateImageBehavior = False
        Me.ListView1.View = System.Windows.Forms.View.Details
        '
        'Panel_Bohrung
        '
        Me.Panel_Bohrung.BackColor = System.Drawing.Color.FromArgb(CType(CType(210, Byte), Integer), CType(CType(213, Byte), Integer), CType(CType(221, Byte), Integer))
        Me.Panel_Bohrung.BackgroundImage = My.Resources.Resources.bg_wood_800x400
        Me.Panel_Bohrung.Controls.Add(Me.Xlbl_B_Head)
        Me.Panel_Bohrung.Controls.Add(Me.Panel_B)
        Me.Panel_Bohrung.Controls.Add(Me.Panel_B1)
        Me.Panel_Bohrung.Controls.Add(Me.Panel_B2)
        Me.Panel_Bohrung.Controls.Add(Me.Panel_B3)
        Me.Panel_Bohrung.Controls.Add(Me.Panel_B4)
        Me.Panel_Bohrung.Controls.Add(Me.Panel_B5)
        Me.Panel_Bohrung.Controls.Add(Me.Panel_B6)
        Me.Panel_Bohrung.Controls.Add(Me.Panel_B7)
        Me.Panel_Bohrung.Location = New System.Drawing.Point(408, 52)
        Me.Panel_Bohrung.Name = "Panel_Bohrung"
        Me.Panel_Bohrung.Size = New System.Drawing.Size(241, 225)
        Me.Panel_Bohrung.TabIndex = 7
        '
        'Xlbl_B_Head
        '
        Me.Xlbl_B_Head.BackColor = System.Drawing.Color.Transparent
        Me.Xlbl_B_Head.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Xlbl_B_Head.ForeColor = System.Drawing.Color.LightSteelBlue
        Me.Xlbl_B_Head.Image = My.Resources.Resources.headbar_800x22
        Me.Xlbl_B_Head.Location = New System.Drawing.Point(0, 0)
        Me.Xlbl_B_Head.Name = "Xlbl_B_Head"
        Me.Xlbl_B_Head.Size = New System.Drawing.Size(241, 22)
        Me.Xlbl_B_Head.TabIndex = 0
        Me.Xlbl_B_Head.Text = "_Bohrung"
        Me.Xlbl_B_Head.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel_B
        '
        Me.Panel_B.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Panel_B.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel_B.Controls.Add(Me.lbl_B_Nennmass)
        Me.Panel_B.Controls.Add(Me.lbl_B_Passung)
        Me.Panel_B.Location = New System.Drawing.Point(60, 26)
        Me.Panel_B.Name = "Panel_B"
        Me.Panel_B.Size = New System.Drawing.Size(120, 35)
        Me.Panel_B.TabIndex = 1
        '
        'lbl_B_Nennmass
        '
        Me.lbl_B_Nennmass.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.lbl_B_Nennmass.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_B_Nennmass.ForeColor = System.Drawing.Color.Black
        Me.lbl_B_Nennmass.Location = New System.Drawing.Point(0, 5)
        Me.lbl_B_Nennmass.Name = "lbl_B_Nennmass"
        Me.lbl_B_Nennmass.Size = New System.Drawing.Size(80, 23)
        Me.lbl_B_Nennmass.TabIndex = 0
        Me.lbl_B_Nennmass.Text = "10"
        Me.lbl_B_Nennmass.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lbl_B_Nennmass.UseMnemonic = False
        '
        'lbl_B_Passung
        '
        Me.lbl_B_Passung.AutoSize = True
        Me.lbl_B_Passung.ForeColor = System.Drawing.Color.Black
        Me.lbl_B_Passung.Location = New System.Drawing.Point(80, 5)
        Me.lbl_B_Passung.Name = "lbl_B_Passung"
        Me.lbl_B_Passung.Size = New System.Drawing.Size(21, 13)
        Me.lbl_B_Passung.TabIndex = 1
        Me.lbl_B_Passung.Text = "H7"
        '
        'Panel_B1
        '
        Me.Panel_B1.BackColor = System.Drawing.Color.Transparent
        Me.Panel_B1.BackgroundImage = My.Resources.Resources.input_305x22
        Me.Panel_B1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Panel_B1.Controls.Add(Me.lbl_B_Tol)
        Me.Panel_B1.Controls.Add(Me.Xlbl_B_Tol)
        Me.Panel_B1.Location = New System.Drawing.Point(8, 64)
        Me.Panel_B1.Name = "Panel_B1"
        Me.Panel_B1.Size = New System.Drawing.Size(225, 22)
        Me.Panel_B1.TabIndex = 2
        '
        'lbl_B_Tol
        '
        Me.lbl_B_Tol.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.lbl_B_Tol.Location = New System.Drawing.Point(135, 2)
        Me.lbl_B_Tol.Name = "lbl_B_Tol"
        Me.lbl_B_Tol.Size = New System.Drawing.Size(87, 18)
        Me.lbl_B_Tol.TabIndex = 1
        Me.lbl_B_Tol.Text = "0,000"
        Me.lbl_B_Tol.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Xlbl_B_Tol
        '
        Me.Xlbl_B_Tol.BackColor = System.Drawing.Color.Transparent
        Me.Xlbl_B_Tol.Location = New System.Drawing.Point(5, 2)
        Me.Xlbl_B_Tol.Name = "Xlbl_B_Tol"
        Me.Xlbl_B_Tol.Size = New System.Drawing.Size(128, 18)
        Me.Xlbl_B_Tol.TabIndex = 0
        Me.Xlbl_B_Tol.Text = "_Toleranz:"
        Me.Xlbl_B_Tol.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel_B2
        '
        Me.Panel_B2.BackColor = System.Drawing.Color.Transparent
        Me.Panel_B2.BackgroundImage = My.Resources.Resources.input_305x22
        Me.Panel_B2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Panel_B2.Controls.Add(Me.lbl_B_ES)
        Me.Panel_B2.Controls.Add(Me.Xlbl_B_ES)
        Me.Panel_B2.Location = New System.Drawing.Point(8, 88)
        Me.Panel_B2.Name = "Panel_B2"
        Me.Panel_B2.Size = New System.Drawing.Size(225, 22)
        Me.Panel_B2.TabIndex = 3
        '
        'lbl_B_ES
        '
        Me.lbl_B_ES.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.lbl_B_ES.Location = New System.Drawing.Point(135, 2)
        Me.lbl_B_ES.Name = "lbl_B_ES"
        Me.lbl_B_ES.Size = New System.Drawing.Size(87, 18)
        Me.lbl_B_ES.TabIndex = 1
        Me.lbl_B_ES.Text = "0,000"
        Me.lbl_B_ES.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Xlbl_B_ES
        '
        Me.Xlbl_B_ES.BackColor = System.Drawing.Color.Transparent
        Me.Xlbl_B_ES.Location = New System.Drawing.Point(5, 2)
        Me.Xlbl_B_ES.Name = "Xlbl_B_ES"
        Me.Xlbl_B_ES.Size = New System.Drawing.Size(128, 18)
        Me.Xlbl_B_ES.TabIndex = 0
        Me.Xlbl_B_ES.Text = "_Oberes Abmaß (ES):"
        Me.Xlbl_B_ES.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel_B3
        '
        Me.Panel_B3.BackColor = System.Drawing.Color.Transparent
        Me.Panel_B3.BackgroundImage = My.Resources.Resources.input_305x22
        Me.Panel_B3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Panel_B3.Controls.Add(Me.lbl_B_EI)
        Me.Panel_B3.Controls.Add(Me.Xlbl_B_EI)
        Me.Panel_B3.Location = New System.Drawing.Point(8, 109)
        Me.Panel_B3.Name = "Panel_B3"
        Me.Panel_B3.Size = New System.Drawing.Size(225, 22)
        Me.Panel_B3.TabIndex = 4
        '
        'lbl_B_EI
        '
        Me.lbl_B_EI.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.lbl_B_EI.Location = New System.Drawing.Point(135, 2)
        Me.lbl_B_EI.Name = "lbl_B_EI"
        Me.lbl_B_EI.Size = New System.Drawing.Size(87, 18)
        Me.lbl_B_EI.TabIndex = 1
        Me.lbl_B_EI.Text = "0,000"
        Me.lbl_B_EI.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Xlbl_B_EI
        '
        Me.Xlbl_B_EI.BackColor = System.Drawing.Color.Transparent
        Me.Xlbl_B_EI.Location = New System.Drawing.Point(5, 2)
        Me.Xlbl_B_EI.Name = "Xlbl_B_EI"
        Me.Xlbl_B_EI.Size = New System.Drawing.Size(128, 18)
        Me.Xlbl_B_EI.TabIndex = 0
        Me.Xlbl_B_EI.Text = "_Unteres Abmaß (EI):"
        Me.Xlbl_B_EI.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel_B4
        '
        Me.Panel_B4.BackColor = System.Drawing.Color.Transparent
        Me.Panel_B4.BackgroundImage = My.Resources.Resources.input_305x22
        Me.Panel_B4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Panel_B4.Controls.Add(Me.lbl_B_max)
        Me.Panel_B4.Controls.Add(Me.Xlbl_B_max)
        Me.Panel_B4.Location = New System.Drawing.Point(8, 133)
        Me.Panel_B4.Name = "Panel_B4"
        Me.Panel_B4.Size = New System.Drawing.Size(225, 22)
        Me.Panel_B4.TabIndex = 5
        '
        'lbl_B_max
        '
        Me.lbl_B_max.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.lbl_B_max.Location = New System.Drawing.Point(135, 2)
        Me.lbl_B_max.Name = "lbl_B_max"
        Me.lbl_B_max.Size = New System.Drawing.Size(87, 18)
        Me.lbl_B_max.TabIndex = 1
        Me.lbl_B_max.Text = "0,000"
        Me.lbl_B_max.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Xlbl_B_max
        '
        Me.Xlbl_B_max.BackColor = System.Drawing.Color.Transparent
        Me.Xlbl_B_max.Location = New System.Drawing.Point(5, 2)
        Me.Xlbl_B_max.Name = "Xlbl_B_max"
        Me.Xlbl_B_max.Size = New System.Drawing.Size(128, 18)
        Me.Xlbl_B_max.TabIndex = 0
        Me.Xlbl_B_max.Text = "_Höchstmaß:"
        Me.Xlbl_B_max.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel_B5
        '
        Me.Panel_B5.BackColor = System.Drawing.Color.Transparent
        Me.Panel_B5.BackgroundImage = My.Resources.Resources.input_305x22
        Me.Panel_B5.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Panel_B5.Controls.Add(Me.lbl_B_min)
        Me.Panel_B5.Controls.Add(Me.Xlbl_B_min)
        Me.Panel_B5.Location = New System.Drawing.Point(8, 154)
        Me.Panel_B5.Name = "Panel_B5"
        Me.Panel_B5.Size = New System.Drawing.Size(225, 22)
        Me.Panel_B5.TabIndex = 6
        '
        'lbl_B_min
        '
        Me.lbl_B_min.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.lbl_B_min.Location = New System.Drawing.Point(135, 2)
        Me.lbl_B_min.Name = "lbl_B_min"
        Me.lbl_B_min.Size = New System.Drawing.Size(87, 18)
        Me.lbl_B_min.TabIndex = 1
        Me.lbl_B_min.Text = "0,000"
        Me.lbl_B_min.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Xlbl_B_min
        '
        Me.Xlbl_B_min.BackColor = System.Drawing.Color.Transparent
        Me.Xlbl_B_min.Location = New System.Drawing.Point(5, 2)
        Me.Xlbl_B_min.Name = "Xlbl_B_min"
        Me.Xlbl_B_min.Size = New System.Drawing.Size(128, 18)
        Me.Xlbl_B_min.TabIndex = 0
        Me.Xlbl_B_min.Text = "_Mindestmaß:"
        Me.Xlbl_B_min.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel_B6
        '
        Me.Panel_B6.BackColor = System.Drawing.Color.Transparent
        Me.Panel_B6.BackgroundImage = My.Resources.Resources.input_305x22
        Me.Panel_B6.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Panel_B6.Controls.Add(Me.lbl_B_Mittel)
        Me.Panel_B6.Controls.Add(Me.Xlbl_B_Mittel)
        Me.Panel_B6.Location = New System.Drawing.Point(8, 178)
        Me.Panel_B6.Name = "Panel_B6"
        Me.Panel_B6.Size = New System.Drawing.Size(225, 22)
        Me.Panel_B6.TabIndex = 7
        '
        'lbl_B_Mittel
        '
        Me.lbl_B_Mittel.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.lbl_B_Mittel.Location = New System.Drawing.Point(135, 2)
        Me.lbl_B_Mittel.Name = "lbl_B_Mittel"
        Me.lbl_B_Mittel.Size = New System.Drawing.Size(87, 18)
        Me.lbl_B_Mittel.TabIndex = 1
        Me.lbl_B_Mittel.Text = "0,000"
        Me.lbl_B_Mittel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Xlbl_B_Mittel
        '
        Me.Xlbl_B_Mittel.BackColor = System.Drawing.Color.Transparent
        Me.Xlbl_B_Mittel.Location = New System.Drawing.Point(5, 2)
        Me.Xlbl_B_Mittel.Name = "Xlbl_B_Mittel"
        Me.Xlbl_B_Mittel.Size = New System.Drawing.Size(128, 18)
        Me.Xlbl_B_Mittel.TabIndex = 0
        Me.Xlbl_B_Mittel.Text = "_Mittleres Maß:"
        Me.Xlbl_B_Mittel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel_B7
        '
        Me.Panel_B7.BackColor = System.Drawing.Color.Transparent
        Me.Panel_B7.BackgroundImage = My.Resources.Resources.input_305x22
        Me.Panel_B7.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Panel_B7.Controls.Add(Me.lbl_B_Tol2)
        Me.Panel_B7.Controls.Add(Me.Xlbl_B_Tol2)
        Me.Panel_B7.Location = New System.Drawing.Point(8, 199)
        Me.Panel_B7.Name = "Panel_B7"
        Me.Panel_B7.Size = New System.Drawing.Size(225, 22)
        Me.Panel_B7.TabIndex = 8
        '
        'lbl_B_Tol2
        '
        Me.lbl_B_Tol2.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.lbl_B_Tol2.Location = New System.Drawing.Point(135, 2)
        Me.lbl_B_Tol2.Name = "lbl_B_Tol2"
        Me.lbl_B_Tol2.Size = New System.Drawing.Size(87, 18)
        Me.lbl_B_Tol2.TabIndex = 1
        Me.lbl_B_Tol2.Text = "0,000"
        Me.lbl_B_Tol2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Xlbl_B_Tol2
        '
        Me.Xlbl_B_Tol2.BackColor = System.Drawing.Color.Transparent
        Me.Xlbl_B_Tol2.Location = New System.Drawing.Point(5, 2)
        Me.Xlbl_B_Tol2.Name = "Xlbl_B_Tol2"
        Me.Xlbl_B_Tol2.Size = New System.Drawing.Size(128, 18)
        Me.Xlbl_B_Tol2.TabIndex = 0
        Me.Xlbl_B_Tol2.Text = "_Zweiseitige Toleranz:"
        Me.Xlbl_B_Tol2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel_Welle
        '
        Me.Panel_Welle.BackColor = System.Drawing.Color.FromArgb(CType(CType(210, Byte), Integer), CType(CType(213, Byte), Integer), CType(CType(221, Byte), Integer))
        Me.Panel_Welle.BackgroundImage = My.Resources.Resources.bg_wood_800x400
        Me.Panel_Welle.Controls.Add(Me.Xlbl_W_Head)
        Me.Panel_Welle.Controls.Add(Me.Panel_W)
        Me.Panel_Welle.Controls.Add(Me.Panel_W1)
        Me.Panel_Welle.Controls.Add(Me.Panel_W2)
        Me.Panel_Welle.Controls.Add(Me.Panel_W3)
        Me.Panel_Welle.Controls.Add(Me.Panel_W4)
        Me.Panel_Welle.Controls.Add(Me.Panel_W5)
        Me.Panel_Welle.Controls.Add(Me.Panel_W6)
        Me.Panel_Welle.Controls.Add(Me.Panel_W7)
        Me.Panel_Welle.Location = New System.Drawing.Point(653, 52)
        Me.Panel_Welle.Name = "Panel_Welle"
        Me.Panel_Welle.Size = New System.Drawing.Size(241, 225)
        Me.Panel_Welle.TabIndex = 8
        '
        'Xlbl_W_Head
        '
        Me.Xlbl_W_Head.BackColor = System.Drawing.Color.Transparent
        Me.Xlbl_W_Head.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Xlbl_W_Head.ForeColor = System.Drawing.Color.LightSteelBlue
        Me.Xlbl_W_Head.Image = My.Resources.Resources.headbar_800x22
        Me.Xlbl_W_Head.Location = New System.Drawing.Point(0, 0)
        Me.Xlbl_W_Head.Name = "Xlbl_W_Head"
        Me.Xlbl_W_Head.Size = New System.Drawing.Size(241, 22)
        Me.Xlbl_W_Head.TabIndex = 0
        Me.Xlbl_W_Head.Text = "_Welle"
        Me.Xlbl_W_Head.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel_W
        '
        Me.Panel_W.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Panel_W.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel_W.Controls.Add(Me.lbl_W_Nennmass)
        Me.Panel_W.Controls.Add(Me.lbl_W_Passung)
        Me.Panel_W.Location = New System.Drawing.Point(60, 26)
        Me.Panel_W.Name = "Panel_W"
        Me.Panel_W.Size = New System.Drawing.Size(120, 35)
        Me.Panel_W.TabIndex = 1
        '
        'lbl_W_Nennmass
        '
        Me.lbl_W_Nennmass.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.lbl_W_Nennmass.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_W_Nennmass.ForeColor = System.Drawing.Color.Black
        Me.lbl_W_Nennmass.Location = New System.Drawing.Point(0, 5)
        Me.lbl_W_Nennmass.Name = "lbl_W_Nennmass"
        Me.lbl_W_Nennmass.Size = New System.Drawing.Size(80, 23)
        Me.lbl_W_Nennmass.TabIndex = 0
        Me.lbl_W_Nennmass.Text = "10"
        Me.lbl_W_Nennmass.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lbl_W_Nennmass.UseMnemonic = False
        '
        'lbl_W_Passung
        '
        Me.lbl_W_Passung.AutoSize = True
        Me.lbl_W_Passung.ForeColor = System.Drawing.Color.Black
        Me.lbl_W_Passung.Location = New System.Drawing.Point(80, 15)
        Me.lbl_W_Passung.Name = "lbl_W_Passung"
        Me.lbl_W_Passung.Size = New System.Drawing.Size(21, 13)
        Me.lbl_W_Passung.TabIndex = 1
        Me.lbl_W_Passung.Text = "g6"
        '
        'Panel_W1
        '
        Me.Panel_W1.BackColor = System.Drawing.Color.Transparent
        Me.Panel_W1.BackgroundImage = My.Resources.Resources.input_305x22
        Me.Panel_W1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Panel_W1.Controls.Add(Me.lbl_W_Tol)
        Me.Panel_W1.Controls.Add(Me.Xlbl_W_Tol)
        Me.Panel_W1.Location = New System.Drawing.Point(8, 64)
        Me.Panel_W1.Name = "Panel_W1"
        Me.Panel_W1.Size = New System.Drawing.Size(225, 22)
        Me.Panel_W1.TabIndex = 2
        '
        'lbl_W_Tol
        '
        Me.lbl_W_Tol.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.lbl_W_Tol.Location = New System.Drawing.Point(135, 2)
        Me.lbl_W_Tol.Name = "lbl_W_Tol"
        Me.lbl_W_Tol.Size = New System.Drawing.Size(87, 18)
        Me.lbl_W_Tol.TabIndex = 1
        Me.lbl_W_Tol.Text = "0,000"
        Me.lbl_W_Tol.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Xlbl_W_Tol
        '
        Me.Xlbl_W_Tol.BackColor = System.Drawing.Color.Transparent
        Me.Xlbl_W_Tol.Location = New System.Drawing.Point(5, 2)
        Me.Xlbl_W_Tol.Name = "Xlbl_W_Tol"
        Me.Xlbl_W_Tol.Size = New System.Drawing.Size(128, 18)
        Me.Xlbl_W_Tol.TabIndex = 0
        Me.Xlbl_W_Tol.Text = "_Toleranz:"
        Me.Xlbl_W_Tol.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel_W2
        '
        Me.Panel_W2.BackColor = System.Drawing.Color.Transparent
        Me.Panel_W2.BackgroundImage = My.Resources.Resources.input_305x22
        Me.Panel_W2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Panel_W2.Controls.Add(Me.lbl_W_es)
        Me.Panel_W2.Controls.Add(Me.Xlbl_W_es)
        Me.Panel_W2.Location = New System.Drawing.Point(8, 88)
        Me.Panel_W2.Name = "Panel_W2"
        Me.Panel_W2.Size = New System.Drawing.Size(225, 22)
        Me.Panel_W2.TabIndex = 3
        '
        'lbl_W_es
        '
        Me.lbl_W_es.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.lbl_W_es.Location = New System.Drawing.Point(135, 2)
        Me.lbl_W_es.Name = "lbl_W_es"
        Me.lbl_W_es.Size = New System.Drawing.Size(87, 18)
        Me.lbl_W_es.TabIndex = 1
        Me.lbl_W_es.Text = "0,000"
        Me.lbl_W_es.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Xlbl_W_es
        '
        Me.Xlbl_W_es.BackColor = System.Drawing.Color.Transparent
        Me.Xlbl_W_es.Location = New System.Drawing.Point(5, 2)
        Me.Xlbl_W_es.Name = "Xlbl_W_es"
        Me.Xlbl_W_es.Size = New System.Drawing.Size(128, 18)
        Me.Xlbl_W_es.TabIndex = 0
        Me.Xlbl_W_es.Text = "_Oberes Abmaß (es):"
        Me.Xlbl_W_es.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel_W3
        '
        Me.Panel_W3.BackColor = System.Drawing.Color.Transparent
        Me.Panel_W3.BackgroundImage = My.Resources.Resources.input_305x22
        Me.Panel_W3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Panel_W3.Controls.Add(Me.lbl_W_ei)
        Me.Panel_W3.Controls.Add(Me.Xlbl_W_ei)
        Me.Panel_W3.Location = New System.Drawing.Point(8, 109)
        Me.Panel_W3.Name = "Panel_W3"
        Me.Panel_W3.Size = New System.Drawing.Size(225, 22)
        Me.Panel_W3.TabIndex = 4
        '
        'lbl_W_ei
        '
        Me.lbl_W_ei.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.lbl_W_ei.Location = New System.Drawing.Point(135, 2)
        Me.lbl_W_ei.Name = "lbl_W_ei"
        Me.lbl_W_ei.Size = New System.Drawing.Size(87, 18)
        Me.lbl_W_ei.TabIndex = 1
        Me.lbl_W_ei.Text = "0,000"
        Me.lbl_W_ei.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Xlbl_W_ei
        '
        Me.Xlbl_W_ei.BackColor = System.Drawing.Color.Transparent
        Me.Xlbl_W_ei.Location = New System.Drawing.Point(5, 2)
        Me.Xlbl_W_ei.Name = "Xlbl_W_ei"
        Me.Xlbl_W_ei.Size = New System.Drawing.Size(128, 18)
        Me.Xlbl_W_ei.TabIndex = 0
        Me.Xlbl_W_ei.Text = "_Unteres Abmaß (ei):"
        Me.Xlbl_W_ei.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel_W4
        '
        Me.Panel_W4.BackColor = System.Drawing.Color.Transparent
        Me.Panel_W4.BackgroundImage = My.Resources.Resources.input_305x22
        Me.Panel_W4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Panel_W4.Controls.Add(Me.lbl_W_max)
        Me.Panel_W4.Controls.Add(Me.Xlbl_W_max)
        Me.Panel_W4.Location = New System.Drawing.Point(8, 133)
        Me.Panel_W4.Name = "Panel_W4"
        Me.Panel_W4.Size = New System.Drawing.Size(225, 22)
        Me.Panel_W4.TabIndex = 5
        '
        'lbl_W_max
        '
        Me.lbl_W_max.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.lbl_W_max.Location = New System.Drawing.Point(135, 2)
        Me.lbl_W_max.Name = "lbl_W_max"
        Me.lbl_W_max.Size = New System.Drawing.Size(87, 18)
        Me.lbl_W_max.TabIndex = 1
        Me.lbl_W_max.Text = "0,000"
        Me.lbl_W_max.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Xlbl_W_max
        '
        Me.Xlbl_W_max.BackColor = System.Drawing.Color.Transparent
        Me.Xlbl_W_max.Location = New System.Drawing.Point(5, 2)
        Me.Xlbl_W_max.Name = "Xlbl_W_max"
        Me.Xlbl_W_max.Size = New System.Drawing.Size(128, 18)
        Me.Xlbl_W_max.TabIndex = 0
        Me.Xlbl_W_max.Text = "_Höchstmaß:"
        Me.Xlbl_W_max.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel_W5
        '
        Me.Panel_W5.BackColor = System.Drawing.Color.Transparent
        Me.Panel_W5.BackgroundImage = My.Resources.Resources.input_305x22
        Me.Panel_W5.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Panel_W5.Controls.Add(Me.lbl_W_min)
        Me.Panel_W5.Controls.Add(Me.Xlbl_W_min)
        Me.Panel_W5.Location = New System.Drawing.Point(8, 154)
        Me.Panel_W5.Name = "Panel_W5"
        Me.Panel_W5.Size = New System.Drawing.Size(225, 22)
        Me.Panel_W5.TabIndex = 6
        '
        'lbl_W_min
        '
        Me.lbl_W_min.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.lbl_W_min.Location = New System.Drawing.Point(135, 2)
        Me.lbl_W_min.Name = "lbl_W_min"
        Me.lbl_W_min.Size = New System.Drawing.Size(87, 18)
        Me.lbl_W_min.TabIndex = 1
        Me.lbl_W_min.Text = "0,000"
        Me.lbl_W_min.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Xlbl_W_min
        '
        Me.Xlbl_W_min.BackColor = System.Drawing.Color.Transparent
        Me.Xlbl_W_min.Location = New System.Drawing.Point(5, 2)
        Me.Xlbl_W_min.Name = "Xlbl_W_min"
        Me.Xlbl_W_min.Size = New System.Drawing.Size(128, 18)
        Me.Xlbl_W_min.TabIndex = 0
        Me.Xlbl_W_min.Text = "_Mindestmaß:"
        Me.Xlbl_W_min.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel_W6
        '
        Me.Panel_W6.BackColor = System.Drawing.Color.Transparent
        Me.Panel_W6.BackgroundImage = My.Resources.Resources.input_305x22
        Me.Panel_W6.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Panel_W6.Controls.Add(Me.lbl_W_Mittel)
        Me.Panel_W6.Controls.Add(Me.Xlbl_W_Mittel)
        Me.Panel_W6.Location = New System.Drawing.Point(8, 178)
        Me.Panel_W6.Name = "Panel_W6"
        Me.Panel_W6.Size = New System.Drawing.Size(225, 22)
        Me.Panel_W6.TabIndex = 7
        '
        'lbl_W_Mittel
        '
        Me.lbl_W_Mittel.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.lbl_W_Mittel.Location = New System.Drawing.Point(135, 2)
        Me.lbl_W_Mittel.Name = "lbl_W_Mittel"
        Me.lbl_W_Mittel.Size = New System.Drawing.Size(87, 18)
        Me.lbl_W_Mittel.TabIndex = 1
        Me.lbl_W_Mittel.Text = "0,000"
        Me.lbl_W_Mittel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Xlbl_W_Mittel
        '
        Me.Xlbl_W_Mittel.BackColor = System.Drawing.Color.Transparent
        Me.Xlbl_W_Mittel.Location = New System.Drawing.Point(5, 2)
        Me.Xlbl_W_Mittel.Name = "Xlbl_W_Mittel"
        Me.Xlbl_W_Mittel.Size = New System.Drawing.Size(128, 18)
        Me.Xlbl_W_Mittel.TabIndex = 0
        Me.Xlbl_W_Mittel.Text = "_Mittleres Maß:"
        Me.Xlbl_W_Mittel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel_W7
        '
        Me.Panel_W7.BackColor = System.Drawing.Color.Transparent
        Me.Panel_W7.BackgroundImage = My.Resources.Resources.input_305x22
        Me.Panel_W7.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Panel_W7.Controls.Add(Me.lbl_W_Tol2)
        Me.Panel_W7.Controls.Add(Me.Xlbl_W_Tol2)
        Me.Panel_W7.Location = New System.Drawing.Point(8, 199)
        Me.Panel_W7.Name = "Panel_W7"
        Me.Panel_W7.Size = New System.Drawing.Size(225, 22)
        Me.Panel_W7.TabIndex = 8
        '
        'lbl_W_Tol2
        '
        Me.lbl_W_Tol2.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.lbl_W_Tol2.Location = New System.Drawing.Point(135, 2)
        Me.lbl_W_Tol2.Name = "lbl_W_Tol2"
        Me.lbl_W_Tol2.Size = New System.Drawing.Size(87, 18)
        Me.lbl_W_Tol2.TabIndex = 1
        Me.lbl_W_Tol2.Text = "0,000"
        Me.lbl_W_Tol2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Xlbl_W_Tol2
        '
        Me.Xlbl_W_Tol2.BackColor = System.Drawing.Color.Transparent
        Me.Xlbl_W_Tol2.Location = New System.Drawing.Point(5, 2)
        Me.Xlbl_W_Tol2.Name = "Xlbl_W_Tol2"
        Me.Xlbl_W_Tol2.Size = New System.Drawing.Size(128, 18)
        Me.Xlbl_W_Tol2.TabIndex = 0
        Me.Xlbl_W_Tol2.Text = "_Zweiseitige Toleranz:"
        Me.Xlbl_W_Tol2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PictureBox1
        '
        Me.PictureBox1.BackColor = System.Drawing.Color.WhiteSmoke
        Me.PictureBox1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox1.Location = New System.Drawing.Point(408, 281)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(322, 181)
        Me.PictureBox1.TabIndex = 9
        Me.PictureBox1.TabStop = False
        '
        'Panel_Info
        '
        Me.Panel_Info.BackColor = System.Drawing.Color.FromArgb(CType(CType(210, Byte), Integer), CType(CType(213, Byte), Integer), CType(CType(221, Byte), Integer))
        Me.Panel_Info.BackgroundImage = My.Resources.Resources.bg_wood_800x400
        Me.Panel_Info.Controls.Add(Me.txt_Info)
        Me.Panel_Info.Controls.Add(Me.btn_InfoEdit)
        Me.Panel_Info.Location = New System.Drawing.Point(734, 281)
        Me.Panel_Info.Name = "Panel_Info"
        Me.Panel_Info.Size = New System.Drawing.Size(160, 181)
        Me.Panel_Info.TabIndex = 10
        '
        'txt_Info
        '
        Me.txt_Info.BackColor = System.Drawing.Color.WhiteSmoke
        Me.txt_Info.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txt_Info.ForeColor = System.Drawing.Color.Black
        Me.txt_Info.Location = New System.Drawing.Point(3, 3)
        Me.txt_Info.Multiline = True
        Me.txt_Info.Name = "txt_Info"
        Me.txt_Info.ReadOnly = True
        Me.txt_Info.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txt_Info.Size = New System.Drawing.Size(154, 143)
        Me.txt_Info.TabIndex = 0
        Me.txt_Info.TabStop = False
        '
        'btn_InfoEdit
        '
        Me.btn_InfoEdit.Image = My.Resources.Resources.projectdescr_24
        Me.btn_InfoEdit.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btn_InfoEdit.Location = New System.Drawing.Point(3, 151)
        Me.btn_InfoEdit.Name = "btn_InfoEdit"
        Me.btn_InfoEdit.Size = New System.Drawing.Size(154, 26)
        Me.btn_InfoEdit.TabIndex = 1
        Me.btn_InfoEdit.Text = "_Info bearbeiten"
        Me.btn_InfoEdit.UseVisualStyleBackColor = True
        '
        'WebBrowser1
        '
        Me.WebBrowser1.Location = New System.Drawing.Point(876, 27)
        Me.WebBrowser1.MinimumSize = New System.Drawing.Size(20, 20)
        Me.WebBrowser1.Name = "WebBrowser1"
        Me.WebBrowser1.Size = New System.Drawing.Size(20, 20)
        Me.WebBrowser1.TabIndex = 11
        Me.WebBrowser1.TabStop = False
        '
        'Timer1
        '
        Me.Timer1.Enabled = True
        Me.Timer1.Interval = 100
        '
        'PrintDialog1
        '
        Me.PrintDialog1.UseEXDialog = True
        '
        'PrintPreviewDialog1
        '
        Me.PrintPreviewDialog1.ClientSize = New System.Drawing.Size(400, 300)
        Me.PrintPreviewDialog1.Enabled = True
        Me.PrintPreviewDialog1.Name = "PrintPreviewDialog1"
        Me.PrintPreviewDialog1.Visible = False
        '
        'frm_rtol_main
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.BackColor = System.Drawing.Color.Black
        Me.ClientSize = New System.Drawing.Size(898, 488)
        Me.Controls.Add(Me.WebBrowser1)
        Me.Controls.Add(Me.Panel_Info)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.Panel_Welle)
        Me.Controls.Add(Me.Panel_Bohrung)
        Me.Controls.Add(Me.ListView1)
        Me.Controls.Add(Me.Panel_PA_Auswahl)
        Me.Controls.Add(Me.Panel_PS_Auswahl)
        Me.Controls.Add(Me.Panel_Input)
        Me.Controls.Add(Me.StatusStrip1)
        Me.Controls.Add(Me.ToolStrip1)
        Me.Controls.Add(Me.MenuStrip1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MainMenuStrip = Me.MenuStrip1
        Me.MaximizeBox = False
        Me.Name = "frm_rtol_main"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "_"
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        Me.StatusStrip1.ResumeLayout(False)
        Me.StatusStrip1.PerformLayout()
        Me.Panel_Input.ResumeLayout(False)
        Me.Panel_Input.PerformLayout()
        Me.Panel_PS_Auswahl.ResumeLayout(False)
        Me.Panel_PA_Auswahl.ResumeLayout(False)
        Me.Panel_Bohrung.ResumeLayout(False)
        Me.Panel_B.ResumeLayout(False)
        Me.Panel_B.PerformLayout()
        Me.Panel_B1.ResumeLayout(False)
        Me.Panel_B2.ResumeLayout(False)
        Me.Panel_B3.ResumeLayout(False)
        Me.Panel_B4.ResumeLayout(False)
        Me.Panel_B5.ResumeLayout(False)
        Me.Panel_B6.ResumeLayout(False)
        Me.Panel_B7.ResumeLayout(False)
        Me.Panel_Welle.ResumeLayout(False)
        Me.Panel_W.ResumeLayout(False)
        Me.Panel_W.PerformLayout()
        Me.Panel_W1.ResumeLayout(False)
        Me.Panel_W2.ResumeLayout(False)
        Me.Panel_W3.ResumeLayout(False)
        Me.Panel_W4.ResumeLayout(False)
        Me.Panel_W5.ResumeLayout(False)
        Me.Panel_W6.ResumeLayout(False)
        Me.Panel_W7.ResumeLayout(False)
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel_Info.ResumeLayout(False)
        Me.Panel_Info.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents ListView1 As System.Windows.Forms.ListView
    Friend WithEvents DateiToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BeendenToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HilfeToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HilfeAnzeigenToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Panel_PS_Auswahl As System.Windows.Forms.Panel
    Friend WithEvents Xlbl_PS_Auswahl As System.Windows.Forms.Label
    Friend WithEvents RadioButtonPS2 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButtonPS1 As System.Windows.Forms.RadioButton
    Friend WithEvents Xlbl_PA_Auswahl As System.Windows.Forms.Label
    Friend WithEvents RadioButtonPA1 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButtonPA2 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButtonPA3 As System.Windows.Forms.RadioButton
    Friend WithEvents Panel_PA_Auswahl As System.Windows.Forms.Panel
    Friend WithEvents Panel_Input As System.Windows.Forms.Panel
    Friend WithEvents txt_Nennmass As System.Windows.Forms.TextBox
    Friend WithEvents Xlbl_Input As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Panel_Bohrung As System.Windows.Forms.Panel
    Friend WithEvents Panel_B As System.Windows.Forms.Panel
    Friend WithEvents lbl_B_Passung As System.Windows.Forms.Label
    Friend WithEvents lbl_B_Nennmass As System.Windows.Forms.Label
    Friend WithEvents Xlbl_B_Head As System.Windows.Forms.Label
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents btn_P_anzeigen As System.Windows.Forms.Button
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents ms_File As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ms_File_Exit As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ms_Help As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ms_Help_ShowHelpfile As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStrip1 As System.Windows.Forms.ToolStrip
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ts_Exit As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ts_Help As System.Windows.Forms.ToolStripButton
    Friend WithEvents ms_Help_Info As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents StatusStrip1 As System.Windows.Forms.StatusStrip
    Friend WithEvents ToolStripStatusLabel1 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents ToolStripStatusLabel2 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents ToolStripStatusLabel3 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents ToolStripStatusLabel4 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents ToolStripStatusLabel5 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents ms_Help_Activate As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ts_Print As System.Windows.Forms.ToolStripButton
    Friend WithEvents PrintDialog1 As System.Windows.Forms.PrintDialog
    Friend WithEvents PrintDocument1 As System.Drawing.Printing.PrintDocument
    Friend WithEvents ts_Copy As System.Windows.Forms.ToolStripButton
    Friend WithEvents PrintPreviewDialog1 As System.Windows.Forms.PrintPreviewDialog
    Friend WithEvents ms_File_Copy As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ms_File_Printpreview As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ms_File_Print As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripMenuItem1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripSeparator3 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripSeparator4 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripSeparator5 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripMenuItem3 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripMenuItem4 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ms_Help_License As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ms_Help_OrderForm As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ms_Help_Homepage As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem5 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ts_Orderform As System.Windows.Forms.ToolStripButton
    Friend WithEvents ts_Activate As System.Windows.Forms.ToolStripButton
    Friend WithEvents ts_SeparatorX As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ts_SharewareLabel As System.Windows.Forms.ToolStripLabel
    Friend WithEvents ms_Help_Intro As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem6 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ms_Help_CheckVersion As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ms_Settings As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ms_Settings_Settings As System.Windows.Forms.ToolStripMenuItem
End Class
