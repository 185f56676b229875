'#######################################################
''' <summary>
''' Activation dialog: checks the entered code against keys derived from product, name and customer
''' number, then stores the registration.
''' </summary>
Public Class frm_evtatro_register
    '
    '#######################################################
    Private Sub frm_evtatro_register_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        'Den Dialog starten und initialisieren
        Me.ClientSize = New System.Drawing.Size(324, 169)
        'Sprache anpassen
        Language_Set()
        'zurücksetzen
        bRegSuccess = False
        'Prüfen ob Order.ini vorhanden?
        If FileExists(sAppDataFolder & "\order.ini") Then
            'Vorhandene Order.ini laden
            Call mdl_evtatro_ini.Order_Load()
            ' Prefills name and number from a previous order so only the code needs entering.
            txt_KdName.Text = sOA_Register
            txt_KdNr.Text = sOA_KdNr
        End If
    End Sub


    Private Sub btn_Exit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Exit.Click
        'Dialog abbrechen
        Me.Close()
    End Sub
    Private Function IsUserAdmin() As Boolean
        Try
            Dim CurrentUser As String = System.Environment.UserName, DirEntry As System.DirectoryServices.DirectoryEntry
            Dim AdminEntry As System.DirectoryServices.DirectoryEntry, Members

            DirEntry = New System.DirectoryServices.DirectoryEntry("WinNT://" & System.Environment.MachineName & ",computer")
            AdminEntry = DirEntry.Children.Find("Administratoren", "group")
            Members = AdminEntry.Invoke("members", Nothing) 'Gibt die Gruppenmitglieder zurück
            IsUserAdmin = False

        Catch ex As Exception
            Return False
        End Try
    End Function
    Private Sub btn_Apply_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Apply.Click
        Dim i As Integer, iTab As Integer
        'Eingabe Speichern
        sProductID = "EVTATRO"
        sKdName = txt_KdName.Text
        sKdNr = txt_KdNr.Text
        ' Three fields of up to 5 characters each, joined without separators into the 15-character
        ' code.
        sLicenseKey = txt_Key1.Text & txt_Key2.Text & txt_Key3.Text
        iRegErrNr = 0
        'Eingabefelder prüfen und
        'Firma prüfen
        If sKdName.Length < 1 Then
            'Fehlermeldung
            iRegErrNr = 1
            GoTo Eingabefehler
        Else
            'Werden nur die ersten 7 Zeichen verschlüsselt
            sKdName7 = sKdName & "       "
            ' Names are padded with spaces and cut to 7, e.g. "Abc" becomes "Abc" plus four
            ' spaces; characters after the seventh do not affect the key.
            sKdName7 = Mid(sKdName7, 1, 7)
        End If
        'Eingabe Kundennummer prüfen
        If sKdNr.Length < 5 Then
            'Fehlermeldung
            iRegErrNr = 2
            ' MaxLength is 5, so from the dialog this passes only with exactly five characters.
            GoTo Eingabefehler
        End If
        'Eingabe Keystring prüfen
        iLKey = sKey(2).Length
        iPass = 0
        Do
            'EVTATRO kodieren ist die Ergänzung der vierten Spalte zu den ersten Drei mit
            'Zuordnung der sProductID und Kunden-Namen bzw der Kdennummer
            sProdKey = sProductID & sKdName7 & sKdNr 'Producttypkennung + Kdnamel + Kdnr lang
            'da jedes Zeichen des ProdKey an jeder Stelle mehrfach vorkommen kann,
            'ordnen wir zunächst jedem Zeichen der Produktkennung die Stelle im Key zu,
            'die im EVTATRO-Key (ProdKey) entspricht. Die Reihenfolge der Tabellenzeichen entspricht exakt
            'der Stellenfolge des Ergebnis-Keys sErfKey
            sXKey = Mid(sKey(2), iLKey - iPass, iPass) & Mid(sKey(2), 1, iLKey - iPass) '(8) 'Die vierte Zeile der Firmenspezifischen Keystrings die Firmenspezifische Keystrings
            iPass = iPass + 1 'sonst alle 50 Keys ermittelbar
            sLicNr = Str(iPass) '(7) 'verwendeter TabellenKey nur für Testanzeige
            sErfKey = "" '(1)
            ' 15 positions, because sProdKey is 3 + 7 + 5 = 15 characters: "EVTATRO", the padded name
            ' and the five-digit number.
            For i = 1 To 15 'Stellenfolge des RTOLKeys
                For iTab = 1 To Len(sKey(1)) '(6)
                    ' A character with no match in sKey(1) adds nothing and one matching several
                    ' times adds several, so sErfKey need not come out 15 long.
                    If Mid(sProdKey, i, 1) = Mid(sKey(1), iTab, 1) Then
                        'übergebene Zeichen an Stelle speichern
                        sErfKey = sErfKey & Mid(sXKey, iTab, 1)
                    End If
                Next iTab
            Next i
            'umordnen der Schlüsselfolge
            sProdKey = sErfKey
            sErfKey = ""
            ' Fixed reordering: each of positions 1 to 15 is taken exactly once.
            sErfKey = sErfKey & Mid(sProdKey, 6, 1)
            sErfKey = sErfKey & Mid(sProdKey, 3, 1)
            sErfKey = sErfKey & Mid(sProdKey, 9, 1)
            sErfKey = sErfKey & Mid(sProdKey, 11, 1)
            sErfKey = sErfKey & Mid(sProdKey, 5, 1)
            sErfKey = sErfKey & Mid(sProdKey, 1, 1)
            sErfKey = sErfKey & Mid(sProdKey, 10, 1)
            sErfKey = sErfKey & Mid(sProdKey, 13, 1)
            sErfKey = sErfKey & Mid(sProdKey, 2, 1)
            sErfKey = sErfKey & Mid(sProdKey, 15, 1)
            sErfKey = sErfKey & Mid(sProdKey, 12, 1)
            sErfKey = sErfKey & Mid(sProdKey, 4, 1)
            sErfKey = sErfKey & Mid(sProdKey, 8, 1)
            sErfKey = sErfKey & Mid(sProdKey, 14, 1)
            sErfKey = sErfKey & Mid(sProdKey, 7, 1)
            'Vergleich des eingebenen Keys mit dem erfundenen Key
            For i = 1 To 15
                ' Mid past the end returns an empty string, so a licence key shorter than 15
                ' characters fails at the missing positions.
                If Mid(sErfKey, i, 1) <> Mid(sLicenseKey, i, 1) Then
                    iRegErrNr = 9 'Im Keystring ist etwas falsch
                End If
            Next i
            If iRegErrNr = 9 Then
                ' Only after the 50th pass is the key rejected; earlier passes clear the flag so
                ' each variant is judged on its own.
                If iPass = 50 Then
                    GoTo Eingabefehler
                Else
                    'try next key
                    iRegErrNr = 0
                End If
            Else : Exit Do
            End If
        Loop
        ' Cleared before SW_Register so the flag read afterwards reflects only this attempt.
        bLicWriteError = False
        'Eingabe Akzeptiert, Eintrag in die Registry, Löscht den Applicationname.exe.config Ordner mit den alten Einträgen
        Call mdl_evtatro_ini.SW_Register()

        If bLicWriteError = False Then
            ' Reg success 
            MsgBox(sLX_MSG(104, 2) & vbNewLine & sLX_MSG(104, 3), MsgBoxStyle.Information, sLX_MSG(104, 1))
            'Zurück zur Anmeldung mit Freigabe der Software Start
            bRegSuccess = True
        ElseIf IsUserAdmin() Then
            ' No admin rights
            MsgBox(sLX_MSG(111, 2), MsgBoxStyle.Information, sLX_MSG(111, 1))
        Else
            ' No reg success 
            MsgBox(sLX_MSG(111, 2) & vbNewLine & sLX_MSG(111, 3), MsgBoxStyle.Information, sLX_MSG(111, 1))
        End If
        Me.Close()
        ' Leaves before the error label so a successful run does not show an error message.
        Exit Sub
Eingabefehler:
        Select Case iRegErrNr
            Case 1
                MsgBox(sLX_MSG(101, 2), MsgBoxStyle.Exclamation, sLX_MSG(101, 1))
                txt_KdName.Focus()
            Case 2
                MsgBox(sLX_MSG(102, 2), MsgBoxStyle.Exclamation, sLX_MSG(102, 1))
                txt_KdNr.Focus()
            Case 9
                MsgBox(sLX_MSG(103, 2) & vbNewLine & sLX_MSG(103, 3) & vbNewLine & sLX_MSG(103, 4), MsgBoxStyle.Critical, sLX_MSG(103, 1))
                'Eingabe Löschen
                txt_Key1.Text = ""
                txt_Key2.Text = ""
                txt_Key3.Text = ""
                ' The code fields are cleared and focus returns to the name, since name, number
                ' and code are all checked together.
                txt_KdName.Focus()
        End Select
    End Sub

    Private Sub txt_KdName_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txt_KdName.KeyPress
        ' Characters not in the allowed string are discarded. Control keys such as Backspace also
        ' arrive here, so they are kept only if the allowed string contains them.
        If InStr(sTXT_KdName, e.KeyChar) = 0 Then
            e.Handled = True
        End If
    End Sub

    Private Sub txt_Kdname_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txt_KdName.Enter
        txt_KdName.SelectionStart = 0
        txt_KdName.SelectionLength = txt_KdName.TextLength
    End Sub

    Private Sub txt_KdNr_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txt_KdNr.KeyPress
        If InStr(sTXT_KdNr, e.KeyChar) = 0 Then
            e.Handled = True
        End If
    End Sub

    Private Sub txt_Kdnr_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txt_KdNr.TextChanged
        If Len(txt_KdNr.Text) = 5 Then
            txt_Key1.Focus()
        Else
            ' A position past the end is clamped, so this keeps the caret after the last
            ' character.
            txt_KdNr.SelectionStart = Len(txt_KdNr.Text) + 1
        End If
    End Sub

    Private Sub txt_Kdnr_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txt_KdNr.Enter
        txt_KdNr.SelectionStart = 0
        txt_KdNr.SelectionLength = txt_KdNr.TextLength
    End Sub

    Private Sub txt_Key1_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txt_Key1.KeyPress
        If InStr(sTXT_Key, e.KeyChar) = 0 Then
            e.Handled = True
        End If
    End Sub

    Private Sub txt_Key1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txt_Key1.TextChanged
        ' Reassigning Text moves the caret to the start, which is why the else branch puts it back
        ' at the end.
        txt_Key1.Text = txt_Key1.Text.ToUpper
        ' Five matches MaxLength, so a full part moves on to the next field.
        If Len(txt_Key1.Text) = 5 Then
            txt_Key2.Focus()
        Else
            txt_Key1.SelectionStart = Len(txt_Key1.Text) + 1
        End If
    End Sub

    Private Sub txt_Key1_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txt_Key1.Enter
        txt_Key1.SelectionStart = 0
        txt_Key1.SelectionLength = txt_Key1.TextLength
    End Sub

    Private Sub txt_Key2_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txt_Key2.KeyPress
        If InStr(sTXT_Key, e.KeyChar) = 0 Then
            e.Handled = True
        End If
    End Sub

    Private Sub txt_Key2_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txt_Key2.TextChanged
        txt_Key2.Text = txt_Key2.Text.ToUpper
        If Len(txt_Key2.Text) = 5 Then
            txt_Key3.Focus()
        Else
            txt_Key2.SelectionStart = Len(txt_Key2.Text) + 1
        End If
    End Sub

    Private Sub txt_Key2_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txt_Key2.Enter
        txt_Key2.SelectionStart = 0
        txt_Key2.SelectionLength = txt_Key2.TextLength
    End Sub

    Private Sub txt_Key3_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txt_Key3.KeyPress
        If InStr(sTXT_Key, e.KeyChar) = 0 Then
            e.Handled = True
        End If
    End Sub

    Private Sub txt_Key3_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txt_Key3.TextChanged
        txt_Key3.Text = txt_Key3.Text.ToUpper
        If Len(txt_Key3.Text) = 5 Then
            btn_Apply.Focus()
        Else
            txt_Key3.SelectionStart = Len(txt_Key3.Text) + 1
        End If
    End Sub

    Private Sub txt_Key3_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txt_Key3.Enter
        txt_Key3.SelectionStart = 0
        txt_Key3.SelectionLength = txt_Key3.TextLength
    End Sub
    
    Private Sub Language_Set()
        'Sprache anpassen
        Me.Text = sLX_General(1)
        lbl_Head.Text = sLX_Register_Header_Label_Buttons(1)
        lbl_KdName.Text = sLX_Register_Header_Label_Buttons(2)
        lbl_KdNr.Text = sLX_General(6)
        lbl_Key1.Text = sLX_Register_Header_Label_Buttons(3)

        btn_Exit.Text = sLX_General(11)
        btn_Apply.Text = sLX_General(12)
    End Sub
End Class
'#######################################################
