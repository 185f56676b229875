<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frm_evtatro_info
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frm_evtatro_info))
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Panel8 = New System.Windows.Forms.Panel()
        Me.Panel5 = New System.Windows.Forms.Panel()
        Me.lbl_Rights = New System.Windows.Forms.Label()
        Me.lbl_Copyright = New System.Windows.Forms.Label()
        Me.lbl_Version = New System.Windows.Forms.Label()
        Me.lbl_ProgName = New System.Windows.Forms.Label()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.Panel7 = New System.Windows.Forms.Panel()
        Me.lbl_Starts = New System.Windows.Forms.Label()
        Me.lbl_Shareware = New System.Windows.Forms.Label()
        Me.lbl_Lic_Nr = New System.Windows.Forms.Label()
        Me.lbl_Kd_Nr = New System.Windows.Forms.Label()
        Me.lbl_Kunde = New System.Windows.Forms.Label()
        Me.lbl_Reg = New System.Windows.Forms.Label()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.Panel6 = New System.Windows.Forms.Panel()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.llbl_Web = New System.Windows.Forms.LinkLabel()
        Me.llbl_Email = New System.Windows.Forms.LinkLabel()
        Me.lbl_C5 = New System.Windows.Forms.Label()
        Me.lbl_C4 = New System.Windows.Forms.Label()
        Me.lbl_C3 = New System.Windows.Forms.Label()
        Me.lbl_C2 = New System.Windows.Forms.Label()
        Me.lbl_C1 = New System.Windows.Forms.Label()
        Me.lbl_Contact = New System.Windows.Forms.Label()
        Me.btn_OK = New System.Windows.Forms.Button()
        Me.Panel1.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.SuspendLayout()
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.White
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Controls.Add(Me.Panel8)
        Me.Panel1.Controls.Add(Me.Panel5)
        Me.Panel1.Controls.Add(Me.lbl_Rights)
        Me.Panel1.Controls.Add(Me.lbl_Copyright)
        Me.Panel1.Controls.Add(Me.lbl_Version)
        Me.Panel1.Controls.Add(Me.lbl_ProgName)
        Me.Panel1.Location = New System.Drawing.Point(-1, -1)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(358, 92)
        Me.Panel1.TabIndex = 0
        '
        'Panel8
        '
        Me.Panel8.BackgroundImage = My.Resources.Resources.evtatro_logo_48_white
        Me.Panel8.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.Panel8.Location = New System.Drawing.Point(3, 5)
        Me.Panel8.Name = "Panel8"
        Me.Panel8.Size = New System.Drawing.Size(50, 50)
        Me.Panel8.TabIndex = 18
        '
        'Panel5
        '
        Me.Panel5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel5.Location = New System.Drawing.Point(58, 35)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(290, 1)
        Me.Panel5.TabIndex = 4
        '
        'lbl_Rights
        '
        Me.lbl_Rights.ForeColor = System.Drawing.Color.Black
        Me.lbl_Rights.Location = New System.Drawing.Point(55, 73)
        Me.lbl_Rights.Name = "lbl_Rights"
        Me.lbl_Rights.Size = New System.Drawing.Size(264, 16)
        Me.lbl_Rights.TabIndex = 3
        Me.lbl_Rights.Text = "Alle Rechte vorbehalten."
        '
        'lbl_Copyright
        '
        Me.lbl_Copyright.ForeColor = System.Drawing.Color.Black
        Me.lbl_Copyright.Location = New System.Drawing.Point(55, 56)
        Me.lbl_Copyright.Name = "lbl_Copyright"
        Me.lbl_Copyright.Size = New System.Drawing.Size(264, 16)
        Me.lbl_Copyright.TabIndex = 2
        Me.lbl_Copyright.Text = "Copyright © 2010-2012 by Max Mustermann"
        '
        'lbl_Version
        '
        Me.lbl_Version.ForeColor = System.Drawing.Color.Black
        Me.lbl_Version.Location = New System.Drawing.Point(55, 39)
        Me.lbl_Version.Name = "lbl_Version"
        Me.lbl_Version.Size = New System.Drawing.Size(264, 16)
        Me.lbl_Version.TabIndex = 1
        Me.lbl_Version.Text = "Version 1.2.3.4 (10.08.2010)"
        '
        'lbl_ProgName
        '
        Me.lbl_ProgName.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_ProgName.ForeColor = System.Drawing.Color.Black
        Me.lbl_ProgName.Location = New System.Drawing.Point(54, 10)
        Me.lbl_ProgName.Name = "lbl_ProgName"
        Me.lbl_ProgName.Size = New System.Drawing.Size(289, 31)
        Me.lbl_ProgName.TabIndex = 0
        Me.lbl_ProgName.Text = "Fit Selector"
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Panel2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2.Controls.Add(Me.Panel7)
        Me.Panel2.Controls.Add(Me.lbl_Starts)
        Me.Panel2.Controls.Add(Me.lbl_Lic_Nr)
        Me.Panel2.Controls.Add(Me.lbl_Kd_Nr)
        Me.Panel2.Controls.Add(Me.lbl_Kunde)
        Me.Panel2.Controls.Add(Me.lbl_Reg)
        Me.Panel2.Controls.Add(Me.lbl_Shareware)
        Me.Panel2.Location = New System.Drawing.Point(-1, 90)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(358, 93)
        Me.Panel2.TabIndex = 1
        '
        'Panel7
        '
        Me.Panel7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel7.Location = New System.Drawing.Point(58, 66)
        Me.Panel7.Name = "Panel7"
        Me.Panel7.Size = New System.Drawing.Size(290, 1)
        Me.Panel7.TabIndex = 19
        '
        'lbl_Starts
        '
        Me.lbl_Starts.ForeColor = System.Drawing.Color.Black
        Me.lbl_Starts.Location = New System.Drawing.Point(55, 70)
        Me.lbl_Starts.Name = "lbl_Starts"
        Me.lbl_Starts.Size = New System.Drawing.Size(264, 16)
        Me.lbl_Starts.TabIndex = 9
        Me.lbl_Starts.Text = "Programm-Starts: 123"
        '
        'lbl_Shareware
        '
        Me.lbl_Shareware.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_Shareware.ForeColor = System.Drawing.Color.Firebrick
        Me.lbl_Shareware.Location = New System.Drawing.Point(55, 44)
        Me.lbl_Shareware.Name = "lbl_Shareware"
        Me.lbl_Shareware.Size = New System.Drawing.Size(245, 18)
        Me.lbl_Shareware.TabIndex = 8
        Me.lbl_Shareware.Text = "unregistrierte Shareware-Version"
        '
        'lbl_Lic_Nr
        '
        Me.lbl_Lic_Nr.ForeColor = System.Drawing.Color.Black
        Me.lbl_Lic_Nr.Location = New System.Drawing.Point(209, 47)
        Me.lbl_Lic_Nr.Name = "lbl_Lic_Nr"
        Me.lbl_Lic_Nr.Size = New System.Drawing.Size(110, 16)
        Me.lbl_Lic_Nr.TabIndex = 7
        Me.lbl_Lic_Nr.Text = "Lizenz-Nr.: 49"
        '
        'lbl_Kd_Nr
        '
        Me.lbl_Kd_Nr.ForeColor = System.Drawing.Color.Black
        Me.lbl_Kd_Nr.Location = New System.Drawing.Point(55, 47)
        Me.lbl_Kd_Nr.Name = "lbl_Kd_Nr"
        Me.lbl_Kd_Nr.Size = New System.Drawing.Size(110, 16)
        Me.lbl_Kd_Nr.TabIndex = 6
        Me.lbl_Kd_Nr.Text = "Kunden-Nr.: 12345"
        '
        'lbl_Kunde
        '
        Me.lbl_Kunde.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_Kunde.ForeColor = System.Drawing.Color.Black
        Me.lbl_Kunde.Location = New System.Drawing.Point(55, 27)
        Me.lbl_Kunde.Name = "lbl_Kunde"
        Me.lbl_Kunde.Size = New System.Drawing.Size(264, 16)
        Me.lbl_Kunde.TabIndex = 5
        Me.lbl_Kunde.Text = "Name, Nachname"
        '
        'lbl_Reg
        '
        Me.lbl_Reg.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_Reg.ForeColor = System.Drawing.Color.Black
        Me.lbl_Reg.Location = New System.Drawing.Point(55, 8)
        Me.lbl_Reg.Name = "lbl_Reg"
        Me.lbl_Reg.Size = New System.Drawing.Size(264, 16)
        Me.lbl_Reg.TabIndex = 4
        Me.lbl_Reg.Text = "Dieses Produkt ist lizenziert für:"
        '
        'Panel3
        '
        Me.Panel3.BackColor = System.Drawing.Color.White
        Me.Panel3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel3.Controls.Add(Me.Panel6)
        Me.Panel3.Controls.Add(Me.Panel4)
        Me.Panel3.Controls.Add(Me.llbl_Web)
        Me.Panel3.Controls.Add(Me.llbl_Email)
        Me.Panel3.Controls.Add(Me.lbl_C5)
        Me.Panel3.Controls.Add(Me.lbl_C4)
        Me.Panel3.Controls.Add(Me.lbl_C3)
        Me.Panel3.Controls.Add(Me.lbl_C2)
        Me.Panel3.Controls.Add(Me.lbl_C1)
        Me.Panel3.Controls.Add(Me.lbl_Contact)
        Me.Panel3.Location = New System.Drawing.Point(-1, 180)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(358, 117)
        Me.Panel3.TabIndex = 2
        '
        'Panel6
        '
        Me.Panel6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel6.Location = New System.Drawing.Point(58, 20)
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Size = New System.Drawing.Size(290, 1)
        Me.Panel6.TabIndex = 18
        '
        'Panel4
        '
        Me.Panel4.BackgroundImage = My.Resources.Resources.lormelin_white_40x29
        Me.Panel4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.Panel4.Location = New System.Drawing.Point(55, 24)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(50, 45)
        Me.Panel4.TabIndex = 17
        '
        'llbl_Web
        '
        Me.llbl_Web.AutoSize = True
        Me.llbl_Web.LinkColor = System.Drawing.Color.Blue
        Me.llbl_Web.Location = New System.Drawing.Point(160, 95)
        Me.llbl_Web.Name = "llbl_Web"
        Me.llbl_Web.Size = New System.Drawing.Size(87, 13)
        Me.llbl_Web.TabIndex = 16
        Me.llbl_Web.TabStop = True
        Me.llbl_Web.Text = "www.vendor.example"
        '
        'llbl_Email
        '
        Me.llbl_Email.AutoSize = True
        Me.llbl_Email.LinkColor = System.Drawing.Color.Blue
        Me.llbl_Email.Location = New System.Drawing.Point(160, 79)
        Me.llbl_Email.Name = "llbl_Email"
        Me.llbl_Email.Size = New System.Drawing.Size(109, 13)
        Me.llbl_Email.TabIndex = 15
        Me.llbl_Email.TabStop = True
        Me.llbl_Email.Text = "support@vendor.example"
        '
        'lbl_C5
        '
        Me.lbl_C5.ForeColor = System.Drawing.Color.Black
        Me.lbl_C5.Location = New System.Drawing.Point(115, 95)
        Me.lbl_C5.Name = "lbl_C5"
        Me.lbl_C5.Size = New System.Drawing.Size(95, 16)
        Me.lbl_C5.TabIndex = 14
        Me.lbl_C5.Text = "Internet:"
        '
        'lbl_C4
        '
        Me.lbl_C4.ForeColor = System.Drawing.Color.Black
        Me.lbl_C4.Location = New System.Drawing.Point(115, 79)
        Me.lbl_C4.Name = "lbl_C4"
        Me.lbl_C4.Size = New System.Drawing.Size(95, 16)
        Me.lbl_C4.TabIndex = 13
        Me.lbl_C4.Text = "e-mail:"
        '
        'lbl_C3
        '
        Me.lbl_C3.ForeColor = System.Drawing.Color.Black
        Me.lbl_C3.Location = New System.Drawing.Point(115, 56)
        Me.lbl_C3.Name = "lbl_C3"
        Me.lbl_C3.Size = New System.Drawing.Size(118, 16)
        Me.lbl_C3.TabIndex = 12
        Me.lbl_C3.Text = "D-12345 Musterstadt"
        '
        'lbl_C2
        '
        Me.lbl_C2.ForeColor = System.Drawing.Color.Black
        Me.lbl_C2.Location = New System.Drawing.Point(115, 40)
        Me.lbl_C2.Name = "lbl_C2"
        Me.lbl_C2.Size = New System.Drawing.Size(118, 16)
        Me.lbl_C2.TabIndex = 11
        Me.lbl_C2.Text = "Musterstr. 1"
        '
        'lbl_C1
        '
        Me.lbl_C1.ForeColor = System.Drawing.Color.Black
        Me.lbl_C1.Location = New System.Drawing.Point(115, 24)
        Me.lbl_C1.Name = "lbl_C1"
        Me.lbl_C1.Size = New System.Drawing.Size(118, 16)
        Me.lbl_C1.TabIndex = 10
        Me.lbl_C1.Text = "Max Mustermann"
        '
        'lbl_Contact
        '
        Me.lbl_Contact.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_Contact.ForeColor = System.Drawing.Color.Black
        Me.lbl_Contact.Location = New System.Drawing.Point(55, 5)
        Me.lbl_Contact.Name = "lbl_Contact"
        Me.lbl_Contact.Size = New System.Drawing.Size(155, 16)
        Me.lbl_Contact.TabIndex = 5
        Me.lbl_Contact.Text = "Contact:"
        '
        'btn_OK
        '
        Me.btn_OK.Image = My.Resources.Resources.accept_161
        Me.btn_OK.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btn_OK.Location = New System.Drawing.Point(239, 303)
        Me.btn_OK.Name = "btn_OK"
        Me.btn_OK.Size = New System.Drawing.Size(109, 26)
        Me.btn_OK.TabIndex = 3
        Me.btn_OK.Text = "OK"
        Me.btn_OK.UseVisualStyleBackColor = True
        '
        'frm_evtatro_info
        '
        Me.AcceptButton = Me.btn_OK
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.ClientSize = New System.Drawing.Size(356, 334)
        Me.Controls.Add(Me.btn_OK)
        Me.Controls.Add(Me.Panel3)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.Panel1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frm_evtatro_info"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "frm_evtatro_info"
        Me.TopMost = True
        Me.TransparencyKey = System.Drawing.Color.Magenta
        Me.Panel1.ResumeLayout(False)
        Me.Panel2.ResumeLayout(False)
        Me.Panel3.ResumeLayout(False)
        Me.Panel3.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents lbl_ProgName As System.Windows.Forms.Label
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents btn_OK As System.Windows.Forms.Button
    Friend WithEvents lbl_Version As System.Windows.Forms.Label
    Friend WithEvents lbl_Rights As System.Windows.Forms.Label
    Friend WithEvents lbl_Copyright As System.Windows.Forms.Label
    Friend WithEvents lbl_Reg As System.Windows.Forms.Label
    Friend WithEvents lbl_Shareware As System.Windows.Forms.Label
    Friend WithEvents lbl_Lic_Nr As System.Windows.Forms.Label
    Friend WithEvents lbl_Kd_Nr As System.Windows.Forms.Label
    Friend WithEvents lbl_Kunde As System.Windows.Forms.Label
    Friend WithEvents lbl_Starts As System.Windows.Forms.Label
    Friend WithEvents lbl_C3 As System.Windows.Forms.Label
    Friend WithEvents lbl_C2 As System.Windows.Forms.Label
    Friend WithEvents lbl_C1 As System.Windows.Forms.Label
    Friend WithEvents lbl_Contact As System.Windows.Forms.Label
    Friend WithEvents lbl_C5 As System.Windows.Forms.Label
    Friend WithEvents lbl_C4 As System.Windows.Forms.Label
    Friend WithEvents llbl_Email As System.Windows.Forms.LinkLabel
    Friend WithEvents llbl_Web As System.Windows.Forms.LinkLabel
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents Panel5 As System.Windows.Forms.Panel
    Friend WithEvents Panel6 As System.Windows.Forms.Panel
    Friend WithEvents Panel7 As System.Windows.Forms.Panel
    Friend WithEvents Panel8 As System.Windows.Forms.Panel
End Class
