''' <summary>
''' Shows the limit deviations, tolerance, maximum, minimum and mean size for one hole or shaft
''' tolerance field at a typed nominal size. State is shared through outer variables: iQ_BW picks
''' hole (1) or shaft (2) mode, and iQ_B_Index and iQ_W_Index hold the chosen field as a 1-based
''' index into the sBPM or sWPM name lists and the matching deviation tables. Load sets captions,
''' defaults each index, fills the combo and copies the nominal size from the main form. The radio
''' buttons refill the combo, a combo pick updates the index, and each size or selection change runs
''' ShowResults to recompute the labels.
''' </summary>
Public Class frm_evtatro_quickshow

    Private Sub frm_evtatro_quickshow_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim i As Integer

        Me.ClientSize = New System.Drawing.Size(328, 409)


        Call Language_Set()

        ' Zero means no field chosen yet; the scan leaves the index at the last entry named "H7",
        ' or at 0 if none exists.
        If iQ_B_Index = 0 Then
            For i = 1 To iBPM_Anz
                If sBPM(i) = "H7" Then
                    iQ_B_Index = i
                End If
            Next
        End If
        If iQ_W_Index = 0 Then
            For i = 1 To iWPM_Anz
                If sWPM(i) = "h6" Then
                    iQ_W_Index = i
                End If
            Next
        End If


        ' Setting SelectedItem inside Fill_Combo_P can raise SelectedIndexChanged, which also
        ' calls ShowResults.
        Call Fill_Combo_P()
        txt_Nennmass.Text = frm_rtol_main.txt_Nennmass.Text


    End Sub

    Private Sub RadioButtonPS1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButtonPS1.CheckedChanged

        ' Returns early when hole mode is already active, so the list is not rebuilt for nothing.
        If iQ_BW = 1 Then Exit Sub

        iQ_BW = 1
        Call Fill_Combo_P()

    End Sub

    Private Sub RadioButtonPS2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButtonPS2.CheckedChanged

        If iQ_BW = 2 Then Exit Sub

        iQ_BW = 2
        Call Fill_Combo_P()

    End Sub


    ''' <summary>
    ''' Lets digits and Backspace through and allows one decimal point. A comma becomes a point
    ''' unless the text already has one, so Val in ShowResults, which only reads the point as a
    ''' decimal separator, parses it. Every other key is discarded.
    ''' </summary>
    Private Sub txt_Nennmass_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txt_Nennmass.KeyPress
        Dim iChar As Integer
        Dim sTxt As String

        sTxt = txt_Nennmass.Text
        iChar = Asc(e.KeyChar)

        If iChar >= 48 And iChar <= 57 Then
            Exit Sub
        Else

            '   Back
            If iChar = 8 Then
                Exit Sub
            Else

                '   Punkt
                If iChar = 46 Then
                    If InStr(sTxt, ".") Then
                        e.Handled = True
                        Exit Sub
                    End If
                Else
                    '   Komma
                    If iChar = 44 Then
                        If InStr(sTxt, ".") Then
                            e.Handled = True
                            Exit Sub
                        End If

                        e.KeyChar = Chr(46)
                    Else
                        e.Handled = True
                    End If
                End If
            End If
        End If
    End Sub

    Private Sub txt_Nennmass_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txt_Nennmass.TextChanged
        ShowResults()
    End Sub


    Private Sub Fill_Combo_P()
        Dim i As Integer

        ' Clearing first stops hole and shaft names from piling up when the mode switches.
        ComboBox_P.Items.Clear()

        Select Case iQ_BW

            Case 1
                Xlbl_Head.Text = sLX_QI(4)

                Xlbl_ES.Text = sLX_Main_Header_Label_Buttons(14) & ":"
                Xlbl_EI.Text = sLX_Main_Header_Label_Buttons(15) & ":"

                For i = 1 To iBPM_Anz
                    ComboBox_P.Items.Add(sBPM(i))
                Next

                ' With no stored field, the default name is selected; otherwise the stored index
                ' is mapped back to its name, so the choice survives a mode switch.
                If iQ_B_Index = 0 Then
                    ComboBox_P.SelectedItem = "H7"
                Else
                    ComboBox_P.SelectedItem = sBPM(iQ_B_Index)
                End If

                iQ_BW_ComboPointer = ComboBox_P.SelectedIndex

            ' Shaft mode mirrors the hole branch, using the shaft lists and label captions 20 and
            ' 21. Any other iQ_BW value leaves the list empty.
            Case 2
                Xlbl_Head.Text = sLX_QI(5)

                Xlbl_ES.Text = sLX_Main_Header_Label_Buttons(20) & ":"
                Xlbl_EI.Text = sLX_Main_Header_Label_Buttons(21) & ":"

                For i = 1 To iWPM_Anz
                    ComboBox_P.Items.Add(sWPM(i))
                Next

                If iQ_W_Index = 0 Then
                    ComboBox_P.SelectedItem = "h6"
                Else
                    ComboBox_P.SelectedItem = sWPM(iQ_W_Index)
                End If

                iQ_BW_ComboPointer = ComboBox_P.SelectedIndex

        End Select

        ComboBox_P.Sorted = True

    End Sub


    Private Sub ComboBox_P_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox_P.SelectedIndexChanged

        Dim i As Integer

        Select Case iQ_BW

            Case 1
                '   Suchen des Toleranzfeldes
                For i = 1 To iBPM_Anz
                    If ComboBox_P.SelectedItem = sBPM(i) Then
                        iQ_B_Index = i
                    End If
                Next

            Case 2
                '   Suchen des Toleranzfeldes
                For i = 1 To iWPM_Anz
                    If ComboBox_P.SelectedItem = sWPM(i) Then
                        iQ_W_Index = i
                    End If
                Next

        End Select

        Call ShowResults()


    End Sub

    Private Sub ShowResults()

        Dim Nennmass As Decimal
        Dim i As Integer


        '   Eingabe Nennmaß
        Nennmass = Val(txt_Nennmass.Text)

        '   Anzeige Nennmaß
        lbl_Nennmass.Text = Nennmass.ToString("0.#####")

#Region "CheckExceptions"

        ' Above 10 the text is reset to "10" and the method exits. The reset raises TextChanged,
        ' which recomputes with 10.
        If bShareware = True Then
            If Nennmass > 10 Then
                MsgBox(sLX_MSG(52, 2) & vbCrLf & sLX_MSG(52, 3), MsgBoxStyle.OkOnly Or MsgBoxStyle.Critical, sLX_MSG(52, 1))
                txt_Nennmass.Text = "10"
                Exit Sub
            End If

        End If

#End Region


        '   Sortieren nach typischen Durchmessern
        i = 25
        If Nennmass <= 500 Then i = 24
        If Nennmass <= 450 Then i = 23
        If Nennmass <= 400 Then i = 22
        If Nennmass <= 355 Then i = 21
        If Nennmass <= 315 Then i = 20
        If Nennmass <= 280 Then i = 19
        If Nennmass <= 250 Then i = 18
        If Nennmass <= 225 Then i = 17
        If Nennmass <= 200 Then i = 16
        If Nennmass <= 180 Then i = 15
        If Nennmass <= 160 Then i = 14
        If Nennmass <= 140 Then i = 13
        If Nennmass <= 120 Then i = 12
        If Nennmass <= 100 Then i = 11
        If Nennmass <= 80 Then i = 10
        If Nennmass <= 65 Then i = 9
        If Nennmass <= 50 Then i = 8
        If Nennmass <= 40 Then i = 7
        If Nennmass <= 30 Then i = 6
        If Nennmass <= 24 Then i = 5
        If Nennmass <= 18 Then i = 4
        If Nennmass <= 14 Then i = 3
        If Nennmass <= 10 Then i = 2
        If Nennmass <= 6 Then i = 1
        If Nennmass <= 3 Then i = 0

#Region "CheckExceptions"

        ' Band 25 has no use here: the size is clamped to 500 with band 24. Rewriting the text
        ' re-enters ShowResults through TextChanged before this call finishes.
        If Nennmass > 500 Then
            Nennmass = 500
            i = 24
            txt_Nennmass.Text = "500"
            MsgBox(sLX_MSG(53, 2), MsgBoxStyle.OkOnly Or MsgBoxStyle.Critical, sLX_MSG(53, 1))
        End If

#End Region

        Select Case iQ_BW

            Case 1

                '   Berechnen mit Bohrung
                lbl_W_Passung.Visible = False

                lbl_B_Passung.Text = sBPM(iQ_B_Index)
                lbl_B_Passung.Visible = True

                ' The deviation tables take the field index first and the size band second; hole
                ' and shaft each have their own pair.
                dQ_ES = dBES(iQ_B_Index, i)
                dQ_EI = dBEI(iQ_B_Index, i)

            Case 2

                '   Berechnen mit Welle
                lbl_B_Passung.Visible = False

                lbl_W_Passung.Text = sWPM(iQ_W_Index)
                lbl_W_Passung.Visible = True

                dQ_ES = dWes(iQ_W_Index, i)
                dQ_EI = dWei(iQ_W_Index, i)

        End Select

        ' If the table gives ES = 0.021 and EI = 0 at size 25, then Tol = 0.021, max = 25.021, min
        ' = 25, Tol2 = 0.0105 and the mean = 25.0105, halfway between max and min.
        dQ_Tol = dQ_ES - dQ_EI
        dQ_max = Nennmass + dQ_ES
        dQ_min = Nennmass + dQ_EI
        dQ_Tol2 = dQ_Tol / 2
        dQ_Mittel = dQ_max - dQ_Tol2

        lbl_Tol.Text = dQ_Tol.ToString("0.00000") & " mm"
        ' Only positive values get an explicit "+". Zero shows unsigned, and negatives already
        ' carry "-" from ToString.
        If dQ_ES > 0 Then
            lbl_ES.Text = "+" & dQ_ES.ToString("0.00000") & " mm"
        Else
            lbl_ES.Text = dQ_ES.ToString("0.00000") & " mm"
        End If
        If dQ_EI > 0 Then
            lbl_EI.Text = "+" & dQ_EI.ToString("0.00000") & " mm"
        Else
            lbl_EI.Text = dQ_EI.ToString("0.00000") & " mm"
        End If
        lbl_max.Text = dQ_max.ToString("0.00000") & " mm"
        lbl_min.Text = dQ_min.ToString("0.00000") & " mm"
        lbl_Mittel.Text = dQ_Mittel.ToString("0.00000") & " mm"

        lbl_Tol2.Text = "±" & dQ_Tol2.ToString("0.00000") & " mm"

    End Sub


    Private Sub ComboBox_P_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles ComboBox_P.KeyPress
        ' Typing into the combo is blocked, so a field can only be picked from the list and always
        ' matches a known name.
        e.Handled = True

    End Sub

    Private Sub btn_OK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_OK.Click

        Me.Close()

    End Sub

    ''' <summary>
    ''' Captions come from language tables loaded elsewhere; the ES and EI captions depend on the
    ''' mode and are set in Fill_Combo_P instead.
    ''' </summary>
    Private Sub Language_Set()

        Me.Text = sLX_General(1)

        lbl_Head.Text = sLX_QI(1)
        Xlbl_PS_Auswahl.Text = sLX_QI(2)
        Xlbl_Input.Text = sLX_QI(3)
        RadioButtonPS1.Text = sLX_QI(6)
        RadioButtonPS2.Text = sLX_QI(7)

        Xlbl_Tol.Text = sLX_Main_Header_Label_Buttons(13) & ":"
        Xlbl_max.Text = sLX_Main_Header_Label_Buttons(16) & ":"
        Xlbl_min.Text = sLX_Main_Header_Label_Buttons(17) & ":"
        Xlbl_Mittel.Text = sLX_Main_Header_Label_Buttons(18) & ":"
        Xlbl_Tol2.Text = sLX_Main_Header_Label_Buttons(19) & ":"

        btn_OK.Text = sLX_General(10)

    End Sub

End Class
