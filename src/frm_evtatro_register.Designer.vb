<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frm_evtatro_register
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frm_evtatro_register))
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.txt_Key3 = New System.Windows.Forms.TextBox
        Me.txt_Key2 = New System.Windows.Forms.TextBox
        Me.lbl_Key3 = New System.Windows.Forms.Label
        Me.txt_Key1 = New System.Windows.Forms.TextBox
        Me.lbl_Key2 = New System.Windows.Forms.Label
        Me.txt_KdNr = New System.Windows.Forms.TextBox
        Me.lbl_Key1 = New System.Windows.Forms.Label
        Me.lbl_KdNr = New System.Windows.Forms.Label
        Me.txt_KdName = New System.Windows.Forms.TextBox
        Me.lbl_KdName = New System.Windows.Forms.Label
        Me.btn_Apply = New System.Windows.Forms.Button
        Me.btn_Exit = New System.Windows.Forms.Button
        Me.Panel2 = New System.Windows.Forms.Panel
        Me.PanelHead = New System.Windows.Forms.Panel
        Me.lbl_Head = New System.Windows.Forms.Label
        Me.PanelHeadIcon = New System.Windows.Forms.Panel
        Me.Panel1.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.PanelHead.SuspendLayout()
        Me.SuspendLayout()
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.SlateGray
        Me.Panel1.Controls.Add(Me.txt_Key3)
        Me.Panel1.Controls.Add(Me.txt_Key2)
        Me.Panel1.Controls.Add(Me.lbl_Key3)
        Me.Panel1.Controls.Add(Me.txt_Key1)
        Me.Panel1.Controls.Add(Me.lbl_Key2)
        Me.Panel1.Controls.Add(Me.txt_KdNr)
        Me.Panel1.Controls.Add(Me.lbl_Key1)
        Me.Panel1.Controls.Add(Me.lbl_KdNr)
        Me.Panel1.Controls.Add(Me.txt_KdName)
        Me.Panel1.Controls.Add(Me.lbl_KdName)
        Me.Panel1.Location = New System.Drawing.Point(5, 42)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(315, 80)
        Me.Panel1.TabIndex = 1
        '
        'txt_Key3
        '
        Me.txt_Key3.BackColor = System.Drawing.Color.WhiteSmoke
        Me.txt_Key3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txt_Key3.ForeColor = System.Drawing.Color.Black
        Me.txt_Key3.Location = New System.Drawing.Point(249, 54)
        Me.txt_Key3.MaxLength = 5
        Me.txt_Key3.Name = "txt_Key3"
        Me.txt_Key3.Size = New System.Drawing.Size(58, 20)
        Me.txt_Key3.TabIndex = 8
        '
        'txt_Key2
        '
        Me.txt_Key2.BackColor = System.Drawing.Color.WhiteSmoke
        Me.txt_Key2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txt_Key2.ForeColor = System.Drawing.Color.Black
        Me.txt_Key2.Location = New System.Drawing.Point(183, 54)
        Me.txt_Key2.MaxLength = 5
        Me.txt_Key2.Name = "txt_Key2"
        Me.txt_Key2.Size = New System.Drawing.Size(58, 20)
        Me.txt_Key2.TabIndex = 7
        '
        'lbl_Key3
        '
        Me.lbl_Key3.BackColor = System.Drawing.Color.LightSteelBlue
        Me.lbl_Key3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_Key3.ForeColor = System.Drawing.Color.Black
        Me.lbl_Key3.Location = New System.Drawing.Point(238, 54)
        Me.lbl_Key3.Name = "lbl_Key3"
        Me.lbl_Key3.Size = New System.Drawing.Size(14, 20)
        Me.lbl_Key3.TabIndex = 9
        Me.lbl_Key3.Text = "-"
        Me.lbl_Key3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txt_Key1
        '
        Me.txt_Key1.BackColor = System.Drawing.Color.WhiteSmoke
        Me.txt_Key1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txt_Key1.ForeColor = System.Drawing.Color.Black
        Me.txt_Key1.Location = New System.Drawing.Point(116, 54)
        Me.txt_Key1.MaxLength = 5
        Me.txt_Key1.Name = "txt_Key1"
        Me.txt_Key1.Size = New System.Drawing.Size(58, 20)
        Me.txt_Key1.TabIndex = 5
        '
        'lbl_Key2
        '
        Me.lbl_Key2.BackColor = System.Drawing.Color.LightSteelBlue
        Me.lbl_Key2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_Key2.ForeColor = System.Drawing.Color.Black
        Me.lbl_Key2.Location = New System.Drawing.Point(172, 54)
        Me.lbl_Key2.Name = "lbl_Key2"
        Me.lbl_Key2.Size = New System.Drawing.Size(14, 20)
        Me.lbl_Key2.TabIndex = 6
        Me.lbl_Key2.Text = "-"
        Me.lbl_Key2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txt_KdNr
        '
        Me.txt_KdNr.BackColor = System.Drawing.Color.WhiteSmoke
        Me.txt_KdNr.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txt_KdNr.ForeColor = System.Drawing.Color.Black
        Me.txt_KdNr.Location = New System.Drawing.Point(116, 31)
        Me.txt_KdNr.MaxLength = 5
        Me.txt_KdNr.Name = "txt_KdNr"
        Me.txt_KdNr.Size = New System.Drawing.Size(58, 20)
        Me.txt_KdNr.TabIndex = 4
        '
        'lbl_Key1
        '
        Me.lbl_Key1.BackColor = System.Drawing.Color.LightSteelBlue
        Me.lbl_Key1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_Key1.ForeColor = System.Drawing.Color.Black
        Me.lbl_Key1.Location = New System.Drawing.Point(7, 54)
        Me.lbl_Key1.Name = "lbl_Key1"
        Me.lbl_Key1.Size = New System.Drawing.Size(153, 20)
        Me.lbl_Key1.TabIndex = 3
        Me.lbl_Key1.Text = "Freischalt-Code:"
        Me.lbl_Key1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbl_KdNr
        '
        Me.lbl_KdNr.BackColor = System.Drawing.Color.LightSteelBlue
        Me.lbl_KdNr.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_KdNr.ForeColor = System.Drawing.Color.Black
        Me.lbl_KdNr.Location = New System.Drawing.Point(7, 31)
        Me.lbl_KdNr.Name = "lbl_KdNr"
        Me.lbl_KdNr.Size = New System.Drawing.Size(153, 20)
        Me.lbl_KdNr.TabIndex = 2
        Me.lbl_KdNr.Text = "Kunden-Nr.:"
        Me.lbl_KdNr.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txt_KdName
        '
        Me.txt_KdName.BackColor = System.Drawing.Color.WhiteSmoke
        Me.txt_KdName.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txt_KdName.ForeColor = System.Drawing.Color.Black
        Me.txt_KdName.Location = New System.Drawing.Point(116, 8)
        Me.txt_KdName.MaxLength = 128
        Me.txt_KdName.Name = "txt_KdName"
        Me.txt_KdName.Size = New System.Drawing.Size(191, 20)
        Me.txt_KdName.TabIndex = 1
        '
        'lbl_KdName
        '
        Me.lbl_KdName.BackColor = System.Drawing.Color.LightSteelBlue
        Me.lbl_KdName.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_KdName.ForeColor = System.Drawing.Color.Black
        Me.lbl_KdName.Location = New System.Drawing.Point(7, 8)
        Me.lbl_KdName.Name = "lbl_KdName"
        Me.lbl_KdName.Size = New System.Drawing.Size(153, 20)
        Me.lbl_KdName.TabIndex = 0
        Me.lbl_KdName.Text = "Registriert für:"
        Me.lbl_KdName.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'btn_Apply
        '
        Me.btn_Apply.BackColor = System.Drawing.SystemColors.Control
        Me.btn_Apply.Image = My.Resources.Resources.accept_161
        Me.btn_Apply.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btn_Apply.Location = New System.Drawing.Point(203, 10)
        Me.btn_Apply.Name = "btn_Apply"
        Me.btn_Apply.Size = New System.Drawing.Size(116, 26)
        Me.btn_Apply.TabIndex = 0
        Me.btn_Apply.Text = "_Übernehmen"
        Me.btn_Apply.UseVisualStyleBackColor = False
        '
        'btn_Exit
        '
        Me.btn_Exit.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btn_Exit.Image = My.Resources.Resources.cancel_161
        Me.btn_Exit.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btn_Exit.Location = New System.Drawing.Point(84, 10)
        Me.btn_Exit.Name = "btn_Exit"
        Me.btn_Exit.Size = New System.Drawing.Size(116, 26)
        Me.btn_Exit.TabIndex = 1
        Me.btn_Exit.Text = "_Abbrechen"
        Me.btn_Exit.UseVisualStyleBackColor = True
        Me.btn_Exit.BackColor = System.Drawing.SystemColors.Control
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.Black
        Me.Panel2.BackgroundImage = My.Resources.Resources.buttonbar_toppic_800x8
        Me.Panel2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Panel2.Controls.Add(Me.btn_Exit)
        Me.Panel2.Controls.Add(Me.btn_Apply)
        Me.Panel2.Location = New System.Drawing.Point(0, 126)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(330, 50)
        Me.Panel2.TabIndex = 2
        '
        'PanelHead
        '
        Me.PanelHead.BackgroundImage = My.Resources.Resources.header_800x37
        Me.PanelHead.Controls.Add(Me.lbl_Head)
        Me.PanelHead.Controls.Add(Me.PanelHeadIcon)
        Me.PanelHead.Location = New System.Drawing.Point(0, 0)
        Me.PanelHead.Name = "PanelHead"
        Me.PanelHead.Size = New System.Drawing.Size(330, 37)
        Me.PanelHead.TabIndex = 0
        '
        'lbl_Head
        '
        Me.lbl_Head.AutoSize = True
        Me.lbl_Head.BackColor = System.Drawing.Color.Transparent
        Me.lbl_Head.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_Head.ForeColor = System.Drawing.Color.LightSkyBlue
        Me.lbl_Head.Location = New System.Drawing.Point(48, 6)
        Me.lbl_Head.Name = "lbl_Head"
        Me.lbl_Head.Size = New System.Drawing.Size(174, 23)
        Me.lbl_Head.TabIndex = 1
        Me.lbl_Head.Text = "Software freischalten"
        '
        'PanelHeadIcon
        '
        Me.PanelHeadIcon.BackgroundImage = My.Resources.Resources.header_activate_37x28
        Me.PanelHeadIcon.Location = New System.Drawing.Point(10, 0)
        Me.PanelHeadIcon.Name = "PanelHeadIcon"
        Me.PanelHeadIcon.Size = New System.Drawing.Size(28, 37)
        Me.PanelHeadIcon.TabIndex = 0
        '
        'frm_evtatro_register
        '
        Me.AcceptButton = Me.btn_Apply
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.BackColor = System.Drawing.Color.Black
        Me.CancelButton = Me.btn_Exit
        Me.ClientSize = New System.Drawing.Size(324, 169)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.PanelHead)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frm_evtatro_register"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "frm_evtatro_register"
        Me.TopMost = True
        Me.TransparencyKey = System.Drawing.Color.Magenta
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        Me.PanelHead.ResumeLayout(False)
        Me.PanelHead.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents PanelHead As System.Windows.Forms.Panel
    Friend WithEvents PanelHeadIcon As System.Windows.Forms.Panel
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents btn_Apply As System.Windows.Forms.Button
    Friend WithEvents btn_Exit As System.Windows.Forms.Button
    Friend WithEvents lbl_Head As System.Windows.Forms.Label
    Friend WithEvents lbl_KdName As System.Windows.Forms.Label
    Friend WithEvents lbl_Key1 As System.Windows.Forms.Label
    Friend WithEvents lbl_KdNr As System.Windows.Forms.Label
    Friend WithEvents txt_KdName As System.Windows.Forms.TextBox
    Friend WithEvents txt_Key1 As System.Windows.Forms.TextBox
    Friend WithEvents lbl_Key2 As System.Windows.Forms.Label
    Friend WithEvents lbl_Key3 As System.Windows.Forms.Label
    Friend WithEvents txt_Key3 As System.Windows.Forms.TextBox
    Friend WithEvents txt_Key2 As System.Windows.Forms.TextBox
    Friend WithEvents txt_KdNr As System.Windows.Forms.TextBox

End Class
