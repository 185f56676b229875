<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frm_evtatro_infoedit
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frm_evtatro_infoedit))
        Me.txt_Properties = New System.Windows.Forms.TextBox()
        Me.txt_Examples = New System.Windows.Forms.TextBox()
        Me.btn_Cancel = New System.Windows.Forms.Button()
        Me.Xlbl_Examples = New System.Windows.Forms.Label()
        Me.Xlbl_Properties = New System.Windows.Forms.Label()
        Me.PanelHead = New System.Windows.Forms.Panel()
        Me.lbl_Head = New System.Windows.Forms.Label()
        Me.PanelHeadIcon = New System.Windows.Forms.Panel()
        Me.Panel_btn = New System.Windows.Forms.Panel()
        Me.btn_Apply = New System.Windows.Forms.Button()
        Me.PanelHead.SuspendLayout()
        Me.Panel_btn.SuspendLayout()
        Me.SuspendLayout()
        '
        'txt_Properties
        '
        Me.txt_Properties.BackColor = System.Drawing.Color.WhiteSmoke
        Me.txt_Properties.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txt_Properties.ForeColor = System.Drawing.Color.Black
        Me.txt_Properties.Location = New System.Drawing.Point(5, 65)
        Me.txt_Properties.MaxLength = 1000
        Me.txt_Properties.Multiline = True
        Me.txt_Properties.Name = "txt_Properties"
        Me.txt_Properties.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txt_Properties.Size = New System.Drawing.Size(422, 60)
        Me.txt_Properties.TabIndex = 1
        '
        'txt_Examples
        '
        Me.txt_Examples.BackColor = System.Drawing.Color.WhiteSmoke
        Me.txt_Examples.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txt_Examples.ForeColor = System.Drawing.Color.Black
        Me.txt_Examples.Location = New System.Drawing.Point(5, 155)
        Me.txt_Examples.MaxLength = 2000
        Me.txt_Examples.Multiline = True
        Me.txt_Examples.Name = "txt_Examples"
        Me.txt_Examples.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txt_Examples.Size = New System.Drawing.Size(422, 60)
        Me.txt_Examples.TabIndex = 2
        '
        'btn_Cancel
        '
        Me.btn_Cancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btn_Cancel.Image = My.Resources.Resources.cancel_161
        Me.btn_Cancel.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btn_Cancel.Location = New System.Drawing.Point(181, 10)
        Me.btn_Cancel.Name = "btn_Cancel"
        Me.btn_Cancel.Size = New System.Drawing.Size(120, 24)
        Me.btn_Cancel.TabIndex = 0
        Me.btn_Cancel.Text = "_Abbrechen"
        Me.btn_Cancel.UseVisualStyleBackColor = True
        Me.btn_Cancel.BackColor = System.Drawing.SystemColors.Control
        '
        'Xlbl_Examples
        '
        Me.Xlbl_Examples.BackColor = System.Drawing.Color.Transparent
        Me.Xlbl_Examples.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Xlbl_Examples.ForeColor = System.Drawing.Color.LightSteelBlue
        Me.Xlbl_Examples.Image = My.Resources.Resources.headbar_800x22
        Me.Xlbl_Examples.Location = New System.Drawing.Point(5, 132)
        Me.Xlbl_Examples.Margin = New System.Windows.Forms.Padding(0)
        Me.Xlbl_Examples.Name = "Xlbl_Examples"
        Me.Xlbl_Examples.Size = New System.Drawing.Size(422, 22)
        Me.Xlbl_Examples.TabIndex = 36
        Me.Xlbl_Examples.Text = "_Anwendungsbeispiele"
        Me.Xlbl_Examples.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Xlbl_Properties
        '
        Me.Xlbl_Properties.BackColor = System.Drawing.Color.Transparent
        Me.Xlbl_Properties.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Xlbl_Properties.ForeColor = System.Drawing.Color.LightSteelBlue
        Me.Xlbl_Properties.Image = My.Resources.Resources.headbar_800x22
        Me.Xlbl_Properties.Location = New System.Drawing.Point(5, 42)
        Me.Xlbl_Properties.Margin = New System.Windows.Forms.Padding(0)
        Me.Xlbl_Properties.Name = "Xlbl_Properties"
        Me.Xlbl_Properties.Size = New System.Drawing.Size(422, 22)
        Me.Xlbl_Properties.TabIndex = 35
        Me.Xlbl_Properties.Text = "_Eigenschaften"
        Me.Xlbl_Properties.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PanelHead
        '
        Me.PanelHead.BackgroundImage = My.Resources.Resources.header_800x37
        Me.PanelHead.Controls.Add(Me.lbl_Head)
        Me.PanelHead.Controls.Add(Me.PanelHeadIcon)
        Me.PanelHead.Location = New System.Drawing.Point(0, 0)
        Me.PanelHead.Name = "PanelHead"
        Me.PanelHead.Size = New System.Drawing.Size(435, 37)
        Me.PanelHead.TabIndex = 33
        '
        'lbl_Head
        '
        Me.lbl_Head.AutoSize = True
        Me.lbl_Head.BackColor = System.Drawing.Color.Transparent
        Me.lbl_Head.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_Head.ForeColor = System.Drawing.Color.White
        Me.lbl_Head.Location = New System.Drawing.Point(48, 10)
        Me.lbl_Head.Name = "lbl_Head"
        Me.lbl_Head.Size = New System.Drawing.Size(90, 16)
        Me.lbl_Head.TabIndex = 1
        Me.lbl_Head.Text = "_Info zu H7/h6"
        '
        'PanelHeadIcon
        '
        Me.PanelHeadIcon.BackColor = System.Drawing.Color.Transparent
        Me.PanelHeadIcon.BackgroundImage = My.Resources.Resources.projectdescr_24
        Me.PanelHeadIcon.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.PanelHeadIcon.Location = New System.Drawing.Point(10, 0)
        Me.PanelHeadIcon.Name = "PanelHeadIcon"
        Me.PanelHeadIcon.Size = New System.Drawing.Size(28, 37)
        Me.PanelHeadIcon.TabIndex = 0
        '
        'Panel_btn
        '
        Me.Panel_btn.BackColor = System.Drawing.Color.Black
        Me.Panel_btn.BackgroundImage = My.Resources.Resources.buttonbar_toppic_800x8
        Me.Panel_btn.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Panel_btn.Controls.Add(Me.btn_Cancel)
        Me.Panel_btn.Controls.Add(Me.btn_Apply)
        Me.Panel_btn.Location = New System.Drawing.Point(0, 221)
        Me.Panel_btn.Name = "Panel_btn"
        Me.Panel_btn.Size = New System.Drawing.Size(435, 40)
        Me.Panel_btn.TabIndex = 32
        '
        'btn_Apply
        '
        Me.btn_Apply.BackColor = System.Drawing.SystemColors.Control
        Me.btn_Apply.Image = My.Resources.Resources.accept_161
        Me.btn_Apply.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btn_Apply.Location = New System.Drawing.Point(307, 10)
        Me.btn_Apply.Name = "btn_Apply"
        Me.btn_Apply.Size = New System.Drawing.Size(120, 24)
        Me.btn_Apply.TabIndex = 3
        Me.btn_Apply.Text = "_Übernehmen"
        Me.btn_Apply.UseVisualStyleBackColor = False
        '
        'frm_evtatro_infoedit
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.BackColor = System.Drawing.Color.Black
        Me.CancelButton = Me.btn_Cancel
        Me.ClientSize = New System.Drawing.Size(432, 260)
        Me.Controls.Add(Me.Xlbl_Examples)
        Me.Controls.Add(Me.Xlbl_Properties)
        Me.Controls.Add(Me.txt_Examples)
        Me.Controls.Add(Me.PanelHead)
        Me.Controls.Add(Me.Panel_btn)
        Me.Controls.Add(Me.txt_Properties)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frm_evtatro_infoedit"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.PanelHead.ResumeLayout(False)
        Me.PanelHead.PerformLayout()
        Me.Panel_btn.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents txt_Properties As System.Windows.Forms.TextBox
    Friend WithEvents Panel_btn As System.Windows.Forms.Panel
    Friend WithEvents btn_Cancel As System.Windows.Forms.Button
    Friend WithEvents btn_Apply As System.Windows.Forms.Button
    Friend WithEvents PanelHead As System.Windows.Forms.Panel
    Friend WithEvents lbl_Head As System.Windows.Forms.Label
    Friend WithEvents PanelHeadIcon As System.Windows.Forms.Panel
    Friend WithEvents txt_Examples As System.Windows.Forms.TextBox
    Friend WithEvents Xlbl_Properties As System.Windows.Forms.Label
    Friend WithEvents Xlbl_Examples As System.Windows.Forms.Label
End Class
