' Shows the hole and shaft tolerance details of the fit row picked in ListView1 and keeps the
' tolerance-field drawing in step with that choice. When the selection changes, the handler reads
' the row's subitems, works out the limits from the nominal size in dDNenn, writes them to the
' labels and keeps them in form-level fields. It then looks up info text for the fit and stores
' three scaled clearance values for ToleranzfelderShow. ResultsClear blanks the labels, and
' OnPaint redraws from whatever values the last selection stored.
Partial Public Class frm_rtol_main
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Only the label texts and the info box are reset; the numeric fields and dLV_Wert values keep
    ''' the last selection's values.
    ''' </summary>
    Private Sub ResultsClear()
        lbl_B_Nennmass.Text = "-"
        lbl_B_Passung.Text = ""
        lbl_B_Tol.Text = "-"
        lbl_B_ES.Text = "-"
        lbl_B_EI.Text = "-"
        lbl_B_max.Text = "-"
        lbl_B_min.Text = "-"
        lbl_B_Mittel.Text = "-"
        lbl_B_Tol2.Text = "-"

        lbl_W_Nennmass.Text = "-"
        lbl_W_Passung.Text = ""
        lbl_W_Tol.Text = "-"
        lbl_W_es.Text = "-"
        lbl_W_ei.Text = "-"
        lbl_W_max.Text = "-"
        lbl_W_min.Text = "-"
        lbl_W_Mittel.Text = "-"
        lbl_W_Tol2.Text = "-"

        txt_Info.Text = ""

    End Sub

    'ListView Auswahl festlegen
    Public Sub LV_SelectFocus(ByVal ListView As ListView, ByVal Index As Integer, Optional ByVal RemoveSelection As Boolean = True)
        With ListView

            ' With an empty list, Count - 1 is -1, so Index ends at -1; the check below then skips
            ' selecting, but the list still takes focus.
            If Index < 0 Then Index = 0
            If Index > .Items.Count - 1 Then Index = .Items.Count - 1
            If RemoveSelection Then .SelectedItems.Clear()

            .Focus()
            If Index >= 0 AndAlso Index < .Items.Count Then
                With .Items(Index)
                    .Selected = True
                    .EnsureVisible()
                    .Focused = True
                End With
            End If
        End With
    End Sub

    'ListView Auswahländerung
    Private Sub ListView1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListView1.SelectedIndexChanged
        Dim itmx As ListViewItem

        ' Also fires when the selection is only cleared; in that case nothing is updated and the
        ' labels keep their old values.
        If ListView1.SelectedItems.Count > 0 Then
            itmx = ListView1.SelectedItems(0)
        Else
            itmx = Nothing
            Exit Sub
        End If

        ' Kept so btn_InfoEdit_Click can reselect this same row after the dialog closes.
        iLV_SelectedIndex = itmx.Index

        'Maßtoleranz auslesen
        lbl_B_Nennmass.Text = dDNenn.ToString("0.#####")
        lbl_B_Passung.Text = itmx.SubItems(5).Text
        dB_ES = CDec(itmx.SubItems(6).Text)
        dB_EI = CDec(itmx.SubItems(7).Text)
        ' Example: dDNenn 20, ES 0.021, EI 0 gives Tol 0.021, max 20.021, min 20, Tol2 0.0105 and
        ' Mittel 20.0105.
        dB_Tol = dB_ES - dB_EI
        dB_max = dDNenn + dB_ES
        dB_min = dDNenn + dB_EI
        dB_Tol2 = dB_Tol / 2
        dB_Mittel = dB_max - dB_Tol2

        lbl_B_Tol.Text = dB_Tol.ToString("0.00000") & " mm"
        ' Only values above zero get an explicit plus; zero prints bare, and negatives already
        ' carry their minus sign.
        If dB_ES > 0 Then
            lbl_B_ES.Text = "+" & dB_ES.ToString("0.00000") & " mm"
        Else
            lbl_B_ES.Text = dB_ES.ToString("0.00000") & " mm"
        End If
        If dB_EI > 0 Then
            lbl_B_EI.Text = "+" & dB_EI.ToString("0.00000") & " mm"
        Else
            lbl_B_EI.Text = dB_EI.ToString("0.00000") & " mm"
        End If
        lbl_B_max.Text = dB_max.ToString("0.00000") & " mm"
        lbl_B_min.Text = dB_min.ToString("0.00000") & " mm"
        lbl_B_Mittel.Text = dB_Mittel.ToString("0.00000") & " mm"
        lbl_B_Tol2.Text = "±" & dB_Tol2.ToString("0.00000") & " mm"

        'Wellentoleranz auslesen
        lbl_W_Nennmass.Text = dDNenn.ToString("0.#####")
        lbl_W_Passung.Text = itmx.SubItems(8).Text
        dW_es = CDec(itmx.SubItems(9).Text)
        dW_ei = CDec(itmx.SubItems(10).Text)
        dW_Tol = dW_es - dW_ei
        dW_max = dDNenn + dW_es
        dW_min = dDNenn + dW_ei
        dW_Tol2 = dW_Tol / 2
        dW_Mittel = dW_max - dW_Tol2

        lbl_W_Tol.Text = dW_Tol.ToString("0.00000") & " mm"
        If dW_es > 0 Then
            lbl_W_es.Text = "+" & dW_es.ToString("0.00000") & " mm"
        Else
            lbl_W_es.Text = dW_es.ToString("0.00000") & " mm"
        End If
        If dW_ei > 0 Then
            lbl_W_ei.Text = "+" & dW_ei.ToString("0.00000") & " mm"
        Else
            lbl_W_ei.Text = dW_ei.ToString("0.00000") & " mm"
        End If
        lbl_W_max.Text = dW_max.ToString("0.00000") & " mm"
        lbl_W_min.Text = dW_min.ToString("0.00000") & " mm"
        lbl_W_Mittel.Text = dW_Mittel.ToString("0.00000") & " mm"
        lbl_W_Tol2.Text = "±" & dW_Tol2.ToString("0.00000") & " mm"

        'Info auslesen
        bInfoVorhanden = False
        sPassung = itmx.SubItems(0).Text
        ' The bound is inclusive, so iTolInfoCount counts as the last valid row, and a later match
        ' overwrites an earlier one.
        For i = 0 To iTolInfoCount
            If sTolInfo(i, 1) = sPassung Then
                iTolInfoIndex = i
                bInfoVorhanden = True
                txt_Info.Text = sLX_Main_Header_Label_Buttons(22) & sTolInfo(iTolInfoIndex, 1) & ": " & sTolInfo(iTolInfoIndex, 2) _
                    & vbNewLine & sLX_Main_Header_Label_Buttons(23) & ": " & sTolInfo(iTolInfoIndex, 3)
            End If
        Next

        ' Without this, info from the previously selected fit would stay on screen.
        If bInfoVorhanden = False Then txt_Info.Text = ""

        'Im Zeichnungsfenster sichtbar machen
        dLV_Wert1 = CDbl(itmx.SubItems(1).Text) * 1000 'Maximale Lochspiel auslesen [mm]
        dLV_Wert2 = CDbl(itmx.SubItems(2).Text) * 1000 'Minimale Lochspiel auslesen [mm]
        dLV_Wert3 = CDbl(itmx.SubItems(3).Text) * 1000 'Mittleres Lochspiel auslesen [mm]

        ToleranzfelderShow()
    End Sub

    'Passungs-Info bearbeiten
    Private Sub btn_InfoEdit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_InfoEdit.Click
        frm_evtatro_infoedit.ShowDialog()
        ' Clearing and then reselecting the row raises SelectedIndexChanged again, so the info
        ' text, possibly edited in the dialog, is read anew.
        LV_SelectFocus(ListView1, iLV_SelectedIndex, True)

    End Sub

    ''' <summary>
    ''' Redraws the tolerance fields on every paint, using the values stored by the last selection.
    ''' </summary>
    Protected Overrides Sub OnPaint(ByVal e As System.Windows.Forms.PaintEventArgs)

        'Zeichnungfenster
        ToleranzfelderShow()

    End Sub

End Class
