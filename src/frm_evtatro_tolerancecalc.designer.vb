<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frm_evtatro_tolerancecalc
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
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frm_evtatro_tolerancecalc))
        Me.Panel_Buttonbar = New System.Windows.Forms.Panel()
        Me.btn_Cancel = New System.Windows.Forms.Button()
        Me.btn_Calc = New System.Windows.Forms.Button()
        Me.Panel_ButtonbarTopbar = New System.Windows.Forms.Panel()
        Me.Panel_Results = New System.Windows.Forms.Panel()
        Me.Panel_Result4 = New System.Windows.Forms.Panel()
        Me.RLabel_Result4 = New System.Windows.Forms.Label()
        Me.Label_Result_Unit4 = New System.Windows.Forms.Label()
        Me.Label_Result4 = New System.Windows.Forms.Label()
        Me.Panel_Result3 = New System.Windows.Forms.Panel()
        Me.RLabel_Result3 = New System.Windows.Forms.Label()
        Me.Label_Result_Unit3 = New System.Windows.Forms.Label()
        Me.Label_Result3 = New System.Windows.Forms.Label()
        Me.Panel_Result2 = New System.Windows.Forms.Panel()
        Me.RLabel_Result2 = New System.Windows.Forms.Label()
        Me.Label_Result_Unit2 = New System.Windows.Forms.Label()
        Me.Label_Result2 = New System.Windows.Forms.Label()
        Me.Panel_Result1 = New System.Windows.Forms.Panel()
        Me.RLabel_Result1 = New System.Windows.Forms.Label()
        Me.Label_Result_Unit1 = New System.Windows.Forms.Label()
        Me.Label_Result1 = New System.Windows.Forms.Label()
        Me.Label_Head_Results = New System.Windows.Forms.Label()
        Me.Panel_Input = New System.Windows.Forms.Panel()
        Me.Panel_TolClass = New System.Windows.Forms.Panel()
        Me.Label_Input_TolClass = New System.Windows.Forms.Label()
        Me.ComboBox_TolClass = New System.Windows.Forms.ComboBox()
        Me.Label_TolClass = New System.Windows.Forms.Label()
        Me.Panel_Input2 = New System.Windows.Forms.Panel()
        Me.Label_Input_Unit2 = New System.Windows.Forms.Label()
        Me.TextBox_Input2 = New System.Windows.Forms.TextBox()
        Me.Label_Input2 = New System.Windows.Forms.Label()
        Me.Panel_Input1 = New System.Windows.Forms.Panel()
        Me.Label_Input_Unit1 = New System.Windows.Forms.Label()
        Me.TextBox_Input1 = New System.Windows.Forms.TextBox()
        Me.Label_Input1 = New System.Windows.Forms.Label()
        Me.Label_Head_Input = New System.Windows.Forms.Label()
        Me.PanelHead = New System.Windows.Forms.Panel()
        Me.PanelTB = New System.Windows.Forms.Panel()
        Me.RadioButtonAngle = New System.Windows.Forms.RadioButton()
        Me.RadioButtonRadius = New System.Windows.Forms.RadioButton()
        Me.RadioButtonLength = New System.Windows.Forms.RadioButton()
        Me.lbl_Head = New System.Windows.Forms.Label()
        Me.PanelHeadIcon = New System.Windows.Forms.Panel()
        Me.ToolTip_Length = New System.Windows.Forms.ToolTip(Me.components)
        Me.ToolTip_Radius = New System.Windows.Forms.ToolTip(Me.components)
        Me.ToolTip_Angle = New System.Windows.Forms.ToolTip(Me.components)
        Me.Panel_Buttonbar.SuspendLayout()
        Me.Panel_Results.SuspendLayout()
        Me.Panel_Result4.SuspendLayout()
        Me.Panel_Result3.SuspendLayout()
        Me.Panel_Result2.SuspendLayout()
        Me.Panel_Result1.SuspendLayout()
        Me.Panel_Input.SuspendLayout()
        Me.Panel_TolClass.SuspendLayout()
        Me.Panel_Input2.SuspendLayout()
        Me.Panel_Input1.SuspendLayout()
        Me.PanelHead.SuspendLayout()
        Me.PanelTB.SuspendLayout()
        Me.SuspendLayout()
        '
        'Panel_Buttonbar
        '
        Me.Panel_Buttonbar.BackColor = System.Drawing.Color.Black
        Me.Panel_Buttonbar.Controls.Add(Me.btn_Cancel)
        Me.Panel_Buttonbar.Controls.Add(Me.btn_Calc)
        Me.Panel_Buttonbar.Controls.Add(Me.Panel_ButtonbarTopbar)
        Me.Panel_Buttonbar.Location = New System.Drawing.Point(0, 291)
        Me.Panel_Buttonbar.Name = "Panel_Buttonbar"
        Me.Panel_Buttonbar.Size = New System.Drawing.Size(654, 42)
        Me.Panel_Buttonbar.TabIndex = 40
        '
        'btn_Cancel
        '
        Me.btn_Cancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btn_Cancel.Image = My.Resources.Resources.cancel_16
        Me.btn_Cancel.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btn_Cancel.Location = New System.Drawing.Point(77, 10)
        Me.btn_Cancel.Name = "btn_Cancel"
        Me.btn_Cancel.Size = New System.Drawing.Size(116, 26)
        Me.btn_Cancel.TabIndex = 71
        Me.btn_Cancel.TabStop = False
        Me.btn_Cancel.Text = "_Abbrechen"
        Me.btn_Cancel.UseVisualStyleBackColor = True
        Me.btn_Cancel.BackColor = System.Drawing.SystemColors.Control
        '
        'btn_Calc
        '
        Me.btn_Calc.Image = My.Resources.Resources.calc_16
        Me.btn_Calc.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btn_Calc.Location = New System.Drawing.Point(199, 10)
        Me.btn_Calc.Name = "btn_Calc"
        Me.btn_Calc.Size = New System.Drawing.Size(116, 26)
        Me.btn_Calc.TabIndex = 72
        Me.btn_Calc.TabStop = False
        Me.btn_Calc.Text = "_Berechnung"
        Me.btn_Calc.UseVisualStyleBackColor = True
        Me.btn_Calc.BackColor = System.Drawing.SystemColors.Control
        '
        'Panel_ButtonbarTopbar
        '
        Me.Panel_ButtonbarTopbar.BackgroundImage = My.Resources.Resources.buttonbar_woodbar_8
        Me.Panel_ButtonbarTopbar.Location = New System.Drawing.Point(0, 0)
        Me.Panel_ButtonbarTopbar.Name = "Panel_ButtonbarTopbar"
        Me.Panel_ButtonbarTopbar.Size = New System.Drawing.Size(669, 8)
        Me.Panel_ButtonbarTopbar.TabIndex = 5
        '
        'Panel_Results
        '
        Me.Panel_Results.BackColor = System.Drawing.Color.FromArgb(CType(CType(210, Byte), Integer), CType(CType(213, Byte), Integer), CType(CType(221, Byte), Integer))
        Me.Panel_Results.BackgroundImage = My.Resources.Resources.bg_wood_800x400
        Me.Panel_Results.Controls.Add(Me.Panel_Result4)
        Me.Panel_Results.Controls.Add(Me.Panel_Result3)
        Me.Panel_Results.Controls.Add(Me.Panel_Result2)
        Me.Panel_Results.Controls.Add(Me.Panel_Result1)
        Me.Panel_Results.Controls.Add(Me.Label_Head_Results)
        Me.Panel_Results.Location = New System.Drawing.Point(2, 153)
        Me.Panel_Results.Name = "Panel_Results"
        Me.Panel_Results.Size = New System.Drawing.Size(321, 136)
        Me.Panel_Results.TabIndex = 39
        '
        'Panel_Result4
        '
        Me.Panel_Result4.BackColor = System.Drawing.Color.Transparent
        Me.Panel_Result4.BackgroundImage = My.Resources.Resources.input_305x22
        Me.Panel_Result4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Panel_Result4.Controls.Add(Me.RLabel_Result4)
        Me.Panel_Result4.Controls.Add(Me.Label_Result_Unit4)
        Me.Panel_Result4.Controls.Add(Me.Label_Result4)
        Me.Panel_Result4.Location = New System.Drawing.Point(8, 104)
        Me.Panel_Result4.Name = "Panel_Result4"
        Me.Panel_Result4.Size = New System.Drawing.Size(305, 22)
        Me.Panel_Result4.TabIndex = 62
        '
        'RLabel_Result4
        '
        Me.RLabel_Result4.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.RLabel_Result4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RLabel_Result4.ForeColor = System.Drawing.Color.Black
        Me.RLabel_Result4.Image = My.Resources.Resources.combo_label_250x22
        Me.RLabel_Result4.Location = New System.Drawing.Point(175, 0)
        Me.RLabel_Result4.Name = "RLabel_Result4"
        Me.RLabel_Result4.Size = New System.Drawing.Size(82, 22)
        Me.RLabel_Result4.TabIndex = 21
        Me.RLabel_Result4.Text = "1"
        Me.RLabel_Result4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Result_Unit4
        '
        Me.Label_Result_Unit4.BackColor = System.Drawing.Color.Transparent
        Me.Label_Result_Unit4.ForeColor = System.Drawing.Color.Black
        Me.Label_Result_Unit4.Location = New System.Drawing.Point(260, 1)
        Me.Label_Result_Unit4.Name = "Label_Result_Unit4"
        Me.Label_Result_Unit4.Size = New System.Drawing.Size(40, 19)
        Me.Label_Result_Unit4.TabIndex = 18
        Me.Label_Result_Unit4.Text = "mm"
        Me.Label_Result_Unit4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label_Result4
        '
        Me.Label_Result4.BackColor = System.Drawing.Color.Transparent
        Me.Label_Result4.ForeColor = System.Drawing.Color.Black
        Me.Label_Result4.Location = New System.Drawing.Point(0, 2)
        Me.Label_Result4.Name = "Label_Result4"
        Me.Label_Result4.Size = New System.Drawing.Size(178, 18)
        Me.Label_Result4.TabIndex = 0
        Me.Label_Result4.Text = "_Toleranz:"
        Me.Label_Result4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Panel_Result3
        '
        Me.Panel_Result3.BackColor = System.Drawing.Color.Transparent
        Me.Panel_Result3.BackgroundImage = My.Resources.Resources.input_305x22
        Me.Panel_Result3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Panel_Result3.Controls.Add(Me.RLabel_Result3)
        Me.Panel_Result3.Controls.Add(Me.Label_Result_Unit3)
        Me.Panel_Result3.Controls.Add(Me.Label_Result3)
        Me.Panel_Result3.Location = New System.Drawing.Point(8, 80)
        Me.Panel_Result3.Name = "Panel_Result3"
        Me.Panel_Result3.Size = New System.Drawing.Size(305, 22)
        Me.Panel_Result3.TabIndex = 61
        '
        'RLabel_Result3
        '
        Me.RLabel_Result3.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.RLabel_Result3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RLabel_Result3.ForeColor = System.Drawing.Color.Black
        Me.RLabel_Result3.Image = My.Resources.Resources.combo_label_250x22
        Me.RLabel_Result3.Location = New System.Drawing.Point(175, 0)
        Me.RLabel_Result3.Name = "RLabel_Result3"
        Me.RLabel_Result3.Size = New System.Drawing.Size(82, 22)
        Me.RLabel_Result3.TabIndex = 21
        Me.RLabel_Result3.Text = "1"
        Me.RLabel_Result3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Result_Unit3
        '
        Me.Label_Result_Unit3.BackColor = System.Drawing.Color.Transparent
        Me.Label_Result_Unit3.ForeColor = System.Drawing.Color.Black
        Me.Label_Result_Unit3.Location = New System.Drawing.Point(260, 1)
        Me.Label_Result_Unit3.Name = "Label_Result_Unit3"
        Me.Label_Result_Unit3.Size = New System.Drawing.Size(40, 19)
        Me.Label_Result_Unit3.TabIndex = 18
        Me.Label_Result_Unit3.Text = "mm"
        Me.Label_Result_Unit3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label_Result3
        '
        Me.Label_Result3.BackColor = System.Drawing.Color.Transparent
        Me.Label_Result3.ForeColor = System.Drawing.Color.Black
        Me.Label_Result3.Location = New System.Drawing.Point(0, 2)
        Me.Label_Result3.Name = "Label_Result3"
        Me.Label_Result3.Size = New System.Drawing.Size(178, 18)
        Me.Label_Result3.TabIndex = 0
        Me.Label_Result3.Text = "_Toleranz:"
        Me.Label_Result3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Panel_Result2
        '
        Me.Panel_Result2.BackColor = System.Drawing.Color.Transparent
        Me.Panel_Result2.BackgroundImage = My.Resources.Resources.input_305x22
        Me.Panel_Result2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Panel_Result2.Controls.Add(Me.RLabel_Result2)
        Me.Panel_Result2.Controls.Add(Me.Label_Result_Unit2)
        Me.Panel_Result2.Controls.Add(Me.Label_Result2)
        Me.Panel_Result2.Location = New System.Drawing.Point(8, 56)
        Me.Panel_Result2.Name = "Panel_Result2"
        Me.Panel_Result2.Size = New System.Drawing.Size(305, 22)
        Me.Panel_Result2.TabIndex = 60
        '
        'RLabel_Result2
        '
        Me.RLabel_Result2.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.RLabel_Result2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RLabel_Result2.ForeColor = System.Drawing.Color.Black
        Me.RLabel_Result2.Image = My.Resources.Resources.combo_label_250x22
        Me.RLabel_Result2.Location = New System.Drawing.Point(175, 0)
        Me.RLabel_Result2.Name = "RLabel_Result2"
        Me.RLabel_Result2.Size = New System.Drawing.Size(82, 22)
        Me.RLabel_Result2.TabIndex = 21
        Me.RLabel_Result2.Text = "1"
        Me.RLabel_Result2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Result_Unit2
        '
        Me.Label_Result_Unit2.BackColor = System.Drawing.Color.Transparent
        Me.Label_Result_Unit2.ForeColor = System.Drawing.Color.Black
        Me.Label_Result_Unit2.Location = New System.Drawing.Point(260, 1)
        Me.Label_Result_Unit2.Name = "Label_Result_Unit2"
        Me.Label_Result_Unit2.Size = New System.Drawing.Size(40, 19)
        Me.Label_Result_Unit2.TabIndex = 18
        Me.Label_Result_Unit2.Text = "mm"
        Me.Label_Result_Unit2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label_Result2
        '
        Me.Label_Result2.BackColor = System.Drawing.Color.Transparent
        Me.Label_Result2.ForeColor = System.Drawing.Color.Black
        Me.Label_Result2.Location = New System.Drawing.Point(0, 2)
        Me.Label_Result2.Name = "Label_Result2"
        Me.Label_Result2.Size = New System.Drawing.Size(178, 18)
        Me.Label_Result2.TabIndex = 0
        Me.Label_Result2.Text = "_Toleranz:"
        Me.Label_Result2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Panel_Result1
        '
        Me.Panel_Result1.BackColor = System.Drawing.Color.Transparent
        Me.Panel_Result1.BackgroundImage = My.Resources.Resources.input_305x22
        Me.Panel_Result1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Panel_Result1.Controls.Add(Me.RLabel_Result1)
        Me.Panel_Result1.Controls.Add(Me.Label_Result_Unit1)
        Me.Panel_Result1.Controls.Add(Me.Label_Result1)
        Me.Panel_Result1.Location = New System.Drawing.Point(8, 32)
        Me.Panel_Result1.Name = "Panel_Result1"
        Me.Panel_Result1.Size = New System.Drawing.Size(305, 22)
        Me.Panel_Result1.TabIndex = 59
        '
        'RLabel_Result1
        '
        Me.RLabel_Result1.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.RLabel_Result1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RLabel_Result1.ForeColor = System.Drawing.Color.Black
        Me.RLabel_Result1.Image = My.Resources.Resources.combo_label_250x22
        Me.RLabel_Result1.Location = New System.Drawing.Point(175, 0)
        Me.RLabel_Result1.Name = "RLabel_Result1"
        Me.RLabel_Result1.Size = New System.Drawing.Size(82, 22)
        Me.RLabel_Result1.TabIndex = 21
        Me.RLabel_Result1.Text = "1"
        Me.RLabel_Result1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Result_Unit1
        '
        Me.Label_Result_Unit1.BackColor = System.Drawing.Color.Transparent
        Me.Label_Result_Unit1.ForeColor = System.Drawing.Color.Black
        Me.Label_Result_Unit1.Location = New System.Drawing.Point(260, 1)
        Me.Label_Result_Unit1.Name = "Label_Result_Unit1"
        Me.Label_Result_Unit1.Size = New System.Drawing.Size(40, 19)
        Me.Label_Result_Unit1.TabIndex = 18
        Me.Label_Result_Unit1.Text = "mm"
        Me.Label_Result_Unit1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label_Result1
        '
        Me.Label_Result1.BackColor = System.Drawing.Color.Transparent
        Me.Label_Result1.ForeColor = System.Drawing.Color.Black
        Me.Label_Result1.Location = New System.Drawing.Point(0, 2)
        Me.Label_Result1.Name = "Label_Result1"
        Me.Label_Result1.Size = New System.Drawing.Size(178, 18)
        Me.Label_Result1.TabIndex = 0
        Me.Label_Result1.Text = "_Toleranz:"
        Me.Label_Result1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Head_Results
        '
        Me.Label_Head_Results.BackColor = System.Drawing.Color.Transparent
        Me.Label_Head_Results.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Head_Results.ForeColor = System.Drawing.Color.LightSteelBlue
        Me.Label_Head_Results.Image = My.Resources.Resources.headbar_800x22
        Me.Label_Head_Results.Location = New System.Drawing.Point(0, 0)
        Me.Label_Head_Results.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_Head_Results.Name = "Label_Head_Results"
        Me.Label_Head_Results.Size = New System.Drawing.Size(321, 22)
        Me.Label_Head_Results.TabIndex = 7
        Me.Label_Head_Results.Text = "_ERGEBNISSE"
        Me.Label_Head_Results.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel_Input
        '
        Me.Panel_Input.BackColor = System.Drawing.Color.FromArgb(CType(CType(210, Byte), Integer), CType(CType(213, Byte), Integer), CType(CType(221, Byte), Integer))
        Me.Panel_Input.BackgroundImage = My.Resources.Resources.bg_wood_800x400
        Me.Panel_Input.Controls.Add(Me.Panel_TolClass)
        Me.Panel_Input.Controls.Add(Me.Panel_Input2)
        Me.Panel_Input.Controls.Add(Me.Panel_Input1)
        Me.Panel_Input.Controls.Add(Me.Label_Head_Input)
        Me.Panel_Input.Location = New System.Drawing.Point(2, 39)
        Me.Panel_Input.Name = "Panel_Input"
        Me.Panel_Input.Size = New System.Drawing.Size(321, 112)
        Me.Panel_Input.TabIndex = 38
        '
        'Panel_TolClass
        '
        Me.Panel_TolClass.BackColor = System.Drawing.Color.Transparent
        Me.Panel_TolClass.BackgroundImage = My.Resources.Resources.input_305x22
        Me.Panel_TolClass.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Panel_TolClass.Controls.Add(Me.Label_Input_TolClass)
        Me.Panel_TolClass.Controls.Add(Me.ComboBox_TolClass)
        Me.Panel_TolClass.Controls.Add(Me.Label_TolClass)
        Me.Panel_TolClass.Location = New System.Drawing.Point(8, 32)
        Me.Panel_TolClass.Name = "Panel_TolClass"
        Me.Panel_TolClass.Size = New System.Drawing.Size(305, 22)
        Me.Panel_TolClass.TabIndex = 61
        '
        'Label_Input_TolClass
        '
        Me.Label_Input_TolClass.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label_Input_TolClass.ForeColor = System.Drawing.Color.Black
        Me.Label_Input_TolClass.Image = My.Resources.Resources.combo_label_250x22
        Me.Label_Input_TolClass.Location = New System.Drawing.Point(178, 0)
        Me.Label_Input_TolClass.Name = "Label_Input_TolClass"
        Me.Label_Input_TolClass.Size = New System.Drawing.Size(106, 22)
        Me.Label_Input_TolClass.TabIndex = 16
        Me.Label_Input_TolClass.Text = "_v (sehr grob)"
        Me.Label_Input_TolClass.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ComboBox_TolClass
        '
        Me.ComboBox_TolClass.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.ComboBox_TolClass.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.ComboBox_TolClass.ForeColor = System.Drawing.Color.Black
        Me.ComboBox_TolClass.FormattingEnabled = True
        Me.ComboBox_TolClass.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.ComboBox_TolClass.Location = New System.Drawing.Point(178, 0)
        Me.ComboBox_TolClass.Margin = New System.Windows.Forms.Padding(3, 3, 3, 1)
        Me.ComboBox_TolClass.Name = "ComboBox_TolClass"
        Me.ComboBox_TolClass.Size = New System.Drawing.Size(123, 21)
        Me.ComboBox_TolClass.TabIndex = 15
        '
        'Label_TolClass
        '
        Me.Label_TolClass.BackColor = System.Drawing.Color.Transparent
        Me.Label_TolClass.ForeColor = System.Drawing.Color.Black
        Me.Label_TolClass.Location = New System.Drawing.Point(0, 2)
        Me.Label_TolClass.Name = "Label_TolClass"
        Me.Label_TolClass.Size = New System.Drawing.Size(178, 18)
        Me.Label_TolClass.TabIndex = 0
        Me.Label_TolClass.Text = "_Toleranzklasse:"
        Me.Label_TolClass.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Panel_Input2
        '
        Me.Panel_Input2.BackColor = System.Drawing.Color.Transparent
        Me.Panel_Input2.BackgroundImage = My.Resources.Resources.input_305x22
        Me.Panel_Input2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Panel_Input2.Controls.Add(Me.Label_Input_Unit2)
        Me.Panel_Input2.Controls.Add(Me.TextBox_Input2)
        Me.Panel_Input2.Controls.Add(Me.Label_Input2)
        Me.Panel_Input2.Location = New System.Drawing.Point(8, 80)
        Me.Panel_Input2.Name = "Panel_Input2"
        Me.Panel_Input2.Size = New System.Drawing.Size(305, 22)
        Me.Panel_Input2.TabIndex = 60
        '
        'Label_Input_Unit2
        '
        Me.Label_Input_Unit2.BackColor = System.Drawing.Color.Transparent
        Me.Label_Input_Unit2.ForeColor = System.Drawing.Color.Black
        Me.Label_Input_Unit2.Location = New System.Drawing.Point(260, 1)
        Me.Label_Input_Unit2.Name = "Label_Input_Unit2"
        Me.Label_Input_Unit2.Size = New System.Drawing.Size(40, 19)
        Me.Label_Input_Unit2.TabIndex = 18
        Me.Label_Input_Unit2.Text = "mm"
        Me.Label_Input_Unit2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox_Input2
        '
        Me.TextBox_Input2.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TextBox_Input2.ForeColor = System.Drawing.Color.Black
        Me.TextBox_Input2.Location = New System.Drawing.Point(178, 1)
        Me.TextBox_Input2.MaxLength = 12
        Me.TextBox_Input2.Name = "TextBox_Input2"
        Me.TextBox_Input2.Size = New System.Drawing.Size(82, 20)
        Me.TextBox_Input2.TabIndex = 13
        Me.TextBox_Input2.Text = "0"
        Me.TextBox_Input2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.TextBox_Input2.WordWrap = False
        '
        'Label_Input2
        '
        Me.Label_Input2.BackColor = System.Drawing.Color.Transparent
        Me.Label_Input2.ForeColor = System.Drawing.Color.Black
        Me.Label_Input2.Location = New System.Drawing.Point(0, 2)
        Me.Label_Input2.Name = "Label_Input2"
        Me.Label_Input2.Size = New System.Drawing.Size(178, 18)
        Me.Label_Input2.TabIndex = 0
        Me.Label_Input2.Text = "_Länge (kürzerer Winkelschenkel):"
        Me.Label_Input2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Panel_Input1
        '
        Me.Panel_Input1.BackColor = System.Drawing.Color.Transparent
        Me.Panel_Input1.BackgroundImage = My.Resources.Resources.input_305x22
        Me.Panel_Input1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Panel_Input1.Controls.Add(Me.Label_Input_Unit1)
        Me.Panel_Input1.Controls.Add(Me.TextBox_Input1)
        Me.Panel_Input1.Controls.Add(Me.Label_Input1)
        Me.Panel_Input1.Location = New System.Drawing.Point(8, 56)
        Me.Panel_Input1.Name = "Panel_Input1"
        Me.Panel_Input1.Size = New System.Drawing.Size(305, 22)
        Me.Panel_Input1.TabIndex = 59
        '
        'Label_Input_Unit1
        '
        Me.Label_Input_Unit1.BackColor = System.Drawing.Color.Transparent
        Me.Label_Input_Unit1.ForeColor = System.Drawing.Color.Black
        Me.Label_Input_Unit1.Location = New System.Drawing.Point(260, 1)
        Me.Label_Input_Unit1.Name = "Label_Input_Unit1"
        Me.Label_Input_Unit1.Size = New System.Drawing.Size(40, 19)
        Me.Label_Input_Unit1.TabIndex = 18
        Me.Label_Input_Unit1.Text = "°"
        Me.Label_Input_Unit1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox_Input1
        '
        Me.TextBox_Input1.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TextBox_Input1.ForeColor = System.Drawing.Color.Black
        Me.TextBox_Input1.Location = New System.Drawing.Point(178, 1)
        Me.TextBox_Input1.MaxLength = 12
        Me.TextBox_Input1.Name = "TextBox_Input1"
        Me.TextBox_Input1.Size = New System.Drawing.Size(82, 20)
        Me.TextBox_Input1.TabIndex = 13
        Me.TextBox_Input1.Text = "0"
        Me.TextBox_Input1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.TextBox_Input1.WordWrap = False
        '
        'Label_Input1
        '
        Me.Label_Input1.BackColor = System.Drawing.Color.Transparent
        Me.Label_Input1.ForeColor = System.Drawing.Color.Black
        Me.Label_Input1.Location = New System.Drawing.Point(0, 2)
        Me.Label_Input1.Name = "Label_Input1"
        Me.Label_Input1.Size = New System.Drawing.Size(178, 18)
        Me.Label_Input1.TabIndex = 0
        Me.Label_Input1.Text = "_Winkel:"
        Me.Label_Input1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Head_Input
        '
        Me.Label_Head_Input.BackColor = System.Drawing.Color.Transparent
        Me.Label_Head_Input.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Head_Input.ForeColor = System.Drawing.Color.LightSteelBlue
        Me.Label_Head_Input.Image = My.Resources.Resources.headbar_800x22
        Me.Label_Head_Input.Location = New System.Drawing.Point(0, 0)
        Me.Label_Head_Input.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_Head_Input.Name = "Label_Head_Input"
        Me.Label_Head_Input.Size = New System.Drawing.Size(321, 22)
        Me.Label_Head_Input.TabIndex = 7
        Me.Label_Head_Input.Text = "_ALLGEMEINTOLERANZEN FÜR LÄNGENMAßE"
        Me.Label_Head_Input.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PanelHead
        '
        Me.PanelHead.BackgroundImage = My.Resources.Resources.woodbar3_80x37
        Me.PanelHead.Controls.Add(Me.PanelTB)
        Me.PanelHead.Controls.Add(Me.lbl_Head)
        Me.PanelHead.Controls.Add(Me.PanelHeadIcon)
        Me.PanelHead.Location = New System.Drawing.Point(0, 0)
        Me.PanelHead.Name = "PanelHead"
        Me.PanelHead.Size = New System.Drawing.Size(489, 37)
        Me.PanelHead.TabIndex = 37
        '
        'PanelTB
        '
        Me.PanelTB.BackColor = System.Drawing.Color.Black
        Me.PanelTB.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PanelTB.Controls.Add(Me.RadioButtonAngle)
        Me.PanelTB.Controls.Add(Me.RadioButtonRadius)
        Me.PanelTB.Controls.Add(Me.RadioButtonLength)
        Me.PanelTB.Location = New System.Drawing.Point(225, 4)
        Me.PanelTB.Name = "PanelTB"
        Me.PanelTB.Size = New System.Drawing.Size(90, 32)
        Me.PanelTB.TabIndex = 5
        '
        'RadioButtonAngle
        '
        Me.RadioButtonAngle.Appearance = System.Windows.Forms.Appearance.Button
        Me.RadioButtonAngle.Image = My.Resources.Resources.tolcalc_a_24
        Me.RadioButtonAngle.Location = New System.Drawing.Point(58, 1)
        Me.RadioButtonAngle.Name = "RadioButtonAngle"
        Me.RadioButtonAngle.Size = New System.Drawing.Size(28, 28)
        Me.RadioButtonAngle.TabIndex = 7
        Me.RadioButtonAngle.UseVisualStyleBackColor = True
        '
        'RadioButtonRadius
        '
        Me.RadioButtonRadius.Appearance = System.Windows.Forms.Appearance.Button
        Me.RadioButtonRadius.Image = My.Resources.Resources.tolcalc_rf_24
        Me.RadioButtonRadius.Location = New System.Drawing.Point(30, 1)
        Me.RadioButtonRadius.Name = "RadioButtonRadius"
        Me.RadioButtonRadius.Size = New System.Drawing.Size(28, 28)
        Me.RadioButtonRadius.TabIndex = 6
        Me.RadioButtonRadius.UseVisualStyleBackColor = True
        '
        'RadioButtonLength
        '
        Me.RadioButtonLength.Appearance = System.Windows.Forms.Appearance.Button
        Me.RadioButtonLength.Checked = True
        Me.RadioButtonLength.Image = My.Resources.Resources.tolcalc_l_24
        Me.RadioButtonLength.Location = New System.Drawing.Point(2, 1)
        Me.RadioButtonLength.Name = "RadioButtonLength"
        Me.RadioButtonLength.Size = New System.Drawing.Size(28, 28)
        Me.RadioButtonLength.TabIndex = 5
        Me.RadioButtonLength.TabStop = True
        Me.RadioButtonLength.UseVisualStyleBackColor = True
        '
        'lbl_Head
        '
        Me.lbl_Head.AutoSize = True
        Me.lbl_Head.BackColor = System.Drawing.Color.Transparent
        Me.lbl_Head.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_Head.ForeColor = System.Drawing.Color.DarkGoldenrod
        Me.lbl_Head.Location = New System.Drawing.Point(48, 10)
        Me.lbl_Head.Name = "lbl_Head"
        Me.lbl_Head.Size = New System.Drawing.Size(153, 23)
        Me.lbl_Head.TabIndex = 1
        Me.lbl_Head.Text = "_TOLERANCE.CALC"
        '
        'PanelHeadIcon
        '
        Me.PanelHeadIcon.BackColor = System.Drawing.Color.Transparent
        Me.PanelHeadIcon.BackgroundImage = My.Resources.Resources.tolcalc_24
        Me.PanelHeadIcon.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.PanelHeadIcon.Location = New System.Drawing.Point(10, 0)
        Me.PanelHeadIcon.Name = "PanelHeadIcon"
        Me.PanelHeadIcon.Size = New System.Drawing.Size(28, 37)
        Me.PanelHeadIcon.TabIndex = 0
        '
        'frm_evtatro_tolerancecalc
        '
        Me.AcceptButton = Me.btn_Calc
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.BackColor = System.Drawing.Color.Black
        Me.CancelButton = Me.btn_Cancel
        Me.ClientSize = New System.Drawing.Size(325, 332)
        Me.Controls.Add(Me.Panel_Buttonbar)
        Me.Controls.Add(Me.Panel_Results)
        Me.Controls.Add(Me.Panel_Input)
        Me.Controls.Add(Me.PanelHead)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frm_evtatro_tolerancecalc"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "frm_evtatro_tolerancecalc"
        Me.Panel_Buttonbar.ResumeLayout(False)
        Me.Panel_Results.ResumeLayout(False)
        Me.Panel_Result4.ResumeLayout(False)
        Me.Panel_Result3.ResumeLayout(False)
        Me.Panel_Result2.ResumeLayout(False)
        Me.Panel_Result1.ResumeLayout(False)
        Me.Panel_Input.ResumeLayout(False)
        Me.Panel_TolClass.ResumeLayout(False)
        Me.Panel_Input2.ResumeLayout(False)
        Me.Panel_Input2.PerformLayout()
        Me.Panel_Input1.ResumeLayout(False)
        Me.Panel_Input1.PerformLayout()
        Me.PanelHead.ResumeLayout(False)
        Me.PanelHead.PerformLayout()
        Me.PanelTB.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Panel_Input As System.Windows.Forms.Panel
    Friend WithEvents Label_Head_Input As System.Windows.Forms.Label
    Friend WithEvents PanelHead As System.Windows.Forms.Panel
    Friend WithEvents lbl_Head As System.Windows.Forms.Label
    Friend WithEvents PanelHeadIcon As System.Windows.Forms.Panel
    Friend WithEvents PanelTB As System.Windows.Forms.Panel
    Friend WithEvents RadioButtonAngle As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButtonRadius As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButtonLength As System.Windows.Forms.RadioButton
    Friend WithEvents Panel_Input1 As System.Windows.Forms.Panel
    Friend WithEvents Label_Input_Unit1 As System.Windows.Forms.Label
    Friend WithEvents TextBox_Input1 As System.Windows.Forms.TextBox
    Friend WithEvents Label_Input1 As System.Windows.Forms.Label
    Friend WithEvents Panel_TolClass As System.Windows.Forms.Panel
    Friend WithEvents ComboBox_TolClass As System.Windows.Forms.ComboBox
    Friend WithEvents Label_TolClass As System.Windows.Forms.Label
    Friend WithEvents Panel_Input2 As System.Windows.Forms.Panel
    Friend WithEvents Label_Input_Unit2 As System.Windows.Forms.Label
    Friend WithEvents TextBox_Input2 As System.Windows.Forms.TextBox
    Friend WithEvents Label_Input2 As System.Windows.Forms.Label
    Friend WithEvents Label_Input_TolClass As System.Windows.Forms.Label
    Friend WithEvents Panel_Results As System.Windows.Forms.Panel
    Friend WithEvents Panel_Result1 As System.Windows.Forms.Panel
    Friend WithEvents Label_Result_Unit1 As System.Windows.Forms.Label
    Friend WithEvents Label_Result1 As System.Windows.Forms.Label
    Friend WithEvents Label_Head_Results As System.Windows.Forms.Label
    Friend WithEvents Panel_Buttonbar As System.Windows.Forms.Panel
    Friend WithEvents btn_Cancel As System.Windows.Forms.Button
    Friend WithEvents btn_Calc As System.Windows.Forms.Button
    Friend WithEvents Panel_ButtonbarTopbar As System.Windows.Forms.Panel
    Friend WithEvents RLabel_Result1 As System.Windows.Forms.Label
    Friend WithEvents Panel_Result4 As System.Windows.Forms.Panel
    Friend WithEvents RLabel_Result4 As System.Windows.Forms.Label
    Friend WithEvents Label_Result_Unit4 As System.Windows.Forms.Label
    Friend WithEvents Label_Result4 As System.Windows.Forms.Label
    Friend WithEvents Panel_Result3 As System.Windows.Forms.Panel
    Friend WithEvents RLabel_Result3 As System.Windows.Forms.Label
    Friend WithEvents Label_Result_Unit3 As System.Windows.Forms.Label
    Friend WithEvents Label_Result3 As System.Windows.Forms.Label
    Friend WithEvents Panel_Result2 As System.Windows.Forms.Panel
    Friend WithEvents RLabel_Result2 As System.Windows.Forms.Label
    Friend WithEvents Label_Result_Unit2 As System.Windows.Forms.Label
    Friend WithEvents Label_Result2 As System.Windows.Forms.Label
    Friend WithEvents ToolTip_Length As System.Windows.Forms.ToolTip
    Friend WithEvents ToolTip_Radius As System.Windows.Forms.ToolTip
    Friend WithEvents ToolTip_Angle As System.Windows.Forms.ToolTip
End Class
