Option Strict Off
Option Explicit On

Imports System.Reflection

''' <summary>The dialogs started from the main window's menu, and the trial expiry.</summary>
Public Class DialogTests

    ''' <summary>
    ''' Raises the Click event through the protected OnClick by reflection, because panels and forms
    ''' have no public PerformClick; the handlers run as if the control had been clicked.
    ''' </summary>
    Private Shared Sub Click(ByVal c As Control)
        GetType(Control).GetMethod("OnClick", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(c, {EventArgs.Empty})
    End Sub

    ''' <summary>
    ''' The controls of d a person clicks, types into or picks from that reach outside its client area,
    ''' and the buttons whose caption is painted in their own background colour.
    ''' </summary>
    Private Shared Function Layout_Faults(ByVal d As Form) As List(Of String)
        ' Each entry names one fault as dialog name, dot, control name, then "outside" or
        ' "unreadable", so a single assertion can report every fault of every dialog.
        Dim lFaults As New List(Of String)
        ' Starts with the dialog's direct children; the loop then widens the list to every nested
        ' control.
        Dim lControls As New List(Of Control)(d.Controls.Cast(Of Control))
        Dim i As Integer = 0
        ' Walks the list breadth-first by index while it grows; a For Each over the same list
        ' would throw once AddRange changed it.
        While i < lControls.Count
            Dim c As Control = lControls(i)
            i += 1
            ' Children are queued before the filter below, so controls inside a hidden or
            ' non-interactive container are still checked.
            lControls.AddRange(c.Controls.Cast(Of Control))
            ' Only visible buttons (including check boxes and radio buttons), text boxes and list
            ' or combo boxes count; labels, panels and pictures are skipped.
            If Not c.Visible OrElse Not (TypeOf c Is ButtonBase OrElse TypeOf c Is TextBoxBase OrElse TypeOf c Is ListControl) Then Continue While
            ' Bounds are relative to the parent, so they go to screen coordinates and back into
            ' the dialog's client coordinates; a button at (10,10) in a panel at (300,200) is
            ' tested at (310,210), plus any panel border.
            If Not d.ClientRectangle.Contains(d.RectangleToClient(c.Parent.RectangleToScreen(c.Bounds))) Then lFaults.Add(d.Name & "." & c.Name & " outside")
            ' Mono paints a button in its BackColor, a transparent one in its parent's.
            Dim cBack As Drawing.Color = If(c.BackColor.A = 0, c.Parent.BackColor, c.BackColor)
            ' Only plain buttons are checked for readability. ToArgb compares the colour values
            ' alone, so a named colour and an equal ARGB colour still match.
            If TypeOf c Is Button AndAlso cBack.ToArgb() = c.ForeColor.ToArgb() Then lFaults.Add(d.Name & "." & c.Name & " unreadable")
        End While
        Return lFaults
    End Function

    ''' <summary>
    ''' The three result labels in display order, so one Assert.Equal checks them together.
    ''' </summary>
    Private Shared Function Results(ByVal t As frm_evtatro_tolerancecalc) As String()
        Return {t.RLabel_Result1.Text, t.RLabel_Result2.Text, t.RLabel_Result3.Text}
    End Function

    <Fact>
    Public Sub ToleranceCalc_LengthRadiusAngleAndMissingEntries()
        OnUi(Sub()
                 Profile_Clear()
                 Dim f = Program_Start()
                 Dialog_Run(Of frm_evtatro_tolerancecalc)(Sub() f.ms_Extras_ToleranceCalc.PerformClick(),
                     Sub(t)
                         ' The dialog opens with the second tolerance class selected, which the
                         ' length and radius cases below rely on.
                         Assert.Equal(1, t.ComboBox_TolClass.SelectedIndex)
                         t.TextBox_Input2.Text = "100"
                         t.btn_Calc.PerformClick()
                         ' A length of 100 in that class gives ±0,3, so the limits are 100−0,3 and
                         ' 100+0,3.
                         Assert.Equal({"±0,3", "99,7", "100,3"}, Results(t))

                         t.RadioButtonRadius.Checked = True
                         t.TextBox_Input2.Text = "10"
                         t.btn_Calc.PerformClick()
                         ' A radius of 10 gives ±1, which puts the limits at 9 and 11.
                         Assert.Equal({"±1", "9", "11"}, Results(t))

                         t.RadioButtonAngle.Checked = True
                         t.TextBox_Input1.Text = "90"
                         t.TextBox_Input2.Text = "100"
                         t.btn_Calc.PerformClick()
                         ' In angle mode the tolerance and limits show six decimals, 90 ± 0,333333
                         ' giving 89,666667 and 90,333333.
                         Assert.Equal({"±0,333333", "89,666667", "90,333333"}, Results(t))
                         ' The fourth label is checked only in angle mode, where it holds a second
                         ' derived tolerance.
                         Assert.Equal("±0,581773", t.RLabel_Result4.Text)
                         ' None of the three valid calculations has raised a message up to here.
                         Assert.Empty(lMessages)

                         t.RadioButtonLength.Checked = True
                         t.TextBox_Input2.Text = "5000"
                         t.btn_Calc.PerformClick()
                         ' A length of 5000 has no table entry, so all three results show a dash
                         ' and a message is raised (checked after the dialog closes).
                         Assert.Equal({"-", "-", "-"}, Results(t))
                         t.TextBox_Input2.Text = "3000"
                         t.ComboBox_TolClass.SelectedIndex = 0
                         ' With 3000 and the first class, the results still show dashes before
                         ' Calc is pressed again.
                         Assert.Equal({"-", "-", "-"}, Results(t))
                         t.TextBox_Input2.Text = "2000"
                         t.btn_Calc.PerformClick()
                         ' In the first class, 2000 is found and gives ±0,5.
                         Assert.Equal({"±0,5", "1999,5", "2000,5"}, Results(t))
                     End Sub)
                 ' At least the 5000 and 3000 lookups have each raised the German "no matching
                 ' database entry" message, and no other message has appeared.
                 Assert.True(lMessages.Count >= 2 AndAlso lMessages.All(Function(m) m.Contains("kein entsprechender Datenbankeintrag")))
                 Program_Stop()
             End Sub)
    End Sub

    <Fact>
    Public Sub Settings_SwitchLanguageAndUpdateCheck_RelabelsAndKeepsAfterRestart()
        OnUi(Sub()
                 Profile_Clear()
                 Dim f = Program_Start()
                 ' A cleared profile starts in German.
                 Assert.Equal("Nennmaß", f.Xlbl_Input.Text)
                 Dialog_Run(Of frm_evtatro_settings)(Sub() f.ms_Settings_Settings.PerformClick(),
                     Sub(s)
                         Assert.True(s.RadioButton_Ger.Checked)
                         s.RadioButton_Eng.Checked = True
                         s.CheckBox_UpdateCheck.Checked = True
                         s.btn_Apply.PerformClick()
                     End Sub)
                 ' Apply relabels the open main window at once, with no restart needed.
                 Assert.Equal("Nominal size", f.Xlbl_Input.Text)
                 ' The fit note in the info box is reloaded in the new language for the first fit
                 ' in the list.
                 Assert.StartsWith("Fit H11/c11: Loose running fit", f.txt_Info.Text)
                 Program_Stop()

                 ' A second start must read both choices back from the settings file.
                 f = Program_Start()
                 Assert.Equal("Nominal size", f.Xlbl_Input.Text)
                 Dim d = Ini_Read("FitSelector/evtatro.ini")
                 ' The ini file keeps the language as "eng" or "ger" and the update check as "1"
                 ' or "0", under keys that end in a colon.
                 Assert.Equal({"eng", "1"}, {d("language:"), d("updatecheck:")})
                 Dialog_Run(Of frm_evtatro_settings)(Sub() f.ms_Settings_Settings.PerformClick(),
                     Sub(s)
                         ' The dialog opens showing the stored update-check choice, not the
                         ' default.
                         Assert.True(s.CheckBox_UpdateCheck.Checked)
                         s.RadioButton_Ger.Checked = True
                         s.CheckBox_UpdateCheck.Checked = False
                         s.btn_Apply.PerformClick()
                     End Sub)
                 Assert.Equal("Nennmaß", f.Xlbl_Input.Text)
                 d = Ini_Read("FitSelector/evtatro.ini")
                 ' Switching back rewrites both keys, so the file never keeps the old values.
                 Assert.Equal({"ger", "0"}, {d("language:"), d("updatecheck:")})
                 Program_Stop()
             End Sub)
    End Sub

    <Fact>
    Public Sub FitNote_AddThenEdit_WritesProfileAndShowsNote()
        OnUi(Sub()
                 Profile_Clear()
                 ' One start and stop creates the profile folder and its note file, which the next
                 ' line then overwrites.
                 Program_Start()
                 Program_Stop()
                 Dim sFile = Path.Combine(sProfile, "FitSelector", "tol_info_ger.txt")
                 ' Each note line is tab-separated: index, fit, properties, examples. Only H7/h6
                 ' has a note here.
                 File.WriteAllText(sFile, "0" & vbTab & "H7/h6" & vbTab & "Gleitsitz" & vbTab & "Zahnräder" & vbCrLf)
                 Dim f = Program_Start()
                 f.txt_Nennmass.Text = "8"
                 f.btn_P_anzeigen.PerformClick()
                 ' At size 8 the list has H7/g6 in row 8 (see
                 ' FitList_ListsPairingsOfSystemAndKind), and that fit has no note yet, so the
                 ' info box is empty.
                 f.LV_SelectFocus(f.ListView1, 8, True)
                 Assert.Equal("", f.txt_Info.Text)

                 Dialog_Run(Of frm_evtatro_infoedit)(Sub() f.btn_InfoEdit.PerformClick(),
                     Sub(d)
                         ' The paste shortcut (Ctrl+V) passes the properties field's key filter.
                         Dim k As New KeyPressEventArgs(Chr(22))
                         ' Raises KeyPress directly by reflection. Handled staying False shows
                         ' that the field's filter let Ctrl+V (Chr(22)) through.
                         GetType(Control).GetMethod("OnKeyPress", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(d.txt_Properties, {k})
                         Assert.False(k.Handled)
                         d.txt_Properties.Text = " Enger Laufsitz "
                         d.txt_Examples.Text = "   "
                         d.btn_Apply.PerformClick()
                     End Sub)
                 ' The new note is appended with the next index, 1, and the existing H7/h6 line is
                 ' kept as it was.
                 Assert.Equal({"0" & vbTab & "H7/h6" & vbTab & "Gleitsitz" & vbTab & "Zahnräder", "1" & vbTab & "H7/g6" & vbTab & "Enger Laufsitz" & vbTab & "-"}, File.ReadAllLines(sFile))
                 ' The info box shows header label 22, then the fit, a colon and its properties.
                 Assert.StartsWith(sLX_Main_Header_Label_Buttons(22) & "H7/g6: Enger Laufsitz", f.txt_Info.Text)

                 Dialog_Run(Of frm_evtatro_infoedit)(Sub() f.btn_InfoEdit.PerformClick(),
                     Sub(d)
                         ' The editor opens with the stored, trimmed properties of the selected
                         ' fit.
                         Assert.Equal("Enger Laufsitz", d.txt_Properties.Text)
                         d.txt_Examples.Text = "Kolben"
                         d.btn_Apply.PerformClick()
                     End Sub)
                 Assert.Equal("1" & vbTab & "H7/g6" & vbTab & "Enger Laufsitz" & vbTab & "Kolben", File.ReadAllLines(sFile).Last)
                 ' Editing an existing note replaces its line in place instead of adding one, so
                 ' the file still has two lines.
                 Assert.Equal(2, File.ReadAllLines(sFile).Length)
                 Assert.EndsWith(": Kolben", f.txt_Info.Text)
                 Program_Stop()

                 ' A note whose examples cell is empty still loads at the start.
                 File.WriteAllText(sFile, "0" & vbTab & "H7/g6" & vbTab & "Enger Laufsitz" & vbTab & vbCrLf)
                 f = Program_Start()
                 FitTests.Select_Fit(f, "8", "H7/g6")
                 Assert.StartsWith(sLX_Main_Header_Label_Buttons(22) & "H7/g6: Enger Laufsitz", f.txt_Info.Text)
                 Program_Stop()
             End Sub)
    End Sub

    <Fact>
    Public Sub OrderAssistant_MissingFieldThenCompleteOrder()
        OnUi(Sub()
                 Profile_Clear()
                 Dim f = Program_Start()
                 Dialog_Run(Of V_Orderform1)(Sub() f.ms_Help_OrderForm.PerformClick(),
                     Sub(o)
                         ' Opening the order form raises one message, titled with message 61,
                         ' before any input.
                         Assert.Equal({sLX_MSG(61, 1)}, Message_Titles())
                         ' The price for one licence uses a decimal point and the currency in
                         ' front, unlike the result labels.
                         Assert.Equal("EUR 39.00", o.lbl_GP1_Price.Text)
                         ' A quantity that is not a number counts as none: the field is focused.
                         o.txt_Anz.Text = "x"
                         o.btn_Mail.PerformClick()
                         Assert.Same(o.txt_Anz, o.ActiveControl)
                         o.txt_Anz.Text = "2"
                         o.txt_Vorname.Text = "Erika"
                         o.txt_Street.Text = "Hauptstr. 1"
                         o.txt_ZIP.Text = "12345"
                         o.txt_City.Text = "Musterstadt"
                         o.txt_Email.Text = "erika.muster@example.org"
                         o.txt_Register.Text = "Muster GmbH"
                         o.btn_Mail.PerformClick()
                         ' With every other field filled, the missing surname is the one that gets
                         ' focus.
                         Assert.Same(o.txt_Name, o.ActiveControl)
                         o.txt_Email.Text = "erika.muster.example.org"
                         o.txt_Name.Text = "Muster"
                         o.btn_Mail.PerformClick()
                         ' An address without "@" is rejected and focused, even though every field
                         ' is filled.
                         Assert.Same(o.txt_Email, o.ActiveControl)
                         ' Each of the three refusals adds a message titled with message 51, after
                         ' the one shown at opening.
                         Assert.Equal({sLX_MSG(61, 1), sLX_MSG(51, 1), sLX_MSG(51, 1), sLX_MSG(51, 1)}, Message_Titles())
                         ' No order data is written while any check fails.
                         Assert.False(File.Exists(Path.Combine(sProfile, "order.ini")))

                         o.ComboBox_Country.SelectedItem = "Schweiz"
                         ' Choosing Switzerland disables the second payment option; choosing
                         ' Germany again allows it.
                         Assert.False(o.RadioButton2.Enabled)
                         o.ComboBox_Country.SelectedItem = "Deutschland"
                         o.RadioButton2.Checked = True
                         o.txt_Email.Text = "erika.muster@example.org"
                         ' The order mail goes to the desktop's mail client, which this machine lacks.
                         Assert.Throws(Of System.ComponentModel.Win32Exception)(Sub() o.btn_Mail.PerformClick())
                     End Sub)
                 ' The order details reach order.ini before the mail client is called, so they
                 ' survive the failed send.
                 Dim d = Ini_Read("order.ini")
                 Assert.Equal({"Muster", "Hauptstr. 1", "Deutschland", "erika.muster@example.org", "Muster GmbH"},
                              {d("surname:"), d("street:"), d("country:"), d("email:"), d("regname:")})
                 ' Two licences paid with the second option in Germany total 80.0.
                 Assert.Equal(80.0, dOA_GP)

                 Dialog_Run(Of frm_evtatro_register)(Sub() f.ms_Help_Activate.PerformClick(),
                     Sub(r) Assert.Equal("Muster GmbH", r.txt_KdName.Text))
                 Program_Stop()
             End Sub)
    End Sub

    <Fact>
    Public Sub Activation_RejectsEmptyNameShortNumberAndWrongCode()
        OnUi(Sub()
                 Profile_Clear()
                 Dim f = Program_Start()
                 Dialog_Run(Of frm_evtatro_register)(Sub() f.ms_Help_Activate.PerformClick(),
                     Sub(r)
                         r.txt_KdName.Text = ""
                         ' An empty customer name is refused with message 101.
                         r.btn_Apply.PerformClick()
                         r.txt_KdName.Text = "Muster GmbH"
                         r.txt_KdNr.Text = "123"
                         ' A customer number of three digits is refused with message 102.
                         r.btn_Apply.PerformClick()
                         r.txt_KdNr.Text = "12345"
                         r.txt_Key1.Text = "ABCDE"
                         r.txt_Key2.Text = "FGHIJ"
                         r.txt_Key3.Text = "KLMNO"
                         r.btn_Apply.PerformClick()
                         ' A wrong key is refused with message 103, and all three key fields are
                         ' cleared for a new attempt.
                         Assert.Equal({"", "", ""}, {r.txt_Key1.Text, r.txt_Key2.Text, r.txt_Key3.Text})
                     End Sub)
                 Assert.Equal({sLX_MSG(101, 1), sLX_MSG(102, 1), sLX_MSG(103, 1)}, Message_Titles())
                 Assert.True(bShareware)
                 Assert.False(bRegSuccess)
                 Assert.True(f.ts_Activate.Available And f.ms_Help_Activate.Available)
                 ' After the three refusals the program stays in shareware mode, both activation
                 ' entries stay available, and no licence file is written.
                 Assert.False(File.Exists(Path.Combine(sProfile, "FitSelector", "rfsreg.ini")))
                 Program_Stop()
             End Sub)
    End Sub

    <Fact>
    Public Sub AboutAndSplash_ShowSharewareAndClose()
        OnUi(Sub()
                 Profile_Clear()
                 Dim f = Program_Start()
                 Dialog_Run(Of frm_evtatro_info)(Sub() f.ms_Help_Info.PerformClick(),
                     Sub(a)
                         Assert.Equal(sLX_General(1), a.lbl_ProgName.Text)
                         Assert.StartsWith(sLX_General(2), a.lbl_Version.Text)
                         Assert.True(a.lbl_Shareware.Visible)
                         ' In shareware mode the customer, customer number and licence number
                         ' labels stay hidden.
                         Assert.False(a.lbl_Kunde.Visible Or a.lbl_Kd_Nr.Visible Or a.lbl_Lic_Nr.Visible)
                         ' In a freshly cleared profile the start counter reads 1 after the first
                         ' start.
                         Assert.Equal(sLX_General(8) & "1", a.lbl_Starts.Text)
                         Click(a.Panel8)
                         ' Clicking Panel8 raises a message whose text holds these three lines in
                         ' this order.
                         Assert.Contains("TOL-B: 18" & vbCrLf & "TOL-W: 17" & vbCrLf & "EB-SP: 10", lMessages.Last)
                     End Sub)

                 Dim t = Now
                 f.ms_Help_Intro.PerformClick()
                 ' Called without a dialog handler, the intro closes by itself and the menu click
                 ' returns within four seconds.
                 Assert.InRange((Now - t).TotalSeconds, 0, 4)
                 t = Now
                 Dialog_Run(Of frm_evtatro_intro)(Sub() f.ms_Help_Intro.PerformClick(),
                     Sub(i)
                         Assert.True(i.lbl_Shareware.Visible)
                         Assert.StartsWith(sLX_General(2), i.lbl_Version.Text)
                         Click(i)
                         ' A click anywhere on the intro hides it at once.
                         Assert.False(i.Visible)
                     End Sub)
                 ' Closing by click takes under three seconds, faster than waiting for the intro
                 ' to close by itself.
                 Assert.InRange((Now - t).TotalSeconds, 0, 3)
                 Program_Stop()
             End Sub)
    End Sub

    <Fact>
    Public Sub TrialExpired_DisablesInputsAndBlinks()
        OnUi(Sub()
                 Profile_Clear()
                 Program_Start()
                 Program_Stop()
                 Dim sIni = Path.Combine(sProfile, "FitSelector", "evtatro.ini")
                 ' Every occurrence of today's short date in the ini file is moved back 31 days,
                 ' so the next start sees an expired trial.
                 File.WriteAllText(sIni, File.ReadAllText(sIni).Replace(Now.ToShortDateString, Now.AddDays(-31).ToShortDateString))
                 Dim f = Program_Start()
                 ' Once the trial has expired, the size input, print, copy and tolerance
                 ' calculator are disabled in both the toolbar and the menu.
                 Assert.False(f.txt_Nennmass.Enabled Or f.ts_Print.Enabled Or f.ts_Copy.Enabled Or f.ts_ToleranceCalc.Enabled Or
                              f.ms_File_Print.Enabled Or f.ms_File_Copy.Enabled Or f.ms_Extras_ToleranceCalc.Enabled)
                 Assert.Equal(sLX_Main_ToolBar(3) & sLX_Main_ToolBar(4), f.ts_SharewareLabel.Text)
                 Dim lColors As New HashSet(Of Drawing.Color)
                 Dim t = Now
                 ' Pumps messages for 2.5 seconds so the timer ticks run, collecting every colour
                 ' the shareware label takes.
                 While (Now - t).TotalSeconds < 2.5
                     Application.DoEvents()
                     lColors.Add(f.ts_SharewareLabel.ForeColor)
                 End While
                 ' The label alternates between exactly Firebrick and Red, with no other colour
                 ' seen.
                 Assert.Equal({Drawing.Color.Firebrick, Drawing.Color.Red}.ToHashSet(), lColors)
                 Program_Stop()
             End Sub)
    End Sub

    <Fact>
    Public Sub Dialogs_ShowTheirControlsInsideWithReadableButtons()
        OnUi(Sub()
                 Profile_Clear()
                 Dim f = Program_Start()
                 ' Faults from all eight dialogs are gathered first, so one failing run lists
                 ' every misplaced or unreadable control.
                 Dim lFaults As New List(Of String)
                 Dialog_Run(Of V_Orderform1)(Sub() f.ms_Help_OrderForm.PerformClick(), Sub(d) lFaults.AddRange(Layout_Faults(d)))
                 Dialog_Run(Of frm_evtatro_info)(Sub() f.ms_Help_Info.PerformClick(), Sub(d) lFaults.AddRange(Layout_Faults(d)))
                 Dialog_Run(Of frm_evtatro_infoedit)(Sub() f.btn_InfoEdit.PerformClick(), Sub(d) lFaults.AddRange(Layout_Faults(d)))
                 Dialog_Run(Of frm_evtatro_intro)(Sub() f.ms_Help_Intro.PerformClick(), Sub(d) lFaults.AddRange(Layout_Faults(d)))
                 Dialog_Run(Of frm_evtatro_quickshow)(Sub() f.ms_Extras_QuickInfo.PerformClick(), Sub(d) lFaults.AddRange(Layout_Faults(d)))
                 Dialog_Run(Of frm_evtatro_register)(Sub() f.ms_Help_Activate.PerformClick(), Sub(d) lFaults.AddRange(Layout_Faults(d)))
                 Dialog_Run(Of frm_evtatro_settings)(Sub() f.ms_Settings_Settings.PerformClick(), Sub(d) lFaults.AddRange(Layout_Faults(d)))
                 Dialog_Run(Of frm_evtatro_tolerancecalc)(Sub() f.ms_Extras_ToleranceCalc.PerformClick(), Sub(d) lFaults.AddRange(Layout_Faults(d)))
                 Assert.Empty(lFaults)
                 Program_Stop()
             End Sub)
    End Sub

End Class
