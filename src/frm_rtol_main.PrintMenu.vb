' Builds one printed page out of what the main form currently shows, and handles the menu and
' toolbar clicks. The page handler draws in layers: the boxes and fills first, then the scaled
' PictureBox1 image, then the footer and frame, then text copied from labels, status labels and
' the selected ListView1 row. All positions are offsets from e.MarginBounds, so the layout moves
' with the page margins. Most menu and toolbar handlers hand off to shared PA_ and BASIC_ routines
' or open a modal dialog. The settings, activation and version handlers also read or set flags
' shared with code outside this file.
Imports System.Drawing.Text
Imports System.Drawing.Printing

Partial Public Class frm_rtol_main
    Inherits System.Windows.Forms.Form

    'Drucken
#Region "Drucken"
    ''' <summary>
    ''' Runs once per page and draws a single page; e.HasMorePages is never set. The handler reads
    ''' the live controls, so the page matches the form at the moment printing or preview starts.
    ''' </summary>
    Private Sub PrintDocument1_PrintPage(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles PrintDocument1.PrintPage
        Dim g As Graphics = e.Graphics
            Dim x As Integer = e.MarginBounds.Left ' first x position on page
            Dim y As Integer = e.MarginBounds.Top ' first y position on page
            Dim rect As Rectangle

            Dim text As String
            Dim h As Integer 'Höhe Grafik gesamt
            Dim w As Integer 'y-Position Grafik, später Textbreite Welle
            Dim pw As Integer
            Dim pos_B As Integer 'x-Position Text Bohrung
            Dim pos_W As Integer 'x-Position Text Welle

            ''''''''Layout zeichnen
            ' Header-Boxen
            Dim r As New Rectangle(x, y + 170, e.MarginBounds.Width, 40)
            g.DrawRectangle(Pens.Black, r)
            ' Both gradient colours are WhiteSmoke, so this fills the 40-unit header band (Top+170
            ' to Top+210) with one flat shade.
            Using lgBrush As New Drawing2D.LinearGradientBrush(r, Color.WhiteSmoke, Color.WhiteSmoke, Drawing2D.LinearGradientMode.Vertical)
                g.FillRectangle(lgBrush, r)
            End Using
            '--------------------------------

            ' Tolerance-Box
            Dim rect3 As New Rectangle(e.MarginBounds.Left, e.MarginBounds.Top + 210, e.MarginBounds.Width, 60)
            ' The tolerance band sits directly under the header band, from Top+210 to Top+270. The
            ' bore and shaft boxes drawn next also start at Top+170, so both bands lie inside
            ' them.
            g.DrawRectangle(Pens.Black, rect3)
            Using lgBrush As New Drawing2D.LinearGradientBrush(rect3, Color.WhiteSmoke, Color.Gainsboro, Drawing2D.LinearGradientMode.Vertical)
                g.FillRectangle(lgBrush, rect3)
            End Using
            '--------------------------------

            ' Box Hole
            pw = e.MarginBounds.Width / 2
            ' pw is an Integer assigned from a Double division, so odd widths are rounded to even.
            ' For a width of 651, 325.5 becomes 326, and the shaft box gets 651-326=325. The two
            ' boxes therefore always add up to the full margin width and end at Top+500.
            Dim rect1 As New Rectangle(e.MarginBounds.Left, e.MarginBounds.Top + 170, pw, 330)
            g.DrawRectangle(Pens.Black, rect1)
            '--------------------------------

            ' Box Shaft
            Dim rect2 As New Rectangle(e.MarginBounds.Left + pw, e.MarginBounds.Top + 170, e.MarginBounds.Width - pw, 330)
            ' Starts at Left+pw, so the shaft half and all shaft text below share the same pw
            ' offset as the bore half.
            g.DrawRectangle(Pens.Black, rect2)
            '--------------------------------

            ' Grafik aus PictureBox1
            'Skalierung Grafik auf Druckvorschau
            Dim pbImageRatio As Double = Me.PictureBox1.Width / Me.PictureBox1.Height
            ' The printed height keeps the on-screen aspect ratio. For a 400x200 picture box the
            ' ratio is 2.0, so a margin width of 650 gives h=325.
            h = e.MarginBounds.Width / pbImageRatio ' Höhe Grafik
            ' Places the picture so its bottom edge meets the 40-unit footer strip. With Top 100
            ' and Height 900, w = 100+900-325-40 = 635, and the picture spans 635 to 960.
            w = e.MarginBounds.Top + e.MarginBounds.Height - h - 40 ' rectangle location
            ' The picture is inset by one unit on the left so it does not cover the left frame
            ' line. Graphics.DrawImage throws ArgumentNullException if PictureBox1 has no image.
            g.DrawImage(PictureBox1.Image, e.MarginBounds.Left + 1, w, e.MarginBounds.Width - 1, h)
            ' Linie über dem Bild
            g.DrawLine(Pens.Black, e.MarginBounds.Left, w, e.MarginBounds.Width + e.MarginBounds.Left, w)


            '''''''' BEschriftung zeichnen
            ' Header-Text
            Using hdr_font As New Font("Arial", 24, FontStyle.Bold)
                text = sLX_EVTATRO_Print(1)
                ' Centres the title across the full margin width. With a width of 650 and a
                ' measured text width of 250, the text starts at Left+200.
                g.DrawString(text, hdr_font, Brushes.Black, e.MarginBounds.Left + CInt(((e.MarginBounds.Width) - g.MeasureString(text, hdr_font).Width) / 2), e.MarginBounds.Top + 20)
            End Using
            '--------------------------------
            ' Header-Linie
            g.DrawLine(Pens.Black, e.MarginBounds.Left, e.MarginBounds.Top + 70, e.MarginBounds.Width + e.MarginBounds.Left, e.MarginBounds.Top + 70)
            '--------------------------------
            ' oberer 40px-Streifen erzeugen
            g.DrawLine(Pens.White, e.MarginBounds.Left, e.MarginBounds.Top + e.MarginBounds.Height - 40, e.MarginBounds.Width + e.MarginBounds.Left, e.MarginBounds.Top + e.MarginBounds.Height - 40)
            ' The two white lines at -40 and -41 paint over the lowest rows of the picture, which
            ' ends at Top+Height-40. The black line at -42 then marks the top of the footer strip.
            g.DrawLine(Pens.White, e.MarginBounds.Left, e.MarginBounds.Top + e.MarginBounds.Height - 41, e.MarginBounds.Width + e.MarginBounds.Left, e.MarginBounds.Top + e.MarginBounds.Height - 41)
            g.DrawLine(Pens.Black, e.MarginBounds.Left, e.MarginBounds.Top + e.MarginBounds.Height - 42, e.MarginBounds.Width + e.MarginBounds.Left, e.MarginBounds.Top + e.MarginBounds.Height - 42)
            '--------------------------------
            'Footer-Beschriftung
            Using footer_font As New Font("Arial", 8, FontStyle.Regular)
                ' Application.ProductVersion is appended straight after the localised prefix, with
                ' no separator added here.
                text = sLX_EVTATRO_Print(2) & Application.ProductVersion
                g.DrawString(text, footer_font, Brushes.Black, e.MarginBounds.Left + 25, e.MarginBounds.Top + e.MarginBounds.Height - 35)

                ' The footer copies the texts of status labels 1 and 2 as they stand, separated by
                ' three spaces.
                text = sLX_EVTATRO_Print(3) & ToolStripStatusLabel1.Text & "   " & ToolStripStatusLabel2.Text
                g.DrawString(text, footer_font, Brushes.Black, e.MarginBounds.Left + 25, e.MarginBounds.Top + e.MarginBounds.Height - 20)
            End Using
            '--------------------------------
            ' Rahmen um Seite herum
            rect = New System.Drawing.Rectangle(e.MarginBounds.Left, e.MarginBounds.Top, e.MarginBounds.Width, e.MarginBounds.Height)
            ' The frame is drawn after the picture and the fills so that none of them covers the
            ' outer border.
            g.DrawRectangle(Pens.Black, rect)
            '--------------------------------

            '''''''' Label und Textboxen werden ausgelesen
            Using G_Font As New Font("Arial", 12, FontStyle.Bold)
                'Nennmaß
                text = (sLX_Main_Header_Label_Buttons(26) & ": " & txt_Nennmass.Text & " mm")
                ' The nominal size comes from the text box exactly as typed, with " mm" appended,
                ' so no parsing or check is done here.
                g.DrawString(text, G_Font, Brushes.Black, e.MarginBounds.Left + 25, e.MarginBounds.Top + 90)

                ' Status labels 3 and 4 are printed on the two lines under the nominal size, 20
                ' units apart.
                text = ToolStripStatusLabel3.Text
                g.DrawString(text, G_Font, Brushes.Black, e.MarginBounds.Left + 25, e.MarginBounds.Top + 110)

                text = ToolStripStatusLabel4.Text
                g.DrawString(text, G_Font, Brushes.Black, e.MarginBounds.Left + 25, e.MarginBounds.Top + 130)

                'Bohrung
                text = sLX_Main_Header_Label_Buttons(27)
                ' Centres the bore caption within the left half: Left + (pw - text width)/2.
                g.DrawString(text, G_Font, Brushes.Black, e.MarginBounds.Left + CInt((pw - g.MeasureString(text, G_Font).Width) / 2), e.MarginBounds.Top + 180)

                'Welle
                text = sLX_Main_Header_Label_Buttons(28)
                ' Uses the same centring as the bore caption, shifted right by pw into the shaft
                ' half.
                g.DrawString(text, G_Font, Brushes.Black, e.MarginBounds.Left + CInt((pw - g.MeasureString(text, G_Font).Width) / 2) + pw, e.MarginBounds.Top + 180)
            End Using
            '--------------------------------
            Using G_Font_B As New Font("Arial", 24, FontStyle.Bold)
                'Bohrung
                text = lbl_B_Nennmass.Text
                ' h is reused here as the drawn width of the bore's nominal size. The fit text
                ' starts right after it on the same line.
                h = g.MeasureString(text, G_Font_B).Width
                pos_B = (e.MarginBounds.Left + CInt((pw - h) / 2))
                g.DrawString(text, G_Font_B, Brushes.Black, pos_B, e.MarginBounds.Top + 225)

                'Welle
                text = lbl_W_Nennmass.Text
                w = g.MeasureString(text, G_Font_B).Width
                pos_W = (e.MarginBounds.Left + CInt((pw - w) / 2) + pw)
                g.DrawString(text, G_Font_B, Brushes.Black, pos_W, e.MarginBounds.Top + 225)
            End Using
            '--------------------------------
            Using G_Font_D As New Font("Arial", 14, FontStyle.Regular)
                'Bohrung
                text = lbl_B_Passung.Text
                ' pos_B + h puts the bore fit text right after the 24-point nominal size, without
                ' a gap.
                g.DrawString(text, G_Font_D, Brushes.Black, pos_B + h, e.MarginBounds.Top + 225)

                'Welle
                text = lbl_W_Passung.Text
                ' The shaft fit text is placed 18 units lower than the nominal size, while the
                ' bore fit text stays on the nominal size's own line.
                g.DrawString(text, G_Font_D, Brushes.Black, pos_W + w, e.MarginBounds.Top + 243)
            End Using
            '--------------------------------

            '''''''' Daten aus Listview1 werden gedruckt
            'Horizontale Variable für Zeichenpositionierung
            Dim vert_start As Integer = 290
            ' The bore label column starts 25 units in and the value column 190 units in. The
            ' shaft columns reuse these offsets plus pw, so with pw=325 they fall at 350 and 515.
            Dim hor_bohrung_pos1 As Integer = 25
            Dim hor_bohrung_pos2 As Integer = 190
            Dim hor_welle_pos1 As Integer = pw + hor_bohrung_pos1
            Dim hor_welle_pos2 As Integer = pw + hor_bohrung_pos2
            ' Rows are offsets from vert_start (290): 0, 40, 60, 100, 120, 160, 180. The 40-unit
            ' steps leave a blank line between the groups. Each X-prefixed label supplies the
            ' caption and the matching lbl_ label supplies the value.
            Using G_Font_LV As New Font("Arial", 10, FontStyle.Regular)
                'Kopfdaten Bohrung
                text = Xlbl_B_Tol.Text
                g.DrawString(text, G_Font_LV, Brushes.Black, e.MarginBounds.Left + hor_bohrung_pos1, e.MarginBounds.Top + vert_start)
                text = lbl_B_Tol.Text
                g.DrawString(text, G_Font_LV, Brushes.Black, e.MarginBounds.Left + hor_bohrung_pos2, e.MarginBounds.Top + vert_start)

                text = Xlbl_B_ES.Text
                g.DrawString(text, G_Font_LV, Brushes.Black, e.MarginBounds.Left + hor_bohrung_pos1, e.MarginBounds.Top + vert_start + 40)
                text = lbl_B_ES.Text
                g.DrawString(text, G_Font_LV, Brushes.Black, e.MarginBounds.Left + hor_bohrung_pos2, e.MarginBounds.Top + vert_start + 40)

                text = Xlbl_B_EI.Text
                g.DrawString(text, G_Font_LV, Brushes.Black, e.MarginBounds.Left + hor_bohrung_pos1, e.MarginBounds.Top + vert_start + 60)
                text = lbl_B_EI.Text
                g.DrawString(text, G_Font_LV, Brushes.Black, e.MarginBounds.Left + hor_bohrung_pos2, e.MarginBounds.Top + vert_start + 60)

                text = Xlbl_B_max.Text
                g.DrawString(text, G_Font_LV, Brushes.Black, e.MarginBounds.Left + hor_bohrung_pos1, e.MarginBounds.Top + vert_start + 100)
                text = lbl_B_max.Text
                g.DrawString(text, G_Font_LV, Brushes.Black, e.MarginBounds.Left + hor_bohrung_pos2, e.MarginBounds.Top + vert_start + 100)

                text = Xlbl_B_min.Text
                g.DrawString(text, G_Font_LV, Brushes.Black, e.MarginBounds.Left + hor_bohrung_pos1, e.MarginBounds.Top + vert_start + 120)
                text = lbl_B_min.Text
                g.DrawString(text, G_Font_LV, Brushes.Black, e.MarginBounds.Left + hor_bohrung_pos2, e.MarginBounds.Top + vert_start + 120)

                text = Xlbl_B_Mittel.Text
                g.DrawString(text, G_Font_LV, Brushes.Black, e.MarginBounds.Left + hor_bohrung_pos1, e.MarginBounds.Top + vert_start + 160)
                text = lbl_B_Mittel.Text
                g.DrawString(text, G_Font_LV, Brushes.Black, e.MarginBounds.Left + hor_bohrung_pos2, e.MarginBounds.Top + vert_start + 160)

                text = Xlbl_B_Tol2.Text
                g.DrawString(text, G_Font_LV, Brushes.Black, e.MarginBounds.Left + hor_bohrung_pos1, e.MarginBounds.Top + vert_start + 180)
                text = lbl_B_Tol2.Text
                g.DrawString(text, G_Font_LV, Brushes.Black, e.MarginBounds.Left + hor_bohrung_pos2, e.MarginBounds.Top + vert_start + 180)

                'Kopfdaten Welle
                text = Xlbl_W_Tol.Text
                g.DrawString(text, G_Font_LV, Brushes.Black, e.MarginBounds.Left + hor_welle_pos1, e.MarginBounds.Top + vert_start)
                text = lbl_W_Tol.Text
                g.DrawString(text, G_Font_LV, Brushes.Black, e.MarginBounds.Left + hor_welle_pos2, e.MarginBounds.Top + vert_start)

                text = Xlbl_W_es.Text
                g.DrawString(text, G_Font_LV, Brushes.Black, e.MarginBounds.Left + hor_welle_pos1, e.MarginBounds.Top + vert_start + 40)
                text = lbl_W_es.Text
                g.DrawString(text, G_Font_LV, Brushes.Black, e.MarginBounds.Left + hor_welle_pos2, e.MarginBounds.Top + vert_start + 40)

                text = Xlbl_W_ei.Text
                g.DrawString(text, G_Font_LV, Brushes.Black, e.MarginBounds.Left + hor_welle_pos1, e.MarginBounds.Top + vert_start + 60)
                text = lbl_W_ei.Text
                g.DrawString(text, G_Font_LV, Brushes.Black, e.MarginBounds.Left + hor_welle_pos2, e.MarginBounds.Top + vert_start + 60)

                text = Xlbl_W_max.Text
                g.DrawString(text, G_Font_LV, Brushes.Black, e.MarginBounds.Left + hor_welle_pos1, e.MarginBounds.Top + vert_start + 100)
                text = lbl_W_max.Text
                g.DrawString(text, G_Font_LV, Brushes.Black, e.MarginBounds.Left + hor_welle_pos2, e.MarginBounds.Top + vert_start + 100)

                text = Xlbl_W_min.Text
                g.DrawString(text, G_Font_LV, Brushes.Black, e.MarginBounds.Left + hor_welle_pos1, e.MarginBounds.Top + vert_start + 120)
                text = lbl_W_min.Text
                g.DrawString(text, G_Font_LV, Brushes.Black, e.MarginBounds.Left + hor_welle_pos2, e.MarginBounds.Top + vert_start + 120)

                text = Xlbl_W_Mittel.Text
                g.DrawString(text, G_Font_LV, Brushes.Black, e.MarginBounds.Left + hor_welle_pos1, e.MarginBounds.Top + vert_start + 160)
                text = lbl_W_Mittel.Text
                g.DrawString(text, G_Font_LV, Brushes.Black, e.MarginBounds.Left + hor_welle_pos2, e.MarginBounds.Top + vert_start + 160)

                text = Xlbl_W_Tol2.Text
                g.DrawString(text, G_Font_LV, Brushes.Black, e.MarginBounds.Left + hor_welle_pos1, e.MarginBounds.Top + vert_start + 180)
                text = lbl_W_Tol2.Text
                g.DrawString(text, G_Font_LV, Brushes.Black, e.MarginBounds.Left + hor_welle_pos2, e.MarginBounds.Top + vert_start + 180)

                'Daten aus LV1 zum Drucken auslesen

                Dim lvItem As ListViewItem
                ' With no row selected, the sub leaves here. Everything drawn so far stays on the
                ' page and the four clearance rows are left out.
                If ListView1.SelectedItems.Count > 0 Then
                    ' SelectedItems(0) is the first selected row in list order. Any further
                    ' selected rows are ignored.
                    lvItem = ListView1.SelectedItems(0)
                Else
                    lvItem = Nothing
                    Exit Sub
                End If


                ' The four clearance rows use ListView columns 1 to 4 and the matching subitems.
                ' The list needs at least five columns, and the row at least five subitems, or the
                ' indexer throws. Column 0 is not printed.
                text = ListView1.Columns(1).Text & ":"
                ' These rows use the bore columns only. They fall at Top+520 to Top+580, below the
                ' boxes that end at Top+500.
                g.DrawString(text, G_Font_LV, Brushes.Black, e.MarginBounds.Left + hor_bohrung_pos1, e.MarginBounds.Top + vert_start + 230)
                text = lvItem.SubItems(1).Text & " mm"
                g.DrawString(text, G_Font_LV, Brushes.Black, e.MarginBounds.Left + hor_bohrung_pos2, e.MarginBounds.Top + vert_start + 230)

                text = ListView1.Columns(2).Text & ":"
                g.DrawString(text, G_Font_LV, Brushes.Black, e.MarginBounds.Left + hor_bohrung_pos1, e.MarginBounds.Top + vert_start + 250)
                text = lvItem.SubItems(2).Text & " mm"
                g.DrawString(text, G_Font_LV, Brushes.Black, e.MarginBounds.Left + hor_bohrung_pos2, e.MarginBounds.Top + vert_start + 250)

                text = ListView1.Columns(3).Text & ":"
                g.DrawString(text, G_Font_LV, Brushes.Black, e.MarginBounds.Left + hor_bohrung_pos1, e.MarginBounds.Top + vert_start + 270)
                text = lvItem.SubItems(3).Text & " mm"
                g.DrawString(text, G_Font_LV, Brushes.Black, e.MarginBounds.Left + hor_bohrung_pos2, e.MarginBounds.Top + vert_start + 270)

                text = ListView1.Columns(4).Text & ":"
                g.DrawString(text, G_Font_LV, Brushes.Black, e.MarginBounds.Left + hor_bohrung_pos1, e.MarginBounds.Top + vert_start + 290)
                text = lvItem.SubItems(4).Text & " mm"
                g.DrawString(text, G_Font_LV, Brushes.Black, e.MarginBounds.Left + hor_bohrung_pos2, e.MarginBounds.Top + vert_start + 290)
            End Using

    End Sub

    Private Sub ms_File_Printpreview_Click(sender As Object, e As EventArgs) Handles ms_File_Printpreview.Click
        ' Print preview goes only through PA_Druckvorschau. The toolbar has no preview button.
        Call PA_Druckvorschau()
    End Sub

    Private Sub ms_File_Print_Click(sender As Object, e As EventArgs) Handles ms_File_Print.Click
        ' The menu item and the toolbar button both call PA_Drucken, so they behave the same way.
        Call PA_Drucken()
    End Sub
#End Region


    'Menü
#Region "Menü"
    ''' <summary>
    ''' End stops the program at once. FormClosing and FormClosed handlers do not run, and nothing
    ''' left unsaved is written.
    ''' </summary>
    Private Sub ms_File_Exit_Click(sender As Object, e As EventArgs) Handles ms_File_Exit.Click
        End
    End Sub

    Private Sub ms_File_Copy_Click(sender As Object, e As EventArgs) Handles ms_File_Copy.Click
        ' Copy goes through PA_Kopieren, which the toolbar Copy button shares.
        Call PA_Kopieren()
    End Sub

    Private Sub ms_Extras_QuickInfo_Click(sender As Object, e As EventArgs) Handles ms_Extras_QuickInfo.Click
        ' The dialog is the form's default instance, shown modally. This handler blocks until the
        ' dialog closes.
        frm_evtatro_quickshow.ShowDialog()
    End Sub

    Private Sub ms_Extras_ToleranceCalc_Click(sender As Object, e As EventArgs) Handles ms_Extras_ToleranceCalc.Click
        ' Opened modally from its default instance. Nothing is read back from it here.
        frm_evtatro_tolerancecalc.ShowDialog()
    End Sub

    Private Sub ms_Settings_Settings_Click(sender As Object, e As EventArgs) Handles ms_Settings_Settings.Click
        ' The language change is checked only after the modal settings dialog has closed.
        frm_evtatro_settings.ShowDialog()
        ' sLanguage is compared with sLangOld, so the form is re-labelled and the list refilled
        ' only when the language actually changed.
        If sLanguage <> sLangOld Then
            ' Language_Set runs before Fill_LV, so the list is rebuilt after the new language has
            ' been applied.
            Call Language_Set()
            Call Fill_LV()
        End If
    End Sub

    Private Sub ms_Help_ShowHelpfile_Click(sender As Object, e As EventArgs) Handles ms_Help_ShowHelpfile.Click
        ' Both Help entries for the help file and the licence text go through shared BASIC_
        ' routines.
        Call BASIC_ShowHelpFile()
    End Sub

    Private Sub ms_Help_License_Click(sender As Object, e As EventArgs) Handles ms_Help_License.Click
        Call BASIC_ShowLicenseText()
    End Sub

    Private Sub ms_Help_OrderForm_Click(sender As Object, e As EventArgs) Handles ms_Help_OrderForm.Click
        'Abruf der aktuellen Version
        bUpdateCheck_manuell = True
        ' Marks this as a manual check that shows no message box, unlike the version-check item
        ' further down.
        bUpdateCheck_ShowMessage = False
        ' WebBrowser.Navigate returns before the page has loaded, which is why both flags are set
        ' before this call. sVC_Content is passed as the v query value.
        WebBrowser1.Navigate("https://www.lormelin.de/version/evtatro.php?v=" & sVC_Content)
        ' The order form opens modally straight away, while the version page may still be loading
        ' in WebBrowser1.
        V_Orderform1.ShowDialog()
    End Sub

    Private Sub ms_Help_Activate_Click(sender As Object, e As EventArgs) Handles ms_Help_Activate.Click
        frm_evtatro_register.ShowDialog()
        ' bRegSuccess is read only after the registration dialog has closed. Only a true value
        ' calls XHideActivate, and false leaves the form as it was.
        If bRegSuccess = True Then
            Call XHideActivate()

        End If

    End Sub

    Private Sub ms_Help_Intro_Click(sender As Object, e As EventArgs) Handles ms_Help_Intro.Click
        ' Opened modally from its default instance, like the other dialogs.
        frm_evtatro_intro.ShowDialog()
    End Sub

    Private Sub ms_Help_Homepage_Click(sender As Object, e As EventArgs) Handles ms_Help_Homepage.Click
        ' The address is handed to Process.Start, which returns without waiting for the page to
        ' open.
        System.Diagnostics.Process.Start("https://www.lormelin.de")
    End Sub

    Private Sub ms_Help_CheckVersion_Click(sender As Object, e As EventArgs) Handles ms_Help_CheckVersion.Click
        'Abruf der aktuellen Version
        'Anzeige der Versions-Info als MSGBOX
        bUpdateCheck_manuell = True
        ' This handler differs from the order-form handler in two ways: the message flag is true,
        ' and no dialog is opened.
        bUpdateCheck_ShowMessage = True
        ' The request is the same version request as in the order-form handler, built from the
        ' same query value.
        WebBrowser1.Navigate("https://www.lormelin.de/version/evtatro.php?v=" & sVC_Content)
    End Sub

    Private Sub ms_Help_Info_Click(sender As Object, e As EventArgs) Handles ms_Help_Info.Click
        ' Shown modally. Nothing is read back after it closes.
        frm_evtatro_info.ShowDialog()
    End Sub

#End Region

    'Toolstrip
#Region "Toolstrip"
    ''' <summary>
    ''' Exits at once through End, the same way as the Exit menu item.
    ''' </summary>
    Private Sub ts_Exit_Click(sender As Object, e As EventArgs) Handles ts_Exit.Click
        End
    End Sub

    Private Sub ts_Copy_Click(sender As Object, e As EventArgs) Handles ts_Copy.Click
        ' Mirrors the Copy menu item through the same shared routine.
        Call PA_Kopieren()
    End Sub

    Private Sub ts_Print_Click(sender As Object, e As EventArgs) Handles ts_Print.Click
        ' Mirrors the Print menu item. Both end in PA_Drucken.
        Call PA_Drucken()
    End Sub

    Private Sub ts_QuickInfo_Click(sender As Object, e As EventArgs) Handles ts_QuickInfo.Click
        ' Opens the same default-instance dialog as the QuickInfo menu item.
        frm_evtatro_quickshow.ShowDialog()
    End Sub

#End Region

End Class
