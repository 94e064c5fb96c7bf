Imports System.Drawing.Printing
Imports Bemessen.TextDocument

Partial Class Form9
    Inherits System.Windows.Forms.Form

    'Das Dokuemnt noch einmal drucken 
    Private Sub prtHauptdok_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Command2.Click

        ' The freeware check comes before any other step. In that mode no print value is touched
        ' and no dialog opens. The message text is read from the resource manager gRes under the
        ' key given here.
        If vFreeware = True Then
            MessageBox.Show(gRes.GetString("errIstFreeware"), gAppTitle, MessageBoxButtons.OK, MessageBoxIcon.Asterisk)
            Exit Sub
        End If

        ' GB fixes the case index for every per-case array used below, such as Mminimal, AV, M,
        ' AnzL, LTyp and LGleichWert. The whole printout therefore shows the results stored under
        ' index 1. If DruckmassstabLesen returns False, the method ends with only GB changed.
        GB = 1
        If Not DruckmassstabLesen() Then Exit Sub
        ' vpNorm is set only for the four codes tested here. Any other vNorm leaves whatever text
        ' vpNorm held before. That text later heads the dimensions table on row 39.
        If vNorm = "SIA" Then vpNorm = "nach SIA 265:2021"
        If vNorm = "EN_D" Then vpNorm = "nach Eurocode DIN EN 1995-1-1:2010-12+A2:2014-07 mit NA D"
        If vNorm = "EN_F" Then vpNorm = "nach Eurocode NF EN 1995-1-1 mit NF EN 1995-1-1/NA:2010-05"
        If vNorm = "EN_UK" Then vpNorm = "nach Eurocode BS EN 1995-1-1:2004+A1:2008 mit NA UK"

        ' This block and the one opened by If vNorm <> "SIA" exclude each other, so one click
        ' builds and prints exactly one page. Both blocks fill the same module-level fields and
        ' use the same row and column layout; the few texts that differ are noted where they
        ' occur.
        If vNorm = "SIA" Then

            ' These fields take raw text from Form2's input boxes and the extreme values returned
            ' for case GB. The texts are not checked, so whatever is typed appears as it stands.
            ' vpwzu always gets "l/" in front here, so input 300 prints as "l/300".
            vpjx = Form2.Text2.Text
            vpsig = Form2.Text3.Text
            vpem = Form2.Text4.Text
            vptau = Form2.Text5.Text
            vpmmin = Mminimal(GB)
            vpeta = Form2.Text7.Text
            vpwzu = "l/" & Form2.Text9.Text
            vpvmax = Vmaximal(GB)
            vpmmax = Mmaximal(GB)
            vpdejm = DEJmaximal(GB)
            vpdejk = DEJKragmaximal(GB)
            vpvmin = Vminimal(GB)
            vpkrie = Form2.Text15.Text
            vpker = Form2.Text20.Text
            ' IsNumeric guards the manual cross-section: a blank or non-numeric width or height
            ' becomes 0.0. The later test multiplies width by height, so a single zero is enough
            ' to suppress the manual row in the dimensions table.
            If IsNumeric(Form2.Text21.Text) = True Then vorsbrei = Form2.Text21.Text Else vorsbrei = 0.0
            If IsNumeric(Form2.Text22.Text) = True Then vorshoh = Form2.Text22.Text Else vorshoh = 0.0
            ' The vors* values are the result labels that Form2 shows for the manually entered
            ' cross-section. They are taken as displayed text, so they keep whatever formatting
            ' Form2 gave them.
            vorswef = Form2.Label42.Text
            vorssef = Form2.Label43.Text
            vorsszu = Form2.Label44.Text
            vorstef = Form2.Label45.Text
            vorstzu = Form2.Label46.Text
            vorski = Form2.Label47.Text
            vorsbh = Form2.Label48.Text

            ' Every proof other than "Tragwiderstand" is printed as a serviceability proof with
            ' the prefix "Gebrauchst. ". For example "Komfort" becomes "Gebrauchst. Komfort". The
            ' same string test chooses the table layout and the design-value block further down.
            If Nachweis = "Tragwiderstand" Then
                vpNachweis = Nachweis
            Else
                vpNachweis = "Gebrauchst. " & Nachweis
            End If

            ' Lasten formatiert kopieren
            If LKrag(1) > 0 Then
                ' aLang and aFeldname are indexed by position along the beam. Slot 0 is the left
                ' cantilever, slots 1 to AnzF are the spans, and the slot after the loop is the
                ' right cantilever. Slot 0 is written only when a left cantilever exists.
                aLang(0) = FormatNumber(LKrag(1), 2, , , TriState.True)
                aFeldname(0) = "Kr li"
            End If
            For i = 1 To AnzF
                ' A span of length zero gets empty texts, so its label in the dimension sketch
                ' prints nothing visible while the span slot still exists.
                If L(i) <> 0 Then
                    aLang(i) = FormatNumber(L(i), 2, , , TriState.True)
                    aFeldname(i) = i
                Else
                    aLang(i) = ""
                    aFeldname(i) = ""
                End If
            Next
            ' This uses the loop variable after the loop. Once For i = 1 To AnzF finishes, i
            ' equals AnzF + 1, so the right cantilever goes into the slot just after the last
            ' span. With AnzF = 3 it lands in slot 4.
            If LKrag(2) > 0 Then
                aLang(i) = FormatNumber(LKrag(2), 2, , , TriState.True)
                aFeldname(i) = "Kr re"
            End If
            ' Reactions and moments are stored per support, and a beam with AnzF spans has AnzF +
            ' 1 supports, hence the bound. Every value is formatted with two decimals and a
            ' leading digit in the current culture, so 12.3 becomes 12.30.
            For i = 1 To AnzF + 1
                aAV(i) = FormatNumber(AV(GB, i), 2, , , TriState.True)
                aM(i) = FormatNumber(M(GB, i), 2, , , TriState.True)
            Next

            ' Each material code sets four values for the dimensions table: anzbr, the row count,
            ' taken from vGwBAnz slot 1 to 13; the product name for the title; and the first width
            ' with the step between rows. A code matching none of these tests keeps the values
            ' from the previous print.
            If vBaustoffGew = "VH_C24" Then
                anzbr = vGwBAnz(1)
                vproduct = "Vollholz C24"
                vStartBreite = 100
                vBreitensprung = 20
            End If
            If vBaustoffGew = "VH_C16" Then
                anzbr = vGwBAnz(2)
                vproduct = "Vollholz C16"
                vStartBreite = 100
                vBreitensprung = 20
            End If
            If vBaustoffGew = "VH_manuell" Then
                anzbr = vGwBAnz(3)
                vproduct = "Vollholz (manuelle Eingabe)"
                vStartBreite = 100
                vBreitensprung = 20
            End If
            If vBaustoffGew = "BaSH_C24" Then
                anzbr = vGwBAnz(4)
                vproduct = "Balkenschichtholz C24"
                vStartBreite = 100
                vBreitensprung = 20
            End If
            If vBaustoffGew = "GL24h" Then
                anzbr = vGwBAnz(5)
                vproduct = "BSH GL24h"
                vStartBreite = 100
                vBreitensprung = 20
            End If
            If vBaustoffGew = "GL28h" Then
                anzbr = vGwBAnz(6)
                vproduct = "BSH GL28h"
                vStartBreite = 100
                vBreitensprung = 20
            End If
            If vBaustoffGew = "BSH_manuell" Then
                anzbr = vGwBAnz(7)
                vproduct = "BSH (manuelle Eingabe)"
                vStartBreite = 100
                vBreitensprung = 20
            End If
            If vBaustoffGew = "KVH_C24" Then
                anzbr = vGwBAnz(8)
                vproduct = "KVH C24"
                vStartBreite = 100
                vBreitensprung = 20
            End If
            If vBaustoffGew = "Rahmenbaukanteln_GL20h" Then
                anzbr = vGwBAnz(9)
                vproduct = "Rahmenbaukanteln GL20h"
                ' This is the one code here that starts at 60 instead of 100. With step 20 its
                ' width column reads 60, 80, 100 and so on.
                vStartBreite = 60
                vBreitensprung = 20
            End If
            If vBaustoffGew = "MHP" Then
                anzbr = vGwBAnz(10)
                vproduct = "MHP"
                ' The panel codes use step 0, so any rows printed through the width loop for them
                ' all show 1000.
                vStartBreite = 1000
                vBreitensprung = 0
            End If
            If vBaustoffGew = "MHP Manuell" Then
                anzbr = vGwBAnz(11)
                vproduct = "MHP (manuelle Eingabe)"
                vStartBreite = 1000
                vBreitensprung = 0
            End If
            If vBaustoffGew = "GFP Standard" Then
                anzbr = vGwBAnz(12)
                vproduct = "GFP Standard"
                vStartBreite = 1000
                vBreitensprung = 0
            End If
            If vBaustoffGew = "GFP individuell" Then
                anzbr = vGwBAnz(13)
                vproduct = "GFP mit individuellem Aufbau"
                vStartBreite = 1000
                vBreitensprung = 0
            End If

            ' aqLast(2, 2, 0) holds the leading action as a code read through Val, so the text "2"
            ' and the number 2 both give Schnee. A code other than 1, 2 or 3 leaves
            ' vLeiteinwirkung at its earlier value.
            If Val(aqLast(2, 2, 0)) = 1 Then vLeiteinwirkung = "Nutzlast"
            If Val(aqLast(2, 2, 0)) = 2 Then vLeiteinwirkung = "Schnee"
            If Val(aqLast(2, 2, 0)) = 3 Then vLeiteinwirkung = "Andere"

            ' Each accompanying action has its own flag in slots 1 to 3. The chosen names are
            ' simply joined, which is why the first two carry a trailing space. Flags 1, 0, 1
            ' print "Nutzlast Andere".
            If Val(aqLast(2, 2, 1)) = 1 Then
                vBegleit1 = "Nutzlast "
            Else : vBegleit1 = ""
            End If
            If Val(aqLast(2, 2, 2)) = 1 Then
                vBegleit2 = "Schnee "
            Else : vBegleit2 = ""
            End If
            If Val(aqLast(2, 2, 3)) = 1 Then
                vBegleit3 = "Andere"
            Else : vBegleit3 = ""
            End If
            ' When no flag is set, the header shows "keine" rather than nothing after
            ' "Begleiteinwirkung: ".
            If vBegleit1 = "" And vBegleit2 = "" And vBegleit3 = "" Then vBegleit1 = "keine"

            ' anzahl Seiten auf 300 setzen
            Dim vpPaAll(300) As Zeile
            ' vpPaAll holds 301 Zeile entries (indices 0 to 300) that IncrementPrintArray fills
            ' and TextDocument later receives. In the shown code vpPaAllCount is used only as the
            ' row offset of the uniform-load table, not as a fill level of vpPaAll.
            Dim vpPaAllCount As Integer = 0

            ' _Count(True) is called once per printout, before the first entry is added to
            ' vpPaAll.
            _Count(True)

            ' Text entries passed False, True take a small column offset and a row number, here
            ' column 0 and row 0. Drawing entries passed True, False instead take coordinates
            ' divided by vPrtSizeKorr. Within this block, the title is the only entry built with
            ' its own 16 pt bold Arial font.
            IncrementPrintArray(vpPaAll, Bauteil & " aus " & vproduct, New System.Drawing.Font("Arial", 16, FontStyle.Bold), False, True, 0, 0)
            ' The header uses rows 3 to 7. The object description fills rows 3 to 5 at column 100,
            ' and row 7 puts the proof, the leading action and the accompanying actions side by
            ' side at columns 0/100, 300 and 500.
            IncrementPrintArray(vpPaAll, "Objekt:", fntStandard, False, True, 0, 3)
            IncrementPrintArray(vpPaAll, Objekt1, fntStandard, False, True, 100, 3)
            IncrementPrintArray(vpPaAll, Objekt2, fntStandard, False, True, 100, 4)
            IncrementPrintArray(vpPaAll, Objekt3, fntStandard, False, True, 100, 5)
            IncrementPrintArray(vpPaAll, "Nachweis: ", fntStandard, False, True, 0, 7)
            IncrementPrintArray(vpPaAll, vpNachweis, fntStandard, False, True, 100, 7)
            IncrementPrintArray(vpPaAll, "Leiteinwirkung: " & vLeiteinwirkung, fntStandard, False, True, 300, 7)
            IncrementPrintArray(vpPaAll, "Begleiteinwirkung: " & vBegleit1 & vBegleit2 & vBegleit3, fntStandard, False, True, 500, 7)

            ' Grafische Darstellung des Trägers
            vlang = 0.0
            ' vxeinh converts beam length into drawing units so that the whole beam, cantilevers
            ' included, spans exactly 9080 units from x = 680 to x = 9760. Example with
            ' vPrtSizeKorr = 1, LKrag(1) = 1.5, spans 4 and 5 and no right cantilever: vlang =
            ' 10.5 and vxeinh ≈ 864.76.
            For i = 1 To AnzF
                vlang = vlang + L(i)
            Next i
            vlang = vlang + LKrag(1) + LKrag(2)
            vxeinh = 9080.0 / vPrtSizeKorr / vlang

            ' The beam is drawn as one black line of width 2 across the full width at about y
            ' 4400. Every later x position is computed from the same left edge of 680.
            IncrementPrintArray(vpPaAll, New System.Drawing.Pen(System.Drawing.Color.Black, 2), True, False, 680 / vPrtSizeKorr, 4380 / vPrtSizeKorr, False, 9760 / vPrtSizeKorr, 4400 / vPrtSizeKorr)
            ' The first support sits after the left cantilever. In the example the supports fall
            ' at 680 + 1.5·864.76 ≈ 1977.1, then 5436.2 and 9760.0. Each support is a short tick
            ' from 4400 down to 4500.
            If LKrag(1) > 0 Then
                vx = 680 / vPrtSizeKorr + LKrag(1) * vxeinh
            Else : vx = 680 / vPrtSizeKorr
            End If
            For i = 1 To AnzF
                IncrementPrintArray(vpPaAll, New System.Drawing.Pen(System.Drawing.Color.Black, 2), True, False, vx, 4400 / vPrtSizeKorr, False, vx, 4500 / vPrtSizeKorr)
                vx = vx + L(i) * vxeinh
            Next i

            ' The loop draws the tick at the start of each span, and this extra tick closes the
            ' last span, giving AnzF + 1 support ticks in all.
            IncrementPrintArray(vpPaAll, New System.Drawing.Pen(System.Drawing.Color.Black, 2), True, False, vx, 4400 / vPrtSizeKorr, False, vx, 4500 / vPrtSizeKorr)

            ' aaufl stores the start x of each beam segment so that loads can be placed by segment
            ' number. aaufl(0) is the left beam end and is set only when a left cantilever exists.
            ' aaufl(1) to aaufl(AnzF) are the supports in front of each span. In the example
            ' aaufl(0) = 680, aaufl(1) ≈ 1977.1 and aaufl(2) ≈ 5436.2.
            If LKrag(1) > 0 Then
                vx = 680 / vPrtSizeKorr + LKrag(1) * vxeinh
                aaufl(0) = 680 / vPrtSizeKorr
            Else : vx = 680 / vPrtSizeKorr
            End If
            For i = 1 To AnzF
                aaufl(i) = vx
                vx = vx + L(i) * vxeinh
            Next
            ' After the loop, i is AnzF + 1, so this slot receives the position of the last
            ' support, where a right cantilever begins. In the example that is aaufl(3) ≈ 9760.
            aaufl(i) = vx
            If LKrag(2) > 0 Then
                aaufl(i) = vx
            End If

            ' A positive uniform load over all spans is drawn as a thick red line across the whole
            ' beam at y 4250. Its value is printed to the right of the beam at x 9850.
            If LGleichWert(GB) > 0 Then
                IncrementPrintArray(vpPaAll, New System.Drawing.Pen(System.Drawing.Color.Red, 4), True, False, 680 / vPrtSizeKorr, 4250 / vPrtSizeKorr, False, 9760 / vPrtSizeKorr, 4250 / vPrtSizeKorr)
                IncrementPrintArray(vpPaAll, " " & FormatNumber(LGleichWert(GB), 2, , , TriState.True) & " kN/m1", fntNine, True, False, 9850 / vPrtSizeKorr, 4250 / vPrtSizeKorr)
            End If
            ' Field loads are drawn in four passes, one per load type in the order 2, 1, 3, 4, and
            ' each pass scans all AnzL(GB) loads. LFeld picks the segment: 0 means the left
            ' cantilever and values above AnzF the right one, with the matching length chosen.
            ' Each load is labelled with its index i at y 3800, so the drawing numbers match the
            ' "Nr." column of the load table.
            For i = 1 To AnzL(GB)
                If LTyp(GB, i) = 2 Then 'Gleichlast über nur ein Feld
                    vx = LFeld(GB, i)
                    If LFeld(GB, i) = 0 Then
                        länge = LKrag(1)
                    Else : länge = L(vx)
                    End If
                    If LFeld(GB, i) > AnzF Then
                        länge = LKrag(2)
                    End If
                    ' A single-span uniform load is a blue line at y 4120 running from the segment
                    ' start over the segment's full length. For span 2 of the example it runs from
                    ' 5436.2 to 5436.2 + 5·864.76 = 9760.
                    IncrementPrintArray(vpPaAll, New System.Drawing.Pen(System.Drawing.Color.Blue, 2), True, False, aaufl(vx), 4120 / vPrtSizeKorr, False, aaufl(vx) + (länge * vxeinh), 4120 / vPrtSizeKorr)
                    IncrementPrintArray(vpPaAll, i, fntNine, True, False, aaufl(vx) + 10, 3800 / vPrtSizeKorr)
                End If
            Next i
            For i = 1 To AnzL(GB)
                If LTyp(GB, i) = 1 Then 'Einzellast
                    vx = LFeld(GB, i)
                    ' A point load is a vertical line from the load level 4120 up to 3600, placed
                    ' at the segment start plus LLage times vxeinh. LLage counts from the segment
                    ' start, so 2.0 on span 1 of the example lands at about 1977.1 + 1729.5 =
                    ' 3706.6, with its number 12 units to the right.
                    IncrementPrintArray(vpPaAll, New System.Drawing.Pen(System.Drawing.Color.Blue, 2), True, False, aaufl(vx) + LLage(GB, i) * vxeinh, 4120 / vPrtSizeKorr, False, aaufl(vx) + LLage(GB, i) * vxeinh, 3600 / vPrtSizeKorr)
                    IncrementPrintArray(vpPaAll, i, fntNine, True, False, aaufl(vx) + LLage(GB, i) * vxeinh + 12, 3800 / vPrtSizeKorr)
                End If
            Next i
            For i = 1 To AnzL(GB)
                If LTyp(GB, i) = 3 Then 'Teillast
                    vx = LFeld(GB, i)
                    ' A partial load runs from LLage to LLage + LBreite within its segment, both
                    ' scaled by vxeinh. It therefore takes its extent from the load data, not from
                    ' the segment length as type 2 does.
                    IncrementPrintArray(vpPaAll, New System.Drawing.Pen(System.Drawing.Color.Blue, 2), True, False, aaufl(vx) + LLage(GB, i) * vxeinh, 4120 / vPrtSizeKorr, False, aaufl(vx) + (LLage(GB, i) + LBreite(GB, i)) * vxeinh, 4120 / vPrtSizeKorr)
                    IncrementPrintArray(vpPaAll, i, fntNine, True, False, aaufl(vx) + LLage(GB, i) * vxeinh + 10, 3800 / vPrtSizeKorr)
                End If
            Next i
            For i = 1 To AnzL(GB)
                ' A trapezoidal load is drawn as a closed shape of four lines: two verticals at
                ' the segment ends with heights LWert1 and LWert2 times vy, the slanted top
                ' joining their tips, and the base at 4120.
                If LTyp(GB, i) = 4 Then 'Trapezlast
                    vx = LFeld(GB, i)
                    If LFeld(GB, i) = 0 Then
                        länge = LKrag(1)
                    Else : länge = L(vx)
                    End If
                    If LFeld(GB, i) > AnzF Then
                        länge = LKrag(2)
                    End If
                    ' vy scales load values to drawing height so that the mean of the two
                    ' ordinates becomes 300 units. Values 2 and 4 give vy = 100 with vPrtSizeKorr
                    ' = 1, putting the tops at 3920 and 3720. When the previous load is also a
                    ' trapezoid whose end value equals this start value, vy is kept from that
                    ' load, so the two shapes meet at the same height.
                    If LTyp(GB, i - 1) <> 4 Or LWert1(GB, i) <> LWert2(GB, i - 1) Then
                        vy = 300 / vPrtSizeKorr / ((LWert1(GB, i) + LWert2(GB, i)) / 2)
                    End If

                    IncrementPrintArray(vpPaAll, New System.Drawing.Pen(System.Drawing.Color.Blue, 2), True, False, aaufl(vx), 4120 / vPrtSizeKorr, False, aaufl(vx), 4120 / vPrtSizeKorr - (LWert1(GB, i) * vy))
                    IncrementPrintArray(vpPaAll, New System.Drawing.Pen(System.Drawing.Color.Blue, 2), True, False, aaufl(vx) + (länge * vxeinh), 4120 / vPrtSizeKorr, False, aaufl(vx) + (länge * vxeinh), 4120 / vPrtSizeKorr - (LWert2(GB, i) * vy))
                    IncrementPrintArray(vpPaAll, New System.Drawing.Pen(System.Drawing.Color.Blue, 2), True, False, aaufl(vx), 4120 / vPrtSizeKorr - (LWert1(GB, i) * vy), False, aaufl(vx) + länge * vxeinh, 4120 / vPrtSizeKorr - (LWert2(GB, i) * vy))
                    IncrementPrintArray(vpPaAll, New System.Drawing.Pen(System.Drawing.Color.Blue, 2), True, False, aaufl(vx), 4120 / vPrtSizeKorr, False, aaufl(vx) + länge * vxeinh, 4120 / vPrtSizeKorr)
                    IncrementPrintArray(vpPaAll, i, fntNine, True, False, aaufl(vx) + 20, 3800 / vPrtSizeKorr)

                End If
            Next i

            ' The reaction labels start at the first support again, the same x as in the support
            ' loop, shifted 150 units to the left so each number sits near its tick on row 4550.
            If LKrag(1) > 0 Then
                vx = 680 / vPrtSizeKorr + LKrag(1) * vxeinh
            Else : vx = 680 / vPrtSizeKorr
            End If

            For i = 1 To AnzF + 1
                IncrementPrintArray(vpPaAll, aAV(i), fntNine, True, False, vx - 150 / vPrtSizeKorr, 4550 / vPrtSizeKorr)
                ' A clamping moment is printed only under the first support when RL = 1 and under
                ' the last support when RR = 1. Inner supports show just their reaction.
                If RL = 1 And i = 1 Then
                    IncrementPrintArray(vpPaAll, aM(i), fntNine, True, False, vx - 150 / vPrtSizeKorr, 4750 / vPrtSizeKorr)
                End If
                If RR = 1 And i = AnzF + 1 Then
                    IncrementPrintArray(vpPaAll, aM(i), fntNine, True, False, vx - 150 / vPrtSizeKorr, 4750 / vPrtSizeKorr)
                End If
                vx = vx + L(i) * vxeinh
            Next

            ' The row legends sit right of the beam at x 10000. The moment legend appears only
            ' when at least one end is clamped, matching the condition under which moment values
            ' were printed.
            IncrementPrintArray(vpPaAll, "  Reaktion", fntNine, True, False, 10000 / vPrtSizeKorr, 4550 / vPrtSizeKorr)
            If RL = 1 Or RR = 1 Then
                IncrementPrintArray(vpPaAll, " Einspannm.", fntNine, True, False, 10000 / vPrtSizeKorr, 4750 / vPrtSizeKorr)
            End If

            ' kleine Grafik Strecken- und Gleichlasten
            vlang = 0.0
            For i = 1 To AnzF
                vlang = vlang + L(i)
            Next i
            vlang = vlang + LKrag(1) + LKrag(2)
            vxeinh = 9080.0 / vPrtSizeKorr / vlang

            ' The sketch is a thin black line at y 2900. At each beam end and each support it has
            ' a mark: a vertical from 2700 to 3100 crossed by a short slash from +50 at 2800 to
            ' −50 at 3000.
            IncrementPrintArray(vpPaAll, System.Drawing.Pens.Black, True, False, 680 / vPrtSizeKorr, 2900 / vPrtSizeKorr, False, 9760 / vPrtSizeKorr, 2900 / vPrtSizeKorr)
            If LKrag(1) > 0 Then
                vx = 680 / vPrtSizeKorr + LKrag(1) * vxeinh
            Else : vx = 680 / vPrtSizeKorr
            End If
            ' These two lines mark the left beam end at 680, whether or not a left cantilever
            ' exists. The matching right-end pair at 9760 is added after the support marks.
            IncrementPrintArray(vpPaAll, System.Drawing.Pens.Black, True, False, 680 / vPrtSizeKorr, 2700 / vPrtSizeKorr, False, 680 / vPrtSizeKorr, 3100 / vPrtSizeKorr)
            IncrementPrintArray(vpPaAll, System.Drawing.Pens.Black, True, False, 730 / vPrtSizeKorr, 2800 / vPrtSizeKorr, False, 630 / vPrtSizeKorr, 3000 / vPrtSizeKorr)
            For i = 1 To AnzF
                IncrementPrintArray(vpPaAll, System.Drawing.Pens.Black, True, False, vx, 2700 / vPrtSizeKorr, False, vx, 3100 / vPrtSizeKorr)
                IncrementPrintArray(vpPaAll, System.Drawing.Pens.Black, True, False, vx + 50 / vPrtSizeKorr, 2800 / vPrtSizeKorr, False, vx - 50 / vPrtSizeKorr, 3000 / vPrtSizeKorr)
                vx = vx + L(i) * vxeinh
            Next i

            ' This closes the last support like the extra tick in the load drawing, before the
            ' fixed right-end mark. Without a right cantilever, the last support also lies at
            ' 9760, so the two marks are drawn over each other.
            IncrementPrintArray(vpPaAll, System.Drawing.Pens.Black, True, False, vx, 2700 / vPrtSizeKorr, False, vx, 3100 / vPrtSizeKorr)
            IncrementPrintArray(vpPaAll, System.Drawing.Pens.Black, True, False, vx + 50 / vPrtSizeKorr, 2800 / vPrtSizeKorr, False, vx - 50 / vPrtSizeKorr, 3000 / vPrtSizeKorr)
            IncrementPrintArray(vpPaAll, System.Drawing.Pens.Black, True, False, 9760 / vPrtSizeKorr, 2700 / vPrtSizeKorr, False, 9760 / vPrtSizeKorr, 3100 / vPrtSizeKorr)
            IncrementPrintArray(vpPaAll, System.Drawing.Pens.Black, True, False, 9810 / vPrtSizeKorr, 2800 / vPrtSizeKorr, False, 9710 / vPrtSizeKorr, 3000 / vPrtSizeKorr)

            ' Length labels sit at each segment's midpoint minus 280 units (250 for the right
            ' cantilever), on y 3000. For span 1 of the example that is 1977.1 + 4·864.76/2 − 280
            ' ≈ 2426.6.
            If LKrag(1) > 0 Then
                vx = 680 / vPrtSizeKorr + LKrag(1) * vxeinh / 2 - 280 / vPrtSizeKorr
                IncrementPrintArray(vpPaAll, aLang(0), fntNine, True, False, vx, 3000 / vPrtSizeKorr)
                vx = 680 / vPrtSizeKorr + LKrag(1) * vxeinh
            Else : vx = 680 / vPrtSizeKorr
            End If
            For i = 1 To AnzF
                IncrementPrintArray(vpPaAll, aLang(i), fntNine, True, False, vx + (L(i) * vxeinh / 2) - (280 / vPrtSizeKorr), 3000 / vPrtSizeKorr)
                vx = vx + L(i) * vxeinh
            Next i
            ' After the span loop, i is AnzF + 1 again, the same slot where the right cantilever's
            ' length text was stored earlier.
            If LKrag(2) > 0 Then
                IncrementPrintArray(vpPaAll, aLang(i), fntNine, True, False, vx + (LKrag(2) * vxeinh / 2) - (250 / vPrtSizeKorr), 3000 / vPrtSizeKorr)
            End If

            ' The uniform-load table starts at row 19 with its headings on row 20. Each load kind
            ' that is present takes the next row from 21 on, counted by vpPaAllCount, so kinds
            ' that are absent leave no gaps.
            IncrementPrintArray(vpPaAll, "Gleichlasten über alle Felder", fntBold, False, True, 0, 19)
            IncrementPrintArray(vpPaAll, "Lastart", fntNine, False, True, 0, 20)
            IncrementPrintArray(vpPaAll, "Eingabe", fntNine, False, True, 200, 20)
            IncrementPrintArray(vpPaAll, "im Grund", fntNine, False, True, 300, 20)
            IncrementPrintArray(vpPaAll, "Lastfaktor", fntNine, False, True, 400, 20)
            IncrementPrintArray(vpPaAll, "Bemessungswert", fntNine, False, True, 500, 20)

            ' The columns are the input value gk from aqLast, the value in the base, the load
            ' factor from aqLast, and the design value g'd. The base column divides the design
            ' value by the factor read through Val, so g'd = 3.90 with factor 1.30 prints 3.00.
            If aLGleichEigen(GB) > 0 Then
                IncrementPrintArray(vpPaAll, "Eigenlast", fntNine, False, True, 0, 21)
                IncrementPrintArray(vpPaAll, "gk = " & FormatNumber(aqLast(2, 2, 6), 2, , , TriState.True), fntNine, False, True, 200, 21)
                IncrementPrintArray(vpPaAll, FormatNumber(aLGleichEigen(GB) / Val(aqLast(2, 2, 8)), 2, , , TriState.True), fntNine, False, True, 300, 21)
                IncrementPrintArray(vpPaAll, FormatNumber(aqLast(2, 2, 8), 2, , , TriState.True), fntNine, False, True, 400, 21)
                IncrementPrintArray(vpPaAll, "g'd = " & FormatNumber(aLGleichEigen(GB), 2, , , TriState.True) & " kN/m1", fntNine, False, True, 500, 21)
                vpPaAllCount += 1
            End If

            ' Each block tests its own design value and only then advances vpPaAllCount. With only
            ' Eigenlast and Nutzlast present, they fill rows 21 and 22, "Gleichlast total" goes to
            ' 23 and "Linienlast" to 24.
            If aLGleichAufl(GB) > 0 Then
                IncrementPrintArray(vpPaAll, "Auflast", fntNine, False, True, 0, 21 + vpPaAllCount)
                IncrementPrintArray(vpPaAll, "gk = " & FormatNumber(aqLast(2, 2, 11), 2, , , TriState.True), fntNine, False, True, 200, 21 + vpPaAllCount)
                IncrementPrintArray(vpPaAll, FormatNumber(aLGleichAufl(GB) / Val(aqLast(2, 2, 13)), 2, , , TriState.True), fntNine, False, True, 300, 21 + vpPaAllCount)
                IncrementPrintArray(vpPaAll, FormatNumber(aqLast(2, 2, 13), 2, , , TriState.True), fntNine, False, True, 400, 21 + vpPaAllCount)
                IncrementPrintArray(vpPaAll, "g'd = " & FormatNumber(aLGleichAufl(GB), 2, , , TriState.True) & " kN/m1", fntNine, False, True, 500, 21 + vpPaAllCount)
                vpPaAllCount += 1
            End If

            ' Imposed loads use slots 17 and 19 of aqLast for input and factor, and the label
            ' switches from gk/g'd to qk/q'd, as it does for snow and other loads.
            If aLGleichNutz(GB) > 0 Then
                IncrementPrintArray(vpPaAll, "Nutzlast", fntNine, False, True, 0, 21 + vpPaAllCount)
                IncrementPrintArray(vpPaAll, "qk = " & FormatNumber(aqLast(2, 2, 17), 2, , , TriState.True), fntNine, False, True, 200, 21 + vpPaAllCount)
                IncrementPrintArray(vpPaAll, FormatNumber(aLGleichNutz(GB) / Val(aqLast(2, 2, 19)), 2, , , TriState.True), fntNine, False, True, 300, 21 + vpPaAllCount)
                IncrementPrintArray(vpPaAll, FormatNumber(aqLast(2, 2, 19), 2, , , TriState.True), fntNine, False, True, 400, 21 + vpPaAllCount)
                IncrementPrintArray(vpPaAll, "q'd = " & FormatNumber(aLGleichNutz(GB), 2, , , TriState.True) & " kN/m1", fntNine, False, True, 500, 21 + vpPaAllCount)
                vpPaAllCount += 1
            End If

            If aLGleichSchnee(GB) > 0 Then
                ' Str puts a leading space before non-negative numbers, so the value from slot 21
                ' appears after "bei" with an extra space. Snow input and factor come from slots
                ' 24 and 26.
                IncrementPrintArray(vpPaAll, "Schneelast bei " & Str(aqLast(2, 2, 21)) & " müM", fntNine, False, True, 0, 21 + vpPaAllCount)
                IncrementPrintArray(vpPaAll, "qk = " & FormatNumber(aqLast(2, 2, 24), 2, , , TriState.True), fntNine, False, True, 200, 21 + vpPaAllCount)
                IncrementPrintArray(vpPaAll, FormatNumber(aLGleichSchnee(GB) / Val(aqLast(2, 2, 26)), 2, , , TriState.True), fntNine, False, True, 300, 21 + vpPaAllCount)
                IncrementPrintArray(vpPaAll, FormatNumber(aqLast(2, 2, 26), 2, , , TriState.True), fntNine, False, True, 400, 21 + vpPaAllCount)
                IncrementPrintArray(vpPaAll, "q'd = " & FormatNumber(aLGleichSchnee(GB), 2, , , TriState.True) & " kN/m1", fntNine, False, True, 500, 21 + vpPaAllCount)
                vpPaAllCount += 1
            End If

            If aLGleichAndere(GB) > 0 Then
                IncrementPrintArray(vpPaAll, "Andere", fntNine, False, True, 0, 21 + vpPaAllCount)
                IncrementPrintArray(vpPaAll, "qk = " & FormatNumber(aqLast(2, 2, 29), 2, , , TriState.True), fntNine, False, True, 200, 21 + vpPaAllCount)
                IncrementPrintArray(vpPaAll, FormatNumber(aLGleichAndere(GB) / Val(aqLast(2, 2, 31)), 2, , , TriState.True), fntNine, False, True, 300, 21 + vpPaAllCount)
                IncrementPrintArray(vpPaAll, FormatNumber(aqLast(2, 2, 31), 2, , , TriState.True), fntNine, False, True, 400, 21 + vpPaAllCount)
                IncrementPrintArray(vpPaAll, "q'd = " & FormatNumber(aLGleichAndere(GB), 2, , , TriState.True) & " kN/m1", fntNine, False, True, 500, 21 + vpPaAllCount)
                vpPaAllCount += 1
            End If

            ' Products coded "P" print the total in kN/m2 in the standard font and without the
            ' Sprung value. All others print Sprung in the middle columns and the total in kN/m1.
            ' vpPaAllCount advances after either variant, so the next total goes one row lower.
            If vProdukt = "P" Then
                IncrementPrintArray(vpPaAll, "Gleichlast total", fntNine, False, True, 0, 21 + vpPaAllCount)
                IncrementPrintArray(vpPaAll, FormatNumber(LGleichWert(GB), 2, , , TriState.True) & " kN/m2", fntStandard, False, True, 500, 21 + vpPaAllCount)
            Else
                IncrementPrintArray(vpPaAll, "Gleichlast total", fntNine, False, True, 0, 21 + vpPaAllCount)
                IncrementPrintArray(vpPaAll, "Sprung:", fntNine, False, True, 200, 21 + vpPaAllCount)
                IncrementPrintArray(vpPaAll, FormatNumber(Sprung, 2, , , TriState.True), fntNine, False, True, 300, 21 + vpPaAllCount)
                IncrementPrintArray(vpPaAll, FormatNumber(LGleichWert(GB), 2, , , TriState.True) & " kN/m1", fntNine, False, True, 500, 21 + vpPaAllCount)
            End If
            vpPaAllCount += 1

            ' This second total row always shows the same LGleichWert as a line load in kN/m1,
            ' whatever vProdukt is.
            IncrementPrintArray(vpPaAll, "Gleichlast total", fntNine, False, True, 0, 21 + vpPaAllCount)
            IncrementPrintArray(vpPaAll, "Linienlast", fntNine, False, True, 200, 21 + vpPaAllCount)
            IncrementPrintArray(vpPaAll, FormatNumber(LGleichWert(GB), 2, , , TriState.True) & " kN/m1", fntNine, False, True, 500, 21 + vpPaAllCount)
            ' Only a non-zero roof slope adds one more row. It shows the slope rounded to whole
            ' degrees and the shape factor from slot 22 of aqLast.
            If Dachneigung <> 0 Then
                vpPaAllCount += 1
                IncrementPrintArray(vpPaAll, "(Dachneigung = " & FormatNumber(Dachneigung, 0, , , TriState.True) & " Grad, Dachformbeiwert = " & FormatNumber(aqLast(2, 2, 22), 2, , , TriState.True) & ")", fntStandard, False, True, 0, 21 + vpPaAllCount)
            End If

            ' vpPaAllCount is cleared once the uniform-load table is done; the sections after it
            ' use fixed row numbers.
            vpPaAllCount = 0
            ' The single-load table appears only when the case has loads. Row 29 holds its title,
            ' row 30 its headings, and each column is 60 units wide.
            If AnzL(GB) <> 0 Then
                ' Lasten in einzelnen Feldern
                IncrementPrintArray(vpPaAll, "Lasten in einzelnen Feldern", fntBold, False, True, 0, 29)
                IncrementPrintArray(vpPaAll, "Nr.", fntNine, False, True, 0, 30)
                IncrementPrintArray(vpPaAll, "Feld", fntNine, False, True, 60, 30)
                IncrementPrintArray(vpPaAll, "L-Typ", fntNine, False, True, 120, 30)
                IncrementPrintArray(vpPaAll, "Lastart", fntNine, False, True, 180, 30)
                IncrementPrintArray(vpPaAll, "L-Faktor", fntNine, False, True, 240, 30)
                IncrementPrintArray(vpPaAll, "Last 1", fntNine, False, True, 300, 30)
                IncrementPrintArray(vpPaAll, "Last 2", fntNine, False, True, 360, 30)
                IncrementPrintArray(vpPaAll, "BW 1", fntNine, False, True, 420, 30)
                IncrementPrintArray(vpPaAll, "BW 2", fntNine, False, True, 480, 30)
                IncrementPrintArray(vpPaAll, "L-Lage", fntNine, False, True, 540, 30)
                IncrementPrintArray(vpPaAll, "L-Breite", fntNine, False, True, 600, 30)
                ' At most six loads are listed, on rows 31 to 36, staying above the dimensions
                ' table at row 39; the drawing above still shows every load. With AnzL(GB) = 9,
                ' loads 1 to 6 are printed, the loop leaves i = 7, and the warning goes to row 37.
                vAnzL = AnzL(GB)
                If vAnzL > 6 Then vAnzL = 6
                For i = 1 To vAnzL
                    ' Typ and vArt are decoded by separate If lines. A code outside 1–4 or 1–5
                    ' keeps the text from the previous load or from earlier use of the variable.
                    If LTyp(GB, i) = 1 Then Typ = "Einzel"
                    If LTyp(GB, i) = 2 Then Typ = "Gleich"
                    If LTyp(GB, i) = 3 Then Typ = "Teilg"
                    If LTyp(GB, i) = 4 Then Typ = "Trapez"

                    If LArt(GB, i) = 1 Then vArt = "Eigenlast"
                    If LArt(GB, i) = 2 Then vArt = "Auflast"
                    If LArt(GB, i) = 3 Then vArt = "Nutzlast"
                    If LArt(GB, i) = 4 Then vArt = "Schnee"
                    If LArt(GB, i) = 5 Then vArt = "Andere"

                    ' The columns are number, field, type, kind, load factor, both input values,
                    ' both design values (BW), position and width. All numbers are shown with two
                    ' decimals.
                    IncrementPrintArray(vpPaAll, i, fntNine, False, True, 0, 30 + i)
                    IncrementPrintArray(vpPaAll, LFeld(GB, i), fntNine, False, True, 60, 30 + i)
                    IncrementPrintArray(vpPaAll, Typ, fntNine, False, True, 120, 30 + i)
                    IncrementPrintArray(vpPaAll, vArt, fntNine, False, True, 180, 30 + i)
                    IncrementPrintArray(vpPaAll, FormatNumber(LLastfaktor(GB, i), 2, , , TriState.True), fntNine, False, True, 240, 30 + i)
                    IncrementPrintArray(vpPaAll, FormatNumber(LEingWert1(GB, i), 2, , , TriState.True), fntNine, False, True, 300, 30 + i)
                    IncrementPrintArray(vpPaAll, FormatNumber(LEingWert2(GB, i), 2, , , TriState.True), fntNine, False, True, 360, 30 + i)
                    IncrementPrintArray(vpPaAll, FormatNumber(LWert1(GB, i), 2, , , TriState.True), fntNine, False, True, 420, 30 + i)
                    IncrementPrintArray(vpPaAll, FormatNumber(LWert2(GB, i), 2, , , TriState.True), fntNine, False, True, 480, 30 + i)
                    IncrementPrintArray(vpPaAll, FormatNumber(LLage(GB, i), 2, , , TriState.True), fntNine, False, True, 540, 30 + i)
                    IncrementPrintArray(vpPaAll, FormatNumber(LBreite(GB, i), 2, , , TriState.True), fntNine, False, True, 600, 30 + i)
                Next

                If AnzL(GB) > 6 Then
                    IncrementPrintArray(vpPaAll, "ACHTUNG: ES WURDEN NICHT ALLE LASTEN AUFGEFÜHRT (BERECHNET JEDOCH SCHON)!", fntNine, False, True, 0, 30 + i)
                End If
            End If 'If AnzL(GB) <> 0 Then

            ' The dimensions table heading names the standard text chosen at the top. Rows 40 and
            ' 41 hold column titles and units, and the "P" layout differs only by leaving out the
            ' "Kippen" and "Ch" columns.
            IncrementPrintArray(vpPaAll, "Mögliche Dimensionen " & vpNorm, fntBold, False, True, 0, 39)

            If vProdukt = "P" Then
                IncrementPrintArray(vpPaAll, "Breite", fntStandard, False, True, 0, 40)
                IncrementPrintArray(vpPaAll, "Höhe", fntStandard, False, True, 70, 40)
                IncrementPrintArray(vpPaAll, "Weff", fntStandard, False, True, 140, 40)
                IncrementPrintArray(vpPaAll, "Sigma", fntStandard, False, True, 210, 40)
                IncrementPrintArray(vpPaAll, "fm,d", fntStandard, False, True, 280, 40)
                IncrementPrintArray(vpPaAll, "Tau", fntStandard, False, True, 350, 40)
                IncrementPrintArray(vpPaAll, "fv,d", fntStandard, False, True, 420, 40)
                IncrementPrintArray(vpPaAll, "mm", fntStandard, False, True, 0, 41)
                IncrementPrintArray(vpPaAll, "mm", fntStandard, False, True, 70, 41)
                IncrementPrintArray(vpPaAll, "l/...", fntStandard, False, True, 140, 41)
                IncrementPrintArray(vpPaAll, "eff", fntStandard, False, True, 210, 41)
                IncrementPrintArray(vpPaAll, "zul", fntStandard, False, True, 280, 41)
                IncrementPrintArray(vpPaAll, "eff", fntStandard, False, True, 350, 41)
                IncrementPrintArray(vpPaAll, "zul", fntStandard, False, True, 420, 41)
            Else
                IncrementPrintArray(vpPaAll, "Breite", fntStandard, False, True, 0, 40)
                IncrementPrintArray(vpPaAll, "Höhe", fntStandard, False, True, 70, 40)
                IncrementPrintArray(vpPaAll, "Weff", fntStandard, False, True, 140, 40)
                IncrementPrintArray(vpPaAll, "Sigma", fntStandard, False, True, 210, 40)
                IncrementPrintArray(vpPaAll, "fm,d", fntStandard, False, True, 280, 40)
                IncrementPrintArray(vpPaAll, "Tau", fntStandard, False, True, 350, 40)
                IncrementPrintArray(vpPaAll, "fv,d", fntStandard, False, True, 420, 40)
                IncrementPrintArray(vpPaAll, "Kippen", fntStandard, False, True, 490, 40)
                IncrementPrintArray(vpPaAll, "Ch", fntStandard, False, True, 560, 40)
                IncrementPrintArray(vpPaAll, "mm", fntStandard, False, True, 0, 41)
                IncrementPrintArray(vpPaAll, "mm", fntStandard, False, True, 70, 41)
                IncrementPrintArray(vpPaAll, "l/...", fntStandard, False, True, 140, 41)
                IncrementPrintArray(vpPaAll, "eff", fntStandard, False, True, 210, 41)
                IncrementPrintArray(vpPaAll, "zul", fntStandard, False, True, 280, 41)
                IncrementPrintArray(vpPaAll, "eff", fntStandard, False, True, 350, 41)
                IncrementPrintArray(vpPaAll, "zul", fntStandard, False, True, 420, 41)
            End If

            ' For the strength proof, each candidate row shows the width, the height from ahdrck,
            ' and the effective and allowable bending and shear stresses; the Weff column stays
            ' empty. The last two columns come straight from Form2's Label26 and Label30 arrays,
            ' which are zero-based, hence i − 1.
            If Nachweis = "Tragwiderstand" Then
                If vProdukt <> "P" Then
                    ' Widths step from vStartBreite by vBreitensprung, one row per entry from row
                    ' 43. For VH_C24 with anzbr = 5, rows 43 to 47 read 100, 120, 140, 160 and
                    ' 180.
                    vBreite = vStartBreite
                    For i = 1 To anzbr
                        IncrementPrintArray(vpPaAll, vBreite, fntStandard, False, True, 0, 42 + i)
                        IncrementPrintArray(vpPaAll, ahdrck(i), fntStandard, False, True, 70, 42 + i)
                        IncrementPrintArray(vpPaAll, FormatNumber(aSeff(i), 1, , , TriState.True), fntStandard, False, True, 210, 42 + i)
                        IncrementPrintArray(vpPaAll, FormatNumber(aSigmasoll(i), 1, , , TriState.True), fntStandard, False, True, 280, 42 + i)
                        IncrementPrintArray(vpPaAll, FormatNumber(aTeff(i), 2, , , TriState.True), fntStandard, False, True, 350, 42 + i)
                        IncrementPrintArray(vpPaAll, FormatNumber(aTausoll(i), 2, , , TriState.True), fntStandard, False, True, 420, 42 + i)
                        IncrementPrintArray(vpPaAll, Form2.Label26(i - 1).Text, fntStandard, False, True, 490, 42 + i)
                        IncrementPrintArray(vpPaAll, Form2.Label30(i - 1).Text, fntStandard, False, True, 560, 42 + i)
                        vBreite = vBreite + vBreitensprung
                    Next
                Else
                    ' For "P" products only the first entry of each result array is printed, on
                    ' the fixed row 42 with the width text "Diverse". i is set to 1 to pick that
                    ' entry.
                    i = 1
                    IncrementPrintArray(vpPaAll, "Diverse", fntStandard, False, True, 0, 42)
                    IncrementPrintArray(vpPaAll, ahdrck(i), fntStandard, False, True, 70, 42)
                    IncrementPrintArray(vpPaAll, FormatNumber(aSeff(i), 1, , , TriState.True), fntStandard, False, True, 210, 42)
                    IncrementPrintArray(vpPaAll, FormatNumber(aSigmasoll(i), 1, , , TriState.True), fntStandard, False, True, 280, 42)
                    IncrementPrintArray(vpPaAll, FormatNumber(aTeff(i), 2, , , TriState.True), fntStandard, False, True, 350, 42)
                    IncrementPrintArray(vpPaAll, FormatNumber(aTausoll(i), 2, , , TriState.True), fntStandard, False, True, 420, 42)

                    ' For the two GFP codes the layer build-up goes on rows 43 and 44. Each of the
                    ' seven slots with a non-zero thickness receives "name = thickness mm", and
                    ' the line then joins slots 0 to 6, bottom layer first.
                    If vBaustoffGew = "GFP Standard" Or vBaustoffGew = "GFP individuell" Then

                        For n = 0 To 6
                            If GFPAufbau(n) <> 0 Then
                                aGFPLagenAufbau(n) = GFPLagen(n) & " =" & Str(GFPAufbau(n)) & " mm  "
                            End If ' If GFPAufbau(n) <> 0 Then
                        Next '  For n = 0 To 6
                        IncrementPrintArray(vpPaAll, "-> Aufbau von unten nach oben (L=Längslage, Q=Querlage)", fntNine, False, True, 0, 43)
                        IncrementPrintArray(vpPaAll, "-> " & aGFPLagenAufbau(0) & aGFPLagenAufbau(1) & aGFPLagenAufbau(2) & aGFPLagenAufbau(3) & aGFPLagenAufbau(4) & aGFPLagenAufbau(5) & aGFPLagenAufbau(6), fntNine, False, True, 0, 44)

                    End If '  If vBaustoffGew = "GFP Standard" Or vBaustoffGew = "GFP individuell" Then 
                End If

                ' The manual cross-section row appears only when both width and height are
                ' non-zero. For "P" it uses the fixed row 45 with the note on row 46. Otherwise i
                ' is anzbr + 1 after the width loop, so with anzbr = 5 the manual row goes to 48
                ' and its note to 49.
                If vorsbrei * vorshoh <> 0 Then
                    If vProdukt = "P" Then
                        IncrementPrintArray(vpPaAll, "Diverse", fntStandard, False, True, 0, 45)
                        IncrementPrintArray(vpPaAll, vorshoh, fntStandard, False, True, 70, 45)
                        IncrementPrintArray(vpPaAll, vorssef, fntStandard, False, True, 210, 45)
                        IncrementPrintArray(vpPaAll, vorsszu, fntStandard, False, True, 280, 45)
                        IncrementPrintArray(vpPaAll, vorstef, fntStandard, False, True, 350, 45)
                        IncrementPrintArray(vpPaAll, vorstzu, fntStandard, False, True, 420, 45)
                        IncrementPrintArray(vpPaAll, "Der zuletzt aufgeführte Querschnitt wurde manuell eingegeben!   -> Bitte prüfen Sie die Werte!", fntItalic, False, True, 0, 46)
                    Else
                        IncrementPrintArray(vpPaAll, vorsbrei, fntStandard, False, True, 0, 42 + i)
                        IncrementPrintArray(vpPaAll, vorshoh, fntStandard, False, True, 70, 42 + i)
                        IncrementPrintArray(vpPaAll, vorssef, fntStandard, False, True, 210, 42 + i)
                        IncrementPrintArray(vpPaAll, vorsszu, fntStandard, False, True, 280, 42 + i)
                        IncrementPrintArray(vpPaAll, vorstef, fntStandard, False, True, 350, 42 + i)
                        IncrementPrintArray(vpPaAll, vorstzu, fntStandard, False, True, 420, 42 + i)
                        IncrementPrintArray(vpPaAll, vorski, fntStandard, False, True, 490, 42 + i)
                        IncrementPrintArray(vpPaAll, vorsbh, fntStandard, False, True, 560, 42 + i)
                        IncrementPrintArray(vpPaAll, "Der zuletzt aufgeführte Querschnitt wurde manuell eingegeben!   -> Bitte prüfen Sie die Werte!", fntItalic, False, True, 0, 43 + i)
                    End If
                End If
            Else  '= Gebrauchstauglichkeit
                ' The serviceability table shows only width, height and Weff, rounded to a whole
                ' number and placed under the "l/..." unit. The stress columns stay empty.
                If vProdukt <> "P" Then
                    vBreite = vStartBreite
                    For i = 1 To anzbr
                        IncrementPrintArray(vpPaAll, vBreite, fntStandard, False, True, 0, 42 + i)
                        IncrementPrintArray(vpPaAll, ahdrck(i), fntStandard, False, True, 70, 42 + i)
                        IncrementPrintArray(vpPaAll, FormatNumber(aWeff(i), 0, , , TriState.True), fntStandard, False, True, 140, 42 + i)
                        vBreite = vBreite + vBreitensprung
                    Next
                Else
                    i = 1
                    IncrementPrintArray(vpPaAll, "Diverse", fntStandard, False, True, 0, 42)
                    IncrementPrintArray(vpPaAll, ahdrck(i), fntStandard, False, True, 70, 42)
                    ' For "P" products the single serviceability row again uses the first array
                    ' entry on row 42. The GFP build-up follows on rows 43 and 44 in the standard
                    ' font.
                    IncrementPrintArray(vpPaAll, FormatNumber(aWeff(i), 0, , , TriState.True), fntStandard, False, True, 140, 42)

                    If vBaustoffGew = "GFP Standard" Or vBaustoffGew = "GFP individuell" Then

                        For n = 0 To 6
                            If GFPAufbau(n) <> 0 Then
                                aGFPLagenAufbau(n) = GFPLagen(n) & " =" & Str(GFPAufbau(n)) & " mm  "
                            End If ' If GFPAufbau(n) <> 0 Then
                        Next '  For n = 0 To 6
                        IncrementPrintArray(vpPaAll, "-> Aufbau von unten nach oben (L=Längslage, Q=Querlage)", fntStandard, False, True, 0, 43)
                        IncrementPrintArray(vpPaAll, "-> " & aGFPLagenAufbau(0) & aGFPLagenAufbau(1) & aGFPLagenAufbau(2) & aGFPLagenAufbau(3) & aGFPLagenAufbau(4) & aGFPLagenAufbau(5) & aGFPLagenAufbau(6), fntStandard, False, True, 0, 44)

                    End If '  If vBaustoffGew = "GFP Standard" Or vBaustoffGew = "GFP individuell" Then 
                End If

                ' The manual row follows the same placement rules as for the strength proof, but
                ' prints only width, height and the Weff label from Form2.
                If vorsbrei * vorshoh <> 0 Then
                    If vProdukt = "P" Then
                        IncrementPrintArray(vpPaAll, "Diverse", fntStandard, False, True, 0, 45)
                        IncrementPrintArray(vpPaAll, vorshoh, fntStandard, False, True, 70, 45)
                        IncrementPrintArray(vpPaAll, vorswef, fntStandard, False, True, 140, 45)
                        IncrementPrintArray(vpPaAll, "Der zuletzt aufgeführte Querschnitt wurde manuell eingegeben!   -> Bitte prüfen Sie die Werte!", fntItalic, False, True, 0, 46)
                    Else
                        IncrementPrintArray(vpPaAll, vorsbrei, fntStandard, False, True, 0, 42 + i)
                        IncrementPrintArray(vpPaAll, vorshoh, fntStandard, False, True, 70, 42 + i)
                        IncrementPrintArray(vpPaAll, vorswef, fntStandard, False, True, 140, 42 + i)
                        IncrementPrintArray(vpPaAll, "Der zuletzt aufgeführte Querschnitt wurde manuell eingegeben!   -> Bitte prüfen Sie die Werte!", fntItalic, False, True, 0, 43 + i)
                    End If
                End If
            End If

            ' The design values take rows 54 to 58 in three label/value column pairs at 0/80,
            ' 250/330 and 500/580. Strengths and the modulus are Form2 text; moments and shear
            ' forces are the values read at the start.
            IncrementPrintArray(vpPaAll, "Bemessungswerte", fntBold, False, True, 0, 54)

            If Nachweis = "Tragwiderstand" Then
                IncrementPrintArray(vpPaAll, "Mmax: ", fntNine, False, True, 0, 55)
                IncrementPrintArray(vpPaAll, FormatNumber(vpmmax, 2, , , TriState.True) & " kNm", fntNine, False, True, 80, 55)
                IncrementPrintArray(vpPaAll, "DEJmax: ", fntNine, False, True, 250, 55)
                IncrementPrintArray(vpPaAll, FormatNumber(vpdejm, 2, , , TriState.True) & " kNm3", fntNine, False, True, 330, 55)
                IncrementPrintArray(vpPaAll, "fm,d: ", fntNine, False, True, 500, 55)
                IncrementPrintArray(vpPaAll, vpsig & " N/mm2", fntNine, False, True, 580, 55)

                IncrementPrintArray(vpPaAll, "Mmin: ", fntNine, False, True, 0, 56)
                IncrementPrintArray(vpPaAll, FormatNumber(vpmmin, 2, , , TriState.True) & " kNm", fntNine, False, True, 80, 56)
                IncrementPrintArray(vpPaAll, "DEJKrag: ", fntNine, False, True, 250, 56)
                IncrementPrintArray(vpPaAll, FormatNumber(vpdejk, 2, , , TriState.True) & " kNm3", fntNine, False, True, 330, 56)
                IncrementPrintArray(vpPaAll, "fv,d: ", fntNine, False, True, 500, 56)
                IncrementPrintArray(vpPaAll, vptau & " N/mm2", fntNine, False, True, 580, 56)

                IncrementPrintArray(vpPaAll, "Vmax: ", fntNine, False, True, 0, 57)
                IncrementPrintArray(vpPaAll, FormatNumber(vpvmax, 2, , , TriState.True) & " kN", fntNine, False, True, 80, 57)
                IncrementPrintArray(vpPaAll, "Eta w: ", fntNine, False, True, 250, 57)
                IncrementPrintArray(vpPaAll, vpeta, fntNine, False, True, 330, 57)
                IncrementPrintArray(vpPaAll, "E-Modul: ", fntNine, False, True, 500, 57)
                IncrementPrintArray(vpPaAll, FormatNumber(vpem, 0, , , TriState.True) & " N/mm2", fntNine, False, True, 580, 57)

                IncrementPrintArray(vpPaAll, "Vmin: ", fntNine, False, True, 0, 58)
                IncrementPrintArray(vpPaAll, FormatNumber(vpvmin, 2, , , TriState.True) & " kN", fntNine, False, True, 80, 58)
            Else
                ' The serviceability layout puts the modulus on row 55 in place of fm,d and the
                ' allowable deflection vpwzu on row 56. It adds the creep input on row 58 and
                ' leaves out both strengths.
                IncrementPrintArray(vpPaAll, "Mmax: ", fntNine, False, True, 0, 55)
                IncrementPrintArray(vpPaAll, FormatNumber(vpmmax, 2, , , TriState.True) & " kNm", fntNine, False, True, 80, 55)
                IncrementPrintArray(vpPaAll, "DEJmax: ", fntStandard, False, True, 250, 55)
                IncrementPrintArray(vpPaAll, FormatNumber(vpdejm, 2, , , TriState.True) & " kNm3", fntNine, False, True, 330, 55)
                IncrementPrintArray(vpPaAll, "E-Modul: ", fntNine, False, True, 500, 55)
                IncrementPrintArray(vpPaAll, FormatNumber(vpem, 0, , , TriState.True) & " N/mm2", fntNine, False, True, 580, 55)

                IncrementPrintArray(vpPaAll, "Mmin: ", fntNine, False, True, 0, 56)
                IncrementPrintArray(vpPaAll, FormatNumber(vpmmin, 2, , , TriState.True) & " kNm", fntNine, False, True, 80, 56)
                IncrementPrintArray(vpPaAll, "DEJKrag: ", fntNine, False, True, 250, 56)
                IncrementPrintArray(vpPaAll, FormatNumber(vpdejk, 2, , , TriState.True) & " kNm3", fntNine, False, True, 330, 56)
                IncrementPrintArray(vpPaAll, "W,d:", fntNine, False, True, 500, 56)
                IncrementPrintArray(vpPaAll, vpwzu, fntNine, False, True, 580, 56)

                IncrementPrintArray(vpPaAll, "Vmax: ", fntNine, False, True, 0, 57)
                IncrementPrintArray(vpPaAll, FormatNumber(vpvmax, 2, , , TriState.True) & " kN", fntNine, False, True, 80, 57)
                IncrementPrintArray(vpPaAll, "Eta w: ", fntNine, False, True, 250, 57)
                IncrementPrintArray(vpPaAll, vpeta, fntNine, False, True, 330, 57)

                IncrementPrintArray(vpPaAll, "Vmin: ", fntNine, False, True, 0, 58)
                IncrementPrintArray(vpPaAll, FormatNumber(vpvmin, 2, , , TriState.True) & " kN", fntNine, False, True, 80, 58)
                IncrementPrintArray(vpPaAll, "Kriechen: ", fntNine, False, True, 250, 58)
                IncrementPrintArray(vpPaAll, vpkrie, fntNine, False, True, 330, 58)

                ' When Form2's Check1 is unchecked, a warning that cantilever deflection was not
                ' included is added on row 60.
                If Form2.Check1.CheckState = CheckState.Unchecked Then
                    IncrementPrintArray(vpPaAll, "Achtung: Durchbiegung des Kragarms wurde nicht berücksichtigt!", fntNine, False, True, 0, 60)
                End If

            End If

            ' Kerve and Kipphalt are printed independently of each other. The three branches cover
            ' both, only Kerve, or only Kipphalt; neither prints anything when both are not
            ' positive. Kerve goes on row 59 at the left and Kipphalt on row 58 at the right, in
            ' metres.
            If vpker > 0 And Kipphalt > 0 Then
                IncrementPrintArray(vpPaAll, "Kerve: ", fntNine, False, True, 0, 59)
                IncrementPrintArray(vpPaAll, vpker & " mm", fntNine, False, True, 80, 59)
                IncrementPrintArray(vpPaAll, "Kipphalt:", fntNine, False, True, 500, 58)
                IncrementPrintArray(vpPaAll, FormatNumber(Kipphalt, 2, , , TriState.True) & " m", fntNine, False, True, 580, 58)
            ElseIf vpker > 0 Then
                IncrementPrintArray(vpPaAll, "Kerve: ", fntNine, False, True, 0, 59)
                IncrementPrintArray(vpPaAll, vpker & " mm", fntNine, False, True, 80, 59)
            ElseIf Kipphalt > 0 Then
                IncrementPrintArray(vpPaAll, "Kipphalt:", fntNine, False, True, 500, 58)
                IncrementPrintArray(vpPaAll, FormatNumber(Kipphalt, 2, , , TriState.True) & " m", fntNine, False, True, 580, 58)
            End If


            ' The footer uses rows 60 to 62: the licensee text from vpLizenznehmerAdresse, a
            ' disclaimer in the narrow font, and a contact line.
            IncrementPrintArray(vpPaAll, vpLizenznehmerAdresse, fntItalic, False, True, 0, 60)
            IncrementPrintArray(vpPaAll, "Die Entwickler lehnen jede Haftung im Zusammenhang mit der Anwendung dieser Software ab. Copyr: Beispiel GmbH, Ver 6.0/C2a", fntNarrow, False, True, 0, 61)

            Dim vdrucktext As String
            vdrucktext = "Weitere Informationen: Beispiel GmbH, Musterweg 1, CH-0000 Musterort oder www.beispiel.example     "
            ' The print time is appended to the contact line as day.month.year hours:minutes, for
            ' example 05.03.24 14:07.
            IncrementPrintArray(vpPaAll, vdrucktext & Now.ToString("dd.MM.yy HH:mm"), fntNarrow, False, True, 0, 62)

            ' The filled array becomes the content of a TextDocument whose pages are drawn by
            ' MyDoc_PrintPage. The dialog lets the user choose a printer, and only OK prints.
            ' After Cancel the document is dropped, but all vp* and vors* fields keep the values
            ' collected above.
            Dim MyDoc As New TextDocument(vpPaAll)
            AddHandler MyDoc.PrintPage, AddressOf MyDoc_PrintPage
            Dim dialog As New System.Windows.Forms.PrintDialog()
            dialog.Document = MyDoc
            Dim result As DialogResult = dialog.ShowDialog()
            If result = DialogResult.OK Then
                MyDoc.Print()
            End If
        End If   ' If vNorm = "SIA" Then


        ' Every vNorm other than "SIA" uses this block, the Eurocode variants included. It repeats
        ' the SIA layout row for row, with differences that include the deflection text for
        ' "Komfort", an extra Z value in the snow row, and the font of the GFP layer lines in the
        ' strength table.
        If vNorm <> "SIA" Then

            vpjx = Form2.Text2.Text
            vpsig = Form2.Text3.Text
            vpem = Form2.Text4.Text
            vptau = Form2.Text5.Text
            vpmmin = Mminimal(GB)
            vpeta = Form2.Text7.Text
            ' For the "Komfort" proof the Text9 value is printed with the unit mm, for example "10
            ' mm". Every other proof prints it as a span ratio such as "l/300".
            If Nachweis = "Komfort" Then
                vpwzu = Form2.Text9.Text & " mm"
            Else : vpwzu = "l/" & Form2.Text9.Text
            End If
            vpvmax = Vmaximal(GB)
            vpmmax = Mmaximal(GB)
            vpdejm = DEJmaximal(GB)
            vpdejk = DEJKragmaximal(GB)
            vpvmin = Vminimal(GB)
            vpkrie = Form2.Text15.Text
            vpker = Form2.Text20.Text
            ' As in the SIA block, a non-numeric width or height becomes 0.0, which later
            ' suppresses the manual cross-section row.
            If IsNumeric(Form2.Text21.Text) = True Then vorsbrei = Form2.Text21.Text Else vorsbrei = 0.0
            If IsNumeric(Form2.Text22.Text) = True Then vorshoh = Form2.Text22.Text Else vorshoh = 0.0
            vorswef = Form2.Label42.Text
            vorssef = Form2.Label43.Text
            vorsszu = Form2.Label44.Text
            vorstef = Form2.Label45.Text
            vorstzu = Form2.Label46.Text
            vorski = Form2.Label47.Text
            vorsbh = Form2.Label48.Text

            If Nachweis = "Tragwiderstand" Then
                vpNachweis = Nachweis
            Else
                vpNachweis = "Gebrauchst. " & Nachweis
            End If

            ' Lasten formatiert kopieren
            If LKrag(1) > 0 Then
                aLang(0) = FormatNumber(LKrag(1), 2, , , TriState.True)
                aFeldname(0) = "Kr li"
            End If
            For i = 1 To AnzF
                If L(i) <> 0 Then
                    aLang(i) = FormatNumber(L(i), 2, , , TriState.True)
                    aFeldname(i) = i
                Else
                    aLang(i) = ""
                    aFeldname(i) = ""
                End If
            Next
            ' i is again AnzF + 1 after the span loop, so the right cantilever's text follows the
            ' last span.
            If LKrag(2) > 0 Then
                aLang(i) = FormatNumber(LKrag(2), 2, , , TriState.True)
                aFeldname(i) = "Kr re"
            End If
            For i = 1 To AnzF + 1
                aAV(i) = FormatNumber(AV(GB, i), 2, , , TriState.True)
                aM(i) = FormatNumber(M(GB, i), 2, , , TriState.True)
            Next

            ' The material table is the same as in the SIA block. A new material code must be
            ' added to both blocks for it to print under every standard; otherwise anzbr, the
            ' product name and the widths would carry over from an earlier print.
            If vBaustoffGew = "VH_C24" Then
                anzbr = vGwBAnz(1)
                vproduct = "Vollholz C24"
                vStartBreite = 100
                vBreitensprung = 20
            End If
            If vBaustoffGew = "VH_C16" Then
                anzbr = vGwBAnz(2)
                vproduct = "Vollholz C16"
                vStartBreite = 100
                vBreitensprung = 20
            End If
            If vBaustoffGew = "VH_manuell" Then
                anzbr = vGwBAnz(3)
                vproduct = "Vollholz (manuelle Eingabe)"
                vStartBreite = 100
                vBreitensprung = 20
            End If
            If vBaustoffGew = "BaSH_C24" Then
                anzbr = vGwBAnz(4)
                vproduct = "Balkenschichtholz C24"
                vStartBreite = 100
                vBreitensprung = 20
            End If
            If vBaustoffGew = "GL24h" Then
                anzbr = vGwBAnz(5)
                vproduct = "BSH GL24h"
                vStartBreite = 100
                vBreitensprung = 20
            End If
            If vBaustoffGew = "GL28h" Then
                anzbr = vGwBAnz(6)
                vproduct = "BSH GL28h"
                vStartBreite = 100
                vBreitensprung = 20
            End If
            If vBaustoffGew = "BSH_manuell" Then
                anzbr = vGwBAnz(7)
                vproduct = "BSH (manuelle Eingabe)"
                vStartBreite = 100
                vBreitensprung = 20
            End If
            If vBaustoffGew = "KVH_C24" Then
                anzbr = vGwBAnz(8)
                vproduct = "KVH C24"
                vStartBreite = 100
                vBreitensprung = 20
            End If
            If vBaustoffGew = "Rahmenbaukanteln_GL20h" Then
                anzbr = vGwBAnz(9)
                vproduct = "Rahmenbaukanteln GL20h"
                vStartBreite = 60
                vBreitensprung = 20
            End If
            If vBaustoffGew = "MHP" Then
                anzbr = vGwBAnz(10)
                vproduct = "MHP"
                vStartBreite = 1000
                vBreitensprung = 0
            End If
            If vBaustoffGew = "MHP Manuell" Then
                anzbr = vGwBAnz(11)
                vproduct = "MHP (manuelle Eingabe)"
                vStartBreite = 1000
                vBreitensprung = 0
            End If
            If vBaustoffGew = "GFP Standard" Then
                anzbr = vGwBAnz(12)
                vproduct = "GFP Standard"
                vStartBreite = 1000
                vBreitensprung = 0
            End If
            If vBaustoffGew = "GFP individuell" Then
                anzbr = vGwBAnz(13)
                vproduct = "GFP mit individuellem Aufbau"
                vStartBreite = 1000
                vBreitensprung = 0
            End If

            ' The leading and accompanying actions are decoded from the same aqLast slots and with
            ' the same codes as in the SIA block.
            If Val(aqLast(2, 2, 0)) = 1 Then vLeiteinwirkung = "Nutzlast"
            If Val(aqLast(2, 2, 0)) = 2 Then vLeiteinwirkung = "Schnee"
            If Val(aqLast(2, 2, 0)) = 3 Then vLeiteinwirkung = "Andere"

            If Val(aqLast(2, 2, 1)) = 1 Then
                vBegleit1 = "Nutzlast "
            Else : vBegleit1 = ""
            End If
            If Val(aqLast(2, 2, 2)) = 1 Then
                vBegleit2 = "Schnee "
            Else : vBegleit2 = ""
            End If
            If Val(aqLast(2, 2, 3)) = 1 Then
                vBegleit3 = "Andere"
            Else : vBegleit3 = ""
            End If
            If vBegleit1 = "" And vBegleit2 = "" And vBegleit3 = "" Then vBegleit1 = "keine"

            ' anzahl Seiten auf 300 setzen
            Dim vpPaAll(300) As Zeile
            ' A fresh 301-entry array and row counter are created for this printout, so nothing
            ' from an earlier click is carried into the page.
            Dim vpPaAllCount As Integer = 0

            ' As in the SIA block, _Count(True) runs before the first entry is added.
            _Count(True)

            IncrementPrintArray(vpPaAll, Bauteil & " aus " & vproduct, New System.Drawing.Font("Arial", 16, FontStyle.Bold), False, True, 0, 0)
            IncrementPrintArray(vpPaAll, "Objekt:", fntStandard, False, True, 0, 3)
            IncrementPrintArray(vpPaAll, Objekt1, fntStandard, False, True, 100, 3)
            IncrementPrintArray(vpPaAll, Objekt2, fntStandard, False, True, 100, 4)
            IncrementPrintArray(vpPaAll, Objekt3, fntStandard, False, True, 100, 5)
            IncrementPrintArray(vpPaAll, "Nachweis: ", fntStandard, False, True, 0, 7)
            IncrementPrintArray(vpPaAll, vpNachweis, fntStandard, False, True, 100, 7)
            IncrementPrintArray(vpPaAll, "Leiteinwirkung: " & vLeiteinwirkung, fntStandard, False, True, 300, 7)
            IncrementPrintArray(vpPaAll, "Begleiteinwirkung: " & vBegleit1 & vBegleit2 & vBegleit3, fntStandard, False, True, 500, 7)

            ' Grafische Darstellung des Trägers
            vlang = 0.0
            For i = 1 To AnzF
                vlang = vlang + L(i)
            Next i
            vlang = vlang + LKrag(1) + LKrag(2)
            ' The same scale rule holds: the full beam length is mapped onto the 9080 units
            ' between 680 and 9760, divided by vPrtSizeKorr.
            vxeinh = 9080.0 / vPrtSizeKorr / vlang

            IncrementPrintArray(vpPaAll, New System.Drawing.Pen(System.Drawing.Color.Black, 2), True, False, 680 / vPrtSizeKorr, 4380 / vPrtSizeKorr, False, 9760 / vPrtSizeKorr, 4400 / vPrtSizeKorr)
            If LKrag(1) > 0 Then
                vx = 680 / vPrtSizeKorr + LKrag(1) * vxeinh
            Else : vx = 680 / vPrtSizeKorr
            End If
            For i = 1 To AnzF
                IncrementPrintArray(vpPaAll, New System.Drawing.Pen(System.Drawing.Color.Black, 2), True, False, vx, 4400 / vPrtSizeKorr, False, vx, 4500 / vPrtSizeKorr)
                vx = vx + L(i) * vxeinh
            Next i

            IncrementPrintArray(vpPaAll, New System.Drawing.Pen(System.Drawing.Color.Black, 2), True, False, vx, 4400 / vPrtSizeKorr, False, vx, 4500 / vPrtSizeKorr)

            ' aaufl is rebuilt here, so the segment start positions match this printout's beam.
            ' Loads with LFeld 0 start at aaufl(0), and loads beyond AnzF start at aaufl(AnzF +
            ' 1).
            If LKrag(1) > 0 Then
                vx = 680 / vPrtSizeKorr + LKrag(1) * vxeinh
                aaufl(0) = 680 / vPrtSizeKorr
            Else : vx = 680 / vPrtSizeKorr
            End If
            For i = 1 To AnzF
                aaufl(i) = vx
                vx = vx + L(i) * vxeinh
            Next
            aaufl(i) = vx
            If LKrag(2) > 0 Then
                aaufl(i) = vx
            End If

            If LGleichWert(GB) > 0 Then
                IncrementPrintArray(vpPaAll, New System.Drawing.Pen(System.Drawing.Color.Red, 4), True, False, 680 / vPrtSizeKorr, 4250 / vPrtSizeKorr, False, 9760 / vPrtSizeKorr, 4250 / vPrtSizeKorr)
                IncrementPrintArray(vpPaAll, " " & FormatNumber(LGleichWert(GB), 2, , , TriState.True) & " kN/m1", fntNine, True, False, 9850 / vPrtSizeKorr, 4250 / vPrtSizeKorr)
            End If
            ' The four load passes repeat those of the SIA block: uniform per field, point,
            ' partial, then trapezoidal. Numbers at y 3800 are the load indices.
            For i = 1 To AnzL(GB)
                If LTyp(GB, i) = 2 Then 'Gleichlast über nur ein Feld
                    vx = LFeld(GB, i)
                    If LFeld(GB, i) = 0 Then
                        länge = LKrag(1)
                    Else : länge = L(vx)
                    End If
                    If LFeld(GB, i) > AnzF Then
                        länge = LKrag(2)
                    End If
                    IncrementPrintArray(vpPaAll, New System.Drawing.Pen(System.Drawing.Color.Blue, 2), True, False, aaufl(vx), 4120 / vPrtSizeKorr, False, aaufl(vx) + (länge * vxeinh), 4120 / vPrtSizeKorr)
                    IncrementPrintArray(vpPaAll, i, fntNine, True, False, aaufl(vx) + 10, 3800 / vPrtSizeKorr)
                End If
            Next i
            For i = 1 To AnzL(GB)
                If LTyp(GB, i) = 1 Then 'Einzellast
                    vx = LFeld(GB, i)
                    IncrementPrintArray(vpPaAll, New System.Drawing.Pen(System.Drawing.Color.Blue, 2), True, False, aaufl(vx) + LLage(GB, i) * vxeinh, 4120 / vPrtSizeKorr, False, aaufl(vx) + LLage(GB, i) * vxeinh, 3600 / vPrtSizeKorr)
                    IncrementPrintArray(vpPaAll, i, fntNine, True, False, aaufl(vx) + LLage(GB, i) * vxeinh + 12, 3800 / vPrtSizeKorr)
                End If
            Next i
            For i = 1 To AnzL(GB)
                If LTyp(GB, i) = 3 Then 'Teillast
                    vx = LFeld(GB, i)
                    IncrementPrintArray(vpPaAll, New System.Drawing.Pen(System.Drawing.Color.Blue, 2), True, False, aaufl(vx) + LLage(GB, i) * vxeinh, 4120 / vPrtSizeKorr, False, aaufl(vx) + (LLage(GB, i) + LBreite(GB, i)) * vxeinh, 4120 / vPrtSizeKorr)
                    IncrementPrintArray(vpPaAll, i, fntNine, True, False, aaufl(vx) + LLage(GB, i) * vxeinh + 10, 3800 / vPrtSizeKorr)
                End If
            Next i
            For i = 1 To AnzL(GB)
                If LTyp(GB, i) = 4 Then 'Trapezlast
                    vx = LFeld(GB, i)
                    If LFeld(GB, i) = 0 Then
                        länge = LKrag(1)
                    Else : länge = L(vx)
                    End If
                    If LFeld(GB, i) > AnzF Then
                        länge = LKrag(2)
                    End If
                    ' The same height-sharing rule applies. A trapezoid that starts at the value
                    ' where the previous trapezoid ended reuses its vy, so the tops join.
                    If LTyp(GB, i - 1) <> 4 Or LWert1(GB, i) <> LWert2(GB, i - 1) Then
                        vy = 300 / vPrtSizeKorr / ((LWert1(GB, i) + LWert2(GB, i)) / 2)
                    End If

                    IncrementPrintArray(vpPaAll, New System.Drawing.Pen(System.Drawing.Color.Blue, 2), True, False, aaufl(vx), 4120 / vPrtSizeKorr, False, aaufl(vx), 4120 / vPrtSizeKorr - (LWert1(GB, i) * vy))
                    IncrementPrintArray(vpPaAll, New System.Drawing.Pen(System.Drawing.Color.Blue, 2), True, False, aaufl(vx) + (länge * vxeinh), 4120 / vPrtSizeKorr, False, aaufl(vx) + (länge * vxeinh), 4120 / vPrtSizeKorr - (LWert2(GB, i) * vy))
                    IncrementPrintArray(vpPaAll, New System.Drawing.Pen(System.Drawing.Color.Blue, 2), True, False, aaufl(vx), 4120 / vPrtSizeKorr - (LWert1(GB, i) * vy), False, aaufl(vx) + länge * vxeinh, 4120 / vPrtSizeKorr - (LWert2(GB, i) * vy))
                    IncrementPrintArray(vpPaAll, New System.Drawing.Pen(System.Drawing.Color.Blue, 2), True, False, aaufl(vx), 4120 / vPrtSizeKorr, False, aaufl(vx) + länge * vxeinh, 4120 / vPrtSizeKorr)
                    IncrementPrintArray(vpPaAll, i, fntNine, True, False, aaufl(vx) + 20, 3800 / vPrtSizeKorr)

                End If
            Next i

            If LKrag(1) > 0 Then
                vx = 680 / vPrtSizeKorr + LKrag(1) * vxeinh
            Else : vx = 680 / vPrtSizeKorr
            End If

            ' Reactions for all AnzF + 1 supports go on row 4550, and clamping moments for the end
            ' supports go on 4750 when RL or RR is 1.
            For i = 1 To AnzF + 1
                IncrementPrintArray(vpPaAll, aAV(i), fntNine, True, False, vx - 150 / vPrtSizeKorr, 4550 / vPrtSizeKorr)
                If RL = 1 And i = 1 Then
                    IncrementPrintArray(vpPaAll, aM(i), fntNine, True, False, vx - 150 / vPrtSizeKorr, 4750 / vPrtSizeKorr)
                End If
                If RR = 1 And i = AnzF + 1 Then
                    IncrementPrintArray(vpPaAll, aM(i), fntNine, True, False, vx - 150 / vPrtSizeKorr, 4750 / vPrtSizeKorr)
                End If
                vx = vx + L(i) * vxeinh
            Next

            IncrementPrintArray(vpPaAll, "  Reaktion", fntNine, True, False, 10000 / vPrtSizeKorr, 4550 / vPrtSizeKorr)
            If RL = 1 Or RR = 1 Then
                IncrementPrintArray(vpPaAll, " Einspannm.", fntNine, True, False, 10000 / vPrtSizeKorr, 4750 / vPrtSizeKorr)
            End If

            ' kleine Grafik Strecken- und Gleichlasten
            vlang = 0.0
            ' The dimension sketch again reuses the load drawing's scale, so the two figures stay
            ' aligned vertically on the page.
            For i = 1 To AnzF
                vlang = vlang + L(i)
            Next i
            vlang = vlang + LKrag(1) + LKrag(2)
            vxeinh = 9080.0 / vPrtSizeKorr / vlang

            IncrementPrintArray(vpPaAll, System.Drawing.Pens.Black, True, False, 680 / vPrtSizeKorr, 2900 / vPrtSizeKorr, False, 9760 / vPrtSizeKorr, 2900 / vPrtSizeKorr)
            If LKrag(1) > 0 Then
                vx = 680 / vPrtSizeKorr + LKrag(1) * vxeinh
            Else : vx = 680 / vPrtSizeKorr
            End If
            IncrementPrintArray(vpPaAll, System.Drawing.Pens.Black, True, False, 680 / vPrtSizeKorr, 2700 / vPrtSizeKorr, False, 680 / vPrtSizeKorr, 3100 / vPrtSizeKorr)
            IncrementPrintArray(vpPaAll, System.Drawing.Pens.Black, True, False, 730 / vPrtSizeKorr, 2800 / vPrtSizeKorr, False, 630 / vPrtSizeKorr, 3000 / vPrtSizeKorr)
            For i = 1 To AnzF
                IncrementPrintArray(vpPaAll, System.Drawing.Pens.Black, True, False, vx, 2700 / vPrtSizeKorr, False, vx, 3100 / vPrtSizeKorr)
                IncrementPrintArray(vpPaAll, System.Drawing.Pens.Black, True, False, vx + 50 / vPrtSizeKorr, 2800 / vPrtSizeKorr, False, vx - 50 / vPrtSizeKorr, 3000 / vPrtSizeKorr)
                vx = vx + L(i) * vxeinh
            Next i

            IncrementPrintArray(vpPaAll, System.Drawing.Pens.Black, True, False, vx, 2700 / vPrtSizeKorr, False, vx, 3100 / vPrtSizeKorr)
            IncrementPrintArray(vpPaAll, System.Drawing.Pens.Black, True, False, vx + 50 / vPrtSizeKorr, 2800 / vPrtSizeKorr, False, vx - 50 / vPrtSizeKorr, 3000 / vPrtSizeKorr)
            IncrementPrintArray(vpPaAll, System.Drawing.Pens.Black, True, False, 9760 / vPrtSizeKorr, 2700 / vPrtSizeKorr, False, 9760 / vPrtSizeKorr, 3100 / vPrtSizeKorr)
            IncrementPrintArray(vpPaAll, System.Drawing.Pens.Black, True, False, 9810 / vPrtSizeKorr, 2800 / vPrtSizeKorr, False, 9710 / vPrtSizeKorr, 3000 / vPrtSizeKorr)

            If LKrag(1) > 0 Then
                vx = 680 / vPrtSizeKorr + LKrag(1) * vxeinh / 2 - 280 / vPrtSizeKorr
                IncrementPrintArray(vpPaAll, aLang(0), fntNine, True, False, vx, 3000 / vPrtSizeKorr)
                vx = 680 / vPrtSizeKorr + LKrag(1) * vxeinh
            Else : vx = 680 / vPrtSizeKorr
            End If
            For i = 1 To AnzF
                IncrementPrintArray(vpPaAll, aLang(i), fntNine, True, False, vx + (L(i) * vxeinh / 2) - (280 / vPrtSizeKorr), 3000 / vPrtSizeKorr)
                vx = vx + L(i) * vxeinh
            Next i
            If LKrag(2) > 0 Then
                IncrementPrintArray(vpPaAll, aLang(i), fntNine, True, False, vx + (LKrag(2) * vxeinh / 2) - (250 / vPrtSizeKorr), 3000 / vPrtSizeKorr)
            End If

            ' The uniform-load table uses the same slot numbers of aqLast and the same rule of one
            ' row per load kind that is present.
            IncrementPrintArray(vpPaAll, "Gleichlasten über alle Felder", fntBold, False, True, 0, 19)
            IncrementPrintArray(vpPaAll, "Lastart", fntNine, False, True, 0, 20)
            IncrementPrintArray(vpPaAll, "Eingabe", fntNine, False, True, 200, 20)
            IncrementPrintArray(vpPaAll, "im Grund", fntNine, False, True, 300, 20)
            IncrementPrintArray(vpPaAll, "Lastfaktor", fntNine, False, True, 400, 20)
            IncrementPrintArray(vpPaAll, "Bemessungswert", fntNine, False, True, 500, 20)

            If aLGleichEigen(GB) > 0 Then
                IncrementPrintArray(vpPaAll, "Eigenlast", fntNine, False, True, 0, 21)
                IncrementPrintArray(vpPaAll, "gk = " & FormatNumber(aqLast(2, 2, 6), 2, , , TriState.True), fntNine, False, True, 200, 21)
                IncrementPrintArray(vpPaAll, FormatNumber(aLGleichEigen(GB) / Val(aqLast(2, 2, 8)), 2, , , TriState.True), fntNine, False, True, 300, 21)
                IncrementPrintArray(vpPaAll, FormatNumber(aqLast(2, 2, 8), 2, , , TriState.True), fntNine, False, True, 400, 21)
                IncrementPrintArray(vpPaAll, "g'd = " & FormatNumber(aLGleichEigen(GB), 2, , , TriState.True) & " kN/m1", fntNine, False, True, 500, 21)
                vpPaAllCount += 1
            End If

            If aLGleichAufl(GB) > 0 Then
                IncrementPrintArray(vpPaAll, "Auflast", fntNine, False, True, 0, 21 + vpPaAllCount)
                IncrementPrintArray(vpPaAll, "gk = " & FormatNumber(aqLast(2, 2, 11), 2, , , TriState.True), fntNine, False, True, 200, 21 + vpPaAllCount)
                IncrementPrintArray(vpPaAll, FormatNumber(aLGleichAufl(GB) / Val(aqLast(2, 2, 13)), 2, , , TriState.True), fntNine, False, True, 300, 21 + vpPaAllCount)
                IncrementPrintArray(vpPaAll, FormatNumber(aqLast(2, 2, 13), 2, , , TriState.True), fntNine, False, True, 400, 21 + vpPaAllCount)
                IncrementPrintArray(vpPaAll, "g'd = " & FormatNumber(aLGleichAufl(GB), 2, , , TriState.True) & " kN/m1", fntNine, False, True, 500, 21 + vpPaAllCount)
                vpPaAllCount += 1
            End If

            If aLGleichNutz(GB) > 0 Then
                IncrementPrintArray(vpPaAll, "Nutzlast", fntNine, False, True, 0, 21 + vpPaAllCount)
                IncrementPrintArray(vpPaAll, "qk = " & FormatNumber(aqLast(2, 2, 17), 2, , , TriState.True), fntNine, False, True, 200, 21 + vpPaAllCount)
                IncrementPrintArray(vpPaAll, FormatNumber(aLGleichNutz(GB) / Val(aqLast(2, 2, 19)), 2, , , TriState.True), fntNine, False, True, 300, 21 + vpPaAllCount)
                IncrementPrintArray(vpPaAll, FormatNumber(aqLast(2, 2, 19), 2, , , TriState.True), fntNine, False, True, 400, 21 + vpPaAllCount)
                IncrementPrintArray(vpPaAll, "q'd = " & FormatNumber(aLGleichNutz(GB), 2, , , TriState.True) & " kN/m1", fntNine, False, True, 500, 21 + vpPaAllCount)
                vpPaAllCount += 1
            End If

            If aLGleichSchnee(GB) > 0 Then
                ' In this block the snow row adds "Z=" followed by slot 32 of aqLast as stored,
                ' without number formatting. Slot 21 still supplies the value printed before
                ' "müM".
                IncrementPrintArray(vpPaAll, "Schneelast bei " & Str(aqLast(2, 2, 21)) & " müM Z=" & aqLast(2, 2, 32), fntNine, False, True, 0, 21 + vpPaAllCount)
                IncrementPrintArray(vpPaAll, "qk = " & FormatNumber(aqLast(2, 2, 24), 2, , , TriState.True), fntNine, False, True, 200, 21 + vpPaAllCount)
                IncrementPrintArray(vpPaAll, FormatNumber(aLGleichSchnee(GB) / Val(aqLast(2, 2, 26)), 2, , , TriState.True), fntNine, False, True, 300, 21 + vpPaAllCount)
                IncrementPrintArray(vpPaAll, FormatNumber(aqLast(2, 2, 26), 2, , , TriState.True), fntNine, False, True, 400, 21 + vpPaAllCount)
                IncrementPrintArray(vpPaAll, "q'd = " & FormatNumber(aLGleichSchnee(GB), 2, , , TriState.True) & " kN/m1", fntNine, False, True, 500, 21 + vpPaAllCount)
                vpPaAllCount += 1
            End If

            If aLGleichAndere(GB) > 0 Then
                IncrementPrintArray(vpPaAll, "Andere", fntNine, False, True, 0, 21 + vpPaAllCount)
                IncrementPrintArray(vpPaAll, "qk = " & FormatNumber(aqLast(2, 2, 29), 2, , , TriState.True), fntNine, False, True, 200, 21 + vpPaAllCount)
                IncrementPrintArray(vpPaAll, FormatNumber(aLGleichAndere(GB) / Val(aqLast(2, 2, 31)), 2, , , TriState.True), fntNine, False, True, 300, 21 + vpPaAllCount)
                IncrementPrintArray(vpPaAll, FormatNumber(aqLast(2, 2, 31), 2, , , TriState.True), fntNine, False, True, 400, 21 + vpPaAllCount)
                IncrementPrintArray(vpPaAll, "q'd = " & FormatNumber(aLGleichAndere(GB), 2, , , TriState.True) & " kN/m1", fntNine, False, True, 500, 21 + vpPaAllCount)
                vpPaAllCount += 1
            End If

            ' The totals follow the same "P" rule as in the SIA block: kN/m2 without Sprung for
            ' "P", otherwise Sprung and kN/m1.
            If vProdukt = "P" Then
                IncrementPrintArray(vpPaAll, "Gleichlast total", fntNine, False, True, 0, 21 + vpPaAllCount)
                IncrementPrintArray(vpPaAll, FormatNumber(LGleichWert(GB), 2, , , TriState.True) & " kN/m2", fntStandard, False, True, 500, 21 + vpPaAllCount)
            Else
                IncrementPrintArray(vpPaAll, "Gleichlast total", fntNine, False, True, 0, 21 + vpPaAllCount)
                IncrementPrintArray(vpPaAll, "Sprung:", fntNine, False, True, 200, 21 + vpPaAllCount)
                IncrementPrintArray(vpPaAll, FormatNumber(Sprung, 2, , , TriState.True), fntNine, False, True, 300, 21 + vpPaAllCount)
                IncrementPrintArray(vpPaAll, FormatNumber(LGleichWert(GB), 2, , , TriState.True) & " kN/m1", fntNine, False, True, 500, 21 + vpPaAllCount)
            End If
            vpPaAllCount += 1

            IncrementPrintArray(vpPaAll, "Gleichlast total", fntNine, False, True, 0, 21 + vpPaAllCount)
            IncrementPrintArray(vpPaAll, "Linienlast", fntNine, False, True, 200, 21 + vpPaAllCount)
            IncrementPrintArray(vpPaAll, FormatNumber(LGleichWert(GB), 2, , , TriState.True) & " kN/m1", fntNine, False, True, 500, 21 + vpPaAllCount)
            If Dachneigung <> 0 Then
                vpPaAllCount += 1
                IncrementPrintArray(vpPaAll, "(Dachneigung = " & FormatNumber(Dachneigung, 0, , , TriState.True) & " Grad, Dachformbeiwert = " & FormatNumber(aqLast(2, 2, 22), 2, , , TriState.True) & ")", fntStandard, False, True, 0, 21 + vpPaAllCount)
            End If

            vpPaAllCount = 0
            If AnzL(GB) <> 0 Then
                ' Lasten in einzelnen Feldern
                IncrementPrintArray(vpPaAll, "Lasten in einzelnen Feldern", fntBold, False, True, 0, 29)
                IncrementPrintArray(vpPaAll, "Nr.", fntNine, False, True, 0, 30)
                IncrementPrintArray(vpPaAll, "Feld", fntNine, False, True, 60, 30)
                IncrementPrintArray(vpPaAll, "L-Typ", fntNine, False, True, 120, 30)
                IncrementPrintArray(vpPaAll, "Lastart", fntNine, False, True, 180, 30)
                IncrementPrintArray(vpPaAll, "L-Faktor", fntNine, False, True, 240, 30)
                IncrementPrintArray(vpPaAll, "Last 1", fntNine, False, True, 300, 30)
                IncrementPrintArray(vpPaAll, "Last 2", fntNine, False, True, 360, 30)
                IncrementPrintArray(vpPaAll, "BW 1", fntNine, False, True, 420, 30)
                IncrementPrintArray(vpPaAll, "BW 2", fntNine, False, True, 480, 30)
                IncrementPrintArray(vpPaAll, "L-Lage", fntNine, False, True, 540, 30)
                IncrementPrintArray(vpPaAll, "L-Breite", fntNine, False, True, 600, 30)
                ' The cap of six listed loads and the row-37 warning for longer lists apply here
                ' as well.
                vAnzL = AnzL(GB)
                If vAnzL > 6 Then vAnzL = 6
                For i = 1 To vAnzL
                    If LTyp(GB, i) = 1 Then Typ = "Einzel"
                    If LTyp(GB, i) = 2 Then Typ = "Gleich"
                    If LTyp(GB, i) = 3 Then Typ = "Teilg"
                    If LTyp(GB, i) = 4 Then Typ = "Trapez"

                    If LArt(GB, i) = 1 Then vArt = "Eigenlast"
                    If LArt(GB, i) = 2 Then vArt = "Auflast"
                    If LArt(GB, i) = 3 Then vArt = "Nutzlast"
                    If LArt(GB, i) = 4 Then vArt = "Schnee"
                    If LArt(GB, i) = 5 Then vArt = "Andere"

                    IncrementPrintArray(vpPaAll, i, fntNine, False, True, 0, 30 + i)
                    IncrementPrintArray(vpPaAll, LFeld(GB, i), fntNine, False, True, 60, 30 + i)
                    IncrementPrintArray(vpPaAll, Typ, fntNine, False, True, 120, 30 + i)
                    IncrementPrintArray(vpPaAll, vArt, fntNine, False, True, 180, 30 + i)
                    IncrementPrintArray(vpPaAll, FormatNumber(LLastfaktor(GB, i), 2, , , TriState.True), fntNine, False, True, 240, 30 + i)
                    IncrementPrintArray(vpPaAll, FormatNumber(LEingWert1(GB, i), 2, , , TriState.True), fntNine, False, True, 300, 30 + i)
                    IncrementPrintArray(vpPaAll, FormatNumber(LEingWert2(GB, i), 2, , , TriState.True), fntNine, False, True, 360, 30 + i)
                    IncrementPrintArray(vpPaAll, FormatNumber(LWert1(GB, i), 2, , , TriState.True), fntNine, False, True, 420, 30 + i)
                    IncrementPrintArray(vpPaAll, FormatNumber(LWert2(GB, i), 2, , , TriState.True), fntNine, False, True, 480, 30 + i)
                    IncrementPrintArray(vpPaAll, FormatNumber(LLage(GB, i), 2, , , TriState.True), fntNine, False, True, 540, 30 + i)
                    IncrementPrintArray(vpPaAll, FormatNumber(LBreite(GB, i), 2, , , TriState.True), fntNine, False, True, 600, 30 + i)
                Next

                If AnzL(GB) > 6 Then
                    IncrementPrintArray(vpPaAll, "ACHTUNG: ES WURDEN NICHT ALLE LASTEN AUFGEFÜHRT (BERECHNET JEDOCH SCHON)!", fntNine, False, True, 0, 30 + i)
                End If
            End If 'If AnzL(GB) <> 0 Then

            ' The heading shows the Eurocode text selected at the top, or the earlier vpNorm value
            ' for any unlisted code.
            IncrementPrintArray(vpPaAll, "Mögliche Dimensionen " & vpNorm, fntBold, False, True, 0, 39)

            If vProdukt = "P" Then
                IncrementPrintArray(vpPaAll, "Breite", fntStandard, False, True, 0, 40)
                IncrementPrintArray(vpPaAll, "Höhe", fntStandard, False, True, 70, 40)
                IncrementPrintArray(vpPaAll, "Weff", fntStandard, False, True, 140, 40)
                IncrementPrintArray(vpPaAll, "Sigma", fntStandard, False, True, 210, 40)
                IncrementPrintArray(vpPaAll, "fm,d", fntStandard, False, True, 280, 40)
                IncrementPrintArray(vpPaAll, "Tau", fntStandard, False, True, 350, 40)
                IncrementPrintArray(vpPaAll, "fv,d", fntStandard, False, True, 420, 40)
                IncrementPrintArray(vpPaAll, "mm", fntStandard, False, True, 0, 41)
                IncrementPrintArray(vpPaAll, "mm", fntStandard, False, True, 70, 41)
                IncrementPrintArray(vpPaAll, "l/...", fntStandard, False, True, 140, 41)
                IncrementPrintArray(vpPaAll, "eff", fntStandard, False, True, 210, 41)
                IncrementPrintArray(vpPaAll, "zul", fntStandard, False, True, 280, 41)
                IncrementPrintArray(vpPaAll, "eff", fntStandard, False, True, 350, 41)
                IncrementPrintArray(vpPaAll, "zul", fntStandard, False, True, 420, 41)
            Else
                IncrementPrintArray(vpPaAll, "Breite", fntStandard, False, True, 0, 40)
                IncrementPrintArray(vpPaAll, "Höhe", fntStandard, False, True, 70, 40)
                IncrementPrintArray(vpPaAll, "Weff", fntStandard, False, True, 140, 40)
                IncrementPrintArray(vpPaAll, "Sigma", fntStandard, False, True, 210, 40)
                IncrementPrintArray(vpPaAll, "fm,d", fntStandard, False, True, 280, 40)
                IncrementPrintArray(vpPaAll, "Tau", fntStandard, False, True, 350, 40)
                IncrementPrintArray(vpPaAll, "fv,d", fntStandard, False, True, 420, 40)
                IncrementPrintArray(vpPaAll, "Kippen", fntStandard, False, True, 490, 40)
                IncrementPrintArray(vpPaAll, "Ch", fntStandard, False, True, 560, 40)
                IncrementPrintArray(vpPaAll, "mm", fntStandard, False, True, 0, 41)
                IncrementPrintArray(vpPaAll, "mm", fntStandard, False, True, 70, 41)
                IncrementPrintArray(vpPaAll, "l/...", fntStandard, False, True, 140, 41)
                IncrementPrintArray(vpPaAll, "eff", fntStandard, False, True, 210, 41)
                IncrementPrintArray(vpPaAll, "zul", fntStandard, False, True, 280, 41)
                IncrementPrintArray(vpPaAll, "eff", fntStandard, False, True, 350, 41)
                IncrementPrintArray(vpPaAll, "zul", fntStandard, False, True, 420, 41)
            End If

            ' The candidate rows are built the same way, with widths from vStartBreite in steps of
            ' vBreitensprung and Kippen/Ch taken from Form2's zero-based label arrays.
            If Nachweis = "Tragwiderstand" Then
                If vProdukt <> "P" Then
                    vBreite = vStartBreite
                    For i = 1 To anzbr
                        IncrementPrintArray(vpPaAll, vBreite, fntStandard, False, True, 0, 42 + i)
                        IncrementPrintArray(vpPaAll, ahdrck(i), fntStandard, False, True, 70, 42 + i)
                        IncrementPrintArray(vpPaAll, FormatNumber(aSeff(i), 1, , , TriState.True), fntStandard, False, True, 210, 42 + i)
                        IncrementPrintArray(vpPaAll, FormatNumber(aSigmasoll(i), 1, , , TriState.True), fntStandard, False, True, 280, 42 + i)
                        IncrementPrintArray(vpPaAll, FormatNumber(aTeff(i), 2, , , TriState.True), fntStandard, False, True, 350, 42 + i)
                        IncrementPrintArray(vpPaAll, FormatNumber(aTausoll(i), 2, , , TriState.True), fntStandard, False, True, 420, 42 + i)
                        IncrementPrintArray(vpPaAll, Form2.Label26(i - 1).Text, fntStandard, False, True, 490, 42 + i)
                        IncrementPrintArray(vpPaAll, Form2.Label30(i - 1).Text, fntStandard, False, True, 560, 42 + i)
                        vBreite = vBreite + vBreitensprung
                    Next
                Else
                    i = 1
                    IncrementPrintArray(vpPaAll, "Diverse", fntStandard, False, True, 0, 42)
                    IncrementPrintArray(vpPaAll, ahdrck(i), fntStandard, False, True, 70, 42)
                    IncrementPrintArray(vpPaAll, FormatNumber(aSeff(i), 1, , , TriState.True), fntStandard, False, True, 210, 42)
                    IncrementPrintArray(vpPaAll, FormatNumber(aSigmasoll(i), 1, , , TriState.True), fntStandard, False, True, 280, 42)
                    IncrementPrintArray(vpPaAll, FormatNumber(aTeff(i), 2, , , TriState.True), fntStandard, False, True, 350, 42)
                    IncrementPrintArray(vpPaAll, FormatNumber(aTausoll(i), 2, , , TriState.True), fntStandard, False, True, 420, 42)

                    ' In this block the two GFP layer lines of the strength table use fntStandard,
                    ' whereas the SIA block prints them in fntNine.
                    If vBaustoffGew = "GFP Standard" Or vBaustoffGew = "GFP individuell" Then

                        For n = 0 To 6
                            If GFPAufbau(n) <> 0 Then
                                aGFPLagenAufbau(n) = GFPLagen(n) & " =" & Str(GFPAufbau(n)) & " mm  "
                            End If ' If GFPAufbau(n) <> 0 Then
                        Next '  For n = 0 To 6
                        IncrementPrintArray(vpPaAll, "-> Aufbau von unten nach oben (L=Längslage, Q=Querlage)", fntStandard, False, True, 0, 43)
                        IncrementPrintArray(vpPaAll, "-> " & aGFPLagenAufbau(0) & aGFPLagenAufbau(1) & aGFPLagenAufbau(2) & aGFPLagenAufbau(3) & aGFPLagenAufbau(4) & aGFPLagenAufbau(5) & aGFPLagenAufbau(6), fntStandard, False, True, 0, 44)

                    End If '  If vBaustoffGew = "GFP Standard" Or vBaustoffGew = "GFP individuell" Then 
                End If

                ' The manual cross-section placement is unchanged: row 45 for "P", otherwise one
                ' row after the last width row, with the note below it.
                If vorsbrei * vorshoh <> 0 Then
                    If vProdukt = "P" Then
                        IncrementPrintArray(vpPaAll, "Diverse", fntStandard, False, True, 0, 45)
                        IncrementPrintArray(vpPaAll, vorshoh, fntStandard, False, True, 70, 45)
                        IncrementPrintArray(vpPaAll, vorssef, fntStandard, False, True, 210, 45)
                        IncrementPrintArray(vpPaAll, vorsszu, fntStandard, False, True, 280, 45)
                        IncrementPrintArray(vpPaAll, vorstef, fntStandard, False, True, 350, 45)
                        IncrementPrintArray(vpPaAll, vorstzu, fntStandard, False, True, 420, 45)
                        IncrementPrintArray(vpPaAll, "Der zuletzt aufgeführte Querschnitt wurde manuell eingegeben!   -> Bitte prüfen Sie die Werte!", fntItalic, False, True, 0, 46)
                    Else
                        IncrementPrintArray(vpPaAll, vorsbrei, fntStandard, False, True, 0, 42 + i)
                        IncrementPrintArray(vpPaAll, vorshoh, fntStandard, False, True, 70, 42 + i)
                        IncrementPrintArray(vpPaAll, vorssef, fntStandard, False, True, 210, 42 + i)
                        IncrementPrintArray(vpPaAll, vorsszu, fntStandard, False, True, 280, 42 + i)
                        IncrementPrintArray(vpPaAll, vorstef, fntStandard, False, True, 350, 42 + i)
                        IncrementPrintArray(vpPaAll, vorstzu, fntStandard, False, True, 420, 42 + i)
                        IncrementPrintArray(vpPaAll, vorski, fntStandard, False, True, 490, 42 + i)
                        IncrementPrintArray(vpPaAll, vorsbh, fntStandard, False, True, 560, 42 + i)
                        IncrementPrintArray(vpPaAll, "Der zuletzt aufgeführte Querschnitt wurde manuell eingegeben!   -> Bitte prüfen Sie die Werte!", fntItalic, False, True, 0, 43 + i)
                    End If
                End If
            Else  '= Gebrauchstauglichkeit
                ' The serviceability rows again show only width, height and the rounded Weff.
                If vProdukt <> "P" Then
                    vBreite = vStartBreite
                    For i = 1 To anzbr
                        IncrementPrintArray(vpPaAll, vBreite, fntStandard, False, True, 0, 42 + i)
                        IncrementPrintArray(vpPaAll, ahdrck(i), fntStandard, False, True, 70, 42 + i)
                        IncrementPrintArray(vpPaAll, FormatNumber(aWeff(i), 0, , , TriState.True), fntStandard, False, True, 140, 42 + i)
                        vBreite = vBreite + vBreitensprung
                    Next
                Else
                    i = 1
                    IncrementPrintArray(vpPaAll, "Diverse", fntStandard, False, True, 0, 42)
                    IncrementPrintArray(vpPaAll, ahdrck(i), fntStandard, False, True, 70, 42)
                    IncrementPrintArray(vpPaAll, FormatNumber(aWeff(i), 0, , , TriState.True), fntStandard, False, True, 140, 42)

                    If vBaustoffGew = "GFP Standard" Or vBaustoffGew = "GFP individuell" Then

                        For n = 0 To 6
                            If GFPAufbau(n) <> 0 Then
                                aGFPLagenAufbau(n) = GFPLagen(n) & " =" & Str(GFPAufbau(n)) & " mm  "
                            End If ' If GFPAufbau(n) <> 0 Then
                        Next '  For n = 0 To 6
                        IncrementPrintArray(vpPaAll, "-> Aufbau von unten nach oben (L=Längslage, Q=Querlage)", fntStandard, False, True, 0, 43)
                        IncrementPrintArray(vpPaAll, "-> " & aGFPLagenAufbau(0) & aGFPLagenAufbau(1) & aGFPLagenAufbau(2) & aGFPLagenAufbau(3) & aGFPLagenAufbau(4) & aGFPLagenAufbau(5) & aGFPLagenAufbau(6), fntStandard, False, True, 0, 44)

                    End If '  If vBaustoffGew = "GFP Standard" Or vBaustoffGew = "GFP individuell" Then 
                End If

                If vorsbrei * vorshoh <> 0 Then
                    If vProdukt = "P" Then
                        IncrementPrintArray(vpPaAll, "Diverse", fntStandard, False, True, 0, 45)
                        IncrementPrintArray(vpPaAll, vorshoh, fntStandard, False, True, 70, 45)
                        IncrementPrintArray(vpPaAll, vorswef, fntStandard, False, True, 140, 45)
                        IncrementPrintArray(vpPaAll, "Der zuletzt aufgeführte Querschnitt wurde manuell eingegeben!   -> Bitte prüfen Sie die Werte!", fntItalic, False, True, 0, 46)
                    Else
                        IncrementPrintArray(vpPaAll, vorsbrei, fntStandard, False, True, 0, 42 + i)
                        IncrementPrintArray(vpPaAll, vorshoh, fntStandard, False, True, 70, 42 + i)
                        IncrementPrintArray(vpPaAll, vorswef, fntStandard, False, True, 140, 42 + i)
                        IncrementPrintArray(vpPaAll, "Der zuletzt aufgeführte Querschnitt wurde manuell eingegeben!   -> Bitte prüfen Sie die Werte!", fntItalic, False, True, 0, 43 + i)
                    End If
                End If
            End If

            ' The design-value block uses the same rows and columns. In the serviceability layout,
            ' vpwzu carries "mm" for Komfort and "l/..." otherwise.
            IncrementPrintArray(vpPaAll, "Bemessungswerte", fntBold, False, True, 0, 54)

            If Nachweis = "Tragwiderstand" Then
                IncrementPrintArray(vpPaAll, "Mmax: ", fntNine, False, True, 0, 55)
                IncrementPrintArray(vpPaAll, FormatNumber(vpmmax, 2, , , TriState.True) & " kNm", fntNine, False, True, 80, 55)
                IncrementPrintArray(vpPaAll, "DEJmax: ", fntNine, False, True, 250, 55)
                IncrementPrintArray(vpPaAll, FormatNumber(vpdejm, 2, , , TriState.True) & " kNm3", fntNine, False, True, 330, 55)
                IncrementPrintArray(vpPaAll, "fm,d: ", fntNine, False, True, 500, 55)
                IncrementPrintArray(vpPaAll, vpsig & " N/mm2", fntNine, False, True, 580, 55)

                IncrementPrintArray(vpPaAll, "Mmin: ", fntNine, False, True, 0, 56)
                IncrementPrintArray(vpPaAll, FormatNumber(vpmmin, 2, , , TriState.True) & " kNm", fntNine, False, True, 80, 56)
                IncrementPrintArray(vpPaAll, "DEJKrag: ", fntNine, False, True, 250, 56)
                IncrementPrintArray(vpPaAll, FormatNumber(vpdejk, 2, , , TriState.True) & " kNm3", fntNine, False, True, 330, 56)
                IncrementPrintArray(vpPaAll, "fv,d: ", fntNine, False, True, 500, 56)
                IncrementPrintArray(vpPaAll, vptau & " N/mm2", fntNine, False, True, 580, 56)

                IncrementPrintArray(vpPaAll, "Vmax: ", fntNine, False, True, 0, 57)
                IncrementPrintArray(vpPaAll, FormatNumber(vpvmax, 2, , , TriState.True) & " kN", fntNine, False, True, 80, 57)
                IncrementPrintArray(vpPaAll, "Eta w: ", fntNine, False, True, 250, 57)
                IncrementPrintArray(vpPaAll, vpeta, fntNine, False, True, 330, 57)
                IncrementPrintArray(vpPaAll, "E-Modul: ", fntNine, False, True, 500, 57)
                IncrementPrintArray(vpPaAll, FormatNumber(vpem, 0, , , TriState.True) & " N/mm2", fntNine, False, True, 580, 57)

                IncrementPrintArray(vpPaAll, "Vmin: ", fntNine, False, True, 0, 58)
                IncrementPrintArray(vpPaAll, FormatNumber(vpvmin, 2, , , TriState.True) & " kN", fntNine, False, True, 80, 58)
            Else
                IncrementPrintArray(vpPaAll, "Mmax: ", fntNine, False, True, 0, 55)
                IncrementPrintArray(vpPaAll, FormatNumber(vpmmax, 2, , , TriState.True) & " kNm", fntNine, False, True, 80, 55)
                IncrementPrintArray(vpPaAll, "DEJmax: ", fntStandard, False, True, 250, 55)
                IncrementPrintArray(vpPaAll, FormatNumber(vpdejm, 2, , , TriState.True) & " kNm3", fntNine, False, True, 330, 55)
                IncrementPrintArray(vpPaAll, "E-Modul: ", fntNine, False, True, 500, 55)
                IncrementPrintArray(vpPaAll, FormatNumber(vpem, 0, , , TriState.True) & " N/mm2", fntNine, False, True, 580, 55)

                IncrementPrintArray(vpPaAll, "Mmin: ", fntNine, False, True, 0, 56)
                IncrementPrintArray(vpPaAll, FormatNumber(vpmmin, 2, , , TriState.True) & " kNm", fntNine, False, True, 80, 56)
                IncrementPrintArray(vpPaAll, "DEJKrag: ", fntNine, False, True, 250, 56)
                IncrementPrintArray(vpPaAll, FormatNumber(vpdejk, 2, , , TriState.True) & " kNm3", fntNine, False, True, 330, 56)
                IncrementPrintArray(vpPaAll, "W,d:", fntNine, False, True, 500, 56)
                IncrementPrintArray(vpPaAll, vpwzu, fntNine, False, True, 580, 56)

                IncrementPrintArray(vpPaAll, "Vmax: ", fntNine, False, True, 0, 57)
                IncrementPrintArray(vpPaAll, FormatNumber(vpvmax, 2, , , TriState.True) & " kN", fntNine, False, True, 80, 57)
                IncrementPrintArray(vpPaAll, "Eta w: ", fntNine, False, True, 250, 57)
                IncrementPrintArray(vpPaAll, vpeta, fntNine, False, True, 330, 57)

                IncrementPrintArray(vpPaAll, "Vmin: ", fntNine, False, True, 0, 58)
                IncrementPrintArray(vpPaAll, FormatNumber(vpvmin, 2, , , TriState.True) & " kN", fntNine, False, True, 80, 58)
                IncrementPrintArray(vpPaAll, "Kriechen: ", fntNine, False, True, 250, 58)
                IncrementPrintArray(vpPaAll, vpkrie, fntNine, False, True, 330, 58)

                ' The cantilever-deflection warning depends on Form2's Check1, as in the SIA
                ' block, and uses row 60.
                If Form2.Check1.CheckState = CheckState.Unchecked Then
                    IncrementPrintArray(vpPaAll, "Achtung: Durchbiegung des Kragarms wurde nicht berücksichtigt!", fntNine, False, True, 0, 60)
                End If

            End If

            ' Kerve and Kipphalt follow the same three-branch placement on rows 59 and 58.
            If vpker > 0 And Kipphalt > 0 Then
                IncrementPrintArray(vpPaAll, "Kerve: ", fntNine, False, True, 0, 59)
                IncrementPrintArray(vpPaAll, vpker & " mm", fntNine, False, True, 80, 59)
                IncrementPrintArray(vpPaAll, "Kipphalt:", fntNine, False, True, 500, 58)
                IncrementPrintArray(vpPaAll, FormatNumber(Kipphalt, 2, , , TriState.True) & " m", fntNine, False, True, 580, 58)
            ElseIf vpker > 0 Then
                IncrementPrintArray(vpPaAll, "Kerve: ", fntNine, False, True, 0, 59)
                IncrementPrintArray(vpPaAll, vpker & " mm", fntNine, False, True, 80, 59)
            ElseIf Kipphalt > 0 Then
                IncrementPrintArray(vpPaAll, "Kipphalt:", fntNine, False, True, 500, 58)
                IncrementPrintArray(vpPaAll, FormatNumber(Kipphalt, 2, , , TriState.True) & " m", fntNine, False, True, 580, 58)
            End If


            ' The footer rows 60 to 62 match the SIA block except for the disclaimer text. The
            ' contact line again ends with the print time.
            IncrementPrintArray(vpPaAll, vpLizenznehmerAdresse, fntItalic, False, True, 0, 60)
            IncrementPrintArray(vpPaAll, "Die Entwickler lehnen jede Haftung im Zusammenhang mit der Anwendung dieser Software ab. Copyr: Beispiel GmbH, Ver 6.0/C2b", fntNarrow, False, True, 0, 61)

            Dim vdrucktext As String
            vdrucktext = "Weitere Informationen: Beispiel GmbH, Musterweg 1, CH-0000 Musterort oder www.beispiel.example     "
            IncrementPrintArray(vpPaAll, vdrucktext & Now.ToString("dd.MM.yy HH:mm"), fntNarrow, False, True, 0, 62)

            ' Printing follows the same sequence: wrap the array in a TextDocument, attach
            ' MyDoc_PrintPage, show the dialog, and print only on OK.
            Dim MyDoc As New TextDocument(vpPaAll)
            AddHandler MyDoc.PrintPage, AddressOf MyDoc_PrintPage
            Dim dialog As New System.Windows.Forms.PrintDialog()
            dialog.Document = MyDoc
            Dim result As DialogResult = dialog.ShowDialog()
            If result = DialogResult.OK Then
                MyDoc.Print()
            End If
        End If   ' If vNorm <> SIA
    End Sub 'prtHauptdok_Click 

End Class
