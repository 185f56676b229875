''' <summary>
''' Computes a plus/minus tolerance and the lower and upper limits it gives for an entered length,
''' radius or angle. The tolerance comes from lookup tables indexed by the selected tolerance class
''' and a size zone. Load fills the tables, captions and class list, then selects length mode. The
''' radio buttons set iTolC_Mode and the class combo sets iTolClass; both go through
''' Language_Set_Dynamic, which relabels inputs and results and then calls Berechnung. Berechnung
''' reads the text boxes, picks a zone, looks up the level and writes the result labels, but stays
''' inert while bTolCalc_Initiated is false.
''' </summary>
Public Class frm_evtatro_tolerancecalc
    Private Sub frm_evtatro_tolerancecalc_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.ClientSize = New Size(325, 332)
        ' The flag is cleared first because setting SelectedIndex in Fill_Combo_TolClass raises
        ' SelectedIndexChanged, which reaches Berechnung before the mode is fixed; with the flag
        ' false that call returns at once.
        bTolCalc_Initiated = false
        TC_DataSet()
        Language_Set()
        Fill_Combo_TolClass()
        bTolCalc_Initiated = True
        iTolC_Mode = 1
        RadioButtonLength.Checked = True
        ' Checking RadioButtonLength raises CheckedChanged only if it was not already checked, so
        ' this explicit call makes sure the first result is shown either way.
        Berechnung()
    End Sub
    ''' <summary>
    ''' The four class names come from sLX_TC entries 10 to 13, and a name's list position plus one
    ''' is the row used in the three tolerance tables; selecting index 1 makes row 2 the default and
    ''' raises SelectedIndexChanged.
    ''' </summary>
    Private Sub Fill_Combo_TolClass()
        With ComboBox_TolClass
            .Items.Clear()
            Dim count As Integer
            For count = 0 To 3
                .Items.Add(sLX_TC(10 + count))
            Next
            .SelectedIndex = 1
            .Refresh()
        End With
    End Sub
    ''' <summary>
    ''' Owner-drawn rows: hot or selected items get the system highlight background, other rows
    ''' alternate light grey for even indices and WhiteSmoke for odd ones, and the text is drawn in
    ''' the item's fore colour at the top-left of its bounds in both cases.
    ''' </summary>
    Private Sub ComboBox_TolClass_DrawItem(ByVal sender As Object, ByVal e As System.Windows.Forms.DrawItemEventArgs) Handles ComboBox_TolClass.DrawItem
        Dim text As String = CType(ComboBox_TolClass.Items(e.Index), String)
        Dim backcolor As Color
        ' Each state flag is masked separately and the results are Or-ed, so the test is nonzero
        ' when either flag is set.
        If ((e.State And DrawItemState.HotLight) Or (e.State And DrawItemState.Selected)) <> 0 Then
            e.DrawBackground()
        Else
            backcolor = CType(IIf(e.Index Mod 2 = 0, Color.FromArgb(224, 224, 224), Color.WhiteSmoke), Color)
            Using b As Brush = New SolidBrush(backcolor)
                e.Graphics.FillRectangle(b, e.Bounds)
            End Using
        End If
        Using b As Brush = New SolidBrush(e.ForeColor)
            e.Graphics.DrawString(text, e.Font, b, e.Bounds.X, e.Bounds.Y)
        End Using
    End Sub
    Private Sub ComboBox_TolClass_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboBox_TolClass.SelectedIndexChanged
        With ComboBox_TolClass
            ' Maps list index 0 to 3 onto table rows 1 to 4; the label caption comes from the same
            ' sLX_TC entry as the list item.
            iTolClass = .SelectedIndex + 1
            Label_Input_TolClass.Text = sLX_TC(10 + iTolClass -1)
        End With
        ' Relabelling also recalculates, so changing the class updates the results straight away.
        Language_Set_Dynamic()
    End Sub
    ''' <summary>
    ''' Each mode maps its size to a zone and looks up dLTol_*Field(iTolClass, zone); a nonzero
    ''' level writes the results and leaves the Sub. A zone of 0 or a table entry of 0 falls out of
    ''' the Select to the reset at the end, which blanks all results and shows a message box; an
    ''' unknown mode leaves without any output.
    ''' </summary>
    Private Sub Berechnung()
        Dim dTCT_Left, dTCT_Right, dTolLevel, dTCA As Decimal
        If bTolCalc_Initiated = false Then Exit Sub
        Dim iTCT_Zone As Integer
        Select Case iTolC_Mode
            Case 1 'Längenmaß
                ' Val reads the leading number with a point as separator, so text normalized by
                ' the leave handler parses fully; empty text gives 0.
                dTolC_Length = CDec(Val(TextBox_Input2.Text))
                iTCT_Zone = 0
                ' Below 0.5 stays zone 0, 0.5 to 3 is zone 1, above 3 to 6 is zone 2, and so on up
                ' to above 2000 to 4000 as zone 8; above 4000 goes back to 0 and reports no entry.
                ' Example: 100 is above 30 but not above 120, so zone 4; in default row 2 the
                ' level is 0.3, giving ±0,3, 99,7 and 100,3.
                If dTolC_Length >= 0.5 Then iTCT_Zone = 1
                If dTolC_Length > 3 Then iTCT_Zone = 2
                If dTolC_Length > 6 Then iTCT_Zone = 3
                If dTolC_Length > 30 Then iTCT_Zone = 4
                If dTolC_Length > 120 Then iTCT_Zone = 5
                If dTolC_Length > 400 Then iTCT_Zone = 6
                If dTolC_Length > 1000 Then iTCT_Zone = 7
                If dTolC_Length > 2000 Then iTCT_Zone = 8
                If dTolC_Length > 4000 Then iTCT_Zone = 0
                If iTCT_Zone = 0 Then
                Else
                    dTolLevel = dLTol_LengthField(iTolClass, iTCT_Zone)
                    If dTolLevel = 0 Then Exit Select
                    dTCT_Left = dTolC_Length - dTolLevel
                    dTCT_Right = dTolC_Length + dTolLevel
                    ' Result labels show the decimal separator as a comma.
                    RLabel_Result1.Text = "±" + Replace(CStr(dTolLevel), ".", ",")
                    RLabel_Result2.Text = Replace(CStr(dTCT_Left), ".", ",")
                    RLabel_Result3.Text = Replace(CStr(dTCT_Right), ".", ",")
                    Exit Sub
                End If
            Case 2 'Radiusmaß
                dTolC_Radius = CDec(Val(TextBox_Input2.Text))
                iTCT_Zone = 0
                ' Only three radius zones exist: below 0.5 is 0, 0.5 to 3 is 1, above 3 to 6 is 2,
                ' and everything above 6 stays in zone 3 with no upper limit.
                If dTolC_Radius >= 0.5 Then iTCT_Zone = 1
                If dTolC_Radius > 3 Then iTCT_Zone = 2
                If dTolC_Radius > 6 Then iTCT_Zone = 3
                If iTCT_Zone = 0 Then
                Else
                    dTolLevel = dLTol_RadiusField(iTolClass, iTCT_Zone)
                    If dTolLevel = 0 Then Exit Select
                    dTCT_Left = dTolC_Radius - dTolLevel
                    dTCT_Right = dTolC_Radius + dTolLevel
                    RLabel_Result1.Text = "±" + Replace(CStr(dTolLevel), ".", ",")
                    RLabel_Result2.Text = Replace(CStr(dTCT_Left), ".", ",")
                    RLabel_Result3.Text = Replace(CStr(dTCT_Right), ".", ",")
                    Exit Sub
                End If
            Case 3 'Winkel
                ' In angle mode the first box holds the nominal angle in degrees and the second
                ' the length that selects the zone; any length above 0 finds a zone, so only 0
                ' leads to the no-entry message.
                dTolC_Angle = CDec(Val(TextBox_Input1.Text))
                dTolC_ALength = CDec(Val(TextBox_Input2.Text))
                iTCT_Zone = 0
                If dTolC_ALength > 0 Then iTCT_Zone = 1
                If dTolC_ALength > 10 Then iTCT_Zone = 2
                If dTolC_ALength > 50 Then iTCT_Zone = 3
                If dTolC_ALength > 120 Then iTCT_Zone = 4
                If dTolC_ALength > 400 Then iTCT_Zone = 5
                If iTCT_Zone = 0 Then
                Else
                    dTolLevel = dLTol_AngleField(iTolClass, iTCT_Zone)
                    If dTolLevel = 0 Then Exit Select
                    dTCT_Left = dTolC_Angle - dTolLevel
                    dTCT_Right = dTolC_Angle + dTolLevel
                    ' Turns the angular tolerance into a linear deviation over the given length:
                    ' length times the sine of the level in radians. Example: length 100 is zone
                    ' 3, row 2 gives 0.333333333333333°, so dTCA ≈ 100 × sin(0.0058178) ≈ 0.581773
                    ' mm.
                    dTCA = CDec(CDbl(dTolC_ALength) * Math.Sin(Math.PI * CDbl(dTolLevel) / 180))
                    ' Levels whose Str form is longer than ten characters, such as the repeating
                    ' thirds, are first cut to ten decimals; the labels then round to six, so
                    ' angle 90 with that level shows ±0,333333, 89,666667 and 90,333333.
                    If Len(Str(dTolLevel)) > 10 Then
                        dTolLevel = Math.Round(dTolLevel, 10)
                        dTCT_Left = Math.Round(dTCT_Left, 10)
                        dTCT_Right = Math.Round(dTCT_Right, 10)
                    End If
                    RLabel_Result1.Text = "±" + Replace(CStr(Math.Round(dTolLevel, 6)), ".", ",")
                    RLabel_Result2.Text = Replace(CStr(Math.Round(dTCT_Left, 6)), ".", ",")
                    RLabel_Result3.Text = Replace(CStr(Math.Round(dTCT_Right, 6)), ".", ",")
                    RLabel_Result4.Text = "±" + Replace(CStr(Math.Round (dTCA, 6)), ".", ",")
                    Exit Sub
                End If
            Case Else
                Exit Sub
        End Select
        ' Reached only when no usable table entry was found; the fourth label is cleared too,
        ' although only angle mode shows it.
        RLabel_Result1.Text = "-"
        RLabel_Result2.Text = "-"
        RLabel_Result3.Text = "-"
        RLabel_Result4.Text = "-"
        MsgBox("Für den Eingabewert ist kein entsprechender Datenbankeintrag vorhanden!")
        Exit Sub
    End Sub
    Private Sub Language_Set()
        ' Fixed captions, units and tooltips; the mode-dependent captions are set in
        ' Language_Set_Dynamic.
        Text = sLX_General(1)
        lbl_Head.Text = sLX_TC(1)

        'statische Labels
        Label_TolClass.Text = sLX_TC(9)
        Label_Input1.Text = sLX_TC(25)

        Label_Input_Unit1.Text = "°"
        Label_Input_Unit2.Text = "mm"

        Label_Head_Results.Text = sLX_TC(8)
        Label_Result1.Text = sLX_TC(17)
        Label_Result4.Text = sLX_TC(24)
        Label_Result_Unit4.Text = "mm"

        'Flachbutton
        btn_Cancel.Text = sLX_TC(26)
        btn_Calc.Text = sLX_TC(27)

        'Tooltip
        ToolTip_Length.SetToolTip(RadioButtonLength, sLX_TC(2))
        ToolTip_Radius.SetToolTip(RadioButtonRadius, sLX_TC(3))
        ToolTip_Angle.SetToolTip(RadioButtonAngle, sLX_TC(4))
    End Sub
    Private Sub Language_Set_Dynamic()
        ' TextBox_Input2 serves all three modes, so a default is written only while the mode's
        ' stored value is still 0; otherwise the text left by the previous mode stays and is
        ' evaluated in the new mode. Example: the first switch from length to radius sets "10",
        ' but a later switch back to radius keeps whatever length is in the box.
        Select Case iTolC_Mode
            Case 1
                Label_Head_Input.Text = sLX_TC(2)
                Panel_Input1.Visible = False
                Label_Input2.Text = sLX_TC(14)
                If dTolC_Length = 0 Then TextBox_Input2.Text = "100"
                Label_Result_Unit1.Text = "mm"
                Label_Result2.Text = sLX_TC(18)
                Label_Result_Unit2.Text = "mm"
                Label_Result3.Text = sLX_TC(19)
                Label_Result_Unit3.Text = "mm"
                Panel_Result4.Visible = False
            Case 2
                Label_Head_Input.Text = sLX_TC(3)
                Panel_Input1.Visible = False
                Label_Input2.Text = sLX_TC(15)
                If dTolC_Radius = 0 Then TextBox_Input2.Text = "10"
                Label_Result_Unit1.Text = "mm"
                Label_Result2.Text = sLX_TC(20)
                Label_Result_Unit2.Text = "mm"
                Label_Result3.Text = sLX_TC(21)
                Label_Result_Unit3.Text = "mm"
                Panel_Result4.Visible = False
            Case 3
                Label_Head_Input.Text = sLX_TC(4)
                ' Only angle mode shows the angle input and the fourth result row for the linear
                ' deviation.
                Panel_Input1.Visible = True
                Label_Input2.Text = sLX_TC(16)
                If dTolC_Angle = 0 Then TextBox_Input1.Text = "90"
                If dTolC_ALength = 0 Then TextBox_Input2.Text = "100"
                Label_Result_Unit1.Text = "°"
                Label_Result2.Text = sLX_TC(22)
                Label_Result_Unit2.Text = "°"
                Label_Result3.Text = sLX_TC(23)
                Label_Result_Unit3.Text = "°"
                Panel_Result4.Visible = True
        End Select
        ' Every mode or class change ends here, so the results are recomputed after each relabel.
        Berechnung()
    End Sub
    Private Sub btn_Calc_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Calc.Click
        Berechnung()
    End Sub
    Private Sub btn_Cancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Cancel.Click
        Me.Close()
    End Sub
    Private Sub RadioButtonLength_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButtonLength.CheckedChanged
        ' CheckedChanged fires for the button being cleared as well as the one being set; only the
        ' newly checked button acts, so one recalculation runs per switch.
        If (RadioButtonLength.Checked = False) Then Exit Sub
        iTolC_Mode = 1
        Language_Set_Dynamic()
    End Sub
    Private Sub RadioButtonRadius_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButtonRadius.CheckedChanged
        If (RadioButtonRadius.Checked = False) Then Exit Sub
        iTolC_Mode = 2
        Language_Set_Dynamic()
    End Sub
    Private Sub RadioButtonAngle_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButtonAngle.CheckedChanged
        If (RadioButtonAngle.Checked = False) Then Exit Sub
        iTolC_Mode = 3
        Language_Set_Dynamic()
    End Sub
    ''' <summary>
    ''' Fills the three lookup tables as (class row 1 to 4, zone); the trailing comments give the
    ''' zone number or, for angles, the length range. Entries set to 0, such as length row 1 zone 8
    ''' and row 4 zone 1, make Berechnung report no entry for that combination.
    ''' </summary>
    Private Sub TC_DataSet()
        'Bestimmung der Toleranzlevel
        dLTol_LengthField(1, 1) = 0.05D '1
        dLTol_LengthField(1, 2) = 0.05D '2
        dLTol_LengthField(1, 3) = 0.1D '3
        dLTol_LengthField(1, 4) = 0.15D '4
        dLTol_LengthField(1, 5) = 0.2D '5
        dLTol_LengthField(1, 6) = 0.3D '6
        dLTol_LengthField(1, 7) = 0.5D '7
        dLTol_LengthField(1, 8) = 0D '8

        dLTol_LengthField(2, 1) = 0.1D '1
        dLTol_LengthField(2, 2) = 0.1D '2
        dLTol_LengthField(2, 3) = 0.2D '3
        dLTol_LengthField(2, 4) = 0.3D '4
        dLTol_LengthField(2, 5) = 0.5D '5
        dLTol_LengthField(2, 6) = 0.8D '6
        dLTol_LengthField(2, 7) = 1.2D '7
        dLTol_LengthField(2, 8) = 2D '8
        
        dLTol_LengthField(3, 1) = 0.2D '1
        dLTol_LengthField(3, 2) = 0.3D '2
        dLTol_LengthField(3, 3) = 0.5D '3
        dLTol_LengthField(3, 4) = 0.8D '4
        dLTol_LengthField(3, 5) = 1.2D '5
        dLTol_LengthField(3, 6) = 2D '6
        dLTol_LengthField(3, 7) = 3D '7
        dLTol_LengthField(3, 8) = 4D '8

        dLTol_LengthField(4, 1) = 0D '1
        dLTol_LengthField(4, 2) = 0.5D '2
        dLTol_LengthField(4, 3) = 1D '3
        dLTol_LengthField(4, 4) = 1.5D '4
        dLTol_LengthField(4, 5) = 2.5D '5
        dLTol_LengthField(4, 6) = 4D '6
        dLTol_LengthField(4, 7) = 6D '7
        dLTol_LengthField(4, 8) = 8D '8
        
        dLTol_RadiusField(1, 1) = 0.2D '1
        dLTol_RadiusField(1, 2) = 0.5D '2
        dLTol_RadiusField(1, 3) = 1D '3
        
        dLTol_RadiusField(2, 1) = 0.2D '1
        dLTol_RadiusField(2, 2) = 0.5D '2
        dLTol_RadiusField(2, 3) = 1D '3

        dLTol_RadiusField(3, 1) = 0.4D '1
        dLTol_RadiusField(3, 2) = 1D '2
        dLTol_RadiusField(3, 3) = 2D '3

        dLTol_RadiusField(4, 1) = 0.4D '1
        dLTol_RadiusField(4, 2) = 1D '2
        dLTol_RadiusField(4, 3) = 2D '3

        ' Angle levels are in degrees and shrink as the length zone grows; rows 1 and 2 hold the
        ' same values.
        dLTol_AngleField(1, 1) = 1D '<10mm
        dLTol_AngleField(1, 2) = 0.5D '10-50mm
        dLTol_AngleField(1, 3) = 0.333333333333333D '50-120mm
        dLTol_AngleField(1, 4) = 0.166666666666667D '120-400mm
        dLTol_AngleField(1, 5) = 0.0833333333333333D '>400mm
        
        dLTol_AngleField(2, 1) = 1D '<10mm
        dLTol_AngleField(2, 2) = 0.5D '10-50mm
        dLTol_AngleField(2, 3) = 0.333333333333333D '50-120mm
        dLTol_AngleField(2, 4) = 0.166666666666667D '120-400mm
        dLTol_AngleField(2, 5) = 0.0833333333333333D '>400mm

        dLTol_AngleField(3, 1) = 1.5D '<10mm
        dLTol_AngleField(3, 2) = 1D '10-50mm
        dLTol_AngleField(3, 3) = 0.5D '50-120mm
        dLTol_AngleField(3, 4) = 0.25D '120-400mm
        dLTol_AngleField(3, 5) = 0.166666666666667D '>400mm
        
        dLTol_AngleField(4, 1) = 3D '<10mm
        dLTol_AngleField(4, 2) = 2D '10-50mm
        dLTol_AngleField(4, 3) = 1D '50-120mm
        dLTol_AngleField(4, 4) = 0.5D '120-400mm
        dLTol_AngleField(4, 5) = 0.333333333333333D '>400mm
    End Sub
    ''' <summary>
    ''' Limits typing to digits and one point. A comma or period is swallowed and a point appended
    ''' instead, or "0." when empty; a second separator is dropped; a 0 is dropped when the text is
    ''' exactly "0"; backspace and 1 to 9 pass. Any other key, minus included, is rejected, so typed
    ''' values cannot be negative.
    ''' </summary>
    Private Sub TextBox_Input1_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox_Input1.KeyPress
        Dim TB As System.Windows.Forms.TextBox
        TB = TextBox_Input1
        Select Case Asc(e.KeyChar)
            Case 44, 46 '"." / ","
                Dim Text As String
                Text = TB.Text
                If Text.IndexOf(".") > -1 Then
                    e.Handled = True
                Else
                    If Text.Length = 0 Then
                        ' AppendText adds at the end of the text regardless of the caret, so the
                        ' point goes after the existing digits.
                        TB.AppendText("0.")
                        e.Handled = True
                    Else
                        TB.AppendText(".")
                        e.Handled = True
                    End If

                End If
            Case 48 '"0"
                Dim Text As String
                Text = TB.Text
                If Text.IndexOf("0") = 0 And Text.Length = 1 Then
                    e.Handled = True
                End If
            Case 49 To 57
                '"1"-"9"
            Case 8 'Rückschritts-Taste
            Case Else
                e.Handled = True
        End Select
        TB = Nothing
    End Sub
    ''' <summary>
    ''' Same filter as TextBox_Input1_KeyPress, applied to the second input.
    ''' </summary>
    Private Sub TextBox_Input2_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox_Input2.KeyPress
        Dim TB As System.Windows.Forms.TextBox
        TB = TextBox_Input2
        Select Case Asc(e.KeyChar)
            Case 44, 46 '"." / ","
                Dim Text As String
                Text = TB.Text
                If Text.IndexOf(".") > -1 Then
                    e.Handled = True
                Else
                    If Text.Length = 0 Then
                        TB.AppendText("0.")
                        e.Handled = True
                    Else
                        TB.AppendText(".")
                        e.Handled = True
                    End If

                End If
            Case 48 '"0"
                Dim Text As String
                Text = TB.Text
                If Text.IndexOf("0") = 0 And Text.Length = 1 Then
                    e.Handled = True
                End If
            Case 49 To 57
                '"1"-"9"
            Case 8 'Rückschritts-Taste
            Case Else
                e.Handled = True
        End Select
        TB = Nothing
    End Sub
    ''' <summary>
    ''' Normalizes the text when focus leaves: empty or zero becomes "0", a leading point gets a 0
    ''' and a trailing point is removed. The value is then round-tripped through Decimal, e.g. "007"
    ''' becomes "7" and "12.50" becomes "12.5". Leaving does not recalculate.
    ''' </summary>
    Private Sub TextBox_Input1_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox_Input1.Leave
        Dim dTB As System.Decimal
        Dim TB As System.Windows.Forms.TextBox
        TB = TextBox_Input1
        If Len(TB.Text) = 0 Or Val(TB.Text) = 0 Then
            TB.Text = "0"
        Else
            If Mid(TB.Text, 1, 1) = "." Then
                TB.Text = "0" + TB.Text
            Else
                If Len(TB.Text) > 1 Then
                    If Mid(TB.Text, Len(TB.Text), 1) = "." Then
                        TB.Text = Mid(TB.Text, 1, Len(TB.Text) - 1)
                    End If
                End If
            End If
        End If
        dTB = CDec(Val(Replace(TB.Text, ",", ".")))
        ' A culture comma in ToString is turned back into a point so Val in Berechnung reads the
        ' whole number.
        TB.Text = Replace(dTB.ToString, ",", ".")
        TB = Nothing
    End Sub
    ''' <summary>
    ''' Same normalization as TextBox_Input1_Leave, applied to the second input.
    ''' </summary>
    Private Sub TextBox_Input2_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox_Input2.Leave
        Dim dTB As System.Decimal
        Dim TB As System.Windows.Forms.TextBox
        TB = TextBox_Input2
        If Len(TB.Text) = 0 Or Val(TB.Text) = 0 Then
            TB.Text = "0"
        Else
            If Mid(TB.Text, 1, 1) = "." Then
                TB.Text = "0" + TB.Text
            Else
                If Len(TB.Text) > 1 Then
                    If Mid(TB.Text, Len(TB.Text), 1) = "." Then
                        TB.Text = Mid(TB.Text, 1, Len(TB.Text) - 1)
                    End If
                End If
            End If
        End If
        dTB = CDec(Val(Replace(TB.Text, ",", ".")))
        TB.Text = Replace(dTB.ToString, ",", ".")
        TB = Nothing
    End Sub
End Class
