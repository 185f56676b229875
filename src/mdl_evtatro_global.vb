Option Strict Off
Option Explicit On

Imports System.IO
Imports System.Text

Module mdl_evtatro_global

    '########## Programmstatus ##########
    Public bShareware As Boolean
    Public bExpired As Boolean
    Public bRegSuccess As Boolean
    Public bLicWriteError As Boolean
    Public bSetAutoUpdateCheck As Boolean
    Public bUpdateCheck_manuell As Boolean
    Public bUpdateCheck_ShowMessage As Boolean
    Public bInfoVorhanden As Boolean
    Public bTolCalc_Initiated As Boolean
    Public bOA_InfoMail As Boolean

    ' The user's application-data folder plus the vendor folder, the same name as under
    ' HKEY_CURRENT_USER\Software\ in Check_Version.
    Public sAppDataFolder As String = Environment.GetFolderPath(Environment.SpecialFolder.ApplicationData) & "\LORMELIN"
    Public sFName As String
    Public sLangOld As String
    Public mDateDiff As Long
    Public iDateDiff As Integer

    '########## Datei-Puffer (DB_Load / DB_Save) ##########
    ' Rows: a language file holds up to 1000; columns: two per tolerance class of a table row.
    Public sDB_Field(999, 63) As String
    Public iDB_Field_ZeilenCount As Integer

    '########## Sprachtexte ##########
    Public sLX_General(15) As String
    Public sLX_Register_Header_Label_Buttons(3) As String
    Public sLX_OrderAssistant(38) As String
    Public sLX_Settings_Header_Label_Buttons(5) As String
    Public sLX_Main_MenuBar(48) As String
    Public sLX_Main_ToolBar(7) As String
    Public sLX_Main_Header_Label_Buttons(28) As String
    Public sLX_GFX_Label(6) As String
    Public sLX_LV_Header(7) As String
    Public sLX_InfoEdit(4) As String
    Public sLX_EVTATRO_Print(3) As String
    Public sLX_QI(7) As String
    Public sLX_TC(27) As String
    ' Message number, then line: line 1 is the title.
    Public sLX_MSG(111, 8) As String

    '########## Toleranzklassen (tolb.rdb / tolw.rdb), Abmaße in mm ##########
    Public iBPM_Abschnitte, iBPM_Anz, iBPM_Pointer As Integer
    Public sBPM(99) As String
    Public dBES(99, 24) As Double
    Public dBEI(99, 24) As Double
    Public iWPM_Abschnitte, iWPM_Anz, iWPM_Pointer As Integer
    Public sWPM(99) As String
    Public dWes(99, 24) As Double
    Public dWei(99, 24) As Double

    '########## Paarungen (tolc.rdb): System/Art, Paarung, Bohrung(0)/Welle(1) ##########
    Public sEBEW_Combi(5, 99, 1) As String
    Public iAnzEB_SP, iAnzEB_UP, iAnzEB_PP As Integer
    Public iAnzEW_SP, iAnzEW_UP, iAnzEW_PP As Integer

    '########## Hauptfenster ##########
    Public iEBEW, iPArt As Integer
    Public iLV_SelectedIndex As Integer
    Public dDNenn As Double
    Public dDBohrungMax, dDBohrungMin, dDWelleMax, dDWelleMin As Double
    Public dSpielMax, dSpielMin, dUeMassMax, dUeMassMin As Double
    Public dToleranz, dMittlerePassung As Double
    Public dLV_Wert1, dLV_Wert2, dLV_Wert3 As Double
    Public dB_ES, dB_EI, dB_Tol, dB_max, dB_min, dB_Tol2, dB_Mittel As Decimal
    Public dW_es, dW_ei, dW_Tol, dW_max, dW_min, dW_Tol2, dW_Mittel As Decimal

    '########## Passungs-Info (tol_info_<Sprache>.txt) ##########
    Public sTolInfo(999, 3) As String
    Public iTolInfoCount, iTolInfoIndex As Integer
    Public sPassung As String

    '########## Schnellinfo ##########
    Public iQ_BW, iQ_BW_ComboPointer, iQ_B_Index, iQ_W_Index As Integer
    Public dQ_ES, dQ_EI, dQ_Tol, dQ_max, dQ_min, dQ_Tol2, dQ_Mittel As Decimal

    '########## Allgemeintoleranzen ##########
    Public iTolC_Mode, iTolClass As Integer
    Public dTolC_Length, dTolC_Radius, dTolC_Angle, dTolC_ALength As Decimal
    ' Class 1 to 4, then the size zone.
    Public dLTol_LengthField(4, 8) As Decimal
    Public dLTol_RadiusField(4, 3) As Decimal
    Public dLTol_AngleField(4, 5) As Decimal

    '########## Registrierung ##########
    Public sKey(2) As String
    Public sProductID, sKdName, sKdName7, sKdNr, sLicenseKey, sLicNr As String
    Public sProdKey, sXKey, sErfKey, sSerialNoReg As String
    Public iLKey, iPass, iRegErrNr As Integer

    ' Characters the KeyPress filters let through; each holds Backspace (Chr(8)), sTXT_Info also
    ' the copy, paste and cut shortcuts (Chr(3), Chr(22), Chr(24)).
    Public sTXT_KdName As String = "ABCDEFGHIJKLMNOPQRSTUVWXYZÄÖÜabcdefghijklmnopqrstuvwxyzäöü0123456789 ,.&-+ß'" & Chr(8)
    Public sTXT_KdNr As String = "0123456789" & Chr(8)
    Public sTXT_Key As String = "ABCDEFGHIJKLMNOPQRSTVXYZabcdefghijklmnopqrstvxyz123456789" & Chr(8)
    Public sTXT_Info As String = "ABCDEFGHIJKLMNOPQRSTUVWXYZÄÖÜabcdefghijklmnopqrstuvwxyzäöüß0123456789 .,;:-+*/=()[]<>!?'""%&§$€°±Ø#_@" & Chr(8) & Chr(3) & Chr(22) & Chr(24)

    '########## Bestellassistent ##########
    Public sOA_KdNr, sOA_Company, sOA_Anrede, sOA_Vorname, sOA_Name, sOA_Street As String
    Public sOA_ZIP, sOA_City, sOA_Country, sOA_Email, sOA_Register, sOA_Remarks As String
    Public iOA_Payment As Integer
    Public dOA_LicAnz, dOA_ULicAnz, dOA_EP, dOA_UEP, dOA_NN, dOA_GP As Double

    '########## Versionsabfrage ##########
    Public sVC_Content, sVC_Version, sVC_VersionServer, sVC_DB_Version As String
    Public sVC_Price, sVC_UPrice, sVC_NN, sVC_Post As String
    Public iVC_StartPos, iVC_EndPos As Integer

    ''' <summary>
    ''' Reads a whole UTF-8 file into sDB_Field: rows split at each carriage return (a row after the
    ''' first keeps the line feed in front), columns at sSeparator. A missing file leaves the
    ''' buffer empty.
    ''' </summary>
    Sub DB_Load(ByVal sFName As String, ByVal sSeparator As String)

        Dim sRows(), sCols() As String
        Dim i, i1 As Integer

        For i = 0 To sDB_Field.GetUpperBound(0)
            For i1 = 0 To sDB_Field.GetUpperBound(1)
                sDB_Field(i, i1) = ""
            Next
        Next
        iDB_Field_ZeilenCount = 0
        If FileExists(sFName) = False Then Exit Sub

        sRows = Split(File.ReadAllText(sFName, Encoding.UTF8), vbCr)
        iDB_Field_ZeilenCount = sRows.GetUpperBound(0)
        For i = 0 To Math.Min(iDB_Field_ZeilenCount, sDB_Field.GetUpperBound(0))
            sCols = Split(sRows(i), sSeparator)
            For i1 = 0 To Math.Min(sCols.GetUpperBound(0), sDB_Field.GetUpperBound(1))
                sDB_Field(i, i1) = sCols(i1)
            Next
        Next

    End Sub

    ''' <summary>
    ''' Writes rows 0 to iMaxRow and columns 0 to iMaxCol of sDB_Field, each row ending in CR LF.
    ''' </summary>
    Sub DB_Save(ByVal sFName As String, ByVal sSeparator As String, ByVal iMaxRow As Integer, ByVal iMaxCol As Integer)

        Dim sb As New StringBuilder
        Dim i, i1 As Integer

        For i = 0 To iMaxRow
            For i1 = 0 To iMaxCol
                If i1 > 0 Then sb.Append(sSeparator)
                sb.Append(sDB_Field(i, i1))
            Next
            sb.Append(vbCrLf)
        Next
        File.WriteAllText(sFName, sb.ToString, New UTF8Encoding(False))

    End Sub

    Function FileExists(ByVal sPath As String) As Boolean
        Return File.Exists(sPath)
    End Function

    Function FolderExists(ByVal sPath As String) As Boolean
        Return Directory.Exists(sPath)
    End Function

    ''' <summary>
    ''' Copies the files of sSource into sDest, which is created when missing; with bSubFolders the
    ''' subfolders follow.
    ''' </summary>
    Sub CopyFolder(ByVal sSource As String, ByVal sDest As String, ByVal bOverwrite As Boolean, ByVal bSubFolders As Boolean)

        Directory.CreateDirectory(sDest)
        For Each sFile As String In Directory.GetFiles(sSource)
            File.Copy(sFile, Path.Combine(sDest, Path.GetFileName(sFile)), bOverwrite)
        Next
        If bSubFolders Then
            For Each sFolder As String In Directory.GetDirectories(sSource)
                CopyFolder(sFolder, Path.Combine(sDest, Path.GetFileName(sFolder)), bOverwrite, True)
            Next
        End If

    End Sub

End Module
