' Stores program settings, registration data and order-form data as tab-separated label/value
' files through the shared DB_Load/DB_Save buffer sDB_Field, and loads the localized text tables.
' Each loader fills sDB_Field from a file and copies column 1 of fixed rows into module globals.
' Each saver writes labels into column 0 and values into column 1 before calling DB_Save, so the
' row numbers in a load and its matching save must stay aligned. Check_Version clears bShareware
' only when rfsreg.ini, the registry value and the ini serial all agree with a derived key, and
' SW_Register writes all three of them. sLanguage, set by Check_Culture or Ini_Load, selects which
' language file, tolerance file and help documents are used.
Option Strict Off
Option Explicit On

Imports System.Globalization
Imports Microsoft.VisualBasic.DateAndTime
Imports System.Security.AccessControl

Module mdl_evtatro_ini

    Public sVersionIni As String
    Public sSerialNoIni As String
    Public sTStamp As String
    Public lRuns As Long
    Public sLanguage As String

    Public sCultureLanguage As String

    ''' <summary>
    ''' Maps the first two characters of the culture name to a language folder: "de-AT" gives "ger",
    ''' while "en-US" or "fr-FR" give "eng". It expects a culture name at least two characters long.
    ''' </summary>
    Sub Check_Culture()

        sCultureLanguage = CultureInfo.CurrentCulture.ToString

        If sCultureLanguage.Substring(0, 2) = "de" Then
            sLanguage = "ger"
        Else
            sLanguage = "eng"
        End If

    End Sub


    ''' <summary>
    ''' Reads column 1 of rows 0 to 9 in the order Ini_Save writes them. Val returns 0 for empty or
    ''' non-numeric text, so a missing run count becomes 0.
    ''' </summary>
    Sub Ini_Load(ByVal sFName As String)

        Dim d As Double

        Call DB_Load(sFName, vbTab)

        sVersionIni = sDB_Field(0, 1)
        sSerialNoIni = sDB_Field(1, 1)
        sTStamp = sDB_Field(2, 1)
        lRuns = CLng(Val(sDB_Field(3, 1)))
        sLanguage = sDB_Field(4, 1)
        d = Val(sDB_Field(5, 1))
        ' Only the exact values 0 and 1 change the setting. Any other number leaves
        ' bSetAutoUpdateCheck as it was before loading.
        If d = 0 Then bSetAutoUpdateCheck = False
        If d = 1 Then bSetAutoUpdateCheck = True

        sVC_Price = sDB_Field(6, 1)
        sVC_UPrice = sDB_Field(7, 1)
        sVC_NN = sDB_Field(8, 1)
        sVC_Post = sDB_Field(9, 1)

    End Sub
    ''' <summary>
    ''' Row 0 is written from Application.ProductVersion rather than from sVersionIni, so each save
    ''' records the running version. The 9, 1 passed to DB_Save match the highest row and column
    ''' indices filled here.
    ''' </summary>
    Sub Ini_Save(ByVal sFName As String)

        sDB_Field(0, 0) = "evtatro-version:"
        sDB_Field(0, 1) = Application.ProductVersion

        sDB_Field(1, 0) = "serial-no.:"
        sDB_Field(1, 1) = sSerialNoIni

        sDB_Field(2, 0) = "version:"
        sDB_Field(2, 1) = CStr(sTStamp)

        sDB_Field(3, 0) = "runs:"
        sDB_Field(3, 1) = lRuns.ToString

        sDB_Field(4, 0) = "language:"
        sDB_Field(4, 1) = sLanguage

        sDB_Field(5, 0) = "updatecheck:"
        If bSetAutoUpdateCheck = False Then
            sDB_Field(5, 1) = "0"
        ElseIf bSetAutoUpdateCheck = True Then
            sDB_Field(5, 1) = "1"
        End If

        sDB_Field(6, 0) = "price:"
        sDB_Field(6, 1) = sVC_Price

        sDB_Field(7, 0) = "uprice:"
        sDB_Field(7, 1) = sVC_UPrice

        sDB_Field(8, 0) = "c_o_d:"
        sDB_Field(8, 1) = sVC_NN

        sDB_Field(9, 0) = "post:"
        sDB_Field(9, 1) = sVC_Post

        Call DB_Save(sFName, vbTab, 9, 1)

    End Sub

    ''' <summary>
    ''' Pairs each character of sKey(1) with the character at the same position in sKey(2), after
    ''' Check_Version has rotated sKey(2). This must run before Check_Version.
    ''' </summary>
    Sub KeyField_Def()

        sKey(1) = "ABCDEFGHIJKLMNOPQRSTUVWXYZÄÖÜabcdefghijklmnopqrstuvwxyzäöü0123456789 ,.&-+ß'"
        sKey(2) = "5AZ7H8JSMNRKY3LHT9PO21E7Q4IZFV5CJX6IO298BVLORMELIN1971ZEFASJGQINGD5AKYTX3ABF"

    End Sub

    ''' <summary>
    ''' Starts as shareware and stays so unless every check passes. A name is padded with spaces to
    ''' 7 characters. A customer number shorter than 5 characters or a key shorter than 15
    ''' characters exits early.
    ''' </summary>
    Sub Check_Version()

        Dim si, sia As Integer

        sProductID = "EVTATRO"
        bShareware = True

        sFName = sAppDataFolder & "\FitSelector\rfsreg.ini"
        Call DB_Load(sFName, vbTab)

        sKdName = sDB_Field(0, 1)
        sKdNr = sDB_Field(1, 1)
        sLicenseKey = sDB_Field(2, 1)

        If Len(sKdName) < 7 Then
            sKdName += Left("        ", 7 - sKdName.Length)
        End If
        sKdName7 = Left(sKdName, 7)
        If Len(sKdNr) < 5 Then
            Exit Sub
        End If
        sKdNr = Left(sKdNr, 5)
        If Len(sLicenseKey) < 15 Then
            Exit Sub
        End If
        sLicenseKey = Left(sLicenseKey, 15)

        iLKey = Len(sKey(2))
        iPass = 0
        Do
            sProdKey = sProductID & sKdName7 & sKdNr
            ' Rotates sKey(2) right by iPass characters. With "ABCDE" and iPass 2, this gives "DE"
            ' & "ABC" = "DEABC". Pass 0 leaves it unchanged.
            sXKey = Right(sKey(2), iPass) & Left(sKey(2), iLKey - iPass)
            iPass = iPass + 1
            ' Str adds a leading space for positive numbers, so pass 1 stores " 1".
            sLicNr = Str(iPass)
            sErfKey = ""
            ' Each product-key character found in sKey(1) adds the rotated character at that
            ' position. Characters not found are skipped, so sErfKey can end up shorter than 15,
            ' and later Mid calls then return empty strings.
            For si = 1 To 15
                For sia = 1 To Len(sKey(1))
                    If Mid(sProdKey, si, 1) = Mid(sKey(1), sia, 1) Then
                        sErfKey = sErfKey & Mid(sXKey, sia, 1)
                    End If
                Next
            Next

            sProdKey = sErfKey : sErfKey = ""

            ' Reorders the 15 mapped characters in a fixed order. The result is the expected
            ' license key for this rotation.
            sErfKey += Mid(sProdKey, 6, 1)
            sErfKey += Mid(sProdKey, 3, 1)
            sErfKey += Mid(sProdKey, 9, 1)
            sErfKey += Mid(sProdKey, 11, 1)
            sErfKey += Mid(sProdKey, 5, 1)
            sErfKey += Mid(sProdKey, 1, 1)
            sErfKey += Mid(sProdKey, 10, 1)
            sErfKey += Mid(sProdKey, 13, 1)
            sErfKey += Mid(sProdKey, 2, 1)
            sErfKey += Mid(sProdKey, 15, 1)
            sErfKey += Mid(sProdKey, 12, 1)
            sErfKey += Mid(sProdKey, 4, 1)
            sErfKey += Mid(sProdKey, 8, 1)
            sErfKey += Mid(sProdKey, 14, 1)
            sErfKey += Mid(sProdKey, 7, 1)

            ' Any mismatch jumps to the next rotation instead of ending the search.
            For si = 1 To 15
                If Mid(sErfKey, si, 1) <> Mid(sLicenseKey, si, 1) Then
                    GoTo Lab_00
                End If
            Next

            Dim sKey1 As String
            sKey1 = "HKEY_CURRENT_USER\Software\LORMELIN\FitSelector\"
            ' Falls back to 30 zeros when the value is absent, and each slot then parses to 0.
            ' Option Strict Off lets the Object result be assigned to the string.
            sSerialNoReg = My.Computer.Registry.GetValue(sKey1, "SerialNo", "000000000000000000000000000000")

            Dim iCount As Integer
            Dim sKeyPart As String
            Dim iKey As Integer
            Dim iX As Integer

            iCount = 0
            sKeyPart = ""
            iKey = 0
            ' Reads 15 fixed two-character decimal slots. For example, "65" becomes Chr(65) = "A",
            ' which must equal the matching derived-key character. A match is therefore possible
            ' only when each stored code has two digits.
            For iX = 1 To 29 Step 2
                iCount = iCount + 1
                sKeyPart = Mid(sSerialNoReg, iX, 2)
                sKeyPart = Trim(sKeyPart)
                iKey = CInt(Val(sKeyPart))
                If Chr(iKey) <> Mid(sErfKey, iCount, 1) Then
                    GoTo Lab_00
                End If
            Next

            ' Applies the same slot check to sSerialNoIni, which comes from evtatro.ini, so
            ' Ini_Load must run before this method.
            iCount = 0
            sKeyPart = ""
            iKey = 0
            For iX = 1 To 29 Step 2
                iCount = iCount + 1
                sKeyPart = Mid(sSerialNoIni, iX, 2)
                sKeyPart = Trim(sKeyPart)
                iKey = CInt(Val(sKeyPart))
                If Chr(iKey) <> Mid(sErfKey, iCount, 1) Then
                    GoTo Lab_00
                End If
            Next

            ' Reached only when the license key, the registry serial and the ini serial all match
            ' the same rotation.
            bShareware = False
            Exit Do
' Every failed check lands here, and the loop tries the next rotation until 60 passes (iPass 0 to
' 59) are used up.
Lab_00:
        Loop While iPass < 60

    End Sub

    ''' <summary>
    ''' Writes the registration to rfsreg.ini, the registry and evtatro.ini so that a later
    ''' Check_Version finds all three consistent. sLicenseKey must hold at least 15 characters,
    ''' because Asc throws on the empty string Mid returns past the end.
    ''' </summary>
    Sub SW_Register()

        sSerialNoReg = ""
        sDB_Field(0, 0) = "name:"
        sDB_Field(0, 1) = CStr(sKdName)
        sDB_Field(1, 0) = "c-no.:"
        sDB_Field(1, 1) = CStr(sKdNr)
        sDB_Field(2, 0) = "code:"
        sDB_Field(2, 1) = CStr(sLicenseKey)
        sFName = sAppDataFolder & "\FitSelector\rfsreg.ini"
        Call DB_Save(sFName, vbTab, 2, 1)

        Dim si As Integer
        Dim sKey1 As String
        Dim As1 As Long
        Dim As11 As String

        ' Concatenates decimal character codes with no separator or padding. For example, "AB"
        ' gives "6566".
        si = 1
        Do
            As1 = Asc(Mid(sLicenseKey, si, 1))
            As11 = Str(As1)
            As11 = Trim(As11)
            sSerialNoReg = sSerialNoReg & As11
            si = si + 1
        Loop While si < 16

        sKey1 = "HKEY_CURRENT_USER\Software\LORMELIN\FitSelector\"
        My.Computer.Registry.SetValue(sKey1, "SerialNo", sSerialNoReg)

        sFName = sAppDataFolder & "\FitSelector\rfsreg.ini"
        ' Reads the file back and compares the stored key, flagging bLicWriteError if the write
        ' did not take.
        Call DB_Load(sFName, vbTab)
        If sLicenseKey <> sDB_Field(2, 1) Then bLicWriteError = True
        ' Copying the serial before Ini_Save is what lets the third check in Check_Version match.
        sSerialNoIni = sSerialNoReg

        sFName = sAppDataFolder & "\FitSelector\evtatro.ini"
        Call Ini_Save(sFName)

        bShareware = False
        sOA_KdNr = sKdNr
        sOA_Register = sKdName
        ' Order_Save writes every sOA_ field from the current globals, so order data should
        ' already be loaded for the other fields to survive. Because it reuses sDB_Field, it has
        ' to be the last file operation here.
        Call Order_Save()

    End Sub

    ''' <summary>
    ''' Row order mirrors Order_Save rows 0 to 10.
    ''' </summary>
    Sub Order_Load()

        sFName = sAppDataFolder & "\order.ini"
        Call DB_Load(sFName, vbTab)

        sOA_KdNr = sDB_Field(0, 1)
        sOA_Company = sDB_Field(1, 1)
        sOA_Anrede = sDB_Field(2, 1)
        sOA_Vorname = sDB_Field(3, 1)
        sOA_Name = sDB_Field(4, 1)
        sOA_Street = sDB_Field(5, 1)
        sOA_ZIP = sDB_Field(6, 1)
        sOA_City = sDB_Field(7, 1)
        sOA_Country = sDB_Field(8, 1)
        sOA_Email = sDB_Field(9, 1)
        sOA_Register = sDB_Field(10, 1)

    End Sub
    Sub Order_Save()

        sDB_Field(0, 0) = "c-no:"
        sDB_Field(0, 1) = sOA_KdNr
        sDB_Field(1, 0) = "company:"
        sDB_Field(1, 1) = sOA_Company
        sDB_Field(2, 0) = "title:"
        sDB_Field(2, 1) = sOA_Anrede
        sDB_Field(3, 0) = "name:"
        sDB_Field(3, 1) = sOA_Vorname
        sDB_Field(4, 0) = "surname:"
        sDB_Field(4, 1) = sOA_Name
        sDB_Field(5, 0) = "street:"
        sDB_Field(5, 1) = sOA_Street
        sDB_Field(6, 0) = "zip-code:"
        sDB_Field(6, 1) = sOA_ZIP
        sDB_Field(7, 0) = "city:"
        sDB_Field(7, 1) = sOA_City
        sDB_Field(8, 0) = "country:"
        sDB_Field(8, 1) = sOA_Country
        sDB_Field(9, 0) = "email:"
        sDB_Field(9, 1) = sOA_Email
        sDB_Field(10, 0) = "regname:"
        sDB_Field(10, 1) = sOA_Register
        sFName = sAppDataFolder & "\order.ini"
        Call DB_Save(sFName, vbTab, 10, 1)
    End Sub
    Sub BASIC_ShowHelpFile()
        Try
            ' The file name is sLanguage plus a relative name from the language table, so it
            ' resolves against the current working directory. Any failure to start it shows
            ' message 105 instead of throwing.
            Process.Start(sLanguage & sLX_General(14))
        Catch ex As Exception
            MsgBox(sLX_MSG(105, 2), MsgBoxStyle.Critical, sLX_MSG(105, 1))
        End Try
    End Sub

    Sub BASIC_ShowLicenseText()
        Try
            Process.Start(sLanguage & sLX_General(15))
        Catch ex As Exception
            MsgBox(sLX_MSG(106, 2), MsgBoxStyle.Critical, sLX_MSG(106, 1))
        End Try
    End Sub

    Sub BASIC_ShowOrderForm()
        Try
            Process.Start(sLanguage & sLX_General(13))
        Catch ex As Exception
            MsgBox(sLX_MSG(106, 2), MsgBoxStyle.Critical, sLX_MSG(106, 1))
        End Try
    End Sub

    ''' <summary>
    ''' Expects a sequence of sections, each made of a header row "[[[Name]]]" with an entry count
    ''' in column 1, followed by that many entry rows. The buffer holds rows 0 to 999, so a longer
    ''' file would overflow it.
    ''' </summary>
    Sub LanguageFile_Load()

        Dim i, iMax, iMSG_Nr As Integer
        Dim ii, iii As Integer
        Dim sLanguageBuffer(999, 2) As String

        Dim a As Integer

        ' Builds <startup folder>\<lang>\evtatro_<lang>.txt, e.g. ...\ger\evtatro_ger.txt.
        sFName = Application.StartupPath & "\" & sLanguage & "\evtatro_" & sLanguage & ".txt"

        Call DB_Load(sFName, vbTab)
        For i = 0 To iDB_Field_ZeilenCount
            For ii = 0 To 1
                sLanguageBuffer(i, ii) = sDB_Field(i, ii)
                ' A leading line feed (code 10) in the key column is dropped so headers compare
                ' equal; only column 0 reaches Asc, which throws on an empty string, so a text
                ' column may be empty.
                If ii = 0 AndAlso Asc(Mid(sLanguageBuffer(i, ii), 1, 1)) = 10 Then
                    sLanguageBuffer(i, ii) = Mid(sLanguageBuffer(i, ii), 2, Len(sLanguageBuffer(i, ii)) - 1)
                End If
            Next
        Next

        a = 0
        iMax = 0
        iMSG_Nr = 0

        ' If a header does not match, iMax keeps the previous section's count and the index still
        ' advances, so every later section reads misaligned rows. For example, General with a
        ' count of 15 uses rows 1 to 15, and the next header must sit at row 16.
        If Mid(sLanguageBuffer(a, 0), 1) = "[[[General]]]" Then
            iMax = Val(sLanguageBuffer(a, 1))
        End If
        For i = 1 To iMax
            a = a + 1
            sLX_General(i) = sLanguageBuffer(a, 1)
        Next

        a = a + 1

        If Mid(sLanguageBuffer(a, 0), 1) = "[[[Register_Header_Label_Buttons]]]" Then
            iMax = Val(sLanguageBuffer(a, 1))
        End If
        For i = 1 To iMax
            a = a + 1
            sLX_Register_Header_Label_Buttons(i) = sLanguageBuffer(a, 1)
        Next

        a = a + 1

        If Mid(sLanguageBuffer(a, 0), 1) = "[[[Order_Assistant]]]" Then
            iMax = Val(sLanguageBuffer(a, 1))
        End If
        For i = 1 To iMax
            a = a + 1
            sLX_OrderAssistant(i) = sLanguageBuffer(a, 1)
        Next

        a = a + 1

        If Mid(sLanguageBuffer(a, 0), 1) = "[[[Settings_Header_Label_Buttons]]]" Then
            iMax = Val(sLanguageBuffer(a, 1))
        End If
        For i = 1 To iMax
            a = a + 1
            sLX_Settings_Header_Label_Buttons(i) = sLanguageBuffer(a, 1)
        Next

        a = a + 1

        If Mid(sLanguageBuffer(a, 0), 1) = "[[[Main_MenuBar]]]" Then
            iMax = Val(sLanguageBuffer(a, 1))
        End If
        For i = 1 To iMax
            a = a + 1
            ' Unlike the other sections, menu entries are placed by the number in column 0, not by
            ' their order in the file.
            iMSG_Nr = Val(sLanguageBuffer(a, 0))
            sLX_Main_MenuBar(iMSG_Nr) = sLanguageBuffer(a, 1)
        Next

        a = a + 1

        If Mid(sLanguageBuffer(a, 0), 1) = "[[[Main_ToolBar]]]" Then
            iMax = Val(sLanguageBuffer(a, 1))
        End If
        For i = 1 To iMax
            a = a + 1
            sLX_Main_ToolBar(i) = sLanguageBuffer(a, 1)
        Next

        a = a + 1

        If Mid(sLanguageBuffer(a, 0), 1) = "[[[Main_Header_Label_Buttons]]]" Then
            iMax = Val(sLanguageBuffer(a, 1))
        End If
        For i = 1 To iMax
            a = a + 1
            sLX_Main_Header_Label_Buttons(i) = sLanguageBuffer(a, 1)
        Next

        a = a + 1

        If Mid(sLanguageBuffer(a, 0), 1) = "[[[GFX_Label]]]" Then
            iMax = Val(sLanguageBuffer(a, 1))
        End If
        For i = 1 To iMax
            a = a + 1
            sLX_GFX_Label(i) = sLanguageBuffer(a, 1)
        Next

        a = a + 1

        If Mid(sLanguageBuffer(a, 0), 1) = "[[[LV_Header]]]" Then
            iMax = Val(sLanguageBuffer(a, 1))
        End If
        For i = 1 To iMax
            a = a + 1
            sLX_LV_Header(i) = sLanguageBuffer(a, 1)
        Next

        a = a + 1

        If Mid(sLanguageBuffer(a, 0), 1) = "[[[InfoEdit]]]" Then
            iMax = Val(sLanguageBuffer(a, 1))
        End If
        For i = 1 To iMax
            a = a + 1
            sLX_InfoEdit(i) = sLanguageBuffer(a, 1)
        Next

        a = a + 1

        If Mid(sLanguageBuffer(a, 0), 1) = "[[[EVTATRO_Print]]]" Then
            iMax = Val(sLanguageBuffer(a, 1))
        End If
        For i = 1 To iMax
            a = a + 1
            sLX_EVTATRO_Print(i) = sLanguageBuffer(a, 1)
        Next

        a = a + 1

        If Mid(sLanguageBuffer(a, 0), 1) = "[[[EVTATRO_QI]]]" Then
            iMax = Val(sLanguageBuffer(a, 1))
        End If
        For i = 1 To iMax
            a = a + 1
            sLX_QI(i) = sLanguageBuffer(a, 1)
        Next

        a = a + 1

        If Mid(sLanguageBuffer(a, 0), 1) = "[[[EVTATRO_ToleranceCalc]]]" Then
            iMax = Val(sLanguageBuffer(a, 1))
        End If
        For i = 1 To iMax
            a = a + 1
            sLX_TC(i) = sLanguageBuffer(a, 1)
        Next

        a = a + 1

        If Mid(sLanguageBuffer(a, 0), 1) = "[[[MSG]]]" Then
            iMax = Val(sLanguageBuffer(a, 1))
        End If
        ' Each message has its own header row, holding the message number in column 0 and a line
        ' count in column 1, followed by that many text rows. For example, "105" with count 2
        ' fills sLX_MSG(105,1) and sLX_MSG(105,2), which the message boxes use as title and text.
        For i = 1 To iMax
            a = a + 1
            iMSG_Nr = Int(Val(sLanguageBuffer(a, 0)))
            For iii = 1 To Int(Val(sLanguageBuffer(a, 1)))
                a = a + 1
                sLX_MSG(iMSG_Nr, iii) = sLanguageBuffer(a, 1)
            Next
        Next

    End Sub

    Sub TolInfoLoad()

        sFName = sAppDataFolder & "\FitSelector\tol_info_" & sLanguage & ".txt"
        Call DB_Load(sFName, vbTab)

        ' Leaves out the last row that DB_Load reports. TolInfoSave writes back exactly rows 0 to
        ' iTolInfoCount.
        iTolInfoCount = iDB_Field_ZeilenCount - 1

        Dim i, i1 As Integer

        For i = 0 To iTolInfoCount
            For i1 = 0 To 3
                sTolInfo(i, i1) = sDB_Field(i, i1)
                ' Here Asc is applied to column 0 of every row, so an empty first column throws.
                If i1 = 0 AndAlso Asc(Mid(sTolInfo(i, i1), 1, 1)) = 10 Then
                    sTolInfo(i, i1) = Mid(sTolInfo(i, i1), 2, Len(sTolInfo(i, i1)) - 1)
                End If
            Next
        Next

    End Sub
    ''' <summary>
    ''' Copies the four columns of each row back and saves them to the same language-specific file
    ''' that TolInfoLoad read.
    ''' </summary>
    Sub TolInfoSave()
        Dim i, i1 As Integer

        For i = 0 To iTolInfoCount
            For i1 = 0 To 3
                sDB_Field(i, i1) = sTolInfo(i, i1)
            Next
        Next

        sFName = sAppDataFolder & "\FitSelector\tol_info_" & sLanguage & ".txt"
        Call DB_Save(sFName, vbTab, iTolInfoCount, 3)
    End Sub
End Module
