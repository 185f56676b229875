''' <summary>
''' Settings dialog that shows the current language and update-check choice, and on Apply writes
''' them back to the shared settings and saves them to the ini file. Load records the old language
''' before anything can change it, so the caller can tell afterwards whether the language changed.
''' </summary>
Public Class frm_evtatro_settings

    Private Sub frm_evtatro_settings_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.ClientSize = New System.Drawing.Size(432, 170)

        ' ms_Settings_Settings_Click compares sLanguage with sLangOld after the dialog closes and
        ' relabels the main window when they differ.
        sLangOld = sLanguage

        Language_Set()

        RadioButton_Ger.Checked = (sLanguage = "ger")
        ' Any value other than "ger" checks English, so an unknown language opens the dialog with
        ' English selected.
        RadioButton_Eng.Checked = (sLanguage <> "ger")
        CheckBox_UpdateCheck.Checked = bSetAutoUpdateCheck

        btn_Cancel.Focus()
    End Sub

    Private Sub btn_Apply_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Apply.Click

        ' "ger" and "eng" are the two languages Check_Culture knows.
        If RadioButton_Ger.Checked Then
            sLanguage = "ger"
        Else
            sLanguage = "eng"
        End If
        bSetAutoUpdateCheck = CheckBox_UpdateCheck.Checked

        ' Saved before closing, so the file already holds the new values when the caller reacts.
        Ini_Save(sAppDataFolder & "\FitSelector\evtatro.ini")

        Me.Close()

    End Sub

    ''' <summary>
    ''' Closes without writing anything, so sLanguage still equals sLangOld and the main window is
    ''' not relabelled.
    ''' </summary>
    Private Sub btn_Cancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Cancel.Click
        Me.Close()
    End Sub

    Private Sub Language_Set()
        Me.Text = sLX_General(1)
        lbl_Head.Text = sLX_Settings_Header_Label_Buttons(1)
        Xlbl_Language.Text = sLX_Settings_Header_Label_Buttons(2)
        RadioButton_Ger.Text = sLX_Settings_Header_Label_Buttons(3)
        RadioButton_Eng.Text = sLX_Settings_Header_Label_Buttons(4)
        CheckBox_UpdateCheck.Text = sLX_Settings_Header_Label_Buttons(5)

        btn_Cancel.Text = sLX_General(11)
        btn_Apply.Text = sLX_General(12)
    End Sub

End Class
