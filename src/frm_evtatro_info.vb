''' <summary>
''' About dialog that, on load, fixes its size, fills every caption from the localized string tables
''' and the licence globals, then shows either the shareware notice or the customer and licence
''' labels. The two link labels hand addresses to the shell, OK closes the form, and clicking the
''' logo panel reports the loaded counts.
''' </summary>
Public Class frm_evtatro_info

    Private Sub frm_evtatro_info_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        ' Pins the client size to the designer value 356x334, undoing any size change made before
        ' Load.
        Me.ClientSize = New System.Drawing.Size(356, 334)
        ' Texts are filled for both label groups, including the one about to be hidden, so the
        ' branch below only decides visibility.
        Call Language_Set()
        ' Notice and licence labels overlap (y=44 vs 47), so exactly one group must be visible.
        If Not bShareware Then
            lbl_Shareware.Visible = False
            lbl_Kunde.Visible = True
            lbl_Kd_Nr.Visible = True
            lbl_Lic_Nr.Visible = True
        Else
            lbl_Shareware.Visible = True
            lbl_Kunde.Visible = False
            lbl_Kd_Nr.Visible = False
            lbl_Lic_Nr.Visible = False
        End If
    End Sub

    Private Sub btn_OK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_OK.Click
        Me.Close()
    End Sub

    Private Sub llbl_email_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles llbl_Email.LinkClicked
        ' Process.Start passes the mailto URI to the shell, which opens the default mail client.
        Process.Start("mailto:support@vendor.example")
    End Sub

    Private Sub llbl_Web_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles llbl_Web.LinkClicked
        ' The shell opens this address in the default browser.
        Process.Start("https://www.vendor.example")
    End Sub

    ''' <summary>
    ''' sLX_General entries 1 to 10 map onto the captions in order, and entry 1 serves as both
    ''' window title and program name. Prefixed labels join a localized prefix with a value, e.g.
    ''' entry 6 followed by sKdNr.
    ''' </summary>
    Private Sub Language_Set()
        Me.Text = sLX_General(1)
        lbl_ProgName.Text = sLX_General(1)
        lbl_Version.Text = sLX_General(2) & Application.ProductVersion & "  (29.12.2018)"
        lbl_Copyright.Text = sLX_General(3)
        lbl_Rights.Text = sLX_General(4)
        lbl_Reg.Text = sLX_General(5)
        ' Shareware notice reuses toolbar string 3.
        lbl_Shareware.Text = sLX_Main_ToolBar(3)
        lbl_Kunde.Text = sKdName
        lbl_Kd_Nr.Text = sLX_General(6) & sKdNr
        lbl_Lic_Nr.Text = sLX_General(7) & sLicNr
        lbl_Starts.Text = sLX_General(8) & lRuns.ToString
        lbl_Contact.Text = sLX_General(9)
        btn_OK.Text = sLX_General(10)
    End Sub


    ''' <summary>
    ''' The logo click lists the loaded data-set counts; it changes nothing.
    ''' </summary>
    Private Sub Panel8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Panel8.Click

        ' Eight counts are joined with vbCrLf, one per line, under the caption sLX_MSG(104, 1).
        MsgBox("TOL-B: " & iBPM_Anz & vbCrLf & _
               "TOL-W: " & iWPM_Anz & vbCrLf & _
               "EB-SP: " & iAnzEB_SP & vbCrLf & _
               "EB-UP: " & iAnzEB_UP & vbCrLf & _
               "EB-PP: " & iAnzEB_PP & vbCrLf & _
               "EW-SP: " & iAnzEW_SP & vbCrLf & _
               "EW-UP: " & iAnzEW_UP & vbCrLf & _
               "EW-PP: " & iAnzEW_PP, MsgBoxStyle.Information, sLX_MSG(104, 1))


    End Sub

End Class
