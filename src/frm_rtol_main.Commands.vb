' Handles the main window's menu and toolbar commands: the tolerance calculator, help, order and
' registration dialogs, copying the displayed fit results to the clipboard as tab-separated text,
' and printing or previewing through PrintDocument1. Language_Set calls LanguageFile_Load and
' TolInfoLoad, then copies entries of the sLX_ string tables into every caption it sets. The order
' command navigates WebBrowser1, and when that page finishes loading, the DocumentCompleted
' handler parses six delimited values out of its text, writes them to an ini file and reports how
' the local version compares with the server's. These steps share module-level state such as
' sVC_Content and the iVC_StartPos/iVC_EndPos pair.
Partial Public Class frm_rtol_main
    Inherits System.Windows.Forms.Form


    Private Sub ts_ToleranceCalc_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ts_ToleranceCalc.Click

        frm_evtatro_tolerancecalc.ShowDialog()

    End Sub

    Private Sub ts_Help_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ts_Help.Click

        Call BASIC_ShowHelpFile()

    End Sub

    Private Sub ts_Orderform_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ts_Orderform.Click

        ' Navigate returns before the page arrives, so the modal order form opens at once. The
        ' query carries whatever sVC_Content holds now, and the DocumentCompleted handler later
        ' overwrites sVC_Content with the returned page text.
        WebBrowser1.Navigate("https://www.lormelin.de/version/evtatro.php?v=" & sVC_Content)

        V_Orderform1.ShowDialog()

    End Sub

    Private Sub ts_Activate_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ts_Activate.Click


        frm_evtatro_register.ShowDialog()

        ' bRegSuccess is read only after the modal registration dialog has closed, so its value at
        ' that moment decides whether the activation entries disappear.
        If bRegSuccess = True Then

            Call XHideActivate()

        End If


    End Sub

    ''' <summary>
    ''' Hides all five shareware-related menu and toolbar items together, then calls
    ''' BASIC_Activating.
    ''' </summary>
    Private Sub XHideActivate()

        ts_Activate.Visible = False
        ts_Orderform.Visible = False
        ts_SeparatorX.Visible = False
        ts_SharewareLabel.Visible = False
        ms_Help_Activate.Visible = False

        Call BASIC_Activating()

    End Sub


    ''' <summary>
    ''' Builds the report in a fixed order: title, nominal size, two status lines, then the bore
    ''' column beside the shaft column, each as label, tab, value. It finishes with the four
    ''' dimensions of the selected list row.
    ''' </summary>
    Private Sub PA_Kopieren()

        Dim sText As String = ""
        Dim selItem As ListViewItem

        Dim strX As String = ""
        sText = sLX_EVTATRO_Print(1) & vbCrLf & vbCrLf
        ' The nominal size is copied with decimal commas, for example "25.4" becomes "25,4" before
        ' " mm" is appended.
        strX = Replace(txt_Nennmass.Text, ".", ",")
        sText = sText & sLX_Main_Header_Label_Buttons(26) & ": " & strX & " mm" & vbCrLf

        sText = sText & ToolStripStatusLabel3.Text & vbCrLf
        sText = sText & ToolStripStatusLabel4.Text & vbCrLf & vbCrLf & vbCrLf

        sText = sText & sLX_Main_Header_Label_Buttons(27) & ":" & vbTab & lbl_B_Nennmass.Text & " " & lbl_B_Passung.Text & vbTab & sLX_Main_Header_Label_Buttons(28) & ":" & vbTab & lbl_W_Nennmass.Text & " " & lbl_W_Passung.Text & vbCrLf & vbCrLf
        sText = sText & Xlbl_B_Tol.Text & vbTab & lbl_B_Tol.Text & vbTab & Xlbl_W_Tol.Text & vbTab & lbl_W_Tol.Text & vbCrLf & vbCrLf
        sText = sText & Xlbl_B_ES.Text & vbTab & lbl_B_ES.Text & vbTab & Xlbl_W_es.Text & vbTab & lbl_W_es.Text & vbCrLf
        sText = sText & Xlbl_B_EI.Text & vbTab & lbl_B_EI.Text & vbTab & Xlbl_W_ei.Text & vbTab & lbl_W_ei.Text & vbCrLf & vbCrLf
        sText = sText & Xlbl_B_max.Text & vbTab & lbl_B_max.Text & vbTab & Xlbl_W_max.Text & vbTab & lbl_W_max.Text & vbCrLf
        sText = sText & Xlbl_B_min.Text & vbTab & lbl_B_min.Text & vbTab & Xlbl_W_min.Text & vbTab & lbl_W_min.Text & vbCrLf & vbCrLf
        sText = sText & Xlbl_B_Mittel.Text & vbTab & lbl_B_Mittel.Text & vbTab & Xlbl_W_Mittel.Text & vbTab & lbl_W_Mittel.Text & vbCrLf
        sText = sText & Xlbl_B_Tol2.Text & vbTab & lbl_B_Tol2.Text & vbTab & Xlbl_W_Tol2.Text & vbTab & lbl_W_Tol2.Text & vbCrLf & vbCrLf & vbCrLf


        ' With no row selected, the method returns here, so nothing reaches the clipboard and no
        ' confirmation appears, although the header text was already built.
        If ListView1.SelectedItems.Count > 0 Then

            selItem = ListView1.SelectedItems(0)
        Else

            selItem = Nothing
            Exit Sub

        End If

        ' Only the first selected row is used, and column headers 1 to 4 are paired with the
        ' subitems of the same index, so the list must have at least five columns.
        sText = sText & ListView1.Columns(1).Text & ":" & vbTab & selItem.SubItems(1).Text & " mm" & vbCrLf
        sText = sText & ListView1.Columns(2).Text & ":" & vbTab & selItem.SubItems(2).Text & " mm" & vbCrLf
        sText = sText & ListView1.Columns(3).Text & ":" & vbTab & selItem.SubItems(3).Text & " mm" & vbCrLf
        sText = sText & ListView1.Columns(4).Text & ":" & vbTab & selItem.SubItems(4).Text & " mm" & vbCrLf

        ' The clipboard is emptied first so that only the plain-text format set next is left on
        ' it.
        Clipboard.Clear()

        Clipboard.SetData(DataFormats.Text, sText)

        MsgBox(sLX_MSG(54, 2), MsgBoxStyle.Information, sLX_MSG(54, 1))

    End Sub

    ''' <summary>
    ''' Page-range, print-to-file, selection and current-page options are switched off, so the
    ''' dialog offers only the printer choice and its settings.
    ''' </summary>
    Private Sub PA_Drucken()

        With PrintDialog1

            .AllowSomePages = False
            .AllowPrintToFile = False
            .AllowSelection = False
            .AllowCurrentPage = False

            If .ShowDialog() = Windows.Forms.DialogResult.OK Then

                ' The document is attached only after the user confirms, and cancelling prints
                ' nothing. The page content comes from PrintDocument1's own print events.
                .Document = PrintDocument1

                PrintDocument1.Print()

            End If

        End With

    End Sub

    ''' <summary>
    ''' The preview uses the same PrintDocument1 as PA_Drucken, so preview and printout match.
    ''' </summary>
    Private Sub PA_Druckvorschau()

        With Me.PrintPreviewDialog1

            .AutoSizeMode = AutoSizeMode.GrowOnly
            .Document = Me.PrintDocument1

            .ShowDialog()

        End With


    End Sub


    Private Sub Language_Set()

        ' Both loaders run before any sLX_ entry is read below, so every caption comes from the
        ' language just loaded.
        LanguageFile_Load()
        TolInfoLoad()

        Me.Text = sLX_General(1)

        ms_File.Text = sLX_Main_MenuBar(1)
        ms_File_Copy.Text = sLX_Main_MenuBar(11)
        ms_File_Print.Text = sLX_Main_MenuBar(12)
        ms_File_Printpreview.Text = sLX_Main_MenuBar(13)
        ms_File_Exit.Text = sLX_Main_MenuBar(14)

        ms_Extras.Text = sLX_Main_MenuBar(2)
        ms_Extras_QuickInfo.Text = sLX_Main_MenuBar(21)
        ms_Extras_ToleranceCalc.Text = sLX_Main_MenuBar(22)

        ms_Settings.Text = sLX_Main_MenuBar(3)
        ms_Settings_Settings.Text = sLX_Main_MenuBar(31)

        ms_Help.Text = sLX_Main_MenuBar(4)
        ms_Help_ShowHelpfile.Text = sLX_Main_MenuBar(41)
        ms_Help_License.Text = sLX_Main_MenuBar(42)
        ms_Help_OrderForm.Text = sLX_Main_MenuBar(43)
        ms_Help_Activate.Text = sLX_Main_MenuBar(44)

        ms_Help_Intro.Text = sLX_Main_MenuBar(45)
        ms_Help_Homepage.Text = sLX_Main_MenuBar(46)
        ms_Help_CheckVersion.Text = sLX_Main_MenuBar(47)
        ms_Help_Info.Text = sLX_Main_MenuBar(48)

        ts_Orderform.Text = sLX_Main_ToolBar(1)
        ts_Activate.Text = sLX_Main_ToolBar(2)

        ' Values below 1 and above 30 both get the same label text. A value of 1 gets its own
        ' text. For a value of 12, the label reads ToolBar(3) & ToolBar(6) & "12" & ToolBar(7).
        Select Case iDateDiff
            Case Is < 1
                ts_SharewareLabel.Text = sLX_Main_ToolBar(3) & sLX_Main_ToolBar(4)
            Case Is = 1
                ts_SharewareLabel.Text = sLX_Main_ToolBar(3) & sLX_Main_ToolBar(5)
            Case 2 To 30
                ts_SharewareLabel.Text = sLX_Main_ToolBar(3) & sLX_Main_ToolBar(6) & iDateDiff.ToString & sLX_Main_ToolBar(7)
            Case Is > 30
                ts_SharewareLabel.Text = sLX_Main_ToolBar(3) & sLX_Main_ToolBar(4)
        End Select

        ts_Exit.Text = sLX_Main_MenuBar(14)
        ts_Copy.Text = sLX_Main_MenuBar(11)
        ts_Print.Text = sLX_Main_MenuBar(12)

        ts_QuickInfo.Text = sLX_Main_MenuBar(21)
        ts_ToleranceCalc.Text = sLX_Main_MenuBar(22)

        ts_Help.Text = sLX_Main_MenuBar(41)


        'Makro Input

        Xlbl_Input.Text = sLX_Main_Header_Label_Buttons(1)
        Xlbl_PS_Auswahl.Text = sLX_Main_Header_Label_Buttons(2)
        Xlbl_PA_Auswahl.Text = sLX_Main_Header_Label_Buttons(3)
        Xlbl_B_Head.Text = sLX_Main_Header_Label_Buttons(4)
        Xlbl_W_Head.Text = sLX_Main_Header_Label_Buttons(5)

        btn_P_anzeigen.Text = sLX_Main_Header_Label_Buttons(6)
        btn_InfoEdit.Text = sLX_Main_Header_Label_Buttons(7)

        RadioButtonPS1.Text = sLX_Main_Header_Label_Buttons(8)
        RadioButtonPS2.Text = sLX_Main_Header_Label_Buttons(9)

        RadioButtonPA1.Text = sLX_Main_Header_Label_Buttons(10)
        RadioButtonPA2.Text = sLX_Main_Header_Label_Buttons(11)
        RadioButtonPA3.Text = sLX_Main_Header_Label_Buttons(12)

        ' Tolerance, max, min, mean and the second tolerance use the same table indexes (13,
        ' 16–19) for bore and shaft. Only the deviation labels differ: 14/15 for the bore and
        ' 20/21 for the shaft.
        Xlbl_B_Tol.Text = sLX_Main_Header_Label_Buttons(13) & ":"
        Xlbl_B_ES.Text = sLX_Main_Header_Label_Buttons(14) & ":"
        Xlbl_B_EI.Text = sLX_Main_Header_Label_Buttons(15) & ":"
        Xlbl_B_max.Text = sLX_Main_Header_Label_Buttons(16) & ":"
        Xlbl_B_min.Text = sLX_Main_Header_Label_Buttons(17) & ":"
        Xlbl_B_Mittel.Text = sLX_Main_Header_Label_Buttons(18) & ":"
        Xlbl_B_Tol2.Text = sLX_Main_Header_Label_Buttons(19) & ":"

        Xlbl_W_Tol.Text = sLX_Main_Header_Label_Buttons(13) & ":"
        Xlbl_W_es.Text = sLX_Main_Header_Label_Buttons(20) & ":"
        Xlbl_W_ei.Text = sLX_Main_Header_Label_Buttons(21) & ":"
        Xlbl_W_max.Text = sLX_Main_Header_Label_Buttons(16) & ":"
        Xlbl_W_min.Text = sLX_Main_Header_Label_Buttons(17) & ":"
        Xlbl_W_Mittel.Text = sLX_Main_Header_Label_Buttons(18) & ":"
        Xlbl_W_Tol2.Text = sLX_Main_Header_Label_Buttons(19) & ":"

    End Sub

    ''' <summary>
    ''' Each of the six values is framed by a marker letter (V, P, U, N, B, D). Its start is the
    ''' first occurrence of that letter anywhere in the page text and its end is the last
    ''' occurrence, not the second.
    ''' </summary>
    Private Sub WebBrowser1_DocumentCompleted(ByVal sender As Object, ByVal e As System.Windows.Forms.WebBrowserDocumentCompletedEventArgs) Handles WebBrowser1.DocumentCompleted

        Dim i As Integer
        Dim j As Integer
        Dim k As Integer
        Dim l As Integer
        Dim m As Integer
        Dim n As Integer

        sVC_Content = WebBrowser1.DocumentText

        ' The positions are module-level and are reset before every search, so a zero after a loop
        ' means the letter was not found.
        iVC_StartPos = 0
        iVC_EndPos = 0

        'Version

        For i = 1 To Len(sVC_Content)

            ' Example: for content "xV1.2Vy", the start is 2 and the end is 6, so Mid(content, 3,
            ' 3) yields "1.2".
            If Mid(sVC_Content, i, 1) = "V" And iVC_StartPos = 0 Then

                iVC_StartPos = i

            ElseIf Mid(sVC_Content, i, 1) = "V" Then

                iVC_EndPos = i

            End If

        Next

        'Checken ob die beiden Zeichen gefunden wurden

        If iVC_StartPos = 0 Or iVC_EndPos = 0 Then

            ' A letter found only once also sets no end position, so it leads here too. Values
            ' parsed before the failure stay assigned, but nothing is saved.
            GoTo NoConnection

        End If

        'Wert auslesen und in String schreiben

        sVC_VersionServer = Mid(sVC_Content, iVC_StartPos + 1, (iVC_EndPos - iVC_StartPos - 1))


        'Preis für Download

        iVC_StartPos = 0
        iVC_EndPos = 0

        ' The same first/last scan repeats for each following marker letter. Every one must be
        ' present, or the handler jumps to NoConnection before saving.
        For j = 1 To Len(sVC_Content)

            If Mid(sVC_Content, j, 1) = "P" And iVC_StartPos = 0 Then

                iVC_StartPos = j

            ElseIf Mid(sVC_Content, j, 1) = "P" Then

                iVC_EndPos = j

            End If

        Next

        'Checken ob die beiden Zeichen gefunden wurden

        If iVC_StartPos = 0 Or iVC_EndPos = 0 Then

            GoTo NoConnection

        End If

        'Wert auslesen und in String schreiben

        sVC_Price = Mid(sVC_Content, iVC_StartPos + 1, (iVC_EndPos - iVC_StartPos - 1))


        'UVP

        iVC_StartPos = 0
        iVC_EndPos = 0

        For k = 1 To Len(sVC_Content)

            If Mid(sVC_Content, k, 1) = "U" And iVC_StartPos = 0 Then

                iVC_StartPos = k

            ElseIf Mid(sVC_Content, k, 1) = "U" Then

                iVC_EndPos = k

            End If

        Next

        'Checken ob die beiden Zeichen gefunden wurden

        If iVC_StartPos = 0 Or iVC_EndPos = 0 Then

            GoTo NoConnection

        End If

        'Wert auslesen und in String schreiben

        sVC_UPrice = Mid(sVC_Content, iVC_StartPos + 1, (iVC_EndPos - iVC_StartPos - 1))


        'NN

        iVC_StartPos = 0
        iVC_EndPos = 0

        For l = 1 To Len(sVC_Content)

            If Mid(sVC_Content, l, 1) = "N" And iVC_StartPos = 0 Then

                iVC_StartPos = l

            ElseIf Mid(sVC_Content, l, 1) = "N" Then

                iVC_EndPos = l

            End If

        Next

        'Checken ob die beiden Zeichen gefunden wurden

        If iVC_StartPos = 0 Or iVC_EndPos = 0 Then

            GoTo NoConnection

        End If

        'Wert auslesen und in String schreiben

        sVC_NN = Mid(sVC_Content, iVC_StartPos + 1, (iVC_EndPos - iVC_StartPos - 1))


        'B

        iVC_StartPos = 0
        iVC_EndPos = 0

        For m = 1 To Len(sVC_Content)

            If Mid(sVC_Content, m, 1) = "B" And iVC_StartPos = 0 Then

                iVC_StartPos = m

            ElseIf Mid(sVC_Content, m, 1) = "B" Then

                iVC_EndPos = m

            End If

        Next

        'Checken ob die beiden Zeichen gefunden wurden

        If iVC_StartPos = 0 Or iVC_EndPos = 0 Then

            GoTo NoConnection

        End If

        'Wert auslesen und in String schreiben

        sVC_Post = Mid(sVC_Content, iVC_StartPos + 1, (iVC_EndPos - iVC_StartPos - 1))


        'D

        iVC_StartPos = 0
        iVC_EndPos = 0

        For n = 1 To Len(sVC_Content)

            If Mid(sVC_Content, n, 1) = "D" And iVC_StartPos = 0 Then

                iVC_StartPos = n

            ElseIf Mid(sVC_Content, n, 1) = "D" Then

                iVC_EndPos = n

            End If

        Next

        'Checken ob die beiden Zeichen gefunden wurden

        If iVC_StartPos = 0 Or iVC_EndPos = 0 Then

            GoTo NoConnection

        End If

        'Wert auslesen und in String schreiben

        sVC_DB_Version = Mid(sVC_Content, iVC_StartPos + 1, (iVC_EndPos - iVC_StartPos - 1))


        ' Reached only when all six values were extracted, so the ini file is never written from a
        ' partial parse.
        Ini_Save(sAppDataFolder & "\FitSelector\evtatro.ini")


        'Check Version
        If bUpdateCheck_ShowMessage = True Then

            ' The version strings are compared as exact text. A match produces a message only for
            ' a manual check.
            If sVC_Version = sVC_VersionServer Then

                If bUpdateCheck_manuell = True Then

                    MsgBox(sLX_MSG(107, 2) & sVC_Version & sLX_MSG(107, 3), MsgBoxStyle.Information, sLX_MSG(107, 1))

                End If

            Else

                If bShareware = False Then

                    If Mid(sVC_Version, 1, 2) = Mid(sVC_VersionServer, 1, 2) Then

                        MsgBox(sLX_MSG(108, 2) & sVC_Version & sLX_MSG(108, 3) & vbCrLf & sLX_MSG(108, 4) & sVC_VersionServer & sLX_MSG(108, 5) & vbCrLf & vbCrLf & sLX_MSG(108, 8), MsgBoxStyle.Information, sLX_MSG(108, 1))

                    Else

                        MsgBox(sLX_MSG(108, 2) & sVC_Version & sLX_MSG(108, 3) & vbCrLf & sLX_MSG(108, 4) & sVC_VersionServer & sLX_MSG(108, 5) & vbCrLf & vbCrLf & sLX_MSG(108, 6) & vbCrLf & sLX_MSG(108, 7) & vbCrLf & sLX_MSG(108, 8), MsgBoxStyle.Information, sLX_MSG(108, 1))

                    End If

                Else

                    ' Shareware users always get the shorter mismatch message, whatever the
                    ' version prefix.
                    MsgBox(sLX_MSG(108, 2) & sVC_Version & sLX_MSG(108, 3) & vbCrLf & sLX_MSG(108, 4) & sVC_VersionServer & sLX_MSG(108, 5) & vbCrLf & vbCrLf & sLX_MSG(108, 8), MsgBoxStyle.Information, sLX_MSG(108, 1))

                End If

            End If

        End If

        Exit Sub

' A failed parse is reported only during a manual check. Otherwise it passes silently.
NoConnection:

        If bUpdateCheck_manuell = True Then

            MsgBox(sLX_MSG(109, 2), MsgBoxStyle.Information, sLX_MSG(109, 1))

        End If

    End Sub

End Class
