''' <summary>
''' The form collects a licence order (two quantities, the customer address, a payment method and
''' remarks) and hands it to the default mail client as a prefilled mailto message. On load it fills
''' the country and salutation lists and sets all captions through Language_Set. If order.ini exists
''' in sAppDataFolder, it calls Order_Load and copies the sOA_ values into the controls.
''' btn_Mail_Click checks the fields in screen order and jumps to one shared warning on the first
''' failure. Otherwise it stores the values in the module-level sOA_, dOA_ and iOA_ variables,
''' builds the mail text, calls Order_Save and passes the text to Bestellmail, which encodes it into
''' the URI through AddMailParam.
''' </summary>
Public Class V_Orderform1

    '------------------------------------------------------------------------------------------------(Form-Methoden)
    Private Sub V_Orderform1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.ClientSize = New System.Drawing.Size(710, 595)
        lbl_KdNr.Visible = False

        Fill_ComboCountry()
        Fill_ComboAnrede()
        Language_Set()

        If (FileExists(sAppDataFolder & "\order.ini")) Then
            Call Order_Load()
            ' The customer number is shown on the form only when it is exactly five characters
            ' long, while the mail later includes it whenever it is not empty.
            If (Len(sOA_KdNr) = 5) Then
                ' This overwrites the caption Language_Set gave lbl_KdNr, so Language_Set has to
                ' run before this line or the number would be lost.
                lbl_KdNr.Text = sLX_OrderAssistant(2) & " " & sOA_KdNr
                lbl_KdNr.Visible = True
            End If
            ComboBox_Country.SelectedText = sOA_Country
            ComboBox_Anrede.SelectedText = sOA_Anrede
            txt_Company.Text = sOA_Company
            txt_Vorname.Text = sOA_Vorname
            txt_Name.Text = sOA_Name
            txt_Street.Text = sOA_Street
            txt_ZIP.Text = sOA_ZIP
            txt_City.Text = sOA_City
            txt_Email.Text = sOA_Email
            txt_Register.Text = sOA_Register
        Else
            ' Selecting "Deutschland" raises the country handler, which enables cash on delivery
            ' for the default country.
            ComboBox_Country.SelectedItem = "Deutschland"
            ' The list holds "Herr" and "Frau" when sLanguage is "ger", otherwise "Mr." and "Mrs.".
            ComboBox_Anrede.SelectedItem = IIf(sLanguage = "ger", "Herr", "Mr.")
            txt_Company.Text = ""
            txt_Vorname.Text = ""
            txt_Name.Text = ""
            txt_Street.Text = ""
            txt_ZIP.Text = ""
            txt_City.Text = ""
            txt_Email.Text = ""
            txt_Register.Text = ""
        End If

        ' The quantities, remarks, payment and info-mail choice are reset on every load, even when
        ' the address comes from order.ini; only address data is restored.
        txt_Anz.Text = "1"
        txt_UAnz.Text = "0"
        txt_Remarks.Text = ""
        RadioButton1.Checked = True
        ' iOA_Payment starts at prepayment to match RadioButton1 and is read from the radio
        ' buttons again when the mail is built.
        iOA_Payment = 1
        CheckBox_InfoMail.Checked = False
        lbl_GP1_Price.Text = "EUR " & sVC_Price
        lbl_GP1_UPrice.Text = "EUR " & sVC_UPrice
        ' The same information message that btn_Info shows appears on every load, before the form
        ' is displayed.
        MsgBox(sLX_MSG(61, 2) & vbCrLf & vbCrLf & sLX_MSG(61, 3) & vbCrLf & vbCrLf & sLX_MSG(61, 4) & vbCrLf & vbCrLf & sLX_MSG(61, 5), MsgBoxStyle.Information, sLX_MSG(61, 1))
        lbl_GP1_Price.Text = "EUR " & sVC_Price
        lbl_GP1_UPrice.Text = "EUR " & sVC_UPrice
    End Sub

    Private Sub Fill_ComboCountry()
        With (Me.ComboBox_Country)
            .Items.Clear()
            .Items.Add("Deutschland")
            .Items.Add("Österreich")
            .Items.Add("Luxemburg")
            .Items.Add("Schweiz")
            .Items.Add("...for other country make your input here")
            ' Sorted = True reorders the items alphabetically, so the order of the Add calls does
            ' not decide the order the user sees.
            .Sorted = True
        End With
    End Sub

    Private Sub Fill_ComboAnrede()
        With (Me.ComboBox_Anrede)
            .Items.Clear()
            ' The salutation texts depend on the language, and the default picked in the Load
            ' handler must be one of these exact strings.
            Select Case mdl_evtatro_ini.sLanguage
                Case "ger"
                    .Items.Add("Herr")
                    .Items.Add("Frau")
                Case Else
                    .Items.Add("Mr.")
                    .Items.Add("Mrs.")
            End Select
            .Sorted = True
        End With
    End Sub

    Private Sub btn_Info_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Info.Click
        MsgBox(sLX_MSG(61, 2) & vbCrLf & vbCrLf & sLX_MSG(61, 3) & vbCrLf & vbCrLf & sLX_MSG(61, 4) & vbCrLf & vbCrLf & sLX_MSG(61, 5), MsgBoxStyle.Information, sLX_MSG(61, 1))
    End Sub

    Private Sub btn_PriceList_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_PriceList.Click
        System.Diagnostics.Process.Start("https://www.lormelin.example/preisliste/")
    End Sub

    Private Sub btn_OrderForm_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_OrderForm.Click
        Call BASIC_ShowOrderForm()
    End Sub

    Private Sub btn_Exit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Exit.Click
        Me.Close()
    End Sub

    Private Sub btn_Mail_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Mail.Click
        Dim BasMail As String
        Dim sPayment As String = ""
        BasMail = ""

        ' An empty quantity is written back into the box as "0", so the user sees the value that
        ' was counted.
        If txt_Anz.Text = "" Then txt_Anz.Text = "0"
        If txt_UAnz.Text = "" Then txt_UAnz.Text = "0"

        ' Val reads the leading number of the text and gives 0 for text that is not a number, so
        ' such a quantity counts as 0, as an empty one does.
        dOA_LicAnz = CInt(Val(txt_Anz.Text))
        dOA_ULicAnz = CInt(Val(txt_UAnz.Text))

        ' MaxLength 3 limits typed input to 999, but text set from code can be longer, so the
        ' limit is checked again here. A negative quantity is refused as well.
        If (dOA_LicAnz > 999) Or (dOA_LicAnz < 0) Then
            txt_Anz.Focus()
            txt_Anz.Select(0, Len(txt_Anz.Text))
            GoTo Mail_Exit
        End If

        If (dOA_ULicAnz > 999) Or (dOA_ULicAnz < 0) Then
            txt_UAnz.Focus()
            txt_UAnz.Select(0, Len(txt_UAnz.Text))
            GoTo Mail_Exit
        End If

        ' At least one licence of either kind is required; 0 and 0 fails and puts the focus on the
        ' first quantity box.
        If (dOA_LicAnz < 1) And (dOA_ULicAnz < 1) Then
            txt_Anz.Focus()
            txt_Anz.Select(0, Len(txt_Anz.Text))
            GoTo Mail_Exit
        End If

        ' Val always reads a period as the decimal point, whatever the culture. With prices
        ' "49.90" and "19.90", 2 and 1 licences give 2 × 49.9 + 1 × 19.9 = 119.7.
        dOA_EP = Val(sVC_Price)
        dOA_UEP = Val(sVC_UPrice)

        dOA_NN = Val(sVC_NN)
        dOA_GP = (dOA_LicAnz * dOA_EP) + (dOA_ULicAnz * dOA_UEP)

        ' Each text is trimmed and written back so the form shows what is stored. Company and
        ' first name may be empty; name, street, ZIP, city, e-mail and register are required and
        ' are checked in this order.
        sOA_Company = Trim(txt_Company.Text)
        txt_Company.Text = sOA_Company
        sOA_Anrede = ComboBox_Anrede.Text
        sOA_Vorname = Trim(txt_Vorname.Text)
        txt_Vorname.Text = sOA_Vorname
        sOA_Name = Trim(txt_Name.Text)
        txt_Name.Text = sOA_Name
        If (sOA_Name = "") Then
            txt_Name.Focus()
            txt_Name.Select(0, Len(txt_Name.Text))
            GoTo Mail_Exit
        End If

        sOA_Street = Trim(txt_Street.Text)
        txt_Street.Text = sOA_Street
        If (sOA_Street = "") Then
            txt_Street.Focus()
            txt_Street.Select(0, Len(txt_Street.Text))
            GoTo Mail_Exit
        End If

        sOA_ZIP = Trim(txt_ZIP.Text)
        txt_ZIP.Text = sOA_ZIP
        If (sOA_ZIP = "") Then
            txt_ZIP.Focus()
            txt_ZIP.Select(0, Len(txt_ZIP.Text))
            GoTo Mail_Exit
        End If

        sOA_City = Trim(txt_City.Text)
        txt_City.Text = sOA_City
        If (sOA_City = "") Then
            txt_City.Focus()
            txt_City.Select(0, Len(txt_City.Text))
            GoTo Mail_Exit
        End If

        sOA_Country = ComboBox_Country.Text

        '--- EMail-Test ---
        sOA_Email = Trim(txt_Email.Text)
        txt_Email.Text = sOA_Email
        If (sOA_Email = "") Then
            txt_Email.Focus()
            txt_Email.Select(0, Len(txt_Email.Text))
            GoTo Mail_Exit
        Else
            If (sOA_Email.IndexOf("@") > 0) And (sOA_Email.IndexOf(".") > 2) Then
            Else
                txt_Email.Focus()
                txt_Email.Select(0, Len(txt_Email.Text))
                GoTo Mail_Exit
            End If
        End If

        sOA_Register = Trim(txt_Register.Text)
        txt_Register.Text = sOA_Register
        If (sOA_Register = "") Then
            txt_Register.Focus()
            txt_Register.Select(0, Len(txt_Register.Text))
            GoTo Mail_Exit
        End If

        ' Each check overwrites the previous one, so the last checked button decides. With the
        ' buttons exclusive in one group, only one is set.
        If (RadioButton1.Checked = True) Then iOA_Payment = 1
        If (RadioButton2.Checked = True) Then iOA_Payment = 2
        If (RadioButton3.Checked = True) Then iOA_Payment = 3

        ' The CheckState is converted to Boolean: Unchecked gives False, and Checked or
        ' Indeterminate gives True.
        bOA_InfoMail = CheckBox_InfoMail.CheckState
        sOA_Remarks = Trim(txt_Remarks.Text)

        BasMail = sLX_OrderAssistant(29) & vbNewLine
        BasMail = BasMail & sLX_OrderAssistant(30) & vbNewLine & vbNewLine

        ' There are three layouts: only the first kind, only the second kind, or both. The price
        ' shown is the label text, which already carries "EUR ".
        If ((dOA_LicAnz > 0) And (dOA_ULicAnz < 1)) Then
            BasMail = BasMail & sLX_OrderAssistant(32) & dOA_LicAnz.ToString & sLX_OrderAssistant(33) & lbl_GP1_Price.Text & vbNewLine
        ElseIf ((dOA_LicAnz < 1) And (dOA_ULicAnz > 0)) Then
            BasMail = BasMail & sLX_OrderAssistant(32) & dOA_ULicAnz.ToString & sLX_OrderAssistant(38) & lbl_GP1_UPrice.Text & vbNewLine
        Else
            BasMail = BasMail & sLX_OrderAssistant(32) & dOA_LicAnz.ToString & sLX_OrderAssistant(33) & lbl_GP1_Price.Text & vbNewLine
            BasMail = BasMail & sLX_OrderAssistant(37) & dOA_ULicAnz.ToString & sLX_OrderAssistant(38) & lbl_GP1_UPrice.Text & vbNewLine
        End If
        BasMail = BasMail & vbNewLine
        BasMail = BasMail & sLX_OrderAssistant(36) & vbNewLine
        ' The cash-on-delivery fee is added only for payment 2 and only to the total, after the
        ' item lines. For example, 119.7 plus a fee of 6 gives "EUR 125.70" in an English culture.
        If iOA_Payment = 2 Then dOA_GP = dOA_GP + dOA_NN
        ' The format "0.00" always shows two decimals and uses the current culture's decimal
        ' separator.
        BasMail = BasMail & "EUR " & dOA_GP.ToString("0.00") & vbNewLine & vbNewLine
        BasMail = BasMail & sLX_OrderAssistant(16) & ":" & vbNewLine

        Select Case iOA_Payment
            Case 1 'Vorkasse
                BasMail = BasMail & sLX_OrderAssistant(17) & vbNewLine
                BasMail = BasMail & sLX_OrderAssistant(18) & vbNewLine
            Case 2 'Nachnahme
                ' The #1 and #2 placeholders are filled the same way as in Language_Set, so the
                ' mail matches the RadioButton2 caption.
                sPayment = Replace(sLX_OrderAssistant(19), "#1", sVC_NN)
                sPayment = Replace(sPayment, "#2", sVC_Post)
                BasMail = BasMail & sPayment & vbNewLine
            Case 3 'auf Rechnung
                BasMail = BasMail & sLX_OrderAssistant(21) & vbNewLine
        End Select

        BasMail = BasMail & sLX_OrderAssistant(35) & sOA_Register & vbNewLine & vbNewLine

        BasMail = BasMail & sLX_OrderAssistant(34) & vbNewLine

        If (sOA_KdNr <> "") Then
            BasMail = BasMail & sLX_OrderAssistant(2) & " " & sOA_KdNr & vbNewLine
        End If
        If Len(sOA_Company) > 0 Then BasMail = BasMail & sOA_Company & vbNewLine
        BasMail = BasMail & sOA_Anrede & " " & sOA_Vorname & " " & sOA_Name & vbNewLine
        BasMail = BasMail & sOA_Street & vbNewLine
        BasMail = BasMail & sOA_ZIP & " " & sOA_City & vbNewLine
        BasMail = BasMail & sOA_Country & vbNewLine & vbNewLine
        BasMail = BasMail & sLX_OrderAssistant(14) & " " & sOA_Email & vbNewLine & vbNewLine
        If (bOA_InfoMail = True) Then BasMail = BasMail & sLX_OrderAssistant(23) & vbNewLine & vbNewLine
        If Len(sOA_Remarks) > 0 Then
            BasMail = BasMail & sLX_OrderAssistant(24) & vbNewLine
            BasMail = BasMail & sOA_Remarks & vbNewLine & vbNewLine
        End If

        ' The last line carries the form caption text and the running application's product
        ' version.
        BasMail = BasMail & sLX_OrderAssistant(31) & sLX_General(1) & ", " & sLX_General(2) & Application.ProductVersion

        ' The order data is saved before the mail client is started, so it is kept even if
        ' Process.Start throws.
        Call Order_Save()
        Bestellmail("lormelin@lormelin.example", sLX_OrderAssistant(3), BasMail)
        Exit Sub

' Every validation failure lands here with the same warning. The field to correct is identified
' only by the focus and the selection set before the jump.
Mail_Exit:
        MsgBox(sLX_MSG(51, 2), MsgBoxStyle.Exclamation, sLX_MSG(51, 1))

    End Sub

    ''' <summary>
    ''' Builds "mailto: " plus the recipient plus the encoded query. Empty optional arguments add no
    ''' parameter, so with neither only the recipient is passed.
    ''' </summary>
    Private Sub Bestellmail(ByVal sRecipient As String, _
    Optional ByVal sSubject As String = "", _
    Optional ByVal sBody As String = "")
        Dim sParam As String = String.Empty

        If sSubject.Length > 0 Then
            AddMailParam(sParam, "subject=" & sSubject) 'subject
        End If

        If sBody.Length > 0 Then
            ' Percent signs, ampersands, hashes, carriage returns and line feeds in the body are
            ' replaced by percent escapes (the percent sign first) so that the text and its line
            ' breaks stay inside the mailto URI. All other characters in subject and body are
            ' passed on unchanged.
            AddMailParam(sParam, "body=" & sBody.Replace("%", "%25").Replace("&", "%26").Replace("#", "%23").Replace(vbCr, "%0d").Replace(vbLf, "%0a")) 'body
        End If

        System.Diagnostics.Process.Start("mailto: " & sRecipient & sParam) 'will start his MailClient with Your own Message
    End Sub

    ''' <summary>
    ''' The first parameter is prefixed with "?" and each later one with "&amp;". Starting from "",
    ''' subject X and then body Y give "?subject=X&amp;body=Y".
    ''' </summary>
    Private Sub AddMailParam(ByRef sAllParam As String, _
    ByVal sParam As String)
        If sAllParam = String.Empty Then
            sAllParam &= ("?" & sParam)
        Else
            sAllParam &= ("&" & sParam)
        End If
    End Sub

    Private Sub txt_Company_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txt_Company.Leave
        sOA_Company = Trim(txt_Company.Text)
        txt_Company.Text = sOA_Company
        ' The register name is filled from the company only while it is still empty. Whichever of
        ' company or name is left first fills it, and later Leave events do not overwrite it.
        If (Len(sOA_Company) > 0) And (txt_Register.Text = "") Then txt_Register.Text = sOA_Company
    End Sub

    Private Sub txt_Name_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txt_Name.Leave
        sOA_Name = Trim(txt_Name.Text)
        txt_Name.Text = sOA_Name
        ' The same rule as for the company applies, so a register name typed by the user is never
        ' replaced.
        If (Len(sOA_Name) > 0) And (txt_Register.Text = "") Then txt_Register.Text = sOA_Name
    End Sub

    ''' <summary>
    ''' The handler covers both selection and typing, so a typed country is checked as well as a
    ''' picked one.
    ''' </summary>
    Private Sub ComboBox_Country_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboBox_Country.SelectedIndexChanged, ComboBox_Country.TextChanged
        ' Cash on delivery is offered only for "Deutschland", picked, typed or loaded. Any other
        ' country disables it and falls back to prepayment, so a hidden choice cannot stay selected.
        If ComboBox_Country.Text = "Deutschland" Then
            RadioButton2.Enabled = True
        Else
            RadioButton1.Checked = True
            RadioButton2.Enabled = False
        End If
    End Sub

    '------------------------------------------------------------------------------------------------------(Formular)
    Private Sub Language_Set()
        ' Every caption comes from the sLX_ text tables, so changing a caption means changing the
        ' table entry at the index used here.
        Dim sText As String = ""

        '--- Formulartexte mit Sprnrn belegen ---
        Me.Text = sLX_General(1)
        lbl_Head.Text = sLX_OrderAssistant(1)
        lbl_KdNr.Text = sLX_OrderAssistant(2)
        GroupBox1.Text = sLX_OrderAssistant(3)
        lbl_GP1_1.Text = sLX_OrderAssistant(4)
        lbl_GP1_2.Text = sLX_OrderAssistant(5)
        lbl_GP1_3.Text = sLX_OrderAssistant(6)
        lbl_GP1_4.Text = sLX_OrderAssistant(7)
        ' lbl_GP1_5 reuses entry 6, the same text as lbl_GP1_3.
        lbl_GP1_5.Text = sLX_OrderAssistant(6)
        GroupBox2.Text = sLX_OrderAssistant(8)
        lbl_GP2_1.Text = sLX_OrderAssistant(9)
        lbl_GP2_2.Text = sLX_OrderAssistant(10)
        lbl_GP2_3.Text = sLX_OrderAssistant(11)
        lbl_GP2_4.Text = sLX_OrderAssistant(12)
        lbl_GP2_5.Text = sLX_OrderAssistant(13)
        lbl_GP2_6.Text = sLX_OrderAssistant(14)
        lbl_GP2_7.Text = sLX_OrderAssistant(15)
        GroupBox3.Text = sLX_OrderAssistant(16)
        RadioButton1.Text = sLX_OrderAssistant(17)
        lbl_GP3_1.Text = sLX_OrderAssistant(18)
        ' The cash-on-delivery caption has #1 and #2 replaced with sVC_NN and sVC_Post, the same
        ' substitution the mail text uses.
        sText = Replace(sLX_OrderAssistant(19), "#1", sVC_NN)
        sText = Replace(sText, "#2", sVC_Post)
        RadioButton2.Text = sText
        lbl_GP3_2.Text = sLX_OrderAssistant(20)
        RadioButton3.Text = sLX_OrderAssistant(21)
        GroupBox4.Text = sLX_OrderAssistant(22)
        CheckBox_InfoMail.Text = sLX_OrderAssistant(23)
        lbl_GP4_1.Text = sLX_OrderAssistant(24)
        btn_Info.Text = sLX_OrderAssistant(25)
        btn_PriceList.Text = sLX_OrderAssistant(26)
        btn_OrderForm.Text = sLX_OrderAssistant(27)
        btn_Exit.Text = sLX_General(11)
        btn_Mail.Text = sLX_OrderAssistant(28)
    End Sub

End Class
