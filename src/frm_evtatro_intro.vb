Public Class frm_evtatro_intro

    Private Sub frm_evtatro_intro_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Every pixel painted in exactly this red is drawn see-through, so those areas show what
        ' lies behind the window.
        Me.TransparencyKey = Color.FromArgb(237, 28, 36)

        Language_Set()

        If bShareware = False Then
            lbl_Shareware.Visible = False
            lbl_Kunde.Text = sKdName
            lbl_Kunde.Visible = True
            lbl_RegInfo.Visible = True
        Else
            lbl_Shareware.Visible = True
            lbl_Kunde.Visible = False
            lbl_RegInfo.Visible = False
        End If

        Timer1.Interval = 3500
        Timer1.Start()

    End Sub

    Private Sub frm_evtatro_intro_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Click
        Me.Close()
    End Sub

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        Me.Close()
    End Sub

    Private Sub Language_Set()
        lbl_RegInfo.Text = sLX_General(5)
        lbl_Shareware.Text = sLX_Main_ToolBar(3)
        lbl_Copyright.Text = sLX_General(3)
        ' The running product version is appended to the localized label text.
        lbl_Version.Text = sLX_General(2) & Application.ProductVersion
    End Sub

End Class
