' Builds a French calculation sheet for a beam or panel and prints it when Command6 is clicked;
' when vFreeware is set it only shows a message. With the load case index GB fixed at 1, the
' handler copies Form2 control texts and shared result arrays into print variables. It appends
' text and line items to a local Zeile array through IncrementPrintArray, wraps the array in a
' TextDocument and prints it through a PrintDialog with MyDoc_PrintPage attached. Two nearly
' identical blocks build the sheet, one for vNorm = "SIA" and one for every other norm. Sketch
' items use coordinates divided by vPrtSizeKorr; table items use a column offset and a row number
' from 0 to 62.
Option Strict Off
Option Explicit On

Imports Microsoft.VisualBasic.Compatibility
Partial Friend Class Form9
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' The order is: guard checks, shared setup of GB and vpNorm, then one of the two sheet
    ''' builders. Nothing in the SIA builder assigns vNorm, so only one builder runs per click. Each
    ''' builder fills its array in page order: title and object rows, the load sketch, the dimension
    ''' sketch, the uniform-load table, the individual-load table, the section table, the design
    ''' values and the footer. All data comes from form-level or shared state; the event arguments
    ''' are not read.
    ''' </summary>
    Private Sub Command6_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command6.Click
        ' With vFreeware set, the sheet is never built: a message from the gRes resources is shown
        ' and the handler returns before GB or any print variable is touched.
        If vFreeware Then
            MessageBox.Show(gRes.GetString("errIstFreeware"), gAppTitle, MessageBoxButtons.OK, MessageBoxIcon.Information)
            Exit Sub
        End If


        ' GB is the load-case index used by every result array read below, both the
        ' two-dimensional ones such as AV, M, LTyp and LWert1 and the one-dimensional ones such as
        ' Mmaximal and LGleichWert. It is set before the DruckmassstabLesen check.
        GB = 1 'gleichwert = 1
        ' A False result from DruckmassstabLesen stops the handler with nothing built or printed.
        ' The many divisions by vPrtSizeKorr below run only after this check has passed.
        If Not DruckmassstabLesen() Then Exit Sub
        ' Maps the norm code to the French citation printed in the heading of the section table.
        ' The four tests are independent and exact, so a vNorm outside these four codes leaves
        ' vpNorm with whatever text it held before.
        If vNorm = "SIA" Then vpNorm = "selon SIA 265:2021"
        If vNorm = "EN_D" Then vpNorm = "selon DIN EN 1995-1-1:2010-12+A2:2014-07 avec NA D"
        If vNorm = "EN_F" Then vpNorm = "selon Eurocode NF EN 1995-1-1 avec NF EN 1995-1-1/NA:2010-05"
        If vNorm = "EN_UK" Then vpNorm = "selon Eurocode BS EN 1995-1-1:2004+A1:2008 avec NA UK"



        ' Sheet for the SIA norm. The block after it repeats the same layout for every other norm.
        ' A layout change usually has to be made in both places, and the row numbers, columns and
        ' coordinates must stay in step between them.
        If vNorm = "SIA" Then

            ' Strength, modulus and similar inputs are taken as the raw text of Form2 text boxes,
            ' so several of them print exactly as typed. Moments, shear forces and DEJ values come
            ' from result arrays indexed by GB and are formatted later with FormatNumber.
            vpjx = Form2.Text2.Text
            vpsig = Form2.Text3.Text
            vpem = Form2.Text4.Text
            vptau = Form2.Text5.Text
            vpmmin = Mminimal(GB)
            vpeta = Form2.Text7.Text
            ' In this block the deflection limit always prints as a span ratio: Text9 = "300"
            ' gives "l/300". The other block switches to millimetres for the Komfort check.
            vpwzu = "l/" & Form2.Text9.Text
            vpvmax = Vmaximal(GB)
            vpmmax = Mmaximal(GB)
            vpdejm = DEJmaximal(GB)
            vpdejk = DEJKragmaximal(GB)
            vpvmin = Vminimal(GB)
            vpkrie = Form2.Text15.Text
            vpker = Form2.Text20.Text
            ' Width and height of a manually entered section. Any text that IsNumeric rejects,
            ' including an empty box, becomes 0. Further down the two values are multiplied, so a
            ' zero in either one suppresses the manual row.
            If IsNumeric(Form2.Text21.Text) Then vorsbrei = Form2.Text21.Text Else vorsbrei = 0
            If IsNumeric(Form2.Text22.Text) Then vorshoh = Form2.Text22.Text Else vorshoh = 0
            ' Results for the manual section are copied from Form2 labels as text and printed
            ' unformatted. Which of them appear depends on Nachweis and vProdukt further down.
            vorswef = Form2.Label42.Text
            vorssef = Form2.Label43.Text
            vorsszu = Form2.Label44.Text
            vorstef = Form2.Label45.Text
            vorstzu = Form2.Label46.Text
            vorski = Form2.Label47.Text
            vorsbh = Form2.Label48.Text

            ' Only the exact text "Tragwiderstand" counts as the strength check. Any other
            ' Nachweis value gets the service prefix here and, further down, the serviceability
            ' columns and values.
            If Nachweis = "Tragwiderstand" Then
                vpNachweis = NachweisFranz


            Else
                vpNachweis = "Aptitude au service: " & NachweisFranz
            End If


            ' aLang holds the labels of the dimension sketch: slot 0 for the left cantilever, 1 to
            ' AnzF for the spans, and AnzF + 1 for the right cantilever. Slot 0 is written only
            ' when LKrag(1) > 0, and the sketch prints it only under the same condition, so an old
            ' value in it never reaches the page.
            If LKrag(1) > 0 Then
                aLang(0) = FormatNumber(LKrag(1), 2, , , TriState.True)
                aFeldname(0) = "P-f ga"
            End If

            ' A span of length 0 gets empty strings, so its dimension label prints blank.
            ' FormatNumber with TriState.True as its last argument groups digits: 1234.5 becomes
            ' 1,234.50 in an English culture.
            For i = 1 To AnzF
                If L(i) <> 0 Then
                    aLang(i) = FormatNumber(L(i), 2, , , TriState.True)
                    aFeldname(i) = i
                Else
                    aLang(i) = ""
                    aFeldname(i) = ""
                End If
            Next i

            ' After the loop, i equals AnzF + 1, so the right cantilever's length lands in the
            ' slot just past the last span. The dimension sketch relies on the same exit value of
            ' i when it prints this label.
            If LKrag(2) > 0 Then
                aLang(i) = FormatNumber(LKrag(2), 2, , , TriState.True)
                aFeldname(i) = "P-f dr"
            End If

            ' Reactions and support moments exist for AnzF + 1 supports, one more than there are
            ' spans: two spans give three entries. They are stored as two-decimal strings for the
            ' load sketch.
            For i = 1 To AnzF + 1
                aAV(i) = FormatNumber(AV(GB, i), 2, , , TriState.True)
                aM(i) = FormatNumber(M(GB, i), 2, , , TriState.True)
            Next i

            ' Each material code sets four values together: the number of width rows in the
            ' section table, the French product name used in the title, the first width and the
            ' width step. Example: GL24h with vGwBAnz(5) = 4 gives widths 100, 120, 140 and 160. A
            ' code matched by none of the tests leaves all four at their previous values.
            If vBaustoffGew = "VH_C24" Then anzbr = vGwBAnz(1) : vproduct = "Bois massif C24" : vStartBreite = 100 : vBreitensprung = 20
            If vBaustoffGew = "VH_C16" Then anzbr = vGwBAnz(2) : vproduct = "Bois massif C16" : vStartBreite = 100 : vBreitensprung = 20
            If vBaustoffGew = "VH_manuell" Then anzbr = vGwBAnz(3) : vproduct = "Bois massif (valeur manuelle)" : vStartBreite = 100 : vBreitensprung = 20
            If vBaustoffGew = "BaSH_C24" Then anzbr = vGwBAnz(4) : vproduct = "Bois massif reconstitué C24" : vStartBreite = 100 : vBreitensprung = 20
            If vBaustoffGew = "GL24h" Then anzbr = vGwBAnz(5) : vproduct = "BLC GL24h" : vStartBreite = 100 : vBreitensprung = 20
            If vBaustoffGew = "GL28h" Then anzbr = vGwBAnz(6) : vproduct = "BLC GL28h" : vStartBreite = 100 : vBreitensprung = 20
            If vBaustoffGew = "BSH_manuell" Then anzbr = vGwBAnz(7) : vproduct = "BLC (valeur manuelle)" : vStartBreite = 100 : vBreitensprung = 20
            If vBaustoffGew = "KVH_C24" Then anzbr = vGwBAnz(8) : vproduct = "BMA C24" : vStartBreite = 100 : vBreitensprung = 20

            ' Frame timber starts at width 60. The panel codes start at 1000 with a step of 0, so
            ' every width row they produce would show 1000.
            If vBaustoffGew = "Rahmenbaukanteln_GL20h" Then anzbr = vGwBAnz(9) : vproduct = "Ossature GL20h" : vStartBreite = 60 : vBreitensprung = 20
            If vBaustoffGew = "MHP" Then anzbr = vGwBAnz(10) : vproduct = "Panneau monopli" : vStartBreite = 1000 : vBreitensprung = 0
            If vBaustoffGew = "MHP Manuell" Then anzbr = vGwBAnz(11) : vproduct = "Panneau monopli (valeur manuelle)" : vStartBreite = 1000 : vBreitensprung = 0
            If vBaustoffGew = "GFP Standard" Then anzbr = vGwBAnz(12) : vproduct = "CLT Standard" : vStartBreite = 1000 : vBreitensprung = 0
            If vBaustoffGew = "GFP individuell" Then anzbr = vGwBAnz(13) : vproduct = "CLT individuelle" : vStartBreite = 1000 : vBreitensprung = 0


            ' Val turns the stored text into a number, and non-numeric text gives 0. Codes 1 to 3
            ' name the leading action; any other code leaves vLeiteinwirkung as it was.
            If Val(aqLast(2, 2, 0)) = 1 Then vLeiteinwirkung = "Charge utile "
            If Val(aqLast(2, 2, 0)) = 2 Then vLeiteinwirkung = "Neige "
            If Val(aqLast(2, 2, 0)) = 3 Then vLeiteinwirkung = "Autres "


            ' Slots 1 to 3 are independent on/off flags for the accompanying actions, each either
            ' named or cleared, so several can be listed at once. Flags 1 and 2 together give
            ' "Charge utile Neige ", because the trailing spaces separate the concatenated names.
            If Val(aqLast(2, 2, 1)) = 1 Then vBegleit1 = "Charge utile " Else vBegleit1 = ""
            If Val(aqLast(2, 2, 2)) = 1 Then vBegleit2 = "Neige " Else vBegleit2 = ""
            If Val(aqLast(2, 2, 3)) = 1 Then vBegleit3 = "Autres " Else vBegleit3 = ""


            ' With no accompanying action flagged, the row reads "Aucun " instead of ending after
            ' the colon.
            If vBegleit1 = "" And vBegleit2 = "" And vBegleit3 = "" Then vBegleit1 = "Aucun "


            ' The array is local to this block, so each click starts from a fresh set of Zeile
            ' slots: 301 of them, because of the upper bound 300. getin counts the extra rows used
            ' in the uniform-load table.
            Dim APrintArr(300) As Zeile     'gehört zum Druckbereich 
            Dim getin As Integer

            getin = 0
            Call _Count(True)


            ' The title in row 0 combines the component name with the product name chosen from
            ' vBaustoffGew, so the material chain above must run first. In every call here, the
            ' flags False, True go with a column offset and a row number, and True, False go with
            ' page coordinates.
            Call IncrementPrintArray(APrintArr, BauteilFranz & " de " & vproduct, New Font("Arial", 16, FontStyle.Bold), False, True, 0, 0)

            ' Rows 3 to 5 hold the three object lines at column 100, beside the label.
            Call IncrementPrintArray(APrintArr, "Objet:", fntStandard, False, True, 0, 3)

            Call IncrementPrintArray(APrintArr, Objekt1, fntStandard, False, True, 100, 3)
            Call IncrementPrintArray(APrintArr, Objekt2, fntStandard, False, True, 100, 4)
            Call IncrementPrintArray(APrintArr, Objekt3, fntStandard, False, True, 100, 5)


            ' Row 7 carries the check type, the leading action and the accompanying actions at
            ' columns 0, 100, 300 and 500.
            Call IncrementPrintArray(APrintArr, "Preuve: ", fntNine, False, True, 0, 7)    'Preuve:
            Call IncrementPrintArray(APrintArr, vpNachweis, fntNine, False, True, 100, 7) 'Preuve:
            Call IncrementPrintArray(APrintArr, "Charge prédominante: " & vLeiteinwirkung, fntNine, False, True, 300, 7)
            Call IncrementPrintArray(APrintArr, "Charge concomitante: " & vBegleit1 & vBegleit2 & vBegleit3, fntNine, False, True, 500, 7)

            ' The total drawn length is all spans plus both cantilevers; zero-length entries
            ' simply add nothing.
            vlang = 0
            For i = 1 To AnzF
                vlang = vlang + L(i)
            Next i

            vlang = vlang + LKrag(1) + LKrag(2)

            ' Horizontal scale: the beam occupies 9080 units, from 680 to 9760, each divided by
            ' vPrtSizeKorr. Example with vPrtSizeKorr = 1, LKrag(1) = 1, spans 4 and 4 and
            ' LKrag(2) = 0: vlang = 9 and vxeinh ≈ 1008.9, so the supports fall at 1688.9, 5724.4
            ' and 9760.
            vxeinh = 9080 / vPrtSizeKorr / vlang

            ' Beam axis across the full drawing width in a black pen of width 2. Its ends sit at y
            ' 4380 and y 4400.
            Call IncrementPrintArray(APrintArr, New Pen(Color.Black, 2), True, False, 680 / vPrtSizeKorr, 4380 / vPrtSizeKorr, False, 9760 / vPrtSizeKorr, 4400 / vPrtSizeKorr)

            ' The first support sits after the left cantilever, or at the beam start when there is
            ' none.
            If LKrag(1) > 0 Then
                vx = 680 / vPrtSizeKorr + LKrag(1) * vxeinh
            Else
                vx = 680 / vPrtSizeKorr
            End If

            ' The loop draws one tick at the start of each span, and one more follows it at the
            ' end of the last span. Together they give AnzF + 1 support ticks from y 4400 to 4500.
            For i = 1 To AnzF
                Call IncrementPrintArray(APrintArr, New Pen(Color.Black, 2), True, False, vx, 4400 / vPrtSizeKorr, False, vx, 4500 / vPrtSizeKorr)
                vx = vx + L(i) * vxeinh
            Next i

            Call IncrementPrintArray(APrintArr, New Pen(Color.Black, 2), True, False, vx, 4400 / vPrtSizeKorr, False, vx, 4500 / vPrtSizeKorr)

            ' aaufl records the x position where each field starts, so that loads given by field
            ' number can be placed. aaufl(0) is the beam start and is set only when there is a
            ' left cantilever; aaufl(i) is the start of span i. In the example above, aaufl(1) =
            ' 1688.9 and aaufl(2) = 5724.4.
            If LKrag(1) > 0 Then
                vx = 680 / vPrtSizeKorr + LKrag(1) * vxeinh
                aaufl(0) = 680 / vPrtSizeKorr


            Else
                vx = 680 / vPrtSizeKorr

            End If

            For i = 1 To AnzF

                aaufl(i) = vx       'wegen Flächenlasten von Oben


                vx = vx + L(i) * vxeinh

            Next i

            ' Here i is AnzF + 1, so this slot holds the end of the last span, which is also where
            ' a right cantilever begins; loads on field AnzF + 1 are drawn from it, at 9760 in the
            ' example. The assignment under LKrag(2) > 0 writes the same value again.
            aaufl(i) = vx

            If LKrag(2) > 0 Then

                aaufl(i) = vx
            End If

            ' A uniform load over all fields shows as one red line across the whole beam at y
            ' 4250, with its value in kN/m1 to the right of the beam end.
            If LGleichWert(GB) > 0 Then

                Call IncrementPrintArray(APrintArr, New Pen(Color.Red, 4), True, False, 680 / vPrtSizeKorr, 4250 / vPrtSizeKorr, False, 9760 / vPrtSizeKorr, 4250 / vPrtSizeKorr)

                Call IncrementPrintArray(APrintArr, " " & FormatNumber(LGleichWert(GB), 2, , , TriState.True) & " kN/m1", fntNine, True, False, 9850 / vPrtSizeKorr, 4250 / vPrtSizeKorr)

            End If

            ' Type 2 loads cover a whole field. The field number picks both the start x from aaufl
            ' and the length: field 0 uses LKrag(1), fields above AnzF use LKrag(2), and all
            ' others use L of that field. Example: field 2 in the sketch above is drawn from
            ' 5724.4 to 9760 at y 4120.
            For i = 1 To AnzL(GB)

                If LTyp(GB, i) = 2 Then
                    'Flächenlasten
                    vx = LFeld(GB, i)

                    If LFeld(GB, i) = 0 Then länge = LKrag(1) Else länge = L(vx)

                    If LFeld(GB, i) > AnzF Then länge = LKrag(2)


                    Call IncrementPrintArray(APrintArr, New Pen(Color.Blue, 2), True, False, aaufl(vx), 4120 / vPrtSizeKorr, False, aaufl(vx) + länge * vxeinh, 4120 / vPrtSizeKorr)
                    ' The load number is printed near the field start. Its offset of 10 is not
                    ' divided by vPrtSizeKorr, unlike the coordinates around it.
                    Call IncrementPrintArray(APrintArr, i, fntNine, True, False, aaufl(vx) + 10, 3800 / vPrtSizeKorr)               'Kennzeichnung
                End If

            Next i


            'Horizontale Lasten
            For i = 1 To AnzL(GB)
                ' Type 1 loads are drawn as a single vertical stroke from y 4120 to 3600, at LLage
                ' measured from the start of their field. Example: LLage = 1.5 on field 1 gives x
                ' = 1688.9 + 1.5 × 1008.9 ≈ 3202.2.
                If LTyp(GB, i) = 1 Then
                    vx = (LFeld(GB, i))     'weil oben eh schon aaufl(n+1) hat für die berechnung
                    Call IncrementPrintArray(APrintArr, New Pen(Color.Blue, 2), True, False, aaufl(vx) + LLage(GB, i) * vxeinh, 4120 / vPrtSizeKorr, False, aaufl(vx) + LLage(GB, i) * vxeinh, 3600 / vPrtSizeKorr)
                    Call IncrementPrintArray(APrintArr, i, fntNine, True, False, aaufl(vx) + LLage(GB, i) * vxeinh + 12, 3800 / vPrtSizeKorr)               'Kennzeichnung
                End If
            Next i

            For i = 1 To AnzL(GB)
                ' Type 3 loads are partial: a horizontal stroke at y 4120 from LLage to LLage +
                ' LBreite, both measured from the field start.
                If LTyp(GB, i) = 3 Then
                    vx = (LFeld(GB, i))
                    Call IncrementPrintArray(APrintArr, New Pen(Color.Blue, 2), True, False, aaufl(vx) + LLage(GB, i) * vxeinh, 4120 / vPrtSizeKorr, False, aaufl(vx) + (LLage(GB, i) + LBreite(GB, i)) * vxeinh, 4120 / vPrtSizeKorr)
                    Call IncrementPrintArray(APrintArr, i, fntNine, True, False, aaufl(vx) + LLage(GB, i) * vxeinh + 10, 3800 / vPrtSizeKorr)               'Kennzeichnung
                End If
            Next i


            For i = 1 To AnzL(GB)
                ' Type 4 loads are trapezoids over a whole field and use the same field-to-length
                ' rule as type 2. They are drawn as four strokes: the left side LWert1 × vy high,
                ' the right side LWert2 × vy high, a top edge joining the two, and a base along y
                ' 4120.
                If LTyp(GB, i) = 4 Then
                    vx = (LFeld(GB, i))

                    If LFeld(GB, i) = 0 Then länge = LKrag(1) Else länge = L(vx)
                    If LFeld(GB, i) > AnzF Then länge = LKrag(2)

                    ' This is the scale for the trapezoid heights: the mean of the two ordinates
                    ' is drawn 300 units tall. Example with vPrtSizeKorr = 1: ordinates 2 and 4
                    ' give a mean of 3 and vy = 100, so the left side is 200 units high and the
                    ' right side 400. When LWert1 of this load equals LWert2 of the load numbered
                    ' one lower and that load is also a trapezoid, vy is not recomputed and the
                    ' scale already in vy is used.
                    If LTyp(GB, i - 1) <> 4 Or LWert1(GB, i) <> LWert2(GB, i - 1) Then vy = 300 / vPrtSizeKorr / ((LWert1(GB, i) + LWert2(GB, i)) / 2)

                    'Linke Linie
                    Call IncrementPrintArray(APrintArr, New Pen(Color.Blue, 2), True, False, aaufl(vx), 4120 / vPrtSizeKorr, False, aaufl(vx), 4120 / vPrtSizeKorr - LWert1(GB, i) * vy)


                    'Rechte Linie
                    Call IncrementPrintArray(APrintArr, New Pen(Color.Blue, 2), True, False, (aaufl(vx) + länge * vxeinh), 4120 / vPrtSizeKorr, False, aaufl(vx) + länge * vxeinh, 4120 / vPrtSizeKorr - LWert2(GB, i) * vy)
                    'Obere Linie
                    Call IncrementPrintArray(APrintArr, New Pen(Color.Blue, 2), True, False, aaufl(vx), 4120 / vPrtSizeKorr - LWert1(GB, i) * vy, False, aaufl(vx) + länge * vxeinh, 4120 / vPrtSizeKorr - LWert2(GB, i) * vy)

                    'Untere Linie
                    Call IncrementPrintArray(APrintArr, New Pen(Color.Blue, 2), True, False, aaufl(vx), 4120 / vPrtSizeKorr, False, aaufl(vx) + länge * vxeinh, 4120 / vPrtSizeKorr)

                    Call IncrementPrintArray(APrintArr, i, fntNine, True, False, aaufl(vx) + 20, 3800 / vPrtSizeKorr)               'Kennzeichnung
                End If
            Next i

            ' The reactions are placed by walking the supports again from the same start position
            ' used for the ticks.
            If LKrag(1) > 0 Then
                vx = 680 / vPrtSizeKorr + LKrag(1) * vxeinh
            Else
                vx = 680 / vPrtSizeKorr
            End If

            ' Each reaction is printed 150 / vPrtSizeKorr left of its support at y 4550: in the
            ' example at 1538.9, 5574.4 and 9610.
            For i = 1 To AnzF + 1

                Call IncrementPrintArray(APrintArr, aAV(i), fntNine, True, False, vx - 150 / vPrtSizeKorr, 4550 / vPrtSizeKorr)                    'Auflagerkraft

                ' A support moment is printed only at a restrained end, at y 4750 under the
                ' reaction: at the first support when RL = 1 and at the last when RR = 1.
                ' Intermediate supports never show a moment here, although aM holds a string for
                ' every support.
                If RL = 1 And i = 1 Then Call IncrementPrintArray(APrintArr, aM(i), fntNine, True, False, vx - 150 / vPrtSizeKorr, 4750 / vPrtSizeKorr)
                If RR = 1 And i = AnzF + 1 Then Call IncrementPrintArray(APrintArr, aM(i), fntNine, True, False, vx - 150 / vPrtSizeKorr, 4750 / vPrtSizeKorr)

                vx = vx + L(i) * vxeinh

            Next i

            ' Row legends at x 10000, to the right of the beam. The second legend appears only
            ' when at least one end is restrained, matching the moment values printed beside it.
            Call IncrementPrintArray(APrintArr, "  Réaction", fntNine, True, False, 10000 / vPrtSizeKorr, 4550 / vPrtSizeKorr)
            If RL = 1 Or RR = 1 Then Call IncrementPrintArray(APrintArr, " Mes. encastrée", fntNine, True, False, 10000 / vPrtSizeKorr, 4750 / vPrtSizeKorr)   'Einspannung

            '2. Diagramm Belastung
            vlang = 0
            ' The dimension sketch recomputes vlang and vxeinh from the same inputs, so its
            ' support marks line up with the load sketch.
            For i = 1 To AnzF
                vlang = vlang + L(i)
            Next i
            vlang = vlang + LKrag(1) + LKrag(2)

            vxeinh = 9080 / vPrtSizeKorr / vlang

            ' Dimension line at y 2900 across the same width, from 680 to 9760.
            Call IncrementPrintArray(APrintArr, Pens.Black, True, False, 680 / vPrtSizeKorr, 2900 / vPrtSizeKorr, False, 9760 / vPrtSizeKorr, 2900 / vPrtSizeKorr)

            If LKrag(1) > 0 Then
                vx = 680 / vPrtSizeKorr + LKrag(1) * vxeinh
            Else
                vx = 680 / vPrtSizeKorr
            End If

            ' Each dimension mark is a vertical stroke from 2700 to 3100 plus a slash from (x +
            ' 50, 2800) to (x − 50, 3000). This first mark is at the beam start; without a left
            ' cantilever it coincides with the first support mark drawn in the loop.
            Call IncrementPrintArray(APrintArr, Pens.Black, True, False, 680 / vPrtSizeKorr, 2700 / vPrtSizeKorr, False, 680 / vPrtSizeKorr, 3100 / vPrtSizeKorr)

            Call IncrementPrintArray(APrintArr, Pens.Black, True, False, 730 / vPrtSizeKorr, 2800 / vPrtSizeKorr, False, 630 / vPrtSizeKorr, 3000 / vPrtSizeKorr)


            ' One mark at the start of each span and a final mark after the loop, placed exactly
            ' like the support ticks of the load sketch.
            For i = 1 To AnzF

                Call IncrementPrintArray(APrintArr, Pens.Black, True, False, vx, 2700 / vPrtSizeKorr, False, vx, 3100 / vPrtSizeKorr)

                Call IncrementPrintArray(APrintArr, Pens.Black, True, False, vx + 50 / vPrtSizeKorr, 2800 / vPrtSizeKorr, False, vx - 50 / vPrtSizeKorr, 3000 / vPrtSizeKorr)

                vx = vx + L(i) * vxeinh

            Next i


            Call IncrementPrintArray(APrintArr, Pens.Black, True, False, vx, 2700 / vPrtSizeKorr, False, vx, 3100 / vPrtSizeKorr)

            Call IncrementPrintArray(APrintArr, Pens.Black, True, False, vx + 50 / vPrtSizeKorr, 2800 / vPrtSizeKorr, False, vx - 50 / vPrtSizeKorr, 3000 / vPrtSizeKorr)

            ' A fixed mark at the beam end, 9760. Without a right cantilever it falls on the last
            ' support mark just drawn.
            Call IncrementPrintArray(APrintArr, Pens.Black, True, False, 9760 / vPrtSizeKorr, 2700 / vPrtSizeKorr, False, 9760 / vPrtSizeKorr, 3100 / vPrtSizeKorr)

            Call IncrementPrintArray(APrintArr, Pens.Black, True, False, 9810 / vPrtSizeKorr, 2800 / vPrtSizeKorr, False, 9710 / vPrtSizeKorr, 3000 / vPrtSizeKorr)


            ' The left cantilever's length is centred over its segment at its midpoint minus 280.
            ' In the example that is 680 + 1008.9 / 2 − 280 ≈ 904.4.
            If LKrag(1) > 0 Then

                vx = 680 / vPrtSizeKorr + LKrag(1) * vxeinh / 2 - 280 / vPrtSizeKorr
                Call IncrementPrintArray(APrintArr, aLang(0), fntNine, True, False, vx, 3000 / vPrtSizeKorr)

                vx = 680 / vPrtSizeKorr + LKrag(1) * vxeinh

            Else
                vx = 680 / vPrtSizeKorr
            End If


            ' Each span label is placed at the span's midpoint minus 280: span 1 of the example
            ' prints at 1688.9 + 2017.8 − 280 = 3426.7. Zero-length spans print their empty label.
            For i = 1 To AnzF
                Call IncrementPrintArray(APrintArr, aLang(i), fntNine, True, False, vx + L(i) * vxeinh / 2 - 280 / vPrtSizeKorr, 3000 / vPrtSizeKorr)
                vx = vx + L(i) * vxeinh
            Next i

            ' After the loop i is AnzF + 1, the slot filled for the right cantilever. Here the
            ' centring offset is 250 instead of 280.
            If LKrag(2) > 0 Then
                Call IncrementPrintArray(APrintArr, aLang(i), fntNine, True, False, vx + LKrag(2) * vxeinh / 2 - 250 / vPrtSizeKorr, 3000 / vPrtSizeKorr)
            End If


            '----------------------------------Ausgabe der Gleichlast

            Call IncrementPrintArray(APrintArr, "Charge répartie sur tous les champs", fntBold, False, True, 0, 19)
            ' Column headings of the uniform-load table go in row 20; the section heading sits in
            ' row 19.
            Call IncrementPrintArray(APrintArr, "Genre de charge", fntNine, False, True, 0, 20)
            Call IncrementPrintArray(APrintArr, "Entrée", fntNine, False, True, 200, 20)
            Call IncrementPrintArray(APrintArr, "Horizontale", fntNine, False, True, 300, 20)
            Call IncrementPrintArray(APrintArr, "Coef. de charge", fntNine, False, True, 400, 20)
            Call IncrementPrintArray(APrintArr, "Valeur de calcul", fntNine, False, True, 500, 20)
            ' Each load component above 0 takes the next free row, counted by getin from row 21. A
            ' row holds the characteristic value from aqLast, the value divided by its load
            ' factor, the factor itself and the design value. With all five components present
            ' they fill rows 21 to 25.
            If aLGleichEigen(GB) > 0 Then
                Call IncrementPrintArray(APrintArr, "Poids propre", fntNine, False, True, 0, 21)
                Call IncrementPrintArray(APrintArr, "gk = " & FormatNumber(aqLast(2, 2, 6), 2, , , TriState.True), fntNine, False, True, 200, 21)
                ' The middle column divides the design value by the factor text, read through Val.
                ' Example: aLGleichEigen(GB) = 2.7 and a factor of "1.35" give 2.00 here, 1.35 in
                ' the next column and g'd = 2.70 kN/m1.
                Call IncrementPrintArray(APrintArr, FormatNumber(aLGleichEigen(GB) / Val(aqLast(2, 2, 8)), 2, , , TriState.True), fntNine, False, True, 300, 21)
                Call IncrementPrintArray(APrintArr, FormatNumber(aqLast(2, 2, 8), 2, , , TriState.True), fntNine, False, True, 400, 21)
                Call IncrementPrintArray(APrintArr, "g'd = " & FormatNumber(aLGleichEigen(GB), 2, , , TriState.True) & " kN/m1", fntNine, False, True, 500, 21)
                getin = getin + 1
            End If

            ' Because the row is 21 + getin, a missing component leaves no gap: without a dead
            ' load, the superimposed load takes row 21.
            If aLGleichAufl(GB) > 0 Then
                Call IncrementPrintArray(APrintArr, "Surcharge", fntNine, False, True, 0, 21 + getin)
                Call IncrementPrintArray(APrintArr, "gk = " & FormatNumber(aqLast(2, 2, 11), 2, , , TriState.True), fntNine, False, True, 200, 21 + getin)
                Call IncrementPrintArray(APrintArr, FormatNumber(aLGleichAufl(GB) / Val(aqLast(2, 2, 13)), 2, , , TriState.True), fntNine, False, True, 300, 21 + getin)
                Call IncrementPrintArray(APrintArr, FormatNumber(aqLast(2, 2, 13), 2, , , TriState.True), fntNine, False, True, 400, 21 + getin)
                Call IncrementPrintArray(APrintArr, "g'd = " & FormatNumber(aLGleichAufl(GB), 2, , , TriState.True) & " kN/m1", fntNine, False, True, 500, 21 + getin)
                getin = getin + 1
            End If
            If aLGleichNutz(GB) > 0 Then
                Call IncrementPrintArray(APrintArr, "Charge utile", fntNine, False, True, 0, 21 + getin)
                Call IncrementPrintArray(APrintArr, "qk = " & FormatNumber(aqLast(2, 2, 17), 2, , , TriState.True), fntNine, False, True, 200, 21 + getin)
                Call IncrementPrintArray(APrintArr, FormatNumber(aLGleichNutz(GB) / Val(aqLast(2, 2, 19)), 2, , , TriState.True), fntNine, False, True, 300, 21 + getin)
                Call IncrementPrintArray(APrintArr, FormatNumber(aqLast(2, 2, 19), 2, , , TriState.True), fntNine, False, True, 400, 21 + getin)
                Call IncrementPrintArray(APrintArr, "q'd = " & FormatNumber(aLGleichNutz(GB), 2, , , TriState.True) & " kN/m1", fntNine, False, True, 500, 21 + getin)
                getin = getin + 1
            End If
            If aLGleichSchnee(GB) > 0 Then
                ' The snow row names the altitude from aqLast slot 21; the characteristic value
                ' and the factor come from slots 24 and 26.
                Call IncrementPrintArray(APrintArr, "neige pour " & Str(aqLast(2, 2, 21)) & " msm", fntNine, False, True, 0, 21 + getin)
                Call IncrementPrintArray(APrintArr, "qk = " & FormatNumber(aqLast(2, 2, 24), 2, , , TriState.True), fntNine, False, True, 200, 21 + getin)
                Call IncrementPrintArray(APrintArr, FormatNumber(aLGleichSchnee(GB) / Val(aqLast(2, 2, 26)), 2, , , TriState.True), fntNine, False, True, 300, 21 + getin)
                Call IncrementPrintArray(APrintArr, FormatNumber(aqLast(2, 2, 26), 2, , , TriState.True), fntNine, False, True, 400, 21 + getin)
                Call IncrementPrintArray(APrintArr, "q'd = " & FormatNumber(aLGleichSchnee(GB), 2, , , TriState.True) & " kN/m1", fntNine, False, True, 500, 21 + getin)
                getin = getin + 1
            End If
            If aLGleichAndere(GB) > 0 Then
                Call IncrementPrintArray(APrintArr, "Autres", fntNine, False, True, 0, 21 + getin)
                Call IncrementPrintArray(APrintArr, "qk = " & FormatNumber(aqLast(2, 2, 29), 2, , , TriState.True), fntNine, False, True, 200, 21 + getin)
                Call IncrementPrintArray(APrintArr, FormatNumber(aLGleichAndere(GB) / Val(aqLast(2, 2, 31)), 2, , , TriState.True), fntNine, False, True, 300, 21 + getin)
                Call IncrementPrintArray(APrintArr, FormatNumber(aqLast(2, 2, 31), 2, , , TriState.True), fntNine, False, True, 400, 21 + getin)
                Call IncrementPrintArray(APrintArr, "q'd = " & FormatNumber(aLGleichAndere(GB), 2, , , TriState.True) & " kN/m1", fntNine, False, True, 500, 21 + getin)
                getin = getin + 1
            End If

            ' The total row is always written after the components. Products with vProdukt = "P"
            ' show it in kN/m2; all others add the spacing Sprung and show kN/m1.
            If vProdukt = "P" Then
                Call IncrementPrintArray(APrintArr, "Charge répartie totale", fntNine, False, True, 0, 21 + getin)
                Call IncrementPrintArray(APrintArr, FormatNumber(LGleichWert(GB), 2, , , TriState.True) & " kN/m2", fntStandard, False, True, 500, 21 + getin)
            Else
                Call IncrementPrintArray(APrintArr, "Charge répartie totale", fntNine, False, True, 0, 21 + getin)
                Call IncrementPrintArray(APrintArr, "Entre-axe:", fntNine, False, True, 120, 21 + getin)
                Call IncrementPrintArray(APrintArr, FormatNumber(Sprung, 2, , , TriState.True), fntNine, False, True, 200, 21 + getin)
                Call IncrementPrintArray(APrintArr, FormatNumber(LGleichWert(GB), 2, , , TriState.True) & " kN/m1", fntNine, False, True, 500, 21 + getin)
            End If

            ' The line-load total goes one row lower. With all five components, the total lands in
            ' row 26 and the line load in row 27.
            getin = getin + 1

            Call IncrementPrintArray(APrintArr, "Charge répartie totale", fntNine, False, True, 0, 21 + getin)
            Call IncrementPrintArray(APrintArr, "Charge linéaire", fntNine, False, True, 120, 21 + getin)
            Call IncrementPrintArray(APrintArr, FormatNumber(LGleichWert(GB), 2, , , TriState.True) & " kN/m1", fntNine, False, True, 500, 21 + getin)

            ' The roof-slope note adds a row only when Dachneigung is not 0. The slope prints with
            ' 0 decimals and the shape coefficient from aqLast slot 22 with 2. At most this
            ' reaches row 28, just above the next heading at row 29.
            If Dachneigung <> 0 Then
                getin = getin + 1
                Call IncrementPrintArray(APrintArr, "(Pente du toit = " & FormatNumber(Dachneigung, 0, , , TriState.True) & " Degré, Coef. forme du toit = " & FormatNumber(aqLast(2, 2, 22), 2, , , TriState.True) & ")", fntStandard, False, True, 0, 21 + getin)

            End If


            getin = 0
            ' The individual-load table appears only when case GB has loads: heading in row 29,
            ' column titles in row 30, and one row per load from row 31.
            If AnzL(GB) <> 0 Then
                Call IncrementPrintArray(APrintArr, "Charges sur champs individuels", fntBold, False, True, 0, 29)

                Call IncrementPrintArray(APrintArr, "No.", fntNine, False, True, 0, 30)
                Call IncrementPrintArray(APrintArr, "Travée", fntNine, False, True, 60, 30)
                Call IncrementPrintArray(APrintArr, "C-genre", fntNine, False, True, 120, 30)
                Call IncrementPrintArray(APrintArr, "Genre charge", fntNine, False, True, 180, 30)
                Call IncrementPrintArray(APrintArr, "C-coef", fntNine, False, True, 240, 30)
                Call IncrementPrintArray(APrintArr, "Charge 1", fntNine, False, True, 300, 30)
                Call IncrementPrintArray(APrintArr, "Charge 2", fntNine, False, True, 360, 30)
                Call IncrementPrintArray(APrintArr, "Coef 1", fntNine, False, True, 420, 30)
                Call IncrementPrintArray(APrintArr, "Coef 2", fntNine, False, True, 480, 30)
                Call IncrementPrintArray(APrintArr, "C-situation", fntNine, False, True, 540, 30)
                Call IncrementPrintArray(APrintArr, "C-largeur", fntNine, False, True, 600, 30)

                'Felder
                vAnzL = AnzL(GB)
                ' At most six loads are listed, in rows 31 to 36. vAnzL serves only this listing
                ' loop.
                If vAnzL > 6 Then vAnzL = 6


                For i = 1 To vAnzL
                    ' Type and kind codes become French words. A code outside the known values
                    ' leaves Typ or vArt at whatever the previous row, or an earlier click, set.
                    If LTyp(GB, i) = 1 Then Typ = "Individuel"
                    If LTyp(GB, i) = 2 Then Typ = "Répartie"
                    If LTyp(GB, i) = 3 Then Typ = "Partiel"
                    If LTyp(GB, i) = 4 Then Typ = "Trapezoïdal"

                    If LArt(GB, i) = 1 Then vArt = "Poids propre"
                    If LArt(GB, i) = 2 Then vArt = "Surcharge"
                    If LArt(GB, i) = 3 Then vArt = "Charge utile"
                    If LArt(GB, i) = 4 Then vArt = "Neige"
                    If LArt(GB, i) = 5 Then vArt = "Autres"

                    ' Eleven columns, 60 units apart: number, field, type, kind, factor, both
                    ' input values, both computed values, position and width. The numbers have two
                    ' decimals. In the sketch code, field 0 and fields above AnzF stand for the
                    ' cantilevers.
                    Call IncrementPrintArray(APrintArr, i, fntNine, False, True, 0, 30 + i)
                    Call IncrementPrintArray(APrintArr, LFeld(GB, i), fntNine, False, True, 60, 30 + i)
                    Call IncrementPrintArray(APrintArr, Typ, fntNine, False, True, 120, 30 + i)
                    Call IncrementPrintArray(APrintArr, vArt, fntNine, False, True, 180, 30 + i)

                    Call IncrementPrintArray(APrintArr, FormatNumber(LLastfaktor(GB, i), 2, , , TriState.True), fntNine, False, True, 240, 30 + i)
                    Call IncrementPrintArray(APrintArr, FormatNumber(LEingWert1(GB, i), 2, , , TriState.True), fntNine, False, True, 300, 30 + i)
                    Call IncrementPrintArray(APrintArr, FormatNumber(LEingWert2(GB, i), 2, , , TriState.True), fntNine, False, True, 360, 30 + i)

                    Call IncrementPrintArray(APrintArr, FormatNumber(LWert1(GB, i), 2, , , TriState.True), fntNine, False, True, 420, 30 + i)
                    Call IncrementPrintArray(APrintArr, FormatNumber(LWert2(GB, i), 2, , , TriState.True), fntNine, False, True, 480, 30 + i)
                    Call IncrementPrintArray(APrintArr, FormatNumber(LLage(GB, i), 2, , , TriState.True), fntNine, False, True, 540, 30 + i)
                    Call IncrementPrintArray(APrintArr, FormatNumber(LBreite(GB, i), 2, , , TriState.True), fntNine, False, True, 600, 30 + i)

                Next i
                ' When the cap applied, the loop ends with i = 7, so the warning lands in row 37,
                ' directly under the six listed loads.
                If AnzL(GB) > 6 Then
                    Call IncrementPrintArray(APrintArr, "ATTENTION: PAS TOUTES LES CHARGES SONT LISTÉES (MAIS CONSIDÉRÉ DANS LE CALCUL)!", fntNine, False, True, 0, 30 + i)
                End If
            End If

            '#51
            Call IncrementPrintArray(APrintArr, "Dimensions possibles " & vpNorm, fntBold, False, True, 0, 39)

            ' The section table has its heading with the norm text in row 39 and two title rows in
            ' 40 and 41. Only non-P products get the two extra columns at 490 and 560.
            If vProdukt = "P" Then
                Call IncrementPrintArray(APrintArr, "Largeur", fntStandard, False, True, 0, 40)
                Call IncrementPrintArray(APrintArr, "Hauteur", fntStandard, False, True, 70, 40)
                Call IncrementPrintArray(APrintArr, "Weff", fntStandard, False, True, 140, 40)
                Call IncrementPrintArray(APrintArr, "Sigma", fntStandard, False, True, 210, 40)
                Call IncrementPrintArray(APrintArr, "fm,d", fntStandard, False, True, 280, 40)
                Call IncrementPrintArray(APrintArr, "Tau", fntStandard, False, True, 350, 40)
                Call IncrementPrintArray(APrintArr, "fv,d", fntStandard, False, True, 420, 40)
                Call IncrementPrintArray(APrintArr, "mm", fntStandard, False, True, 0, 41)
                Call IncrementPrintArray(APrintArr, "mm", fntStandard, False, True, 70, 41)
                Call IncrementPrintArray(APrintArr, "l/...", fntStandard, False, True, 140, 41)
                Call IncrementPrintArray(APrintArr, "eff", fntStandard, False, True, 210, 41)
                Call IncrementPrintArray(APrintArr, "adm", fntStandard, False, True, 280, 41)
                Call IncrementPrintArray(APrintArr, "eff", fntStandard, False, True, 350, 41)
                Call IncrementPrintArray(APrintArr, "adm", fntStandard, False, True, 420, 41)
            Else
                Call IncrementPrintArray(APrintArr, "Largeur", fntStandard, False, True, 0, 40)
                Call IncrementPrintArray(APrintArr, "Hauteur", fntStandard, False, True, 70, 40)
                Call IncrementPrintArray(APrintArr, "Weff", fntStandard, False, True, 140, 40)
                Call IncrementPrintArray(APrintArr, "Sigma", fntStandard, False, True, 210, 40)
                Call IncrementPrintArray(APrintArr, "fm,d", fntStandard, False, True, 280, 40)
                Call IncrementPrintArray(APrintArr, "Tau", fntStandard, False, True, 350, 40)
                Call IncrementPrintArray(APrintArr, "fv,d", fntStandard, False, True, 420, 40)
                Call IncrementPrintArray(APrintArr, "Déversem.", fntStandard, False, True, 490, 40)
                Call IncrementPrintArray(APrintArr, "Ch", fntStandard, False, True, 560, 40)
                Call IncrementPrintArray(APrintArr, "mm", fntStandard, False, True, 0, 41)
                Call IncrementPrintArray(APrintArr, "mm", fntStandard, False, True, 70, 41)
                Call IncrementPrintArray(APrintArr, "l/...", fntStandard, False, True, 140, 41)
                Call IncrementPrintArray(APrintArr, "eff", fntStandard, False, True, 210, 41)
                Call IncrementPrintArray(APrintArr, "adm", fntStandard, False, True, 280, 41)
                Call IncrementPrintArray(APrintArr, "eff", fntStandard, False, True, 350, 41)
                Call IncrementPrintArray(APrintArr, "adm", fntStandard, False, True, 420, 41)
            End If


            ' Strength-check rows start at row 43, one per width. The width steps from
            ' vStartBreite by vBreitensprung, while the height and the stresses come from arrays
            ' indexed by the row. The Weff column at 140 stays empty in this check. Example: anzbr
            ' = 4 with start 100 and step 20 fills rows 43 to 46.
            If Nachweis = "Tragwiderstand" Then
                If vProdukt <> "P" Then
                    vBreite = vStartBreite
                    For i = 1 To anzbr
                        Call IncrementPrintArray(APrintArr, vBreite, fntStandard, False, True, 0, 42 + i)
                        Call IncrementPrintArray(APrintArr, ahdrck(i), fntStandard, False, True, 70, 42 + i)
                        Call IncrementPrintArray(APrintArr, FormatNumber(aSeff(i), 1, , , TriState.True), fntStandard, False, True, 210, 42 + i)
                        Call IncrementPrintArray(APrintArr, FormatNumber(aSigmasoll(i), 1, , , TriState.True), fntStandard, False, True, 280, 42 + i)
                        Call IncrementPrintArray(APrintArr, FormatNumber(aTeff(i), 2, , , TriState.True), fntStandard, False, True, 350, 42 + i)
                        Call IncrementPrintArray(APrintArr, FormatNumber(aTausoll(i), 2, , , TriState.True), fntStandard, False, True, 420, 42 + i)
                        ' The last two columns copy the text of control-array labels on Form2.
                        ' Their items are zero-based, hence i − 1 for table row i.
                        Call IncrementPrintArray(APrintArr, Bemessen.Form2.Label26.Item(i - 1).Text, fntStandard, False, True, 490, 42 + i)
                        Call IncrementPrintArray(APrintArr, Bemessen.Form2.Label30.Item(i - 1).Text, fntStandard, False, True, 560, 42 + i)
                        vBreite = vBreite + vBreitensprung
                    Next i
                Else
                    'Sonderbreite, also berechnet
                    i = 1
                    ' For P products, a single row 42 labelled Divers shows entry 1 of the result
                    ' arrays; i is set to 1 so the same indexing applies.
                    Call IncrementPrintArray(APrintArr, "Divers", fntStandard, False, True, 0, 42)
                    Call IncrementPrintArray(APrintArr, ahdrck(i), fntStandard, False, True, 70, 42)
                    Call IncrementPrintArray(APrintArr, FormatNumber(aSeff(i), 1, , , TriState.True), fntStandard, False, True, 210, 42)
                    Call IncrementPrintArray(APrintArr, FormatNumber(aSigmasoll(i), 1, , , TriState.True), fntStandard, False, True, 280, 42)
                    Call IncrementPrintArray(APrintArr, FormatNumber(aTeff(i), 2, , , TriState.True), fntStandard, False, True, 350, 42)
                    Call IncrementPrintArray(APrintArr, FormatNumber(aTausoll(i), 2, , , TriState.True), fntStandard, False, True, 420, 42)
                    ' For the two GFP materials the layer build-up follows in rows 43 and 44. Each
                    ' non-zero layer n becomes GFPLagen(n) & " =" & Str(thickness) & " mm  ". Str
                    ' puts a space before a positive number, so a layer "L" of 40 reads "L = 40 mm
                    ' ". A zero layer leaves its slot with the text it already held.
                    If vBaustoffGew = "GFP Standard" Or vBaustoffGew = "GFP individuell" Then 'GFP Aufbau anzeigem
                        For n = 0 To 6
                            If GFPAufbau(n) <> 0 Then
                                aGFPLagenAufbau(n) = GFPLagen(n) & " =" & Str(GFPAufbau(n)) & " mm  "
                            End If
                        Next n

                        Call IncrementPrintArray(APrintArr, "-> Composition de bas en haut (L=pli longitudinal, Q=pli transversal)", fntStandard, False, True, 0, 43)
                        Call IncrementPrintArray(APrintArr, "-> " & aGFPLagenAufbau(0) & aGFPLagenAufbau(1) & aGFPLagenAufbau(2) & aGFPLagenAufbau(3) & aGFPLagenAufbau(4) & aGFPLagenAufbau(5) & aGFPLagenAufbau(6), fntStandard, False, True, 0, 44)
                    End If
                End If

                ' A manual section is listed only when both its width and height are non-zero,
                ' which is tested through their product. For P products it takes the fixed row 45,
                ' with the warning in row 46, below the GFP rows.
                If vorsbrei * vorshoh <> 0 Then
                    If vProdukt = "P" Then
                        Call IncrementPrintArray(APrintArr, "Divers", fntStandard, False, True, 0, 45)
                        Call IncrementPrintArray(APrintArr, vorshoh, fntStandard, False, True, 70, 45)
                        Call IncrementPrintArray(APrintArr, vorssef, fntStandard, False, True, 210, 45)
                        Call IncrementPrintArray(APrintArr, vorsszu, fntStandard, False, True, 280, 45)
                        Call IncrementPrintArray(APrintArr, vorstef, fntStandard, False, True, 350, 45)
                        Call IncrementPrintArray(APrintArr, vorstzu, fntStandard, False, True, 420, 45)
                        Call IncrementPrintArray(APrintArr, "La dernière section listée a été entrée manuellement!   -> Veuillez vérifier les valeurs!", fntItalic, False, True, 0, 46)
                    Else
                        ' For other products i is anzbr + 1 after the width loop, so the manual
                        ' section lands right below the last width row: anzbr = 4 puts it in row
                        ' 47 and the warning in row 48. With anzbr = 0 the loop leaves i at 1, and
                        ' the row becomes 43.
                        Call IncrementPrintArray(APrintArr, vorsbrei, fntStandard, False, True, 0, 42 + i)
                        Call IncrementPrintArray(APrintArr, vorshoh, fntStandard, False, True, 70, 42 + i)
                        Call IncrementPrintArray(APrintArr, vorssef, fntStandard, False, True, 210, 42 + i)
                        Call IncrementPrintArray(APrintArr, vorsszu, fntStandard, False, True, 280, 42 + i)
                        Call IncrementPrintArray(APrintArr, vorstef, fntStandard, False, True, 350, 42 + i)
                        Call IncrementPrintArray(APrintArr, vorstzu, fntStandard, False, True, 420, 42 + i)
                        Call IncrementPrintArray(APrintArr, vorski, fntStandard, False, True, 490, 42 + i)
                        Call IncrementPrintArray(APrintArr, vorsbh, fntStandard, False, True, 560, 42 + i)
                        Call IncrementPrintArray(APrintArr, "La dernière section listée a été entrée manuellement!   -> Veuillez vérifier les valeurs!", fntItalic, False, True, 0, 43 + i)
                    End If

                End If

            Else
                ' Serviceability rows show only the width, the height and Weff with 0 decimals;
                ' the stress columns stay empty.
                If vProdukt <> "P" Then


                    vBreite = vStartBreite
                    For i = 1 To anzbr


                        Call IncrementPrintArray(APrintArr, vBreite, fntStandard, False, True, 0, 42 + i)
                        Call IncrementPrintArray(APrintArr, ahdrck(i), fntStandard, False, True, 70, 42 + i)
                        Call IncrementPrintArray(APrintArr, FormatNumber(aWeff(i), 0, , , TriState.True), fntStandard, False, True, 140, 42 + i)
                        vBreite = vBreite + vBreitensprung
                    Next i
                Else
                    'Sonderbreite, also berechnet
                    i = 1
                    ' P products again get a single Divers row 42 built from entry 1.
                    Call IncrementPrintArray(APrintArr, "Divers", fntStandard, False, True, 0, 42)
                    Call IncrementPrintArray(APrintArr, ahdrck(i), fntStandard, False, True, 70, 42)
                    Call IncrementPrintArray(APrintArr, FormatNumber(aWeff(i), 0, , , TriState.True), fntStandard, False, True, 140, 42)

                    If vBaustoffGew = "GFP Standard" Or vBaustoffGew = "GFP individuell" Then 'GFP Aufbau anzeigem
                        For n = 0 To 6
                            If GFPAufbau(n) <> 0 Then
                                aGFPLagenAufbau(n) = GFPLagen(n) & " =" & Str(GFPAufbau(n)) & " mm  "
                            End If
                        Next n

                        Call IncrementPrintArray(APrintArr, "-> Composition de bas en haut (L=pli longitudinal, Q=pli transversal)", fntStandard, False, True, 0, 43)
                        Call IncrementPrintArray(APrintArr, "-> " & aGFPLagenAufbau(0) & aGFPLagenAufbau(1) & aGFPLagenAufbau(2) & aGFPLagenAufbau(3) & aGFPLagenAufbau(4) & aGFPLagenAufbau(5) & aGFPLagenAufbau(6), fntStandard, False, True, 0, 44)


                    End If

                End If

                ' In the serviceability check the manual section shows the Weff text from Form2
                ' instead of the stresses. Its rows follow the same placement rules as in the
                ' strength check.
                If vorsbrei * vorshoh <> 0 Then
                    If vProdukt = "P" Then
                        Call IncrementPrintArray(APrintArr, "Divers", fntStandard, False, True, 0, 45)
                        Call IncrementPrintArray(APrintArr, vorshoh, fntStandard, False, True, 70, 45)
                        Call IncrementPrintArray(APrintArr, vorswef, fntStandard, False, True, 140, 45)
                        Call IncrementPrintArray(APrintArr, "La dernière section listée a été entrée manuellement! -> Veuillez vérifier les valeurs!", fntItalic, False, True, 0, 46)


                    Else
                        Call IncrementPrintArray(APrintArr, vorsbrei, fntStandard, False, True, 0, 42 + i)
                        Call IncrementPrintArray(APrintArr, vorshoh, fntStandard, False, True, 70, 42 + i)
                        Call IncrementPrintArray(APrintArr, vorswef, fntStandard, False, True, 140, 42 + i)
                        Call IncrementPrintArray(APrintArr, "La dernière section listée a été entrée manuellement! -> Veuillez vérifier les valeurs!", fntItalic, False, True, 0, 43 + i)


                    End If
                End If
            End If

            '#51
            Call IncrementPrintArray(APrintArr, "Valeurs de calcul", fntBold, False, True, 0, 54)

            ' Design values occupy rows 55 to 58 in three column pairs: 0/80, 250/330 and 500/580.
            ' The numeric results are formatted, while fm,d, fv,d and Eta w print the Form2 text
            ' unchanged.
            If Nachweis = "Tragwiderstand" Then

                Call IncrementPrintArray(APrintArr, "Mmax: ", fntNine, False, True, 0, 55)
                Call IncrementPrintArray(APrintArr, FormatNumber(vpmmax, 2, , , TriState.True) & " kNm", fntNine, False, True, 80, 55)
                Call IncrementPrintArray(APrintArr, "DEJmax: ", fntNine, False, True, 250, 55)
                Call IncrementPrintArray(APrintArr, FormatNumber(vpdejm, 2, , , TriState.True) & " kNm3", fntNine, False, True, 330, 55)
                Call IncrementPrintArray(APrintArr, "fm,d: ", fntNine, False, True, 500, 55)
                Call IncrementPrintArray(APrintArr, vpsig & " N/mm2", fntNine, False, True, 580, 55)

                Call IncrementPrintArray(APrintArr, "Mmin: ", fntNine, False, True, 0, 56)
                Call IncrementPrintArray(APrintArr, FormatNumber(vpmmin, 2, , , TriState.True) & " kNm", fntNine, False, True, 80, 56)
                Call IncrementPrintArray(APrintArr, "DEJp-f: ", fntNine, False, True, 250, 56)
                Call IncrementPrintArray(APrintArr, FormatNumber(vpdejk, 2, , , TriState.True) & " kNm3", fntNine, False, True, 330, 56)
                Call IncrementPrintArray(APrintArr, "fv,d: ", fntNine, False, True, 500, 56)
                Call IncrementPrintArray(APrintArr, vptau & " N/mm2", fntNine, False, True, 580, 56)

                Call IncrementPrintArray(APrintArr, "Vmax: ", fntNine, False, True, 0, 57)
                Call IncrementPrintArray(APrintArr, FormatNumber(vpvmax, 2, , , TriState.True) & " kN", fntNine, False, True, 80, 57)
                Call IncrementPrintArray(APrintArr, "Eta w: ", fntNine, False, True, 250, 57)
                Call IncrementPrintArray(APrintArr, vpeta, fntNine, False, True, 330, 57)
                Call IncrementPrintArray(APrintArr, "Module-E: ", fntNine, False, True, 500, 57)
                Call IncrementPrintArray(APrintArr, FormatNumber(vpem, 0, , , TriState.True) & " N/mm2", fntNine, False, True, 580, 57)

                Call IncrementPrintArray(APrintArr, "Vmin: ", fntNine, False, True, 0, 58)
                Call IncrementPrintArray(APrintArr, FormatNumber(vpvmin, 2, , , TriState.True) & " kN", fntNine, False, True, 80, 58)


            Else
                ' The serviceability check puts the modulus in row 55 instead of fm,d, puts the
                ' deflection limit vpwzu in row 56 instead of fv,d, and adds the creep value in
                ' row 58.
                Call IncrementPrintArray(APrintArr, "Mmax: ", fntNine, False, True, 0, 55)
                Call IncrementPrintArray(APrintArr, FormatNumber(vpmmax, 2, , , TriState.True) & " kNm", fntNine, False, True, 80, 55)
                Call IncrementPrintArray(APrintArr, "DEJmax: ", fntNine, False, True, 250, 55)
                Call IncrementPrintArray(APrintArr, FormatNumber(vpdejm, 2, , , TriState.True) & " kNm3", fntNine, False, True, 330, 55)
                Call IncrementPrintArray(APrintArr, "Module-E: ", fntNine, False, True, 500, 55)
                Call IncrementPrintArray(APrintArr, FormatNumber(vpem, 0, , , TriState.True) & " N/mm2", fntNine, False, True, 580, 55)


                Call IncrementPrintArray(APrintArr, "Mmin: ", fntNine, False, True, 0, 56)
                Call IncrementPrintArray(APrintArr, FormatNumber(vpmmin, 2, , , TriState.True) & " kNm", fntNine, False, True, 80, 56)
                Call IncrementPrintArray(APrintArr, "DEJ p-f: ", fntNine, False, True, 250, 56)
                Call IncrementPrintArray(APrintArr, FormatNumber(vpdejk, 2, , , TriState.True) & " kNm3", fntNine, False, True, 330, 56)
                Call IncrementPrintArray(APrintArr, "W,d:", fntNine, False, True, 500, 56)
                Call IncrementPrintArray(APrintArr, vpwzu, fntNine, False, True, 580, 56)

                Call IncrementPrintArray(APrintArr, "Vmax: ", fntNine, False, True, 0, 57)
                Call IncrementPrintArray(APrintArr, FormatNumber(vpvmax, 2, , , TriState.True) & " kN", fntNine, False, True, 80, 57)
                Call IncrementPrintArray(APrintArr, "Eta w: ", fntNine, False, True, 250, 57)
                Call IncrementPrintArray(APrintArr, vpeta, fntNine, False, True, 330, 57)

                Call IncrementPrintArray(APrintArr, "Vmin: ", fntNine, False, True, 0, 58)
                Call IncrementPrintArray(APrintArr, FormatNumber(vpvmin, 2, , , TriState.True) & " kN", fntNine, False, True, 80, 58)

                Call IncrementPrintArray(APrintArr, "Fluage: ", fntNine, False, True, 250, 58)
                Call IncrementPrintArray(APrintArr, vpkrie, fntNine, False, True, 330, 58)

                ' Only the Unchecked state prints this warning; the Checked and Indeterminate
                ' states print nothing.
                If Form2.Check1.CheckState = CheckState.Unchecked Then Call IncrementPrintArray(APrintArr, "Attention: La déformation du porte-à-faux n'a pas été considérée!", fntNine, False, True, 0, 60)
            End If


            ' vpker and Kipphalt are printed independently: vpker in row 59 at column 0, and
            ' Kipphalt in row 58 at column 500, which is free in both check types. The nested Else
            ' only separates the cases where one of them is 0 or less; in every case each value
            ' appears exactly when it is above 0.
            If vpker > 0 And Kipphalt > 0 Then
                Call IncrementPrintArray(APrintArr, "Pas: ", fntNine, False, True, 0, 59)
                Call IncrementPrintArray(APrintArr, vpker & " mm", fntNine, False, True, 80, 59)

                Call IncrementPrintArray(APrintArr, "Stabilisateur:", fntNine, False, True, 500, 58)
                Call IncrementPrintArray(APrintArr, FormatNumber(Kipphalt, 2, , , TriState.True) & " m", fntNine, False, True, 580, 58)

            Else
                If vpker > 0 Then
                    Call IncrementPrintArray(APrintArr, "Pas: ", fntNine, False, True, 0, 59)
                    Call IncrementPrintArray(APrintArr, vpker & " mm", fntNine, False, True, 80, 59)
                Else
                    If Kipphalt > 0 Then
                        Call IncrementPrintArray(APrintArr, "Stabilisateur:", fntNine, False, True, 500, 58)
                        Call IncrementPrintArray(APrintArr, FormatNumber(Kipphalt, 2, , , TriState.True) & " m", fntNine, False, True, 580, 58)
                    End If
                End If
            End If

            ' The footer takes rows 60 to 62. The timestamp on its last row uses HH, the 24-hour
            ' hour, so 14:05 prints as 14:05.
            Call IncrementPrintArray(APrintArr, vpLizenznehmerAdresse, fntItalic, False, True, 0, 60)
            ' The timestamp on the next row is taken from Now while the array is built, before the
            ' print dialog opens, so it records when the sheet was assembled.
            Call IncrementPrintArray(APrintArr, "Les développeurs déclinent toutes responsabilité en relation avec l'utilisation de ce logiciel. Copyr: Exemple Bois SA, Ver 6.0/C6a", fntNarrow, False, True, 0, 61)

            '2. Zeile:
            Call IncrementPrintArray(APrintArr, "Autres informations: Exemple Bois SA, Rue Exemple 1, CH-9999 Exempleville, www.exemple-bois.example     " & Now.ToString("dd.MM.yy HH:mm"), fntNarrow, False, True, 0, 62)


            ' The finished array is handed to a new TextDocument, and MyDoc_PrintPage is attached
            ' as its PrintPage handler. Assigning the document to the dialog means the printer
            ' chosen there applies to it.
            Dim vDocument As New TextDocument(APrintArr)
            AddHandler vDocument.PrintPage, AddressOf MyDoc_PrintPage
            Dim pd As New PrintDialog()



            pd.Document = vDocument

            Dim result As DialogResult = pd.ShowDialog()

            ' Printing happens only on OK. Cancelling or closing the dialog discards the sheet,
            ' and the next click builds it again from scratch.
            If result = DialogResult.OK Then
                vDocument.Print()
            End If

        End If


        ' Sheet for every norm other than SIA. It follows the same row and coordinate layout as
        ' the SIA block. The differences are the deflection-limit text, the service prefix, the
        ' snow row label, a few French wordings and the text at the end of the disclaimer line.
        If vNorm <> "SIA" Then

            ' Reads the same Form2 fields and result arrays as the SIA block, for the same case
            ' GB.
            vpjx = Form2.Text2.Text
            vpsig = Form2.Text3.Text
            vpem = Form2.Text4.Text
            vptau = Form2.Text5.Text
            vpmmin = Mminimal(GB)
            vpeta = Form2.Text7.Text
            ' For the Komfort check the limit is an absolute deflection: Text9 = "10" prints as
            ' "10 mm". Any other check prints a span ratio such as "l/300".
            If Nachweis = "Komfort" Then
                vpwzu = Form2.Text9.Text & " mm"
            Else
                vpwzu = "l/" & Form2.Text9.Text
            End If
            vpvmax = Vmaximal(GB)
            vpmmax = Mmaximal(GB)
            vpdejm = DEJmaximal(GB)
            vpdejk = DEJKragmaximal(GB)
            vpvmin = Vminimal(GB)
            vpkrie = Form2.Text15.Text
            vpker = Form2.Text20.Text
            ' Non-numeric or empty entries become 0, which later hides the manual row through the
            ' product test.
            If IsNumeric(Form2.Text21.Text) Then vorsbrei = Form2.Text21.Text Else vorsbrei = 0
            If IsNumeric(Form2.Text22.Text) Then vorshoh = Form2.Text22.Text Else vorshoh = 0
            vorswef = Form2.Label42.Text
            vorssef = Form2.Label43.Text
            vorsszu = Form2.Label44.Text
            vorstef = Form2.Label45.Text
            vorstzu = Form2.Label46.Text
            vorski = Form2.Label47.Text
            vorsbh = Form2.Label48.Text

            If Nachweis = "Tragwiderstand" Then
                vpNachweis = NachweisFranz


            Else
                ' The service prefix here has no colon: "Apt.au service " followed by the check
                ' name.
                vpNachweis = "Apt.au service " & NachweisFranz
            End If


            ' Dimension labels: slot 0 only with a left cantilever, slots 1 to AnzF for the spans,
            ' and slot AnzF + 1 for the right cantilever through the loop counter's exit value.
            If LKrag(1) > 0 Then
                aLang(0) = FormatNumber(LKrag(1), 2, , , TriState.True)
                aFeldname(0) = "P-f ga"
            End If

            For i = 1 To AnzF
                If L(i) <> 0 Then
                    aLang(i) = FormatNumber(L(i), 2, , , TriState.True)
                    aFeldname(i) = i
                Else
                    aLang(i) = ""
                    aFeldname(i) = ""
                End If
            Next i

            If LKrag(2) > 0 Then
                aLang(i) = FormatNumber(LKrag(2), 2, , , TriState.True)
                aFeldname(i) = "P-f dr"
            End If

            ' One reaction string and one moment string per support, AnzF + 1 of each.
            For i = 1 To AnzF + 1
                aAV(i) = FormatNumber(AV(GB, i), 2, , , TriState.True)
                aM(i) = FormatNumber(M(GB, i), 2, , , TriState.True)
            Next i

            ' Same material table as in the SIA block. A material code added to only one chain
            ' leaves the other sheet with the previous click's product name, row count and widths.
            If vBaustoffGew = "VH_C24" Then anzbr = vGwBAnz(1) : vproduct = "Bois massif C24" : vStartBreite = 100 : vBreitensprung = 20
            If vBaustoffGew = "VH_C16" Then anzbr = vGwBAnz(2) : vproduct = "Bois massif C16" : vStartBreite = 100 : vBreitensprung = 20
            If vBaustoffGew = "VH_manuell" Then anzbr = vGwBAnz(3) : vproduct = "Bois massif (valeur manuelle)" : vStartBreite = 100 : vBreitensprung = 20
            If vBaustoffGew = "BaSH_C24" Then anzbr = vGwBAnz(4) : vproduct = "Bois massif reconstitué C24" : vStartBreite = 100 : vBreitensprung = 20
            If vBaustoffGew = "GL24h" Then anzbr = vGwBAnz(5) : vproduct = "BLC GL24h" : vStartBreite = 100 : vBreitensprung = 20
            If vBaustoffGew = "GL28h" Then anzbr = vGwBAnz(6) : vproduct = "BLC GL28h" : vStartBreite = 100 : vBreitensprung = 20
            If vBaustoffGew = "BSH_manuell" Then anzbr = vGwBAnz(7) : vproduct = "BLC (valeur manuelle)" : vStartBreite = 100 : vBreitensprung = 20
            If vBaustoffGew = "KVH_C24" Then anzbr = vGwBAnz(8) : vproduct = "BMA C24" : vStartBreite = 100 : vBreitensprung = 20

            If vBaustoffGew = "Rahmenbaukanteln_GL20h" Then anzbr = vGwBAnz(9) : vproduct = "Ossature GL20h" : vStartBreite = 60 : vBreitensprung = 20
            If vBaustoffGew = "MHP" Then anzbr = vGwBAnz(10) : vproduct = "Panneau monopli" : vStartBreite = 1000 : vBreitensprung = 0
            If vBaustoffGew = "MHP Manuell" Then anzbr = vGwBAnz(11) : vproduct = "panneau monopli (valeur manuelle)" : vStartBreite = 1000 : vBreitensprung = 0
            If vBaustoffGew = "GFP Standard" Then anzbr = vGwBAnz(12) : vproduct = "CLT Standard" : vStartBreite = 1000 : vBreitensprung = 0
            If vBaustoffGew = "GFP individuell" Then anzbr = vGwBAnz(13) : vproduct = "CLT individuelle" : vStartBreite = 1000 : vBreitensprung = 0


            ' The leading action names here have no trailing space, and neither does "Autres"
            ' among the accompanying ones. With flags 2 and 3 set, the row reads "Neige Autres".
            If Val(aqLast(2, 2, 0)) = 1 Then vLeiteinwirkung = "Charge utile"
            If Val(aqLast(2, 2, 0)) = 2 Then vLeiteinwirkung = "Neige"
            If Val(aqLast(2, 2, 0)) = 3 Then vLeiteinwirkung = "Autres"

            If Val(aqLast(2, 2, 1)) = 1 Then vBegleit1 = "Charge utile " Else vBegleit1 = ""
            If Val(aqLast(2, 2, 2)) = 1 Then vBegleit2 = "Neige " Else vBegleit2 = ""
            If Val(aqLast(2, 2, 3)) = 1 Then vBegleit3 = "Autres" Else vBegleit3 = ""


            ' Fallback text, without a trailing space, when no accompanying action is flagged.
            If vBegleit1 = "" And vBegleit2 = "" And vBegleit3 = "" Then vBegleit1 = "Aucun"

            ' A separate local array for this sheet, new on each click, with 301 slots.
            Dim BPrintArr(300) As Zeile 'gehört zum BPruckbereich 
            Dim getin As Integer

            getin = 0
            Call _Count(True)


            ' The title in row 0 needs the product name already set by the material chain above.
            Call IncrementPrintArray(BPrintArr, BauteilFranz & " de " & vproduct, New Font("Arial", 16, FontStyle.Bold), False, True, 0, 0)

            Call IncrementPrintArray(BPrintArr, "Objet:", fntStandard, False, True, 0, 3)

            Call IncrementPrintArray(BPrintArr, Objekt1, fntStandard, False, True, 100, 3)
            Call IncrementPrintArray(BPrintArr, Objekt2, fntStandard, False, True, 100, 4)
            Call IncrementPrintArray(BPrintArr, Objekt3, fntStandard, False, True, 100, 5)


            Call IncrementPrintArray(BPrintArr, "Preuve: ", fntNine, False, True, 0, 7)    'Preuve:
            Call IncrementPrintArray(BPrintArr, vpNachweis, fntNine, False, True, 100, 7) 'Preuve:
            Call IncrementPrintArray(BPrintArr, "Charge prédominante: " & vLeiteinwirkung, fntNine, False, True, 300, 7)
            Call IncrementPrintArray(BPrintArr, "Charge concomitante: " & vBegleit1 & vBegleit2 & vBegleit3, fntNine, False, True, 500, 7)

            vlang = 0
            For i = 1 To AnzF
                vlang = vlang + L(i)
            Next i

            vlang = vlang + LKrag(1) + LKrag(2)

            ' Same horizontal scale as in the SIA block: 9080 / vPrtSizeKorr spread over the total
            ' length.
            vxeinh = 9080 / vPrtSizeKorr / vlang

            Call IncrementPrintArray(BPrintArr, New Pen(Color.Black, 2), True, False, 680 / vPrtSizeKorr, 4380 / vPrtSizeKorr, False, 9760 / vPrtSizeKorr, 4400 / vPrtSizeKorr)

            If LKrag(1) > 0 Then
                vx = 680 / vPrtSizeKorr + LKrag(1) * vxeinh
            Else
                vx = 680 / vPrtSizeKorr
            End If

            For i = 1 To AnzF
                Call IncrementPrintArray(BPrintArr, New Pen(Color.Black, 2), True, False, vx, 4400 / vPrtSizeKorr, False, vx, 4500 / vPrtSizeKorr)
                vx = vx + L(i) * vxeinh
            Next i

            Call IncrementPrintArray(BPrintArr, New Pen(Color.Black, 2), True, False, vx, 4400 / vPrtSizeKorr, False, vx, 4500 / vPrtSizeKorr)

            ' Field start positions for placing loads. aaufl(0) changes only when a left
            ' cantilever exists.
            If LKrag(1) > 0 Then
                vx = 680 / vPrtSizeKorr + LKrag(1) * vxeinh
                aaufl(0) = 680 / vPrtSizeKorr


            Else
                vx = 680 / vPrtSizeKorr

            End If

            For i = 1 To AnzF

                aaufl(i) = vx       'wegen Flächenlasten von Oben


                vx = vx + L(i) * vxeinh

            Next i

            ' The end of the last span, used as the start for loads on field AnzF + 1.
            aaufl(i) = vx

            If LKrag(2) > 0 Then

                aaufl(i) = vx
            End If

            ' Red uniform-load line, with its value beside the beam end.
            If LGleichWert(GB) > 0 Then

                Call IncrementPrintArray(BPrintArr, New Pen(Color.Red, 4), True, False, 680 / vPrtSizeKorr, 4250 / vPrtSizeKorr, False, 9760 / vPrtSizeKorr, 4250 / vPrtSizeKorr)

                Call IncrementPrintArray(BPrintArr, " " & FormatNumber(LGleichWert(GB), 2, , , TriState.True) & " kN/m1", fntNine, True, False, 9850 / vPrtSizeKorr, 4250 / vPrtSizeKorr)

            End If

            ' Whole-field loads follow the same length rule: field 0 is the left cantilever and
            ' fields above AnzF the right one.
            For i = 1 To AnzL(GB)

                If LTyp(GB, i) = 2 Then
                    'Flächenlasten
                    vx = LFeld(GB, i)

                    If LFeld(GB, i) = 0 Then länge = LKrag(1) Else länge = L(vx)

                    If LFeld(GB, i) > AnzF Then länge = LKrag(2)


                    Call IncrementPrintArray(BPrintArr, New Pen(Color.Blue, 2), True, False, aaufl(vx), 4120 / vPrtSizeKorr, False, aaufl(vx) + länge * vxeinh, 4120 / vPrtSizeKorr)
                    Call IncrementPrintArray(BPrintArr, i, fntNine, True, False, aaufl(vx) + 10, 3800 / vPrtSizeKorr)               'Kennzeichnung
                End If

            Next i


            'Horizontale Lasten
            For i = 1 To AnzL(GB)
                ' Vertical strokes for type 1 loads, at LLage from the start of their field.
                If LTyp(GB, i) = 1 Then
                    vx = (LFeld(GB, i))     'weil oben eh schon aaufl(n+1) hat für die berechnung
                    Call IncrementPrintArray(BPrintArr, New Pen(Color.Blue, 2), True, False, aaufl(vx) + LLage(GB, i) * vxeinh, 4120 / vPrtSizeKorr, False, aaufl(vx) + LLage(GB, i) * vxeinh, 3600 / vPrtSizeKorr)
                    Call IncrementPrintArray(BPrintArr, i, fntNine, True, False, aaufl(vx) + LLage(GB, i) * vxeinh + 12, 3800 / vPrtSizeKorr)               'Kennzeichnung
                End If
            Next i

            For i = 1 To AnzL(GB)
                ' Partial loads, drawn from LLage over LBreite.
                If LTyp(GB, i) = 3 Then
                    vx = (LFeld(GB, i))
                    Call IncrementPrintArray(BPrintArr, New Pen(Color.Blue, 2), True, False, aaufl(vx) + LLage(GB, i) * vxeinh, 4120 / vPrtSizeKorr, False, aaufl(vx) + (LLage(GB, i) + LBreite(GB, i)) * vxeinh, 4120 / vPrtSizeKorr)
                    Call IncrementPrintArray(BPrintArr, i, fntNine, True, False, aaufl(vx) + LLage(GB, i) * vxeinh + 10, 3800 / vPrtSizeKorr)               'Kennzeichnung
                End If
            Next i


            For i = 1 To AnzL(GB)
                If LTyp(GB, i) = 4 Then
                    vx = (LFeld(GB, i))

                    If LFeld(GB, i) = 0 Then länge = LKrag(1) Else länge = L(vx)
                    If LFeld(GB, i) > AnzF Then länge = LKrag(2)

                    ' For the first load this test reads index 0 of LTyp and LWert2. When the
                    ' scale is kept, the left side of this trapezoid has the same height as the
                    ' right side of the previous one, so adjoining trapezoids meet at a single
                    ' point.
                    If LTyp(GB, i - 1) <> 4 Or LWert1(GB, i) <> LWert2(GB, i - 1) Then vy = 300 / vPrtSizeKorr / ((LWert1(GB, i) + LWert2(GB, i)) / 2)

                    'Linke Linie
                    Call IncrementPrintArray(BPrintArr, New Pen(Color.Blue, 2), True, False, aaufl(vx), 4120 / vPrtSizeKorr, False, aaufl(vx), 4120 / vPrtSizeKorr - LWert1(GB, i) * vy)


                    'Rechte Linie
                    Call IncrementPrintArray(BPrintArr, New Pen(Color.Blue, 2), True, False, (aaufl(vx) + länge * vxeinh), 4120 / vPrtSizeKorr, False, aaufl(vx) + länge * vxeinh, 4120 / vPrtSizeKorr - LWert2(GB, i) * vy)
                    'Obere Linie
                    Call IncrementPrintArray(BPrintArr, New Pen(Color.Blue, 2), True, False, aaufl(vx), 4120 / vPrtSizeKorr - LWert1(GB, i) * vy, False, aaufl(vx) + länge * vxeinh, 4120 / vPrtSizeKorr - LWert2(GB, i) * vy)

                    'Untere Linie
                    Call IncrementPrintArray(BPrintArr, New Pen(Color.Blue, 2), True, False, aaufl(vx), 4120 / vPrtSizeKorr, False, aaufl(vx) + länge * vxeinh, 4120 / vPrtSizeKorr)

                    Call IncrementPrintArray(BPrintArr, i, fntNine, True, False, aaufl(vx) + 20, 3800 / vPrtSizeKorr)               'Kennzeichnung
                End If
            Next i

            If LKrag(1) > 0 Then
                vx = 680 / vPrtSizeKorr + LKrag(1) * vxeinh
            Else
                vx = 680 / vPrtSizeKorr
            End If

            ' Reaction values per support at y 4550; support moments appear only at restrained
            ' ends.
            For i = 1 To AnzF + 1

                Call IncrementPrintArray(BPrintArr, aAV(i), fntNine, True, False, vx - 150 / vPrtSizeKorr, 4550 / vPrtSizeKorr)                    'Auflagerkraft

                If RL = 1 And i = 1 Then Call IncrementPrintArray(BPrintArr, aM(i), fntNine, True, False, vx - 150 / vPrtSizeKorr, 4750 / vPrtSizeKorr)
                If RR = 1 And i = AnzF + 1 Then Call IncrementPrintArray(BPrintArr, aM(i), fntNine, True, False, vx - 150 / vPrtSizeKorr, 4750 / vPrtSizeKorr)

                vx = vx + L(i) * vxeinh

            Next i

            Call IncrementPrintArray(BPrintArr, "  Réaction", fntNine, True, False, 10000 / vPrtSizeKorr, 4550 / vPrtSizeKorr)
            If RL = 1 Or RR = 1 Then Call IncrementPrintArray(BPrintArr, " Mes. encastrée", fntNine, True, False, 10000 / vPrtSizeKorr, 4750 / vPrtSizeKorr)   'Einspannung

            '2. Diagramm Belastung
            vlang = 0
            ' The dimension sketch recomputes the same scale from the same inputs.
            For i = 1 To AnzF
                vlang = vlang + L(i)
            Next i
            vlang = vlang + LKrag(1) + LKrag(2)

            vxeinh = 9080 / vPrtSizeKorr / vlang

            Call IncrementPrintArray(BPrintArr, Pens.Black, True, False, 680 / vPrtSizeKorr, 2900 / vPrtSizeKorr, False, 9760 / vPrtSizeKorr, 2900 / vPrtSizeKorr)

            If LKrag(1) > 0 Then
                vx = 680 / vPrtSizeKorr + LKrag(1) * vxeinh
            Else
                vx = 680 / vPrtSizeKorr
            End If

            Call IncrementPrintArray(BPrintArr, Pens.Black, True, False, 680 / vPrtSizeKorr, 2700 / vPrtSizeKorr, False, 680 / vPrtSizeKorr, 3100 / vPrtSizeKorr)

            Call IncrementPrintArray(BPrintArr, Pens.Black, True, False, 730 / vPrtSizeKorr, 2800 / vPrtSizeKorr, False, 630 / vPrtSizeKorr, 3000 / vPrtSizeKorr)


            For i = 1 To AnzF

                Call IncrementPrintArray(BPrintArr, Pens.Black, True, False, vx, 2700 / vPrtSizeKorr, False, vx, 3100 / vPrtSizeKorr)

                Call IncrementPrintArray(BPrintArr, Pens.Black, True, False, vx + 50 / vPrtSizeKorr, 2800 / vPrtSizeKorr, False, vx - 50 / vPrtSizeKorr, 3000 / vPrtSizeKorr)

                vx = vx + L(i) * vxeinh

            Next i


            Call IncrementPrintArray(BPrintArr, Pens.Black, True, False, vx, 2700 / vPrtSizeKorr, False, vx, 3100 / vPrtSizeKorr)

            Call IncrementPrintArray(BPrintArr, Pens.Black, True, False, vx + 50 / vPrtSizeKorr, 2800 / vPrtSizeKorr, False, vx - 50 / vPrtSizeKorr, 3000 / vPrtSizeKorr)

            Call IncrementPrintArray(BPrintArr, Pens.Black, True, False, 9760 / vPrtSizeKorr, 2700 / vPrtSizeKorr, False, 9760 / vPrtSizeKorr, 3100 / vPrtSizeKorr)

            Call IncrementPrintArray(BPrintArr, Pens.Black, True, False, 9810 / vPrtSizeKorr, 2800 / vPrtSizeKorr, False, 9710 / vPrtSizeKorr, 3000 / vPrtSizeKorr)


            ' The cantilever and span lengths are centred on their segments, with an offset of
            ' 280, and 250 for the right cantilever.
            If LKrag(1) > 0 Then

                vx = 680 / vPrtSizeKorr + LKrag(1) * vxeinh / 2 - 280 / vPrtSizeKorr
                Call IncrementPrintArray(BPrintArr, aLang(0), fntNine, True, False, vx, 3000 / vPrtSizeKorr)

                vx = 680 / vPrtSizeKorr + LKrag(1) * vxeinh

            Else
                vx = 680 / vPrtSizeKorr
            End If


            For i = 1 To AnzF
                Call IncrementPrintArray(BPrintArr, aLang(i), fntNine, True, False, vx + L(i) * vxeinh / 2 - 280 / vPrtSizeKorr, 3000 / vPrtSizeKorr)
                vx = vx + L(i) * vxeinh
            Next i

            If LKrag(2) > 0 Then
                Call IncrementPrintArray(BPrintArr, aLang(i), fntNine, True, False, vx + LKrag(2) * vxeinh / 2 - 250 / vPrtSizeKorr, 3000 / vPrtSizeKorr)
            End If


            '----------------------------------Ausgabe der Gleichlast

            Call IncrementPrintArray(BPrintArr, "Charge répartie sur tous les champs", fntBold, False, True, 0, 19)
            ' Uniform-load table headings; on this sheet the factor column reads "Coeff.de.
            ' charge".
            Call IncrementPrintArray(BPrintArr, "Genre de charge", fntNine, False, True, 0, 20)
            Call IncrementPrintArray(BPrintArr, "Entrée", fntNine, False, True, 200, 20)
            Call IncrementPrintArray(BPrintArr, "Horizontale", fntNine, False, True, 300, 20)
            Call IncrementPrintArray(BPrintArr, "Coeff.de. charge", fntNine, False, True, 400, 20)
            Call IncrementPrintArray(BPrintArr, "Valeur de calcul", fntNine, False, True, 500, 20)
            ' Component rows are counted by getin from row 21, in the same order and from the same
            ' aqLast slots as on the SIA sheet.
            If aLGleichEigen(GB) > 0 Then
                Call IncrementPrintArray(BPrintArr, "Poids propre", fntNine, False, True, 0, 21)
                Call IncrementPrintArray(BPrintArr, "gk = " & FormatNumber(aqLast(2, 2, 6), 2, , , TriState.True), fntNine, False, True, 200, 21)
                Call IncrementPrintArray(BPrintArr, FormatNumber(aLGleichEigen(GB) / Val(aqLast(2, 2, 8)), 2, , , TriState.True), fntNine, False, True, 300, 21)
                Call IncrementPrintArray(BPrintArr, FormatNumber(aqLast(2, 2, 8), 2, , , TriState.True), fntNine, False, True, 400, 21)
                Call IncrementPrintArray(BPrintArr, "g'd = " & FormatNumber(aLGleichEigen(GB), 2, , , TriState.True) & " kN/m1", fntNine, False, True, 500, 21)
                getin = getin + 1
            End If

            If aLGleichAufl(GB) > 0 Then
                Call IncrementPrintArray(BPrintArr, "Surcharge", fntNine, False, True, 0, 21 + getin)
                Call IncrementPrintArray(BPrintArr, "gk = " & FormatNumber(aqLast(2, 2, 11), 2, , , TriState.True), fntNine, False, True, 200, 21 + getin)
                Call IncrementPrintArray(BPrintArr, FormatNumber(aLGleichAufl(GB) / Val(aqLast(2, 2, 13)), 2, , , TriState.True), fntNine, False, True, 300, 21 + getin)
                Call IncrementPrintArray(BPrintArr, FormatNumber(aqLast(2, 2, 13), 2, , , TriState.True), fntNine, False, True, 400, 21 + getin)
                Call IncrementPrintArray(BPrintArr, "g'd = " & FormatNumber(aLGleichAufl(GB), 2, , , TriState.True) & " kN/m1", fntNine, False, True, 500, 21 + getin)
                getin = getin + 1
            End If
            If aLGleichNutz(GB) > 0 Then
                Call IncrementPrintArray(BPrintArr, "Charge utile", fntNine, False, True, 0, 21 + getin)
                Call IncrementPrintArray(BPrintArr, "qk = " & FormatNumber(aqLast(2, 2, 17), 2, , , TriState.True), fntNine, False, True, 200, 21 + getin)
                Call IncrementPrintArray(BPrintArr, FormatNumber(aLGleichNutz(GB) / Val(aqLast(2, 2, 19)), 2, , , TriState.True), fntNine, False, True, 300, 21 + getin)
                Call IncrementPrintArray(BPrintArr, FormatNumber(aqLast(2, 2, 19), 2, , , TriState.True), fntNine, False, True, 400, 21 + getin)
                Call IncrementPrintArray(BPrintArr, "q'd = " & FormatNumber(aLGleichNutz(GB), 2, , , TriState.True) & " kN/m1", fntNine, False, True, 500, 21 + getin)
                getin = getin + 1
            End If
            If aLGleichSchnee(GB) > 0 Then
                ' This sheet's snow row appends aqLast slot 32 after "Z=" as raw text, following
                ' the altitude from slot 21.
                Call IncrementPrintArray(BPrintArr, "Charge de neige à " & Str(aqLast(2, 2, 21)) & " msm Z=" & aqLast(2, 2, 32), fntNine, False, True, 0, 21 + getin)
                Call IncrementPrintArray(BPrintArr, "qk = " & FormatNumber(aqLast(2, 2, 24), 2, , , TriState.True), fntNine, False, True, 200, 21 + getin)
                Call IncrementPrintArray(BPrintArr, FormatNumber(aLGleichSchnee(GB) / Val(aqLast(2, 2, 26)), 2, , , TriState.True), fntNine, False, True, 300, 21 + getin)
                Call IncrementPrintArray(BPrintArr, FormatNumber(aqLast(2, 2, 26), 2, , , TriState.True), fntNine, False, True, 400, 21 + getin)
                Call IncrementPrintArray(BPrintArr, "q'd = " & FormatNumber(aLGleichSchnee(GB), 2, , , TriState.True) & " kN/m1", fntNine, False, True, 500, 21 + getin)
                getin = getin + 1
            End If
            If aLGleichAndere(GB) > 0 Then
                Call IncrementPrintArray(BPrintArr, "Autres", fntNine, False, True, 0, 21 + getin)
                Call IncrementPrintArray(BPrintArr, "qk = " & FormatNumber(aqLast(2, 2, 29), 2, , , TriState.True), fntNine, False, True, 200, 21 + getin)
                Call IncrementPrintArray(BPrintArr, FormatNumber(aLGleichAndere(GB) / Val(aqLast(2, 2, 31)), 2, , , TriState.True), fntNine, False, True, 300, 21 + getin)
                Call IncrementPrintArray(BPrintArr, FormatNumber(aqLast(2, 2, 31), 2, , , TriState.True), fntNine, False, True, 400, 21 + getin)
                Call IncrementPrintArray(BPrintArr, "q'd = " & FormatNumber(aLGleichAndere(GB), 2, , , TriState.True) & " kN/m1", fntNine, False, True, 500, 21 + getin)
                getin = getin + 1
            End If

            ' The total is given in kN/m2 for P products; all others get the spacing and kN/m1.
            If vProdukt = "P" Then
                Call IncrementPrintArray(BPrintArr, "Charge répartie totale", fntNine, False, True, 0, 21 + getin)
                Call IncrementPrintArray(BPrintArr, FormatNumber(LGleichWert(GB), 2, , , TriState.True) & " kN/m2", fntStandard, False, True, 500, 21 + getin)
            Else
                Call IncrementPrintArray(BPrintArr, "Charge répartie totale", fntNine, False, True, 0, 21 + getin)
                Call IncrementPrintArray(BPrintArr, "Entre-axe:", fntNine, False, True, 120, 21 + getin)
                Call IncrementPrintArray(BPrintArr, FormatNumber(Sprung, 2, , , TriState.True), fntNine, False, True, 200, 21 + getin)
                Call IncrementPrintArray(BPrintArr, FormatNumber(LGleichWert(GB), 2, , , TriState.True) & " kN/m1", fntNine, False, True, 500, 21 + getin)
            End If

            getin = getin + 1

            Call IncrementPrintArray(BPrintArr, "Charge répartie totale", fntNine, False, True, 0, 21 + getin)
            Call IncrementPrintArray(BPrintArr, "Charge linéaire", fntNine, False, True, 120, 21 + getin)
            Call IncrementPrintArray(BPrintArr, FormatNumber(LGleichWert(GB), 2, , , TriState.True) & " kN/m1", fntNine, False, True, 500, 21 + getin)

            ' The roof-slope note goes one row lower and appears only for a non-zero slope.
            If Dachneigung <> 0 Then
                getin = getin + 1
                Call IncrementPrintArray(BPrintArr, "(Pente du toit = " & FormatNumber(Dachneigung, 0, , , TriState.True) & " degré, coef. forme du toit = " & FormatNumber(aqLast(2, 2, 22), 2, , , TriState.True) & ")", fntStandard, False, True, 0, 21 + getin)

            End If


            getin = 0
            ' The individual-load table starts at row 29 and lists up to six loads.
            If AnzL(GB) <> 0 Then
                Call IncrementPrintArray(BPrintArr, "Charges sur champs individuels", fntBold, False, True, 0, 29)

                Call IncrementPrintArray(BPrintArr, "No.", fntNine, False, True, 0, 30)
                Call IncrementPrintArray(BPrintArr, "Travée", fntNine, False, True, 60, 30)
                Call IncrementPrintArray(BPrintArr, "C-genre", fntNine, False, True, 120, 30)
                Call IncrementPrintArray(BPrintArr, "Genre charge", fntNine, False, True, 180, 30)
                Call IncrementPrintArray(BPrintArr, "C-facteur", fntNine, False, True, 240, 30)
                Call IncrementPrintArray(BPrintArr, "Charge 1", fntNine, False, True, 300, 30)
                Call IncrementPrintArray(BPrintArr, "Charge 2", fntNine, False, True, 360, 30)
                Call IncrementPrintArray(BPrintArr, "Coef 1", fntNine, False, True, 420, 30)
                Call IncrementPrintArray(BPrintArr, "Coef 2", fntNine, False, True, 480, 30)
                Call IncrementPrintArray(BPrintArr, "C-situation", fntNine, False, True, 540, 30)
                Call IncrementPrintArray(BPrintArr, "C-largeur", fntNine, False, True, 600, 30)

                'Felder
                vAnzL = AnzL(GB)
                If vAnzL > 6 Then vAnzL = 6


                For i = 1 To vAnzL
                    If LTyp(GB, i) = 1 Then Typ = "Individuel"
                    If LTyp(GB, i) = 2 Then Typ = "Répartie"
                    If LTyp(GB, i) = 3 Then Typ = "Ch partielle"
                    If LTyp(GB, i) = 4 Then Typ = "Trapezoïdale"

                    If LArt(GB, i) = 1 Then vArt = "Poids propre"
                    If LArt(GB, i) = 2 Then vArt = "Surcharge"
                    If LArt(GB, i) = 3 Then vArt = "Charge utile"
                    If LArt(GB, i) = 4 Then vArt = "Neige"
                    If LArt(GB, i) = 5 Then vArt = "Autres"

                    Call IncrementPrintArray(BPrintArr, i, fntNine, False, True, 0, 30 + i)
                    Call IncrementPrintArray(BPrintArr, LFeld(GB, i), fntNine, False, True, 60, 30 + i)
                    Call IncrementPrintArray(BPrintArr, Typ, fntNine, False, True, 120, 30 + i)
                    Call IncrementPrintArray(BPrintArr, vArt, fntNine, False, True, 180, 30 + i)

                    Call IncrementPrintArray(BPrintArr, FormatNumber(LLastfaktor(GB, i), 2, , , TriState.True), fntNine, False, True, 240, 30 + i)
                    Call IncrementPrintArray(BPrintArr, FormatNumber(LEingWert1(GB, i), 2, , , TriState.True), fntNine, False, True, 300, 30 + i)
                    Call IncrementPrintArray(BPrintArr, FormatNumber(LEingWert2(GB, i), 2, , , TriState.True), fntNine, False, True, 360, 30 + i)

                    Call IncrementPrintArray(BPrintArr, FormatNumber(LWert1(GB, i), 2, , , TriState.True), fntNine, False, True, 420, 30 + i)
                    Call IncrementPrintArray(BPrintArr, FormatNumber(LWert2(GB, i), 2, , , TriState.True), fntNine, False, True, 480, 30 + i)
                    Call IncrementPrintArray(BPrintArr, FormatNumber(LLage(GB, i), 2, , , TriState.True), fntNine, False, True, 540, 30 + i)
                    Call IncrementPrintArray(BPrintArr, FormatNumber(LBreite(GB, i), 2, , , TriState.True), fntNine, False, True, 600, 30 + i)

                Next i
                ' The warning goes in row 30 + i, which is row 37 whenever more than six loads
                ' exist.
                If AnzL(GB) > 6 Then
                    Call IncrementPrintArray(BPrintArr, " ATTENTION: PAS TOUTES LES CHARGES SONT LISTÉES (MAIS CONSIDÉRÉES DANS LE CALCUL)!", fntNine, False, True, 0, 30 + i)
                End If
            End If

            '#51
            Call IncrementPrintArray(BPrintArr, "Dimensions possibles " & vpNorm, fntBold, False, True, 0, 39)

            ' Section table headings; the extra columns appear only for non-P products.
            If vProdukt = "P" Then
                Call IncrementPrintArray(BPrintArr, "Largeur", fntStandard, False, True, 0, 40)
                Call IncrementPrintArray(BPrintArr, "Hauteur", fntStandard, False, True, 70, 40)
                Call IncrementPrintArray(BPrintArr, "Weff", fntStandard, False, True, 140, 40)
                Call IncrementPrintArray(BPrintArr, "Sigma", fntStandard, False, True, 210, 40)
                Call IncrementPrintArray(BPrintArr, "fm,d", fntStandard, False, True, 280, 40)
                Call IncrementPrintArray(BPrintArr, "Tau", fntStandard, False, True, 350, 40)
                Call IncrementPrintArray(BPrintArr, "fv,d", fntStandard, False, True, 420, 40)
                Call IncrementPrintArray(BPrintArr, "mm", fntStandard, False, True, 0, 41)
                Call IncrementPrintArray(BPrintArr, "mm", fntStandard, False, True, 70, 41)
                Call IncrementPrintArray(BPrintArr, "l/...", fntStandard, False, True, 140, 41)
                Call IncrementPrintArray(BPrintArr, "eff", fntStandard, False, True, 210, 41)
                Call IncrementPrintArray(BPrintArr, "adm", fntStandard, False, True, 280, 41)
                Call IncrementPrintArray(BPrintArr, "eff", fntStandard, False, True, 350, 41)
                Call IncrementPrintArray(BPrintArr, "adm", fntStandard, False, True, 420, 41)
            Else
                Call IncrementPrintArray(BPrintArr, "Largeur", fntStandard, False, True, 0, 40)
                Call IncrementPrintArray(BPrintArr, "Hauteur", fntStandard, False, True, 70, 40)
                Call IncrementPrintArray(BPrintArr, "Weff", fntStandard, False, True, 140, 40)
                Call IncrementPrintArray(BPrintArr, "Sigma", fntStandard, False, True, 210, 40)
                Call IncrementPrintArray(BPrintArr, "fm,d", fntStandard, False, True, 280, 40)
                Call IncrementPrintArray(BPrintArr, "Tau", fntStandard, False, True, 350, 40)
                Call IncrementPrintArray(BPrintArr, "fv,d", fntStandard, False, True, 420, 40)
                Call IncrementPrintArray(BPrintArr, "déversem.", fntStandard, False, True, 490, 40)
                Call IncrementPrintArray(BPrintArr, "Ch", fntStandard, False, True, 560, 40)
                Call IncrementPrintArray(BPrintArr, "mm", fntStandard, False, True, 0, 41)
                Call IncrementPrintArray(BPrintArr, "mm", fntStandard, False, True, 70, 41)
                Call IncrementPrintArray(BPrintArr, "l/...", fntStandard, False, True, 140, 41)
                Call IncrementPrintArray(BPrintArr, "eff", fntStandard, False, True, 210, 41)
                Call IncrementPrintArray(BPrintArr, "adm", fntStandard, False, True, 280, 41)
                Call IncrementPrintArray(BPrintArr, "eff", fntStandard, False, True, 350, 41)
                Call IncrementPrintArray(BPrintArr, "adm", fntStandard, False, True, 420, 41)
            End If


            ' Strength-check width rows start at row 43, and the Label26 and Label30 items are
            ' read zero-based.
            If Nachweis = "Tragwiderstand" Then
                If vProdukt <> "P" Then
                    vBreite = vStartBreite
                    For i = 1 To anzbr
                        Call IncrementPrintArray(BPrintArr, vBreite, fntStandard, False, True, 0, 42 + i)
                        Call IncrementPrintArray(BPrintArr, ahdrck(i), fntStandard, False, True, 70, 42 + i)
                        Call IncrementPrintArray(BPrintArr, FormatNumber(aSeff(i), 1, , , TriState.True), fntStandard, False, True, 210, 42 + i)
                        Call IncrementPrintArray(BPrintArr, FormatNumber(aSigmasoll(i), 1, , , TriState.True), fntStandard, False, True, 280, 42 + i)
                        Call IncrementPrintArray(BPrintArr, FormatNumber(aTeff(i), 2, , , TriState.True), fntStandard, False, True, 350, 42 + i)
                        Call IncrementPrintArray(BPrintArr, FormatNumber(aTausoll(i), 2, , , TriState.True), fntStandard, False, True, 420, 42 + i)
                        Call IncrementPrintArray(BPrintArr, Bemessen.Form2.Label26.Item(i - 1).Text, fntStandard, False, True, 490, 42 + i)
                        Call IncrementPrintArray(BPrintArr, Bemessen.Form2.Label30.Item(i - 1).Text, fntStandard, False, True, 560, 42 + i)
                        vBreite = vBreite + vBreitensprung
                    Next i
                Else
                    'Sonderbreite, also berechnet
                    i = 1
                    Call IncrementPrintArray(BPrintArr, "Divers", fntStandard, False, True, 0, 42)
                    Call IncrementPrintArray(BPrintArr, ahdrck(i), fntStandard, False, True, 70, 42)
                    Call IncrementPrintArray(BPrintArr, FormatNumber(aSeff(i), 1, , , TriState.True), fntStandard, False, True, 210, 42)
                    Call IncrementPrintArray(BPrintArr, FormatNumber(aSigmasoll(i), 1, , , TriState.True), fntStandard, False, True, 280, 42)
                    Call IncrementPrintArray(BPrintArr, FormatNumber(aTeff(i), 2, , , TriState.True), fntStandard, False, True, 350, 42)
                    Call IncrementPrintArray(BPrintArr, FormatNumber(aTausoll(i), 2, , , TriState.True), fntStandard, False, True, 420, 42)
                    ' Layer build-up for the GFP materials in rows 43 and 44; a zero layer keeps
                    ' its old slot text.
                    If vBaustoffGew = "GFP Standard" Or vBaustoffGew = "GFP individuell" Then 'GFP Aufbau anzeigem
                        For n = 0 To 6
                            If GFPAufbau(n) <> 0 Then
                                aGFPLagenAufbau(n) = GFPLagen(n) & " =" & Str(GFPAufbau(n)) & " mm  "
                            End If
                        Next n

                        Call IncrementPrintArray(BPrintArr, "-> Composition de bas en haut (L=pli longitudinal, Q=pli transversal)", fntStandard, False, True, 0, 43)
                        Call IncrementPrintArray(BPrintArr, "-> " & aGFPLagenAufbau(0) & aGFPLagenAufbau(1) & aGFPLagenAufbau(2) & aGFPLagenAufbau(3) & aGFPLagenAufbau(4) & aGFPLagenAufbau(5) & aGFPLagenAufbau(6), fntStandard, False, True, 0, 44)

                    End If
                End If

                ' The manual section appears only when width × height ≠ 0. P products use rows 45
                ' and 46; the others use the row after the last width row.
                If vorsbrei * vorshoh <> 0 Then
                    If vProdukt = "P" Then
                        Call IncrementPrintArray(BPrintArr, "Divers", fntStandard, False, True, 0, 45)
                        Call IncrementPrintArray(BPrintArr, vorshoh, fntStandard, False, True, 70, 45)
                        Call IncrementPrintArray(BPrintArr, vorssef, fntStandard, False, True, 210, 45)
                        Call IncrementPrintArray(BPrintArr, vorsszu, fntStandard, False, True, 280, 45)
                        Call IncrementPrintArray(BPrintArr, vorstef, fntStandard, False, True, 350, 45)
                        Call IncrementPrintArray(BPrintArr, vorstzu, fntStandard, False, True, 420, 45)
                        Call IncrementPrintArray(BPrintArr, "La dernière section listée a été entrée manuellement!   -> Veuillez vérifier les valeurs!", fntItalic, False, True, 0, 46)
                    Else
                        Call IncrementPrintArray(BPrintArr, vorsbrei, fntStandard, False, True, 0, 42 + i)
                        Call IncrementPrintArray(BPrintArr, vorshoh, fntStandard, False, True, 70, 42 + i)
                        Call IncrementPrintArray(BPrintArr, vorssef, fntStandard, False, True, 210, 42 + i)
                        Call IncrementPrintArray(BPrintArr, vorsszu, fntStandard, False, True, 280, 42 + i)
                        Call IncrementPrintArray(BPrintArr, vorstef, fntStandard, False, True, 350, 42 + i)
                        Call IncrementPrintArray(BPrintArr, vorstzu, fntStandard, False, True, 420, 42 + i)
                        Call IncrementPrintArray(BPrintArr, vorski, fntStandard, False, True, 490, 42 + i)
                        Call IncrementPrintArray(BPrintArr, vorsbh, fntStandard, False, True, 560, 42 + i)
                        Call IncrementPrintArray(BPrintArr, "La dernière section listée a été entrée manuellement!   -> Veuillez vérifier les valeurs!", fntItalic, False, True, 0, 43 + i)
                    End If

                End If

            Else
                ' Serviceability width rows show only the width, the height and Weff.
                If vProdukt <> "P" Then


                    vBreite = vStartBreite
                    For i = 1 To anzbr


                        Call IncrementPrintArray(BPrintArr, vBreite, fntStandard, False, True, 0, 42 + i)
                        Call IncrementPrintArray(BPrintArr, ahdrck(i), fntStandard, False, True, 70, 42 + i)
                        Call IncrementPrintArray(BPrintArr, FormatNumber(aWeff(i), 0, , , TriState.True), fntStandard, False, True, 140, 42 + i)
                        vBreite = vBreite + vBreitensprung
                    Next i
                Else
                    'Sonderbreite, also berechnet
                    i = 1
                    Call IncrementPrintArray(BPrintArr, "Divers", fntStandard, False, True, 0, 42)
                    Call IncrementPrintArray(BPrintArr, ahdrck(i), fntStandard, False, True, 70, 42)
                    Call IncrementPrintArray(BPrintArr, FormatNumber(aWeff(i), 0, , , TriState.True), fntStandard, False, True, 140, 42)

                    If vBaustoffGew = "GFP Standard" Or vBaustoffGew = "GFP individuell" Then 'GFP Aufbau anzeigem
                        For n = 0 To 6
                            If GFPAufbau(n) <> 0 Then
                                aGFPLagenAufbau(n) = GFPLagen(n) & " =" & Str(GFPAufbau(n)) & " mm  "
                            End If
                        Next n

                        Call IncrementPrintArray(BPrintArr, "-> Composition de bas en haut (L=pli longitudinale, Q=pli transversal)", fntStandard, False, True, 0, 43)
                        Call IncrementPrintArray(BPrintArr, "-> " & aGFPLagenAufbau(0) & aGFPLagenAufbau(1) & aGFPLagenAufbau(2) & aGFPLagenAufbau(3) & aGFPLagenAufbau(4) & aGFPLagenAufbau(5) & aGFPLagenAufbau(6), fntStandard, False, True, 0, 44)
                    End If

                End If

                ' Manual serviceability row, showing the Weff text from Form2.
                If vorsbrei * vorshoh <> 0 Then
                    If vProdukt = "P" Then
                        Call IncrementPrintArray(BPrintArr, "Divers", fntStandard, False, True, 0, 45)
                        Call IncrementPrintArray(BPrintArr, vorshoh, fntStandard, False, True, 70, 45)
                        Call IncrementPrintArray(BPrintArr, vorswef, fntStandard, False, True, 140, 45)
                        Call IncrementPrintArray(BPrintArr, "La dernière section listée a été entrée manuellement!   -> Veuillez vérifier les valeurs!", fntItalic, False, True, 0, 46)


                    Else
                        Call IncrementPrintArray(BPrintArr, vorsbrei, fntStandard, False, True, 0, 42 + i)
                        Call IncrementPrintArray(BPrintArr, vorshoh, fntStandard, False, True, 70, 42 + i)
                        Call IncrementPrintArray(BPrintArr, vorswef, fntStandard, False, True, 140, 42 + i)
                        Call IncrementPrintArray(BPrintArr, "La dernière section listée a été entrée manuellement!   -> Veuillez vérifier les valeurs!", fntItalic, False, True, 0, 43 + i)


                    End If
                End If
            End If

            '#51
            Call IncrementPrintArray(BPrintArr, "Valeurs de calcul", fntBold, False, True, 0, 54)

            ' Design values in rows 55 to 58, in the same column pairs as on the SIA sheet.
            If Nachweis = "Tragwiderstand" Then

                Call IncrementPrintArray(BPrintArr, "Mmax: ", fntNine, False, True, 0, 55)
                Call IncrementPrintArray(BPrintArr, FormatNumber(vpmmax, 2, , , TriState.True) & " kNm", fntNine, False, True, 80, 55)
                Call IncrementPrintArray(BPrintArr, "DEJmax: ", fntNine, False, True, 250, 55)
                Call IncrementPrintArray(BPrintArr, FormatNumber(vpdejm, 2, , , TriState.True) & " kNm3", fntNine, False, True, 330, 55)
                Call IncrementPrintArray(BPrintArr, "fm,d: ", fntNine, False, True, 500, 55)
                Call IncrementPrintArray(BPrintArr, vpsig & " N/mm2", fntNine, False, True, 580, 55)

                Call IncrementPrintArray(BPrintArr, "Mmin: ", fntNine, False, True, 0, 56)
                Call IncrementPrintArray(BPrintArr, FormatNumber(vpmmin, 2, , , TriState.True) & " kNm", fntNine, False, True, 80, 56)
                Call IncrementPrintArray(BPrintArr, "DEJp-f: ", fntNine, False, True, 250, 56)
                Call IncrementPrintArray(BPrintArr, FormatNumber(vpdejk, 2, , , TriState.True) & " kNm3", fntNine, False, True, 330, 56)
                Call IncrementPrintArray(BPrintArr, "fv,d: ", fntNine, False, True, 500, 56)
                Call IncrementPrintArray(BPrintArr, vptau & " N/mm2", fntNine, False, True, 580, 56)

                Call IncrementPrintArray(BPrintArr, "Vmax: ", fntNine, False, True, 0, 57)
                Call IncrementPrintArray(BPrintArr, FormatNumber(vpvmax, 2, , , TriState.True) & " kN", fntNine, False, True, 80, 57)
                Call IncrementPrintArray(BPrintArr, "Eta w: ", fntNine, False, True, 250, 57)
                Call IncrementPrintArray(BPrintArr, vpeta, fntNine, False, True, 330, 57)
                Call IncrementPrintArray(BPrintArr, "Module-E: ", fntNine, False, True, 500, 57)
                Call IncrementPrintArray(BPrintArr, FormatNumber(vpem, 0, , , TriState.True) & " N/mm2", fntNine, False, True, 580, 57)

                Call IncrementPrintArray(BPrintArr, "Vmin: ", fntNine, False, True, 0, 58)
                Call IncrementPrintArray(BPrintArr, FormatNumber(vpvmin, 2, , , TriState.True) & " kN", fntNine, False, True, 80, 58)


            Else
                Call IncrementPrintArray(BPrintArr, "Mmax: ", fntNine, False, True, 0, 55)
                Call IncrementPrintArray(BPrintArr, FormatNumber(vpmmax, 2, , , TriState.True) & " kNm", fntNine, False, True, 80, 55)
                Call IncrementPrintArray(BPrintArr, "DEJmax: ", fntNine, False, True, 250, 55)
                Call IncrementPrintArray(BPrintArr, FormatNumber(vpdejm, 2, , , TriState.True) & " kNm3", fntNine, False, True, 330, 55)
                Call IncrementPrintArray(BPrintArr, "Module-E: ", fntNine, False, True, 500, 55)
                Call IncrementPrintArray(BPrintArr, FormatNumber(vpem, 0, , , TriState.True) & " N/mm2", fntNine, False, True, 580, 55)


                Call IncrementPrintArray(BPrintArr, "Mmin: ", fntNine, False, True, 0, 56)
                Call IncrementPrintArray(BPrintArr, FormatNumber(vpmmin, 2, , , TriState.True) & " kNm", fntNine, False, True, 80, 56)
                Call IncrementPrintArray(BPrintArr, "DEJp-f: ", fntNine, False, True, 250, 56)
                Call IncrementPrintArray(BPrintArr, FormatNumber(vpdejk, 2, , , TriState.True) & " kNm3", fntNine, False, True, 330, 56)
                Call IncrementPrintArray(BPrintArr, "W,d:", fntNine, False, True, 500, 56)
                Call IncrementPrintArray(BPrintArr, vpwzu, fntNine, False, True, 580, 56)

                Call IncrementPrintArray(BPrintArr, "Vmax: ", fntNine, False, True, 0, 57)
                Call IncrementPrintArray(BPrintArr, FormatNumber(vpvmax, 2, , , TriState.True) & " kN", fntNine, False, True, 80, 57)
                Call IncrementPrintArray(BPrintArr, "Eta w: ", fntNine, False, True, 250, 57)
                Call IncrementPrintArray(BPrintArr, vpeta, fntNine, False, True, 330, 57)

                Call IncrementPrintArray(BPrintArr, "Vmin: ", fntNine, False, True, 0, 58)
                Call IncrementPrintArray(BPrintArr, FormatNumber(vpvmin, 2, , , TriState.True) & " kN", fntNine, False, True, 80, 58)

                Call IncrementPrintArray(BPrintArr, "Fluage: ", fntNine, False, True, 250, 58)
                Call IncrementPrintArray(BPrintArr, vpkrie, fntNine, False, True, 330, 58)

                ' The warning prints only when Check1 is Unchecked.
                If Form2.Check1.CheckState = CheckState.Unchecked Then Call IncrementPrintArray(BPrintArr, "Attention: Déformation du porte-à-faux n'est pa considérée!", fntNine, False, True, 0, 60)
            End If


            ' vpker goes in row 59 and Kipphalt in row 58 at column 500; each is printed exactly
            ' when it is above 0.
            If vpker > 0 And Kipphalt > 0 Then
                Call IncrementPrintArray(BPrintArr, "Pas: ", fntNine, False, True, 0, 59)
                Call IncrementPrintArray(BPrintArr, vpker & " mm", fntNine, False, True, 80, 59)

                Call IncrementPrintArray(BPrintArr, "Stabilisatueur:", fntNine, False, True, 500, 58)
                Call IncrementPrintArray(BPrintArr, FormatNumber(Kipphalt, 2, , , TriState.True) & " m", fntNine, False, True, 580, 58)

            Else
                If vpker > 0 Then
                    Call IncrementPrintArray(BPrintArr, "Pas: ", fntNine, False, True, 0, 59)
                    Call IncrementPrintArray(BPrintArr, vpker & " mm", fntNine, False, True, 80, 59)
                Else
                    If Kipphalt > 0 Then
                        Call IncrementPrintArray(BPrintArr, "Stabilisateur:", fntNine, False, True, 500, 58)
                        Call IncrementPrintArray(BPrintArr, FormatNumber(Kipphalt, 2, , , TriState.True) & " m", fntNine, False, True, 580, 58)
                    End If
                End If
            End If

            ' The footer matches the SIA sheet except for the text at the end of the disclaimer
            ' line; its timestamp is also taken when the array is built.
            Call IncrementPrintArray(BPrintArr, vpLizenznehmerAdresse, fntItalic, False, True, 0, 60)
            Call IncrementPrintArray(BPrintArr, "Les développeurs déclinent toutes responsabilité en relation avec l'utilisation de ce logiciel. Copyr: Exemple Bois SA, Ver 6.0/C6b", fntNarrow, False, True, 0, 61)

            '2. Zeile:
            Call IncrementPrintArray(BPrintArr, "Autres informations: Exemple Bois SA, Rue Exemple 1, CH-9999 Exempleville, www.exemple-bois.example     " & Now.ToString("dd.MM.yy HH:mm"), fntNarrow, False, True, 0, 62)

            ' Same print path as the SIA sheet: TextDocument, PrintPage handler, dialog, and
            ' printing only on OK.
            Dim vDocument As New TextDocument(BPrintArr)
            AddHandler vDocument.PrintPage, AddressOf MyDoc_PrintPage
            Dim pd As New PrintDialog()



            pd.Document = vDocument

            Dim result As DialogResult = pd.ShowDialog()

            If result = DialogResult.OK Then
                vDocument.Print()
            End If

        End If

    End Sub

End Class
