' Fills the form's result list with hole/shaft fit combinations for the nominal size typed into
' txt_Nennmass. Fill_LV reads the size and picks a row of the deviation tables by size band. It
' builds the columns for the fit type in iPArt, then walks the combination block chosen by iEBEW
' and iPArt. For each hole/shaft pair it looks up the deviations by name, computes limit sizes and
' clearance or interference, and adds a row only when the pair really gives that fit type. It then
' selects the first row or calls ResultsClear, and shades the rows alternately, leaving the last
' computed limits in fields declared outside the method.
Partial Public Class frm_rtol_main
    Inherits System.Windows.Forms.Form

#Region "private methods"
    ''' <summary>
    ''' Rebuilds ListView1 completely on each call. Before it runs, the name lists sBPM and sWPM,
    ''' the tables dBES, dBEI, dWes and dWei, the combination array sEBEW_Combi with its counts, and
    ''' the selectors iEBEW and iPArt must already be set. The size and all intermediate results are
    ''' written to fields shared with the rest of the form.
    ''' </summary>
    Private Sub Fill_LV()
        '########################################################################
        '################   wird nach der Eingabe der richtigen   ###############
        '################    Nennmaßes aufgerufen und            ###############
        '################    füllt das Listview mit der Paarung  ###############

        dDNenn = Val(txt_Nennmass.Text)

        '##############   Begrenzung in der Shareware-Version   #################
        If bShareware Then
            ' Val reads only a leading numeric part and gives 0 for text that does not start with
            ' a number, so empty or non-numeric input passes this check and falls into the
            ' smallest size band.
            If dDNenn > 10 Then
                ' Message text and title come from entry 52 of the sLX_MSG language table.
                MsgBox(sLX_MSG(52, 2) & vbNewLine & sLX_MSG(52, 3), MsgBoxStyle.Critical, sLX_MSG(52, 1))
                ' Only the text box is reset here; dDNenn keeps the rejected value until the
                ' method runs again.
                txt_Nennmass.Text = "10"
                ' Leaves before Clear is called, so ListView1 keeps the rows from the previous
                ' call.
                Exit Sub
            End If
        End If
        '############################################################################

        '######   festlegen der Abhängigkeit zwischen Nennmaß und ############
        '######   Abmaßen aus der BP-Tabelle                      ############
        Dim iAbmKlassZeile As Integer = 25

        ' Each later test overrides the earlier one and the limits fall, so the last true test
        ' wins: the row is the smallest band whose upper limit is at least dDNenn. Example: 37
        ' passes <= 40 (row 7) but fails <= 30, so row 7. Bounds are inclusive, so exactly 40 is
        ' row 7 and 40.01 is row 8. Sizes above 500 keep the default 25, which the clamp further
        ' down replaces with 24.
        If dDNenn <= 500 Then iAbmKlassZeile = 24
        If dDNenn <= 450 Then iAbmKlassZeile = 23
        If dDNenn <= 400 Then iAbmKlassZeile = 22
        If dDNenn <= 355 Then iAbmKlassZeile = 21
        If dDNenn <= 315 Then iAbmKlassZeile = 20
        If dDNenn <= 280 Then iAbmKlassZeile = 19
        If dDNenn <= 250 Then iAbmKlassZeile = 18
        If dDNenn <= 225 Then iAbmKlassZeile = 17
        If dDNenn <= 200 Then iAbmKlassZeile = 16
        If dDNenn <= 180 Then iAbmKlassZeile = 15
        If dDNenn <= 160 Then iAbmKlassZeile = 14
        If dDNenn <= 140 Then iAbmKlassZeile = 13
        If dDNenn <= 120 Then iAbmKlassZeile = 12
        If dDNenn <= 100 Then iAbmKlassZeile = 11
        If dDNenn <= 80 Then iAbmKlassZeile = 10
        If dDNenn <= 65 Then iAbmKlassZeile = 9
        If dDNenn <= 50 Then iAbmKlassZeile = 8
        If dDNenn <= 40 Then iAbmKlassZeile = 7
        If dDNenn <= 30 Then iAbmKlassZeile = 6
        If dDNenn <= 24 Then iAbmKlassZeile = 5
        If dDNenn <= 18 Then iAbmKlassZeile = 4
        If dDNenn <= 14 Then iAbmKlassZeile = 3
        If dDNenn <= 10 Then iAbmKlassZeile = 2
        If dDNenn <= 6 Then iAbmKlassZeile = 1
        ' Zero and negative sizes, including text that Val read as 0, end up in row 0.
        If dDNenn <= 3 Then iAbmKlassZeile = 0

        ' Clear removes the columns as well as the items, so the full column set is added again on
        ' every call.
        With ListView1
            .Clear()
            ' Columns and subitems are only visible in Details view.
            .View = View.Details
            .GridLines = True

            .ShowGroups = False
            ' Lets a click anywhere in a row select the whole combination, not just its first
            ' cell.
            .FullRowSelect = True
            .HeaderStyle = ColumnHeaderStyle.Clickable
            .MultiSelect = False

            ' Column 0 holds the combination name. The four value columns that follow must stay in
            ' the same order as the SubItems added per row below, so header order and value order
            ' have to change together.
            .Columns.Add(sLX_LV_Header(1), 60, HorizontalAlignment.Center)

            ' The header indices differ per fit type because the values shown in the value columns
            ' differ. An iPArt outside 1 to 3 leaves only the first column, and the inner Select
            ' Case blocks then add no rows.
            Select Case iPArt
                Case 1
                    .Columns.Add(sLX_LV_Header(5), 84, HorizontalAlignment.Center)
                    .Columns.Add(sLX_LV_Header(3), 84, HorizontalAlignment.Center)
                    .Columns.Add(sLX_LV_Header(4), 83, HorizontalAlignment.Center)
                    .Columns.Add(sLX_LV_Header(2), 83, HorizontalAlignment.Center)

                    '# Details der Passung (1)
                    .Columns.Add("B", 0, HorizontalAlignment.Center)
                    ' Together with B, these zero-width columns carry per-row data that is not
                    ' visible: hole name, its upper and lower deviation, then shaft name and its
                    ' upper and lower deviation. This matches the order in which each row adds
                    ' them.
                    .Columns.Add("B_ES", 0, HorizontalAlignment.Center)
                    .Columns.Add("B_EI", 0, HorizontalAlignment.Center)
                    .Columns.Add("W", 0, HorizontalAlignment.Center)
                    .Columns.Add("W_es", 0, HorizontalAlignment.Center)
                    .Columns.Add("W_ei", 0, HorizontalAlignment.Center)

                Case 2
                    .Columns.Add(sLX_LV_Header(5), 84, HorizontalAlignment.Center)
                    .Columns.Add(sLX_LV_Header(3), 84, HorizontalAlignment.Center)
                    .Columns.Add(sLX_LV_Header(7), 83, HorizontalAlignment.Center)
                    .Columns.Add(sLX_LV_Header(2), 83, HorizontalAlignment.Center)

                    '# Details der Passung (2)
                    .Columns.Add("B", 0, HorizontalAlignment.Center)
                    ' Same six hidden columns as for the clearance type, so the detail data sits
                    ' at the same column positions for every fit type.
                    .Columns.Add("B_ES", 0, HorizontalAlignment.Center)
                    .Columns.Add("B_EI", 0, HorizontalAlignment.Center)
                    .Columns.Add("W", 0, HorizontalAlignment.Center)
                    .Columns.Add("W_es", 0, HorizontalAlignment.Center)
                    .Columns.Add("W_ei", 0, HorizontalAlignment.Center)

                Case 3
                    .Columns.Add(sLX_LV_Header(7), 84, HorizontalAlignment.Center)
                    .Columns.Add(sLX_LV_Header(3), 84, HorizontalAlignment.Center)
                    .Columns.Add(sLX_LV_Header(6), 83, HorizontalAlignment.Center)
                    .Columns.Add(sLX_LV_Header(2), 83, HorizontalAlignment.Center)

                    '# Details der Passung (3)
                    .Columns.Add("B", 0, HorizontalAlignment.Center)
                    ' Hidden detail columns again, in the same positions as in the other two
                    ' cases.
                    .Columns.Add("B_ES", 0, HorizontalAlignment.Center)
                    .Columns.Add("B_EI", 0, HorizontalAlignment.Center)
                    .Columns.Add("W", 0, HorizontalAlignment.Center)
                    .Columns.Add("W_es", 0, HorizontalAlignment.Center)
                    .Columns.Add("W_ei", 0, HorizontalAlignment.Center)
            End Select

            '###########   Begrenzung in der Vollversion   ###########
            If dDNenn > 500 Then
                ' The clamp runs after the columns are built but before any row is computed, so
                ' larger input is calculated at 500 using row 24, the band ending at 500. When
                ' bShareware is set, anything over 10 has already returned above.
                dDNenn = 500
                iAbmKlassZeile = 24
                txt_Nennmass.Text = "500"
                ' Message text and title come from entry 53 of sLX_MSG; the list is still filled
                ' after the message.
                MsgBox(sLX_MSG(53, 2), MsgBoxStyle.Critical, sLX_MSG(53, 1))
            End If
            '######################################################################

            '############# Angezeigte Passung bei "Einheitsbohrung" ################

            Select Case iEBEW
                ' iEBEW selects the combination blocks. Value 1 uses first indices 0 to 2 of
                ' sEBEW_Combi and value 2 uses 3 to 5, one block per fit type. Any other value
                ' adds no rows and leads to ResultsClear.
                Case 1
                    '###########   EBEW     #################
                    ToolStripStatusLabel3.Text = sLX_Main_Header_Label_Buttons(24) & ": " & sLX_Main_Header_Label_Buttons(8)
                    Select Case iPArt
                        Case 1
                            '################### EBEW - Schiebe #############

                            ToolStripStatusLabel4.Text = sLX_Main_Header_Label_Buttons(25) & ": " & sLX_Main_Header_Label_Buttons(10)

                            ' iAnzEB_SP is the number of entries used in block 0, and zero leaves
                            ' the loop empty. Each entry holds the hole name at third index 0 and
                            ' the shaft name at third index 1.
                            For I_1 As Integer = 0 To iAnzEB_SP - 1

                                '######## PASSUNGS-ABMASSE aus der Toleranzklassen-Tabelle ################
                                iBPM_Pointer = 0
                                ' Linear search over the 1-based name list in which the first
                                ' exact match wins. The comparison is not trimmed, so surrounding
                                ' spaces must match too. With no match the pointer stays 0 and
                                ' index 0 of the deviation tables is read.
                                For i_BPM As Integer = 1 To iBPM_Anz
                                    If sBPM(i_BPM) = sEBEW_Combi(0, I_1, 0) Then
                                        iBPM_Pointer = i_BPM
                                        Exit For
                                    End If
                                Next

                                ' Same search for the shaft name in sWPM, with the same fallback
                                ' to 0.
                                iWPM_Pointer = 0
                                For i_WPM As Integer = 1 To iWPM_Anz
                                    If sWPM(i_WPM) = sEBEW_Combi(0, I_1, 1) Then
                                        iWPM_Pointer = i_WPM
                                        Exit For
                                    End If
                                Next

                                ' Each limit is the nominal size plus a signed deviation. Example:
                                ' size 20 with hole deviations +0.021 and 0 gives 20.021 and
                                ' 20.000; shaft deviations -0.020 and -0.033 give 19.980 and
                                ' 19.967.
                                dDBohrungMax = dDNenn + dBES(iBPM_Pointer, iAbmKlassZeile)
                                dDBohrungMin = dDNenn + dBEI(iBPM_Pointer, iAbmKlassZeile)

                                dDWelleMax = dDNenn + dWes(iWPM_Pointer, iAbmKlassZeile)
                                dDWelleMin = dDNenn + dWei(iWPM_Pointer, iAbmKlassZeile)

                                ' Largest clearance is largest hole minus smallest shaft, and
                                ' smallest clearance is the reverse. With the numbers above:
                                ' 20.021 - 19.967 = 0.054 and 20.000 - 19.980 = 0.020.
                                dSpielMax = dDBohrungMax - dDWelleMin
                                dSpielMin = dDBohrungMin - dDWelleMax


                                ' The pair is kept only if even the tightest case leaves
                                ' clearance. Zero still counts, and any pair that can interfere is
                                ' dropped.
                                If dSpielMin >= 0 Then

                                    ' Trim removes only spaces around the joined text, not spaces
                                    ' next to the slash.
                                    Dim s_Combi As String = Trim(sEBEW_Combi(0, I_1, 0) + "/" + sEBEW_Combi(0, I_1, 1))
                                    Dim LVI As ListViewItem = .Items.Add(s_Combi)
                                    ' Formatted to five decimals with the current culture's
                                    ' decimal separator.
                                    LVI.SubItems.Add(dSpielMax.ToString("0.00000"))

                                    ' The mean fit is the midpoint of the range. With 0.054 and
                                    ' 0.020 the tolerance is 0.034 and the mean is 0.054 - 0.017 =
                                    ' 0.037.
                                    dToleranz = dSpielMax - dSpielMin
                                    dMittlerePassung = dSpielMax - (dToleranz / 2)

                                    LVI.SubItems.Add(dMittlerePassung.ToString("0.00000"))
                                    LVI.SubItems.Add(dSpielMin.ToString("0.00000"))
                                    LVI.SubItems.Add(dToleranz.ToString("0.00000"))

                                    LVI.SubItems.Add(Trim(sEBEW_Combi(0, I_1, 0)))
                                    ' The raw deviations go into the hidden columns without the
                                    ' five-decimal format and are converted to text implicitly.
                                    LVI.SubItems.Add(dBES(iBPM_Pointer, iAbmKlassZeile))
                                    LVI.SubItems.Add(dBEI(iBPM_Pointer, iAbmKlassZeile))

                                    LVI.SubItems.Add(Trim(sEBEW_Combi(0, I_1, 1)))
                                    LVI.SubItems.Add(dWes(iWPM_Pointer, iAbmKlassZeile))
                                    LVI.SubItems.Add(dWei(iWPM_Pointer, iAbmKlassZeile))


                                End If
                            Next

                        Case 2
                            '################### EBEW - Übergang #############
                            ToolStripStatusLabel4.Text = sLX_Main_Header_Label_Buttons(25) & ": " & sLX_Main_Header_Label_Buttons(11)

                            ' Same lookup and limit steps as the clearance case, over block 1 and
                            ' iAnzEB_UP entries.
                            For I_1 As Integer = 0 To iAnzEB_UP - 1

                                '######## PASSUNGS-ABMASSE aus der Toleranzklassen-Tabelle ################
                                iBPM_Pointer = 0
                                For i_BPM As Integer = 1 To iBPM_Anz
                                    If sBPM(i_BPM) = sEBEW_Combi(1, I_1, 0) Then
                                        iBPM_Pointer = i_BPM
                                        Exit For
                                    End If
                                Next

                                iWPM_Pointer = 0
                                For i_WPM As Integer = 1 To iWPM_Anz
                                    If sWPM(i_WPM) = sEBEW_Combi(1, I_1, 1) Then
                                        iWPM_Pointer = i_WPM
                                        Exit For
                                    End If
                                Next

                                dDBohrungMax = dDNenn + dBES(iBPM_Pointer, iAbmKlassZeile)
                                dDBohrungMin = dDNenn + dBEI(iBPM_Pointer, iAbmKlassZeile)

                                dDWelleMax = dDNenn + dWes(iWPM_Pointer, iAbmKlassZeile)
                                dDWelleMin = dDNenn + dWei(iWPM_Pointer, iAbmKlassZeile)


                                dSpielMax = dDBohrungMax - dDWelleMin
                                ' Here dUeMassMax is smallest hole minus largest shaft; a negative
                                ' value means the parts can interfere.
                                dUeMassMax = dDBohrungMin - dDWelleMax

                                ' A transition pair must allow both clearance and interference, so
                                ' a pair with exactly zero on either side is dropped. And
                                ' evaluates both comparisons, which has no effect here because
                                ' neither has side effects.
                                If dSpielMax > 0 And dUeMassMax < 0 Then

                                    Dim s_Combi As String = Trim(sEBEW_Combi(1, I_1, 0) + "/" + sEBEW_Combi(1, I_1, 1))
                                    Dim LVI As ListViewItem = .Items.Add(s_Combi)
                                    LVI.SubItems.Add(dSpielMax.ToString("0.00000"))

                                    ' The range runs from maximum clearance down to maximum
                                    ' interference. Example: 0.015 and -0.010 give tolerance 0.025
                                    ' and mean 0.015 - 0.0125 = 0.0025, and that mean can have
                                    ' either sign.
                                    dToleranz = dSpielMax - dUeMassMax

                                    dMittlerePassung = dSpielMax - (dToleranz / 2)

                                    LVI.SubItems.Add(dMittlerePassung.ToString("0.00000"))
                                    ' In this fit type the third value column holds the maximum
                                    ' interference, a negative number.
                                    LVI.SubItems.Add(dUeMassMax.ToString("0.00000"))
                                    LVI.SubItems.Add(dToleranz.ToString("0.00000"))

                                    LVI.SubItems.Add(Trim(sEBEW_Combi(1, I_1, 0)))
                                    LVI.SubItems.Add(dBES(iBPM_Pointer, iAbmKlassZeile))
                                    LVI.SubItems.Add(dBEI(iBPM_Pointer, iAbmKlassZeile))

                                    LVI.SubItems.Add(Trim(sEBEW_Combi(1, I_1, 1)))
                                    LVI.SubItems.Add(dWes(iWPM_Pointer, iAbmKlassZeile))
                                    LVI.SubItems.Add(dWei(iWPM_Pointer, iAbmKlassZeile))

                                End If
                            Next

                        Case 3
                            '##################### EBEW - Press #################
                            ToolStripStatusLabel4.Text = sLX_Main_Header_Label_Buttons(25) & ": " & sLX_Main_Header_Label_Buttons(12)
                            ' Block 2 and iAnzEB_PP entries, with the same name lookup as above.
                            For I_1 As Integer = 0 To iAnzEB_PP - 1

                                '######## PASSUNGS-ABMASSE aus der Toleranzklassen-Tabelle ################
                                iBPM_Pointer = 0
                                For i_BPM As Integer = 1 To iBPM_Anz
                                    If sBPM(i_BPM) = sEBEW_Combi(2, I_1, 0) Then
                                        iBPM_Pointer = i_BPM
                                        Exit For
                                    End If
                                Next

                                iWPM_Pointer = 0
                                For i_WPM As Integer = 1 To iWPM_Anz
                                    If sWPM(i_WPM) = sEBEW_Combi(2, I_1, 1) Then
                                        iWPM_Pointer = i_WPM
                                        Exit For
                                    End If
                                Next

                                dDBohrungMax = dDNenn + dBES(iBPM_Pointer, iAbmKlassZeile)
                                dDBohrungMin = dDNenn + dBEI(iBPM_Pointer, iAbmKlassZeile)

                                dDWelleMax = dDNenn + dWes(iWPM_Pointer, iAbmKlassZeile)
                                dDWelleMin = dDNenn + dWei(iWPM_Pointer, iAbmKlassZeile)

                                ' The loosest case, largest hole minus smallest shaft, gives the
                                ' minimum interference, and the tightest case gives the maximum.
                                ' For a true interference fit both are zero or negative.
                                dUeMassMin = dDBohrungMax - dDWelleMin
                                dUeMassMax = dDBohrungMin - dDWelleMax


                                ' The pair is kept only if even the loosest case leaves no
                                ' clearance; zero is accepted.
                                If dUeMassMin <= 0 Then

                                    Dim s_Combi As String = Trim(sEBEW_Combi(2, I_1, 0) + "/" + sEBEW_Combi(2, I_1, 1))
                                    Dim LVI As ListViewItem = .Items.Add(s_Combi)

                                    ' Unlike the other two types, the first value here is the
                                    ' maximum interference, the most negative number, followed by
                                    ' the mean and the minimum.
                                    LVI.SubItems.Add(dUeMassMax.ToString("0.00000"))
                                    ' Example: hole 20.021/20.000 and shaft 20.048/20.035 give a
                                    ' minimum of -0.014 and a maximum of -0.048. The tolerance is
                                    ' -0.014 - (-0.048) = 0.034 and the mean is -0.014 - 0.017 =
                                    ' -0.031.
                                    dToleranz = dUeMassMin - dUeMassMax
                                    dMittlerePassung = dUeMassMin - (dToleranz / 2)
                                    LVI.SubItems.Add(dMittlerePassung.ToString("0.00000"))
                                    LVI.SubItems.Add(dUeMassMin.ToString("0.00000"))
                                    LVI.SubItems.Add(dToleranz.ToString("0.00000"))


                                    LVI.SubItems.Add(Trim(sEBEW_Combi(2, I_1, 0)))
                                    LVI.SubItems.Add(dBES(iBPM_Pointer, iAbmKlassZeile))
                                    LVI.SubItems.Add(dBEI(iBPM_Pointer, iAbmKlassZeile))

                                    LVI.SubItems.Add(Trim(sEBEW_Combi(2, I_1, 1)))
                                    LVI.SubItems.Add(dWes(iWPM_Pointer, iAbmKlassZeile))
                                    LVI.SubItems.Add(dWei(iWPM_Pointer, iAbmKlassZeile))

                                End If
                            Next
                    End Select

                ' Value 2 of iEBEW uses blocks 3 to 5 of sEBEW_Combi together with the iAnzEW_
                ' counts.
                Case 2
                    '############## EWEB     ########################
                    ToolStripStatusLabel3.Text = sLX_Main_Header_Label_Buttons(24) & ": " & sLX_Main_Header_Label_Buttons(9)
                    Select Case iPArt
                        Case 1
                            '################### EWEB - Schiebe #############

                            ToolStripStatusLabel4.Text = sLX_Main_Header_Label_Buttons(25) & ": " & sLX_Main_Header_Label_Buttons(10)
                            ' Blocks 3 to 5 repeat the three calculations of blocks 0 to 2
                            ' unchanged; only the block index and its count differ. A change to
                            ' any fit calculation has to be made in both places.
                            For I_1 As Integer = 0 To iAnzEW_SP - 1

                                '######## PASSUNGS-ABMASSE aus der Toleranzklassen-Tabelle ################
                                iBPM_Pointer = 0
                                For i_BPM As Integer = 1 To iBPM_Anz
                                    If sBPM(i_BPM) = sEBEW_Combi(3, I_1, 0) Then
                                        iBPM_Pointer = i_BPM
                                        Exit For
                                    End If
                                Next

                                iWPM_Pointer = 0
                                For i_WPM As Integer = 1 To iWPM_Anz
                                    If sWPM(i_WPM) = sEBEW_Combi(3, I_1, 1) Then
                                        iWPM_Pointer = i_WPM
                                        Exit For
                                    End If
                                Next

                                dDBohrungMax = dDNenn + dBES(iBPM_Pointer, iAbmKlassZeile)
                                dDBohrungMin = dDNenn + dBEI(iBPM_Pointer, iAbmKlassZeile)

                                dDWelleMax = dDNenn + dWes(iWPM_Pointer, iAbmKlassZeile)
                                dDWelleMin = dDNenn + dWei(iWPM_Pointer, iAbmKlassZeile)

                                dSpielMax = dDBohrungMax - dDWelleMin
                                dSpielMin = dDBohrungMin - dDWelleMax

                                ' Same clearance test as block 0: zero minimum clearance is kept,
                                ' and any interference drops the pair.
                                If dSpielMin >= 0 Then

                                    Dim s_Combi As String = Trim(sEBEW_Combi(3, I_1, 0) + "/" + sEBEW_Combi(3, I_1, 1))
                                    Dim LVI As ListViewItem = .Items.Add(s_Combi)
                                    LVI.SubItems.Add(dSpielMax.ToString("0.00000"))

                                    dToleranz = dSpielMax - dSpielMin
                                    dMittlerePassung = dSpielMax - (dToleranz / 2)

                                    LVI.SubItems.Add(dMittlerePassung.ToString("0.00000"))
                                    LVI.SubItems.Add(dSpielMin.ToString("0.00000"))
                                    LVI.SubItems.Add(dToleranz.ToString("0.00000"))

                                    LVI.SubItems.Add(Trim(sEBEW_Combi(3, I_1, 0)))
                                    LVI.SubItems.Add(dBES(iBPM_Pointer, iAbmKlassZeile))
                                    LVI.SubItems.Add(dBEI(iBPM_Pointer, iAbmKlassZeile))

                                    LVI.SubItems.Add(Trim(sEBEW_Combi(3, I_1, 1)))
                                    LVI.SubItems.Add(dWes(iWPM_Pointer, iAbmKlassZeile))
                                    LVI.SubItems.Add(dWei(iWPM_Pointer, iAbmKlassZeile))

                                End If
                            Next
                        Case 2
                            '################### EWEB - Übergang #############
                            ToolStripStatusLabel4.Text = sLX_Main_Header_Label_Buttons(25) & ": " & sLX_Main_Header_Label_Buttons(11)
                            ' Transition combinations from block 4, with the same both-signs test
                            ' as block 1.
                            For I_1 As Integer = 0 To iAnzEW_UP - 1

                                '######## PASSUNGS-ABMASSE aus der Toleranzklassen-Tabelle ################
                                iBPM_Pointer = 0
                                For i_BPM As Integer = 1 To iBPM_Anz
                                    If sBPM(i_BPM) = sEBEW_Combi(4, I_1, 0) Then
                                        iBPM_Pointer = i_BPM
                                        Exit For
                                    End If
                                Next

                                iWPM_Pointer = 0
                                For i_WPM As Integer = 1 To iWPM_Anz
                                    If sWPM(i_WPM) = sEBEW_Combi(4, I_1, 1) Then
                                        iWPM_Pointer = i_WPM
                                        Exit For
                                    End If
                                Next

                                dDBohrungMax = dDNenn + dBES(iBPM_Pointer, iAbmKlassZeile)
                                dDBohrungMin = dDNenn + dBEI(iBPM_Pointer, iAbmKlassZeile)

                                dDWelleMax = dDNenn + dWes(iWPM_Pointer, iAbmKlassZeile)
                                dDWelleMin = dDNenn + dWei(iWPM_Pointer, iAbmKlassZeile)

                                dSpielMax = dDBohrungMax - dDWelleMin
                                dUeMassMax = dDBohrungMin - dDWelleMax

                                ' Both clearance and interference must be possible, and zero on
                                ' either side excludes the pair.
                                If dSpielMax > 0 And dUeMassMax < 0 Then

                                    Dim s_Combi As String = Trim(sEBEW_Combi(4, I_1, 0) + "/" + sEBEW_Combi(4, I_1, 1))
                                    Dim LVI As ListViewItem = .Items.Add(s_Combi)
                                    LVI.SubItems.Add(dSpielMax.ToString("0.00000"))

                                    dToleranz = dSpielMax - dUeMassMax
                                    dMittlerePassung = dSpielMax - (dToleranz / 2)

                                    LVI.SubItems.Add(dMittlerePassung.ToString("0.00000"))
                                    LVI.SubItems.Add(dUeMassMax.ToString("0.00000"))
                                    LVI.SubItems.Add(dToleranz.ToString("0.00000"))

                                    LVI.SubItems.Add(Trim(sEBEW_Combi(4, I_1, 0)))
                                    LVI.SubItems.Add(dBES(iBPM_Pointer, iAbmKlassZeile))
                                    LVI.SubItems.Add(dBEI(iBPM_Pointer, iAbmKlassZeile))

                                    LVI.SubItems.Add(Trim(sEBEW_Combi(4, I_1, 1)))
                                    LVI.SubItems.Add(dWes(iWPM_Pointer, iAbmKlassZeile))
                                    LVI.SubItems.Add(dWei(iWPM_Pointer, iAbmKlassZeile))

                                End If
                            Next
                        Case 3
                            '##################### EWEB - Press #################
                            ToolStripStatusLabel4.Text = sLX_Main_Header_Label_Buttons(25) & ": " & sLX_Main_Header_Label_Buttons(12)
                            ' Interference combinations from block 5, with the same value order as
                            ' block 2.
                            For I_1 As Integer = 0 To iAnzEW_PP - 1

                                '######## PASSUNGS-ABMASSE aus der Toleranzklassen-Tabelle ################
                                iBPM_Pointer = 0
                                For i_BPM As Integer = 1 To iBPM_Anz
                                    If sBPM(i_BPM) = sEBEW_Combi(5, I_1, 0) Then
                                        iBPM_Pointer = i_BPM
                                        Exit For
                                    End If
                                Next

                                iWPM_Pointer = 0
                                For i_WPM As Integer = 1 To iWPM_Anz
                                    If sWPM(i_WPM) = sEBEW_Combi(5, I_1, 1) Then
                                        iWPM_Pointer = i_WPM
                                        Exit For
                                    End If
                                Next

                                dDBohrungMax = dDNenn + dBES(iBPM_Pointer, iAbmKlassZeile)
                                dDBohrungMin = dDNenn + dBEI(iBPM_Pointer, iAbmKlassZeile)

                                dDWelleMax = dDNenn + dWes(iWPM_Pointer, iAbmKlassZeile)
                                dDWelleMin = dDNenn + dWei(iWPM_Pointer, iAbmKlassZeile)

                                dUeMassMin = dDBohrungMax - dDWelleMin
                                dUeMassMax = dDBohrungMin - dDWelleMax


                                ' The loosest case must not leave clearance, and zero is accepted.
                                If dUeMassMin <= 0 Then

                                    Dim s_Combi As String = Trim(sEBEW_Combi(5, I_1, 0) + "/" + sEBEW_Combi(5, I_1, 1))
                                    Dim LVI As ListViewItem = .Items.Add(s_Combi)

                                    LVI.SubItems.Add(dUeMassMax.ToString("0.00000"))
                                    dToleranz = dUeMassMin - dUeMassMax

                                    dMittlerePassung = dUeMassMin - (dToleranz / 2)

                                    LVI.SubItems.Add(dMittlerePassung.ToString("0.00000"))
                                    LVI.SubItems.Add(dUeMassMin.ToString("0.00000"))
                                    LVI.SubItems.Add(dToleranz.ToString("0.00000"))

                                    LVI.SubItems.Add(Trim(sEBEW_Combi(5, I_1, 0)))
                                    LVI.SubItems.Add(dBES(iBPM_Pointer, iAbmKlassZeile))
                                    LVI.SubItems.Add(dBEI(iBPM_Pointer, iAbmKlassZeile))

                                    LVI.SubItems.Add(Trim(sEBEW_Combi(5, I_1, 1)))
                                    LVI.SubItems.Add(dWes(iWPM_Pointer, iAbmKlassZeile))
                                    LVI.SubItems.Add(dWei(iWPM_Pointer, iAbmKlassZeile))

                                End If
                            Next

                    End Select
            End Select

            ' This branch is also reached when every combination failed its fit test, or when
            ' iEBEW or iPArt held a value that no case handles.
            If .Items.Count < 1 Then
                ResultsClear()
            Else
                '####### Der erste Item wird ausgewählt und hellblau unterlegt ########################
                LV_SelectFocus(ListView1, 0, True)
                '######################################################################################
            End If
        End With

        ' #####   alternate row colors to improve readability ##########
        Dim alternatingcolor As Color
        ' BeginUpdate holds back redrawing until EndUpdate, so all colour changes repaint only
        ' once.
        ListView1.BeginUpdate()
        With ListView1.Items
            ' The counter starts at 1, so items 0, 2, 4 and so on get the translucent grey and
            ' items 1, 3, 5 and so on get WhiteSmoke. An empty list skips the loop.
            For i As Integer = 1 To .Count
                ' Alpha 100 of 255 makes the grey partly transparent.
                alternatingcolor = Color.FromArgb(100, 224, 224, 224)
                If i Mod 2 = 0 Then
                    alternatingcolor = Color.WhiteSmoke
                End If

                With .Item(i - 1)
                    .BackColor = alternatingcolor
                    ' SubItem 0 is the item itself and was coloured by the line above, so the loop
                    ' starts at 1. The hidden detail columns are coloured as well.
                    For x As Integer = 1 To .SubItems.Count - 1
                        .SubItems(x).BackColor = alternatingcolor
                    Next
                End With
            Next
        End With
        ' Runs even for an empty list, which keeps BeginUpdate and EndUpdate paired.
        ListView1.EndUpdate()
        ' #################################################################

    End Sub
#End Region

End Class
