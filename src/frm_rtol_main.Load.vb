' Starts the fit-selection form. On load it prepares the per-user settings folder from the
' install's ini template and reads the settings. It then loads two tolerance tables into shared
' arrays, saves the settings back and fills the list. In the trial build it disables the input and
' output commands once the 30-day window is out of range. The form stays hidden until the intro
' dialog closes.
Imports System.Resources
Imports Microsoft.Win32



Partial Public Class frm_rtol_main
    Inherits System.Windows.Forms.Form

#Region "Form-Load"

    Private Sub frm_rtol_main_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The form stays hidden until the intro dialog at the end of this method is closed.
        Me.Hide()
        Me.ClientSize = New Size(898, 488)
        WebBrowser1.Visible = False

        Dim bIsShareware As Boolean = True

        ' Switches to the startup folder, so relative paths used by later helpers resolve there.
        ChDrive(Application.StartupPath)
        ChDir(Application.StartupPath)


        sVC_Version = Application.ProductVersion
        bShareware = bIsShareware

        KeyField_Def()
        ' The template is copied only when the target folder is missing, so existing user settings
        ' are kept. This copy must come before Ini_Load, so the ini file exists when it is read.
        If FolderExists(sAppDataFolder) = False Then
            CopyFolder(Application.StartupPath & "\ini", sAppDataFolder, False, False)
        End If
        If FolderExists(sAppDataFolder & "\FitSelector") = False Then
            CopyFolder(Application.StartupPath & "\ini\FitSelector", sAppDataFolder & "\FitSelector", True, True)
        End If
        Ini_Load(sAppDataFolder & "\FitSelector\evtatro.ini")

        Me.Text = "Fit Selector"
        TolLoad_BPM()
        TolLoad_WPM()
        TolLoad_Combinations()

        ' The counter goes up after Ini_Load and before Ini_Save. The trial start stamp is taken,
        ' and the culture checked, only when the count is 1.
        lRuns += 1
        If lRuns = 1 Then
            sTStamp = Now.ToShortDateString.ToString
            Check_Culture()
        End If

        Ini_Save(sAppDataFolder & "\FitSelector\evtatro.ini")
        Language_Set()

        iEBEW = 1
        iPArt = 1

        Fill_LV()

        ' The automatic update check sends sVC_Content as the query value, and the hidden browser
        ' loads the response.
        If bSetAutoUpdateCheck = True Then
            bUpdateCheck_manuell = False
            bUpdateCheck_ShowMessage = True
            WebBrowser1.Navigate("https://updates.example/version/evtatro.php?v=" + sVC_Content)
        End If

        If bIsShareware = True Then
            Check_Version()
        End If

        If bShareware = False Then
            Me.XHideActivate()
        Else
            ' Remaining days are 30 minus the days since the stamp. A stamp 10 days old gives 20,
            ' so nothing changes. A stamp 30 days old gives 0, which is below 1, so the commands
            ' are disabled. A stamp one day in the future gives 31, which is above 30, so they are
            ' also disabled.
            mDateDiff = DateDiff("d", sTStamp, Now.ToLongDateString)
            iDateDiff = 30 - mDateDiff
            Select Case iDateDiff
                Case Is < 1
                    BASIC_Deactivating()
                Case Is > 30
                    BASIC_Deactivating()
            End Select
        End If
        If bShareware = True Then
            Language_Set()
        End If
        frm_evtatro_intro.ShowDialog()
        Me.Show()

    End Sub

    ''' <summary>
    ''' Sets bExpired and disables the size input and the print, preview, copy and
    ''' tolerance-calculator commands. BASIC_Activating reverses exactly these controls.
    ''' </summary>
    Private Sub BASIC_Deactivating()
        bExpired = True
        txt_Nennmass.Enabled = False
        ts_Print.Enabled = False
        ts_Copy.Enabled = False
        ts_ToleranceCalc.Enabled = False
        ms_File_Print.Enabled = False
        ms_File_Printpreview.Enabled = False
        ms_File_Copy.Enabled = False
        ms_Extras_ToleranceCalc.Enabled = False

    End Sub

    Private Sub BASIC_Activating()
        bExpired = False
        txt_Nennmass.Enabled = True
        ts_Print.Enabled = True
        ts_Copy.Enabled = True
        ts_ToleranceCalc.Enabled = True
        ms_File_Print.Enabled = True
        ms_File_Printpreview.Enabled = True
        ms_File_Copy.Enabled = True
        ms_Extras_ToleranceCalc.Enabled = True

    End Sub

    Private Sub btn_P_anzeigen_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_P_anzeigen.Click
        Fill_LV()
    End Sub

#End Region

    ''' <summary>
    ''' Row 0, column 0 holds the section count, and each section spans 28 rows from i*28. Its row 2
    ''' holds the class count and row 3 the class names in every second column. Rows 4 to 28 hold 25
    ''' pairs per class, with the upper value in column 2j and the lower in column 2j+1. Entries are
    ''' numbered from 1.
    ''' </summary>
    Private Sub TolLoad_BPM()
        sFName = Application.StartupPath & "\data\tolb.rdb"
        DB_Load(sFName, vbTab)
        iBPM_Anz = 0
        iBPM_Abschnitte = Val(sDB_Field(0, 0))
        For i As Integer = 0 To iBPM_Abschnitte - 1
            Dim iLastClass As Integer = Val(Trim(sDB_Field(2 + i * 28, 0))) - 1
            For j As Integer = 0 To iLastClass
                iBPM_Anz += 1
                sBPM(iBPM_Anz) = Trim(sDB_Field(3 + i * 28, 2 * j))

                ' A leading line feed (code 10) is cut off the name.
                If Asc(Mid(sBPM(iBPM_Anz), 1, 1)) = 10 Then
                    sBPM(iBPM_Anz) = Mid(sBPM(iBPM_Anz), 2, Len(sBPM(iBPM_Anz)) - 1)
                End If
                For k As Integer = 0 To 24
                    ' Stored values are divided by 1000, so 25 becomes 0.025.
                    dBES(iBPM_Anz, k) = Val(Trim(sDB_Field(4 + k + i * 28, 2 * j))) / 1000
                    dBEI(iBPM_Anz, k) = Val(Trim(sDB_Field(4 + k + i * 28, 2 * j + 1))) / 1000
                Next
            Next
        Next
    End Sub

    ''' <summary>
    ''' Uses the same layout and parsing as TolLoad_BPM, reading tolw.rdb into sWPM, dWes and dWei.
    ''' </summary>
    Private Sub TolLoad_WPM()
        sFName = Application.StartupPath & "\data\tolw.rdb"
        DB_Load(sFName, vbTab)
        iWPM_Anz = 0
        iWPM_Abschnitte = Val(sDB_Field(0, 0))
        For i As Integer = 0 To iWPM_Abschnitte - 1
            Dim iLastClass As Integer = Val(Trim(sDB_Field(2 + i * 28, 0))) - 1
            For j As Integer = 0 To iLastClass
                iWPM_Anz += 1
                sWPM(iWPM_Anz) = Trim(sDB_Field(3 + i * 28, 2 * j))

                If Asc(Mid(sWPM(iWPM_Anz), 1, 1)) = 10 Then
                    sWPM(iWPM_Anz) = Mid(sWPM(iWPM_Anz), 2, Len(sWPM(iWPM_Anz)) - 1)
                End If
                For k As Integer = 0 To 24
                    dWes(iWPM_Anz, k) = Val(Trim(sDB_Field(4 + k + i * 28, 2 * j))) / 1000
                    dWei(iWPM_Anz, k) = Val(Trim(sDB_Field(4 + k + i * 28, 2 * j + 1))) / 1000
                Next
            Next
        Next
    End Sub


End Class
