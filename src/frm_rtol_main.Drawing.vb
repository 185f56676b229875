' Draws a tolerance diagram into a new bitmap shown in PictureBox1, and keeps the status bar clock
' running. ToleranzfelderShow reads the form's limit and deviation fields (dB_*, dW_*, dDNenn,
' dLV_Wert*, iPArt, sLX_GFX_Label) and maps them onto one shared vertical pixel scale. It then
' paints three hole columns with EI, middle and ES lines, three offset Welle boxes with es, middle
' and ei tops, a red zero line and a labelled header band. Every step draws with the same Graphics
' object, so later steps paint over earlier ones. The timer tick refreshes the date and time and,
' while bExpired is set, swaps the shareware label between two reds.
Partial Public Class frm_rtol_main
    Inherits System.Windows.Forms.Form

    Private Sub ToleranzfelderShow()
        Dim bmp As New System.Drawing.Bitmap(PictureBox1.Width, PictureBox1.Height, System.Drawing.Imaging.PixelFormat.Format32bppArgb)
        Dim Graf As Graphics = Graphics.FromImage(bmp)
        Dim lFaktor, lYDimension, dMinWDB, dMaxWDB As Decimal

        Graf.Clear(Color.WhiteSmoke)

        Dim largestPen As New Pen(Color.Black, 2)
        Dim pimg, iHoleMidY As Integer
        Dim iTopY, iBottomY, iNullY, iWellMidY As Integer
        Dim iHoleMinY, iMaxY, iHoleMaxY As Integer
        Dim iWellMinY, iWellMaxY As Integer
        Dim sAbm As String = "0"

        ' The width is split into seven slots of pimg pixels, and the columns use slots 1, 3 and 5
        ' with empty slots between them. Example: a width of 350 gives pimg 50, so the columns
        ' span x 50–100, 150–200 and 250–300.
        pimg = Int(PictureBox1.Width / 7)       ' Anzahl Leerpositionen + 1 (2x Extrapositionen)
        ' A 30 px margin at the top and bottom keeps the extreme limits clear of the 17 px header
        ' band and of the caption near the bottom.
        iTopY = 30                              ' rechter oberer Punkt Y Koordinate
        iBottomY = PictureBox1.Height - 30      ' rechter unterer Punkt Y Koordinate
        lYDimension = iBottomY - iTopY          ' Länge der Y Achse Pixelmaß
        iMaxY = PictureBox1.Height

        ' dMinWDB becomes the smaller of the two lower limits and dMaxWDB the larger of the two
        ' upper limits, so both fields fit on one common scale.
        If dW_min < dB_min Then
            dMinWDB = dW_min
        Else
            dMinWDB = dB_min
        End If

        If dB_max < dW_max Then
            dMaxWDB = dW_max
        Else
            dMaxWDB = dB_max
        End If

        ' Faktor *1000 damit die Zahlen größer werden, um besser zu skalieren
        lFaktor = Math.Abs((dMaxWDB - dMinWDB) * 1000)

        ' When the lowest and highest limits are equal, the span is zero and the division below
        ' would fail. The graphics objects are released instead, and the previous image stays
        ' shown.
        If lFaktor = 0 Then
            Graf.Dispose()
            largestPen.Dispose()
            bmp.Dispose()
            Exit Sub
        End If
        ' Faktor aufs Pixelmaß umrechnen
        lYDimension = lYDimension / lFaktor

        ' After the division, lYDimension holds pixels per thousandth. Example: a height of 300
        ' leaves 240 px between y 30 and y 270; limits of 9.985 to 10.015 give lFaktor 30 and 8 px
        ' per step, so dDNenn 10.000 lands at 270 − 15·8 = 150. The Decimal result is converted
        ' implicitly to a whole pixel.
        iNullY = (iBottomY - ((dDNenn - dMinWDB) * 1000 * lYDimension))

        ' Larger values map to smaller y because screen y grows downward, and dMinWDB always sits
        ' at iBottomY.
        iHoleMinY = iBottomY - ((dB_min - dMinWDB) * 1000 * lYDimension)
        iHoleMaxY = iBottomY - ((dB_max - dMinWDB) * 1000 * lYDimension)
        ' Int truncates this midpoint, while the Welle midpoint uses CInt, which rounds.
        iHoleMidY = Int((iHoleMaxY + iHoleMinY) / 2)

        iWellMinY = iBottomY - ((dW_min - dMinWDB) * 1000 * lYDimension)
        iWellMaxY = iBottomY - ((dW_max - dMinWDB) * 1000 * lYDimension)
        iWellMidY = CInt((iWellMaxY + iWellMinY) / 2)


        Dim rect1 As Rectangle

        ''Linker Kasten (Unten / Oben / Korrekt)
        rect1 = New Rectangle(pimg, 0, pimg, iHoleMinY)

        ' Each hole column is hatched from the top down to its limit and filled with a gradient
        ' from there to the bottom, so the edge between the two fills marks the limit.
        Using hBrush As New Drawing2D.HatchBrush(Drawing2D.HatchStyle.BackwardDiagonal, Color.LightSteelBlue, Color.LightGray)
            Graf.FillRectangle(hBrush, rect1)
        End Using

        Dim rect11 As New Rectangle(pimg, iHoleMinY, pimg, iMaxY - iHoleMinY)
        Using linGrBrush As New Drawing2D.LinearGradientBrush(rect11, Color.LightSteelBlue, Color.LightGray, Drawing2D.LinearGradientMode.Vertical)
            Graf.FillRectangle(linGrBrush, rect11)
        End Using

        ' The thick line marks the column's limit, and its label is drawn 10 px above it, aligned
        ' with the column's left edge.
        Graf.DrawLine(largestPen, pimg, iHoleMinY, 2 * pimg, iHoleMinY)


        ' Deviations are shown times 1000 as whole numbers. Positive values get an explicit plus
        ' sign, negative values keep the minus from ToString, and zero shows as 0. Example: 0.025
        ' becomes +25.
        If dB_EI > 0 Then
            sAbm = "+" & (dB_EI * 1000).ToString("0")
        Else
            sAbm = (dB_EI * 1000).ToString("0")
        End If
        Graf.DrawString(sAbm & " (EI)", New Font("Arial", 6), System.Drawing.Brushes.Black, rect1.X, iHoleMinY - 10)


        ' Mittlerer Kasten (Unten / Oben / Korrekt)
        Dim rect2 As Rectangle
        rect2 = New Rectangle(3 * pimg, 0, pimg, iHoleMidY)
        Using hBrush As New Drawing2D.HatchBrush(Drawing2D.HatchStyle.BackwardDiagonal, Color.LightSteelBlue, Color.LightGray)
            Graf.FillRectangle(hBrush, rect2)
        End Using

        Dim rect21 As New Rectangle(3 * pimg, iHoleMidY, pimg, iMaxY - iHoleMidY)
        Using linGrBrush As New Drawing2D.LinearGradientBrush(rect21, Color.LightSteelBlue, Color.LightGray, Drawing2D.LinearGradientMode.Vertical)
            Graf.FillRectangle(linGrBrush, rect21)
        End Using

        Graf.DrawLine(largestPen, 3 * pimg, iHoleMidY, 4 * pimg, iHoleMidY)

        ' The middle column shows the centre of the EI–ES band with one decimal. Example: EI 0 and
        ' ES 0.025 give 0.0125, which displays as +12,5 in a comma culture.
        If dB_EI + ((dB_ES - dB_EI) / 2) > 0 Then
            sAbm = "+" & ((dB_EI + ((dB_ES - dB_EI) / 2)) * 1000).ToString("0.0")
        Else
            sAbm = ((dB_EI + ((dB_ES - dB_EI) / 2)) * 1000).ToString("0.0")
        End If

        ' A trailing ",0" is cut so a whole-number centre reads like the outer labels; for
        ' example, "+15,0" becomes "+15". The test only matches where the current culture uses a
        ' comma as its decimal separator.
        If Mid(sAbm, Len(sAbm) - 1, 2) = ",0" Then
            sAbm = Mid(sAbm, 1, Len(sAbm) - 2)
        End If

        Graf.DrawString(sAbm, New Font("Arial", 6), System.Drawing.Brushes.Black, rect2.X, iHoleMidY - 10)


        ' Rechter Kasten (Unten / Oben / Korrekt)
        Dim rect3 As Rectangle
        rect3 = New Rectangle(5 * pimg, 0, pimg, iHoleMaxY)
        Using hBrush As New Drawing2D.HatchBrush(Drawing2D.HatchStyle.BackwardDiagonal, Color.LightSteelBlue, Color.LightGray)
            Graf.FillRectangle(hBrush, rect3)
        End Using

        Dim rect31 As New Rectangle(5 * pimg, iHoleMaxY, pimg, iMaxY - iHoleMaxY)
        Using linGrBrush As New Drawing2D.LinearGradientBrush(rect31, Color.LightSteelBlue, Color.LightGray, Drawing2D.LinearGradientMode.Vertical)
            Graf.FillRectangle(linGrBrush, rect31)
        End Using

        Graf.DrawLine(largestPen, 5 * pimg, iHoleMaxY, 6 * pimg, iHoleMaxY)

        If dB_ES > 0 Then
            sAbm = "+" & (dB_ES * 1000).ToString("0")
        Else
            sAbm = (dB_ES * 1000).ToString("0")
        End If
        Graf.DrawString(sAbm & " (ES)", New Font("Arial", 6), System.Drawing.Brushes.Black, rect3.X, iHoleMaxY - 10)

        Dim i As Integer

        ' Vertikale Rechtecke zeichnen
        For i = 1 To 6
            ' The separators at x = pimg through 6·pimg are drawn after the fills, so they outline
            ' the sides of each column and of the gaps between them.
            Graf.DrawLine(largestPen, i * pimg, 0, i * pimg, iMaxY)
        Next


        ' Welle es
        Dim rect08 As New Rectangle(pimg + Int(pimg / 2), iWellMaxY, pimg, iMaxY - iWellMaxY + 1)
        ' Each Welle box starts half a slot right of its column, overlapping it, and runs from its
        ' limit down to the bottom. The extra pixel of height pushes the outline's bottom edge
        ' past the bitmap, so only the top and sides show.
        Using linGrBrush As New Drawing2D.LinearGradientBrush(rect08, Color.White, Color.LightSteelBlue, Drawing2D.LinearGradientMode.Vertical)
            Graf.FillRectangle(linGrBrush, rect08)
        End Using
        Graf.DrawRectangle(largestPen, rect08)
        ' Text auf das Bitmap-Objekt zeichnen
        If dW_es > 0 Then
            sAbm = "+" & (dW_es * 1000).ToString("0")
        Else
            sAbm = (dW_es * 1000).ToString("0")
        End If
        ' Welle labels are written at the top edge of the box, inside it, whereas hole labels sit
        ' above their line.
        Graf.DrawString(sAbm & " (es)", New Font("Arial", 6), System.Drawing.Brushes.Black, rect08.X, iWellMaxY)

        'Welle Mitte
        Dim rect09 As New Rectangle(3 * pimg + Int(pimg / 2), iWellMidY, pimg, iMaxY - iWellMidY + 1)
        Using linGrBrush As New Drawing2D.LinearGradientBrush(rect09, Color.White, Color.LightSteelBlue, Drawing2D.LinearGradientMode.Vertical)
            Graf.FillRectangle(linGrBrush, rect09)
        End Using
        Graf.DrawRectangle(largestPen, rect09)

        ' Text auf das Bitmap-Objekt zeichnen
        If dW_ei + ((dW_es - dW_ei) / 2) > 0 Then
            sAbm = "+" & ((dW_ei + ((dW_es - dW_ei) / 2)) * 1000).ToString("0.0")
        Else
            sAbm = ((dW_ei + ((dW_es - dW_ei) / 2)) * 1000).ToString("0.0")
        End If

        If Mid(sAbm, Len(sAbm) - 1, 2) = ",0" Then
            sAbm = Mid(sAbm, 1, Len(sAbm) - 2)
        End If

        Graf.DrawString(sAbm, New Font("Arial", 6), System.Drawing.Brushes.Black, rect09.X, iWellMidY)

        'Welle ei
        Dim rect010 As New Rectangle(5 * pimg + Int(pimg / 2), iWellMinY, pimg, iMaxY - iWellMinY + 1)
        Using linGrBrush As New Drawing2D.LinearGradientBrush(rect010, Color.White, Color.LightSteelBlue, Drawing2D.LinearGradientMode.Vertical)
            Graf.FillRectangle(linGrBrush, rect010)
        End Using
        Graf.DrawRectangle(largestPen, rect010)
        ' Text auf das Bitmap-Objekt zeichnen
        If dW_ei > 0 Then
            sAbm = "+" & (dW_ei * 1000).ToString("0")
        Else
            sAbm = (dW_ei * 1000).ToString("0")
        End If
        Graf.DrawString(sAbm & " (ei)", New Font("Arial", 6), System.Drawing.Brushes.Black, rect010.X, iWellMinY)

        Dim rect011 As Rectangle

        ' Grundabmaß anzeigen
        Using PenNullDash As New Pen(Color.Red, 1)
            PenNullDash.DashStyle = Drawing2D.DashStyle.DashDot
            ' The zero line at dDNenn is drawn after all the boxes so it stays visible across
            ' them, and it leaves 20 px at each side for the "0" markers.
            Graf.DrawLine(PenNullDash, 20, iNullY, PictureBox1.Width - 20, iNullY)
        End Using

        Graf.DrawString("0", New System.Drawing.Font("Arial", 9), System.Drawing.Brushes.Black, 10, iNullY - 7)
        Graf.DrawString("0", New System.Drawing.Font("Arial", 9), System.Drawing.Brushes.Black, PictureBox1.Width - 20, iNullY - 7)

        ' The bottom-left caption comes from sLX_GFX_Label(6) and sits inside the 30 px lower
        ' margin.
        Graf.DrawString("(" & sLX_GFX_Label(6) & ")", New Font("Arial", 7), System.Drawing.Brushes.Black, 1, PictureBox1.Height - 15)


        rect011 = New Rectangle(0, 0, PictureBox1.Width, 17)
        ' The header band covers the top 17 px and is painted late, so it overdraws the fills and
        ' separator tops there.
        Using linGrBrush As New Drawing2D.LinearGradientBrush(rect011, Color.FromArgb(240, 195, 138), Color.FromArgb(236, 168, 93), Drawing2D.LinearGradientMode.Vertical)
            Graf.FillRectangle(linGrBrush, rect011)
        End Using

        ' Each column gets a two-part dark tab of two 8 px halves. It starts 5 px left of the
        ' column and is 1.5 slots plus 5 px wide, which leaves room for the text.
        Dim rect012 As New Rectangle(pimg - 5, 1, Int(pimg * 1.5) + 5, 8)
        Using linGrBrush As New Drawing2D.LinearGradientBrush(rect012, Color.FromArgb(75, 83, 109), Color.FromArgb(53, 58, 69), Drawing2D.LinearGradientMode.Vertical)
            Graf.FillRectangle(linGrBrush, rect012)
        End Using
        Dim rect013 As New Rectangle(pimg - 5, 9, Int(pimg * 1.5) + 5, 8)
        Using linGrBrush As New Drawing2D.LinearGradientBrush(rect013, Color.FromArgb(15, 15, 20), Color.FromArgb(17, 17, 24), Drawing2D.LinearGradientMode.Vertical)
            Graf.FillRectangle(linGrBrush, rect013)
        End Using

        Dim rect014 As New Rectangle(3 * pimg - 5, 1, Int(pimg * 1.5) + 5, 8)
        Using linGrBrush As New Drawing2D.LinearGradientBrush(rect014, Color.FromArgb(75, 83, 109), Color.FromArgb(53, 58, 69), Drawing2D.LinearGradientMode.Vertical)
            Graf.FillRectangle(linGrBrush, rect014)
        End Using
        Dim rect015 As New Rectangle(3 * pimg - 5, 9, Int(pimg * 1.5) + 5, 8)
        Using linGrBrush As New Drawing2D.LinearGradientBrush(rect015, Color.FromArgb(15, 15, 20), Color.FromArgb(17, 17, 24), Drawing2D.LinearGradientMode.Vertical)
            Graf.FillRectangle(linGrBrush, rect015)
        End Using

        Dim rect016 As New Rectangle(5 * pimg - 5, 1, Int(pimg * 1.5) + 5, 8)
        Using linGrBrush As New Drawing2D.LinearGradientBrush(rect016, Color.FromArgb(75, 83, 109), Color.FromArgb(53, 58, 69), Drawing2D.LinearGradientMode.Vertical)
            Graf.FillRectangle(linGrBrush, rect016)
        End Using
        Dim rect017 As New Rectangle(5 * pimg - 5, 9, Int(pimg * 1.5) + 5, 8)
        Using linGrBrush As New Drawing2D.LinearGradientBrush(rect017, Color.FromArgb(15, 15, 20), Color.FromArgb(17, 17, 24), Drawing2D.LinearGradientMode.Vertical)
            Graf.FillRectangle(linGrBrush, rect017)
        End Using

        ' iPArt chooses which labels and which dLV_Wert values go into the left and right tabs.
        ' Cases 1 and 2 share the right tab's text, case 3 swaps dLV_Wert1 and dLV_Wert3, and any
        ' other value leaves both outer tabs blank.
        Select Case iPArt
            Case 1 'Welle V3 / B
                Graf.DrawString(sLX_GFX_Label(1) & " (" & dLV_Wert3.ToString("0.0") & ")", New Font("Arial", 7), Brushes.LightSteelBlue, rect012.X + 3, 3)
                Graf.DrawString(sLX_GFX_Label(2) & " (" & dLV_Wert1.ToString("0.0") & ")", New Font("Arial", 7), Brushes.LightSteelBlue, rect016.X + 3, 3)
            Case 2 ' Bohrung V1 / Nut
                Graf.DrawString(sLX_GFX_Label(4) & " (" & dLV_Wert3.ToString("0.0") & ")", New Font("Arial", 7), Brushes.LightSteelBlue, rect012.X + 3, 3)
                Graf.DrawString(sLX_GFX_Label(2) & " (" & dLV_Wert1.ToString("0.0") & ")", New Font("Arial", 7), Brushes.LightSteelBlue, rect016.X + 3, 3)
            Case 3 ' Bohrung V3 / Feder
                Graf.DrawString(sLX_GFX_Label(4) & " (" & dLV_Wert1.ToString("0.0") & ")", New Font("Arial", 7), Brushes.LightSteelBlue, rect012.X + 3, 3)
                Graf.DrawString(sLX_GFX_Label(3) & " (" & dLV_Wert3.ToString("0.0") & ")", New Font("Arial", 7), Brushes.LightSteelBlue, rect016.X + 3, 3)
        End Select

        ' The middle tab is written for every iPArt value, one pixel higher than the outer tab
        ' texts.
        Graf.DrawString(sLX_GFX_Label(5) & " (" & dLV_Wert2.ToString("0.0") & ")", New Font("Arial", 7), Brushes.LightSteelBlue, rect014.X + 3, 2)

        Graf.Dispose()
        largestPen.Dispose()
        ' The new bitmap replaces the image shown before, which is then disposed, and its size is
        ' fixed to the PictureBox size at the time of drawing.
        Dim bmpOld As Image = PictureBox1.Image
        PictureBox1.Image = bmp
        If bmpOld IsNot Nothing Then bmpOld.Dispose()
    End Sub

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        ' The interval is set on every tick, so the first tick follows the designer interval and
        ' every later tick comes one second apart.
        Timer1.Interval = 1000
        ToolStripStatusLabel1.Text = Now.ToLongDateString
        ToolStripStatusLabel2.Text = Now.ToLongTimeString

        ' The label only alternates when its colour is already Firebrick or Red. Any other colour
        ' is left unchanged, so blinking needs one of these two set beforehand.
        If bExpired Then
            Select Case ts_SharewareLabel.ForeColor()
                Case Color.Firebrick
                    ts_SharewareLabel.ForeColor = Color.Red
                Case Color.Red
                    ts_SharewareLabel.ForeColor = Color.Firebrick
            End Select
        End If
    End Sub

End Class
