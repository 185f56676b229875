Option Strict Off
Option Explicit On

Imports System.Drawing.Printing

''' <summary>The fit list, the pairing details, copy, print preview and the quick info.</summary>
Public Class FitTests

    ''' <summary>
    ''' Enters the size, presses the list button and returns the first-column texts in list order.
    ''' </summary>
    Private Shared Function Fits(ByVal f As frm_rtol_main, ByVal sSize As String) As List(Of String)
        f.txt_Nennmass.Text = sSize
        f.btn_P_anzeigen.PerformClick()
        Return f.ListView1.Items.Cast(Of ListViewItem).Select(Function(i) i.Text).ToList()
    End Function

    Friend Shared Sub Select_Fit(ByVal f As frm_rtol_main, ByVal sSize As String, ByVal sFit As String)
        Fits(f, sSize)
        ' Selects the row whose text is sFit. First throws if that fit is not listed for the size.
        f.LV_SelectFocus(f.ListView1, f.ListView1.Items.Cast(Of ListViewItem).First(Function(i) i.Text = sFit).Index, True)
    End Sub

    <Fact>
    Public Sub FitList_ListsPairingsOfSystemAndKind()
        OnUi(Sub()
                 Profile_Clear()
                 Dim f = Program_Start()
                 ' Hole system, first fit kind, size 8: ten fits, listed in this order.
                 Assert.Equal({"H11/c11", "H11/h11", "H9/d9", "H8/d9", "H8/e8", "H8/f7", "H8/h9", "H7/f7", "H7/g6", "H7/h6"}, Fits(f, "8"))
                 Dim r = f.ListView1.Items.Cast(Of ListViewItem).First(Function(i) i.Text = "H7/g6")
                 ' From the limits in SelectedFit_FillsLimitsDrawingAndNote: 0,015−(−0,014)=0,029,
                 ' 0−(−0,005)=0,005, their mean 0,017 and their difference 0,024. Rounding removes
                 ' floating noise left by parsing the text.
                 Assert.Equal({0.029, 0.017, 0.005, 0.024}, {1, 2, 3, 4}.Select(Function(c) Math.Round(CDbl(r.SubItems(c).Text), 5)))

                 f.RadioButtonPA2.Checked = True
                 Assert.Contains("H7/p6", Fits(f, "2"))
                 ' Under the second kind, H7/p6 is listed at size 2 but not at 8; under the third
                 ' it is the other way round, so the fit kind depends on the size.
                 Assert.DoesNotContain("H7/p6", Fits(f, "8"))
                 f.RadioButtonPA3.Checked = True
                 Assert.DoesNotContain("H7/p6", Fits(f, "2"))
                 Assert.Equal({"H7/p6", "H7/r6", "H7/s6", "H7/u6", "H8/u8"}, Fits(f, "8"))

                 f.RadioButtonPA1.Checked = True
                 f.RadioButtonPS2.Checked = True
                 ' Shaft system, first kind, size 8: nine fits, each paired with an h shaft.
                 Assert.Equal({"C11/h11", "H11/h11", "D10/h9", "E9/h9", "F8/h9", "H8/h9", "F7/h6", "G7/h6", "H7/h6"}, Fits(f, "8"))
                 Program_Stop()
             End Sub)
    End Sub

    <Fact>
    Public Sub FitList_AboveSharewareLimit_ShowsMessageAndKeepsList()
        OnUi(Sub()
                 Profile_Clear()
                 Dim f = Program_Start()
                 Dim lBefore = Fits(f, "3")
                 Assert.Equal(lBefore, Fits(f, "12"))
                 ' A size above the shareware limit is reset to 10, the list stays as it was for
                 ' 3, and message 52 is raised.
                 Assert.Equal("10", f.txt_Nennmass.Text)
                 Assert.Equal({sLX_MSG(52, 1)}, Message_Titles())
                 Program_Stop()
             End Sub)
    End Sub

    <Fact>
    Public Sub SelectedFit_FillsLimitsDrawingAndNote()
        OnUi(Sub()
                 Profile_Clear()
                 Dim f = Program_Start()
                 ' The image is cleared first, so NotNull below proves that the selection drew a
                 ' new one.
                 f.PictureBox1.Image = Nothing
                 Select_Fit(f, "8", "H7/g6")
                 Assert.Equal("H7", f.lbl_B_Passung.Text)
                 Assert.Equal("+0,01500 mm", f.lbl_B_ES.Text)
                 Assert.Equal("0,00000 mm", f.lbl_B_EI.Text)
                 Assert.Equal("8,01500 mm", f.lbl_B_max.Text)
                 Assert.Equal("g6", f.lbl_W_Passung.Text)
                 Assert.Equal("-0,00500 mm", f.lbl_W_es.Text)
                 Assert.Equal("7,98600 mm", f.lbl_W_min.Text)
                 Assert.NotNull(f.PictureBox1.Image)
                 Assert.StartsWith(sLX_Main_Header_Label_Buttons(22) & "H7/g6: ", f.txt_Info.Text)
                 ' The next drawing replaces this one and releases it.
                 Dim oDrawing As Drawing.Image = f.PictureBox1.Image
                 Select_Fit(f, "8", "H7/h6")
                 ' A disposed GDI+ image throws ArgumentException on Width, which shows the old
                 ' drawing was released when H7/h6 replaced it.
                 Assert.Throws(Of ArgumentException)(Function() oDrawing.Width)
                 Program_Stop()
             End Sub)
    End Sub

    <Fact>
    Public Sub Copy_PutsResultSheetOnClipboard()
        OnUi(Sub()
                 Profile_Clear()
                 Dim f = Program_Start()
                 Select_Fit(f, "8", "H7/g6")
                 f.ms_File_Copy.PerformClick()
                 Dim s As String = Clipboard.GetText()
                 Assert.Contains("8 H7", s)
                 Assert.Contains("+0,01500 mm", s)
                 ' The copied sheet uses the list's column-1 header, a colon and a tab before the
                 ' maximum of 0,029.
                 Assert.Contains(f.ListView1.Columns(1).Text & ":" & vbTab & "0,02900 mm", s)
                 Assert.Equal({sLX_MSG(54, 1)}, Message_Titles())
                 Program_Stop()
             End Sub)
    End Sub

    <Fact>
    Public Sub PrintPreview_RendersPage()
        OnUi(Sub()
                 Profile_Clear()
                 Dim f = Program_Start()
                 Select_Fit(f, "8", "H7/g6")
                 Dim iPages As Integer = 0
                 ' Each EndPrint marks one finished pass over the document.
                 AddHandler f.PrintDocument1.EndPrint, Sub() iPages += 1
                 Dialog_Run(Of PrintPreviewDialog)(Sub() f.ms_File_Printpreview.PerformClick(),
                     Sub(d)
                         Dim t = Now
                         ' The preview renders while messages are pumped; the loop waits up to 20
                         ' seconds for the first pass before the dialog closes.
                         While iPages = 0 AndAlso (Now - t).TotalSeconds < 20
                             Application.DoEvents()
                         End While
                     End Sub)
                 Assert.Empty(lMessages)
                 ' Exactly one pass is run, and it raises no message.
                 Assert.Equal(1, iPages)
                 Program_Stop()
             End Sub)
    End Sub

    <Fact>
    Public Sub Print_SendsOnePageToPrinterAndLeavesItsGraphics()
        OnUi(Sub()
                 Profile_Clear()
                 Dim f = Program_Start()
                 Select_Fit(f, "8", "H7/g6")
                 Dim sFile As String = Path.Combine(sConfigHome, "print.ps")
                 f.PrintDocument1.PrinterSettings.PrintToFile = True
                 f.PrintDocument1.PrinterSettings.PrintFileName = sFile
                 ' Runs after the program's handler: the printer's Graphics must still be usable.
                 Dim sDpi As Single = 0
                 ' This handler is added after the program's own, so reading DpiX here fails if
                 ' the program disposed or broke the printer's Graphics.
                 AddHandler f.PrintDocument1.PrintPage, Sub(s, e) sDpi = e.Graphics.DpiX
                 ' Mono shows the print dialog as a form of its own; its OK button confirms it.
                 Dialog_Run(GetType(CommonDialog).GetNestedType("DialogForm", Reflection.BindingFlags.NonPublic),
                            Sub() f.ms_File_Print.PerformClick(), Sub(d) DirectCast(d.AcceptButton, Button).PerformClick())
                 Assert.True(sDpi > 0)
                 ' "%%Pages: 1" is the PostScript page-count comment, so exactly one page was
                 ' written to the file.
                 Assert.Contains("%%Pages: 1", File.ReadAllText(sFile))
                 Assert.Empty(lMessages)
                 Program_Stop()
             End Sub)
    End Sub

    <Fact>
    Public Sub QuickInfo_ShowsHoleThenShaftClass()
        OnUi(Sub()
                 Profile_Clear()
                 Dim f = Program_Start()
                 f.txt_Nennmass.Text = "8"
                 Dialog_Run(Of frm_evtatro_quickshow)(Sub() f.ms_Extras_QuickInfo.PerformClick(),
                     Sub(q)
                         q.RadioButtonPS1.Checked = True
                         q.ComboBox_P.SelectedItem = "H7"
                         ' The quick info takes its size from the main window's input.
                         Assert.Equal("8", q.txt_Nennmass.Text)
                         Assert.Equal({"H7", "+0,01500 mm", "0,00000 mm", "0,01500 mm", "8,01500 mm", "8,00000 mm"},
                                      {q.lbl_B_Passung.Text, q.lbl_ES.Text, q.lbl_EI.Text, q.lbl_Tol.Text, q.lbl_max.Text, q.lbl_min.Text})
                         q.RadioButtonPS2.Checked = True
                         q.ComboBox_P.SelectedItem = "h6"
                         ' For h6 the same ES and EI labels show es 0 and ei −0,009, so the limits
                         ' are 8,000 and 7,991.
                         Assert.Equal({"h6", "0,00000 mm", "-0,00900 mm", "0,00900 mm", "8,00000 mm", "7,99100 mm"},
                                      {q.lbl_W_Passung.Text, q.lbl_ES.Text, q.lbl_EI.Text, q.lbl_Tol.Text, q.lbl_max.Text, q.lbl_min.Text})
                     End Sub)
                 Program_Stop()
             End Sub)
    End Sub

End Class
