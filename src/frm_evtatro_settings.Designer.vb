<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frm_evtatro_settings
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
        Me.PanelHead = New System.Windows.Forms.Panel()
        Me.lbl_Head = New System.Windows.Forms.Label()
        Me.PanelHeadIcon = New System.Windows.Forms.Panel()
        Me.Xlbl_Language = New System.Windows.Forms.Label()
        Me.RadioButton_Ger = New System.Windows.Forms.RadioButton()
        Me.RadioButton_Eng = New System.Windows.Forms.RadioButton()
        Me.CheckBox_UpdateCheck = New System.Windows.Forms.CheckBox()
        Me.Panel_btn = New System.Windows.Forms.Panel()
        Me.btn_Cancel = New System.Windows.Forms.Button()
        Me.btn_Apply = New System.Windows.Forms.Button()
        Me.PanelHead.SuspendLayout()
        Me.Panel_btn.SuspendLayout()
        Me.SuspendLayout()
        '
        'PanelHead
        '
        Me.PanelHead.BackgroundImage = My.Resources.Resources.header_800x37
        Me.PanelHead.Controls.Add(Me.lbl_Head)
        Me.PanelHead.Controls.Add(Me.PanelHeadIcon)
        Me.PanelHead.Location = New System.Drawing.Point(0, 0)
        Me.PanelHead.Name = "PanelHead"
        Me.PanelHead.Size = New System.Drawing.Size(435, 37)
        Me.PanelHead.TabIndex = 10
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
        Me.lbl_Head.Text = "_Einstellungen"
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
        'Xlbl_Language
        '
        Me.Xlbl_Language.BackColor = System.Drawing.Color.Transparent
        Me.Xlbl_Language.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Xlbl_Language.ForeColor = System.Drawing.Color.LightSteelBlue
        Me.Xlbl_Language.Image = My.Resources.Resources.headbar_800x22
        Me.Xlbl_Language.Location = New System.Drawing.Point(5, 42)
        Me.Xlbl_Language.Margin = New System.Windows.Forms.Padding(0)
        Me.Xlbl_Language.Name = "Xlbl_Language"
        Me.Xlbl_Language.Size = New System.Drawing.Size(422, 22)
        Me.Xlbl_Language.TabIndex = 11
        Me.Xlbl_Language.Text = "_Sprache"
        Me.Xlbl_Language.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'RadioButton_Ger
        '
        Me.RadioButton_Ger.ForeColor = System.Drawing.Color.White
        Me.RadioButton_Ger.Location = New System.Drawing.Point(15, 70)
        Me.RadioButton_Ger.Name = "RadioButton_Ger"
        Me.RadioButton_Ger.Size = New System.Drawing.Size(190, 20)
        Me.RadioButton_Ger.TabIndex = 1
        Me.RadioButton_Ger.TabStop = True
        Me.RadioButton_Ger.Text = "_Deutsch"
        Me.RadioButton_Ger.UseVisualStyleBackColor = True
        '
        'RadioButton_Eng
        '
        Me.RadioButton_Eng.ForeColor = System.Drawing.Color.White
        Me.RadioButton_Eng.Location = New System.Drawing.Point(215, 70)
        Me.RadioButton_Eng.Name = "RadioButton_Eng"
        Me.RadioButton_Eng.Size = New System.Drawing.Size(190, 20)
        Me.RadioButton_Eng.TabIndex = 2
        Me.RadioButton_Eng.Text = "_Englisch"
        Me.RadioButton_Eng.UseVisualStyleBackColor = True
        '
        'CheckBox_UpdateCheck
        '
        Me.CheckBox_UpdateCheck.ForeColor = System.Drawing.Color.White
        Me.CheckBox_UpdateCheck.Location = New System.Drawing.Point(15, 100)
        Me.CheckBox_UpdateCheck.Name = "CheckBox_UpdateCheck"
        Me.CheckBox_UpdateCheck.Size = New System.Drawing.Size(410, 20)
        Me.CheckBox_UpdateCheck.TabIndex = 3
        Me.CheckBox_UpdateCheck.Text = "_Beim Programmstart nach einer neuen Version suchen"
        Me.CheckBox_UpdateCheck.UseVisualStyleBackColor = True
        '
        'Panel_btn
        '
        Me.Panel_btn.BackColor = System.Drawing.Color.Black
        Me.Panel_btn.BackgroundImage = My.Resources.Resources.buttonbar_toppic_800x8
        Me.Panel_btn.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Panel_btn.Controls.Add(Me.btn_Cancel)
        Me.Panel_btn.Controls.Add(Me.btn_Apply)
        Me.Panel_btn.Location = New System.Drawing.Point(0, 131)
        Me.Panel_btn.Name = "Panel_btn"
        Me.Panel_btn.Size = New System.Drawing.Size(435, 40)
        Me.Panel_btn.TabIndex = 12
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
        'btn_Apply
        '
        Me.btn_Apply.BackColor = System.Drawing.SystemColors.Control
        Me.btn_Apply.Image = My.Resources.Resources.accept_161
        Me.btn_Apply.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btn_Apply.Location = New System.Drawing.Point(307, 10)
        Me.btn_Apply.Name = "btn_Apply"
        Me.btn_Apply.Size = New System.Drawing.Size(120, 24)
        Me.btn_Apply.TabIndex = 4
        Me.btn_Apply.Text = "_Übernehmen"
        Me.btn_Apply.UseVisualStyleBackColor = False
        '
        'frm_evtatro_settings
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.BackColor = System.Drawing.Color.Black
        Me.CancelButton = Me.btn_Cancel
        Me.ClientSize = New System.Drawing.Size(432, 170)
        Me.Controls.Add(Me.CheckBox_UpdateCheck)
        Me.Controls.Add(Me.RadioButton_Eng)
        Me.Controls.Add(Me.RadioButton_Ger)
        Me.Controls.Add(Me.Xlbl_Language)
        Me.Controls.Add(Me.PanelHead)
        Me.Controls.Add(Me.Panel_btn)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frm_evtatro_settings"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.PanelHead.ResumeLayout(False)
        Me.PanelHead.PerformLayout()
        Me.Panel_btn.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents PanelHead As System.Windows.Forms.Panel
    Friend WithEvents lbl_Head As System.Windows.Forms.Label
    Friend WithEvents PanelHeadIcon As System.Windows.Forms.Panel
    Friend WithEvents Xlbl_Language As System.Windows.Forms.Label
    Friend WithEvents RadioButton_Ger As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton_Eng As System.Windows.Forms.RadioButton
    Friend WithEvents CheckBox_UpdateCheck As System.Windows.Forms.CheckBox
    Friend WithEvents Panel_btn As System.Windows.Forms.Panel
    Friend WithEvents btn_Cancel As System.Windows.Forms.Button
    Friend WithEvents btn_Apply As System.Windows.Forms.Button
End Class
