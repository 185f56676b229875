Option Strict Off
Option Explicit On

''' <summary>The start on a fresh profile, in German and in English.</summary>
Public Class StartTests

    ''' <summary>
    ''' The whole test is one action on the harness's single UI thread, so the main window and the
    ''' shared values it checks, such as bIntroSeen and sLanguage, are read on the thread that set
    ''' them.
    ''' </summary>
    <Fact>
    Public Sub Start_FreshProfile_CountsRunsAndLabelsFromCulture()
        OnUi(Sub()
                 Profile_Clear()
                 ' Program_Start sets the thread culture before showing the main window, and the
                 ' German culture is expected to give the "ger" labels.
                 Dim f = Program_Start("de-DE")
                 Assert.True(bIntroSeen, "splash not shown")
                 Assert.False(Application.OpenForms.OfType(Of frm_evtatro_intro).Any(Function(x) x.Visible))
                 Assert.True(f.Visible)
                 Assert.Equal("Passungs- und Toleranzrechner", f.Text)
                 Assert.Equal(sLX_Main_Header_Label_Buttons(1), f.Xlbl_Input.Text)
                 Assert.Equal("ger", sLanguage)
                 For Each sFile In {"evtatro.ini", "tol_info_ger.txt", "tol_info_eng.txt"}
                     Assert.True(File.Exists(Path.Combine(sProfile, "FitSelector", sFile)), sFile)
                 Next
                 Dim d = Ini_Read("FitSelector/evtatro.ini")
                 ' On a fresh profile the first start writes one run and today's date under
                 ' "version:", with 30 days left on the shareware label.
                 Assert.Equal("1", d("runs:"))
                 Assert.Equal(Now.ToShortDateString, d("version:"))
                 Assert.Contains("30", f.ts_SharewareLabel.Text)
                 Assert.Equal(30, iDateDiff)
                 Program_Stop()

                 ' Moving the stored date back three days in the ini text makes the next start
                 ' count 2 runs and 27 days, while the older date is kept.
                 File.WriteAllText(Path.Combine(sProfile, "FitSelector", "evtatro.ini"),
                                   File.ReadAllText(Path.Combine(sProfile, "FitSelector", "evtatro.ini")).Replace(Now.ToShortDateString, Now.AddDays(-3).ToShortDateString))
                 f = Program_Start("de-DE")
                 d = Ini_Read("FitSelector/evtatro.ini")
                 Assert.Equal("2", d("runs:"))
                 Assert.Equal(Now.AddDays(-3).ToShortDateString, d("version:"))
                 Assert.Equal(27, iDateDiff)
                 Assert.Contains("27", f.ts_SharewareLabel.Text)
                 Program_Stop()

                 ' Clearing the profile again makes the English start a first run, so its language
                 ' comes from the culture and not from the German ini.
                 Profile_Clear()
                 f = Program_Start("en-US")
                 Assert.Equal("eng", sLanguage)
                 Assert.Equal("Fit and tolerance calculator", f.Text)
                 Assert.Equal("eng", Ini_Read("FitSelector/evtatro.ini")("language:"))
                 Program_Stop()

                 ' A language file row with an empty text still loads.
                 Dim sLanguageFile = Path.Combine(Application.StartupPath, "eng", "evtatro_eng.txt")
                 ' The raw bytes let the Finally block restore the language file exactly, even
                 ' when an assertion fails.
                 Dim bLanguageFile = File.ReadAllBytes(sLanguageFile)
                 Try
                     File.WriteAllText(sLanguageFile, File.ReadAllText(sLanguageFile).Replace("3" & vbTab & "© LORMELIN", "3" & vbTab))
                     f = Program_Start("en-US")
                     Assert.Equal("", sLX_General(3))
                     Assert.Equal("Fit and tolerance calculator", f.Text)
                     Program_Stop()
                 Finally
                     File.WriteAllBytes(sLanguageFile, bLanguageFile)
                 End Try
             End Sub)
    End Sub

End Class
