' Builds and prints an English one-page design report for a timber beam or panel when Button1 is
' clicked, using results already held in shared arrays and on Form2. After the freeware and
' DruckmassstabLesen checks, one of two nearly parallel blocks runs, chosen by vNorm: one for
' "SIA" and one for every other code. Each block copies Form2 values into shared vp and vors
' fields and fills label arrays for segments and supports. It then appends text and line entries
' to a local Zeile array through IncrementPrintArray. The array becomes a TextDocument that
' MyDoc_PrintPage renders, and it prints only after the user confirms the PrintDialog.
Imports System.Drawing.Printing
Imports System.Math
Imports System.Text

Partial Friend Class Form9
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Runs the whole report. After two early exits, the only other branching is between the block
    ''' for vNorm = "SIA" and the block for vNorm &lt;&gt; "SIA". Nothing here computes structural
    ''' results: spans, loads, reactions and per-width results must already be in the shared arrays
    ''' and on Form2. The handler writes many shared fields as a side effect (vp..., vors..., aLang,
    ''' aFeldname, aAV, aM, aaufl, aGFPLagenAufbau, i, vx, vy and others). Code that reads them
    ''' after a click sees this report's values, even if printing was cancelled.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click


        ' The freeware build cannot print. It shows the localized errIstFreeware text from gRes in
        ' an information box and leaves before any shared field is written.
        If vFreeware Then
            MessageBox.Show(gRes.GetString("errIstFreeware"), gAppTitle, MessageBoxButtons.OK, MessageBoxIcon.Information)
            Exit Sub

        End If

        ' GB is the first index of every per-case array and function used below (Mminimal, AV, M,
        ' AnzL, LTyp, LFeld, LWert1 and the rest). The report is always built for case 1.
        GB = 1

        ' DruckmassstabLesen must return True before anything is built; on False the handler
        ' returns without a report or a message of its own. vPrtSizeKorr divides the drawing
        ' coordinates below, so it has to be non-zero by the time the sketch is placed.
        If Not DruckmassstabLesen() Then Exit Sub

        ' Maps the code identifier to the caption printed after "Potential Dimensionen" at the
        ' head of the dimension section. An identifier other than these four leaves vpNorm holding
        ' whatever it held before.
        If vNorm = "SIA" Then
            vpNorm = "SIA 265:2021"
        End If

        If vNorm = "EN_D" Then
            vpNorm = "EN 1995-1-1 mit NA D"
        End If

        If vNorm = "EN_F" Then
            vpNorm = "Eurocode NF EN 1995-1-1 mit NF EN 1995-1-1/NA:2010-05"
        End If

        If vNorm = "EN_UK" Then
            vpNorm = "Eurocode BS EN 1995-1-1:2004+A1:2008 mit NA UK"
        End If


        If vNorm = "SIA" Then

            ' Design inputs are taken straight from Form2 text boxes as strings. The design-values
            ' section prints vpsig, vptau, vpeta and vpkrie back unchanged and vpem through
            ' FormatNumber. In this block the deflection limit is always a span ratio, so Text9 =
            ' "300" gives "l/300".
            vpjx = Form2.Text2.Text
            vpsig = Form2.Text3.Text
            vpem = Form2.Text4.Text
            vptau = Form2.Text5.Text
            ' The moment, shear and stiffness extremes come from functions of load case GB. They
            ' reflect whatever results were computed for that case at the moment of the click.
            vpmmin = Mminimal(GB)
            vpeta = Form2.Text7.Text
            vpwzu = "l/" + Form2.Text9.Text

            vpvmax = Vmaximal(GB)
            vpmmax = Mmaximal(GB)
            vpdejm = DEJmaximal(GB)
            vpdejk = DEJKragmaximal(GB)

            vpvmin = Vminimal(GB)
            vpkrie = Form2.Text15.Text
            vpker = Form2.Text20.Text

            ' A manual width or height that is not numeric becomes 0. The manual-section row later
            ' prints only when vorsbrei * vorshoh is non-zero, so one blank or invalid box is
            ' enough to leave that row out. Example: width 120 and height "abc" give 120 * 0 = 0,
            ' so there is no row.
            If IsNumeric(Form2.Text21.Text) Then
                vorsbrei = Form2.Text21.Text
            Else
                vorsbrei = 0
            End If

            If IsNumeric(Form2.Text22.Text) Then
                vorshoh = Form2.Text22.Text
            Else
                vorshoh = 0
            End If

            ' The results for the manually entered section are the texts Form2 already shows in
            ' Label42 to Label48. Nothing is recalculated here, so those labels must be current
            ' when the button is clicked.
            vorswef = Form2.Label42.Text
            vorssef = Form2.Label43.Text
            vorsszu = Form2.Label44.Text
            vorstef = Form2.Label45.Text
            vorstzu = Form2.Label46.Text
            vorski = Form2.Label47.Text
            vorsbh = Form2.Label48.Text


            ' Only the exact text "Tragwiderstand" selects the resistance wording and, later, the
            ' strength table and strength design values. Any other Nachweis value is treated as
            ' serviceability and gets the prefix.
            If Nachweis = "Tragwiderstand" Then
                vpNachweis = NachweisEngl
            Else
                vpNachweis = "serviceability " & NachweisEngl
            End If


            ' aLang and aFeldname hold one entry per segment: index 0 for the left cantilever, 1
            ' to AnzF for the spans and AnzF + 1 for the right cantilever. The left entry is
            ' written only when that cantilever exists, so without one, index 0 keeps its earlier
            ' content.
            If LKrag(1) > 0 Then
                aLang(0) = FormatNumber(LKrag(1), 2, , , True)
                aFeldname(0) = "Cl lt"
            End If

            ' A span of length 0 gets empty strings, so its length label prints blank. Lengths are
            ' formatted with two decimals and digit grouping in the current culture, so 1234.5
            ' becomes 1,234.50 under an English culture.
            For i = 1 To AnzF
                If L(i) <> 0 Then
                    aLang(i) = FormatNumber(L(i), 2, , , True)
                    aFeldname(i) = i
                Else
                    aLang(i) = ""
                    aFeldname(i) = ""
                End If
            Next i

            ' The right cantilever entry uses i as the loop above left it. A VB For loop ends with
            ' its counter one past the bound, so with AnzF = 3 the entry lands at index 4. Nothing
            ' may reassign i between the loop and these statements.
            If LKrag(2) > 0 Then
                aLang(i) = FormatNumber(LKrag(2), 2, , , True)
                aFeldname(i) = "CL rt"
            End If

            ' Reactions and support moments are formatted once per support, AnzF + 1 of them, for
            ' the labels under the sketch. Index 1 is the leftmost support.
            For i = 1 To AnzF + 1
                aAV(i) = FormatNumber(AV(GB, i), 2, , , True)
                aM(i) = FormatNumber(M(GB, i), 2, , , True)
            Next i

            ' The material choice sets anzbr, the number of width rows in the result table, taken
            ' from vGwBAnz. It also sets the product caption after the member name and the widths
            ' printed in that table: row k shows vStartBreite + (k - 1) * vBreitensprung. Example:
            ' sawn C24 gives 100, 120, 140, and framing timber gives 60, 80, 100. An unmatched
            ' vBaustoffGew keeps all four values from the previous click.
            If vBaustoffGew = "VH_C24" Then
                anzbr = vGwBAnz(1)
                vproduct = "Timber C24"
                vStartBreite = 100
                vBreitensprung = 20
            End If
            If vBaustoffGew = "VH_C16" Then
                anzbr = vGwBAnz(2)
                vproduct = "Timber C16"
                vStartBreite = 100
                vBreitensprung = 20
            End If
            If vBaustoffGew = "VH_manuell" Then
                anzbr = vGwBAnz(3)
                vproduct = "Timber (manual values)"
                vStartBreite = 100
                vBreitensprung = 20
            End If
            If vBaustoffGew = "BaSH_C24" Then
                anzbr = vGwBAnz(4)
                vproduct = "glued Timber C24"
                vStartBreite = 100
                vBreitensprung = 20
            End If
            If vBaustoffGew = "GL24h" Then
                anzbr = vGwBAnz(5)
                vproduct = "Glulam GL24h"
                vStartBreite = 100
                vBreitensprung = 20
            End If
            If vBaustoffGew = "GL28h" Then
                anzbr = vGwBAnz(6)
                vproduct = "Glulam GL28h"
                vStartBreite = 100
                vBreitensprung = 20
            End If
            If vBaustoffGew = "BSH_manuell" Then
                anzbr = vGwBAnz(7)
                vproduct = "Glulam (manual values)"
                vStartBreite = 100
                vBreitensprung = 20
            End If
            If vBaustoffGew = "KVH_C24" Then
                anzbr = vGwBAnz(8)
                vproduct = "Finger jointed C24"
                vStartBreite = 100
                vBreitensprung = 20
            End If
            If vBaustoffGew = "Rahmenbaukanteln_GL20h" Then
                anzbr = vGwBAnz(9)
                vproduct = "Framing Timber GL20h"
                vStartBreite = 60
                vBreitensprung = 20
            End If
            ' The last four choices share a start of 1000 and a step of 0, so any width row
            ' printed for them shows 1000. Only the vGwBAnz slot and the caption tell them apart.
            If vBaustoffGew = "MHP" Then
                anzbr = vGwBAnz(10)
                vproduct = "SLP"
                vStartBreite = 1000
                vBreitensprung = 0
            End If
            If vBaustoffGew = "MHP Manuell" Then
                anzbr = vGwBAnz(11)
                vproduct = "SLP (manual values)"
                vStartBreite = 1000
                vBreitensprung = 0
            End If
            If vBaustoffGew = "GFP Standard" Then
                anzbr = vGwBAnz(12)
                vproduct = "CLT Standard"
                vStartBreite = 1000
                vBreitensprung = 0
            End If
            If vBaustoffGew = "GFP individuell" Then
                anzbr = vGwBAnz(13)
                vproduct = "CLT indivdual"
                vStartBreite = 1000
                vBreitensprung = 0
            End If

            ' Slot 0 of aqLast(2, 2, ...) holds the leading action as a code read with Val: 1 is
            ' live load, 2 snow and 3 other. Any other code leaves vLeiteinwirkung as it was.
            If Val(aqLast(2, 2, 0)) = 1 Then vLeiteinwirkung = "Live load"
            If Val(aqLast(2, 2, 0)) = 2 Then vLeiteinwirkung = "Snow"
            If Val(aqLast(2, 2, 0)) = 3 Then vLeiteinwirkung = "Other"

            ' Slots 1 to 3 are flags for the accompanying actions. Each flag equal to 1
            ' contributes its word, and the trailing spaces keep the words apart once they are
            ' joined on row 7.
            If Val(aqLast(2, 2, 1)) = 1 Then
                vBegleit1 = "Live load "
            Else
                vBegleit1 = ""

            End If
            If Val(aqLast(2, 2, 2)) = 1 Then
                vBegleit2 = "Snow "

            Else
                vBegleit2 = ""
            End If

            If Val(aqLast(2, 2, 3)) = 1 Then
                vBegleit3 = "Other"

            Else
                vBegleit3 = ""
            End If

            ' With no flag set, the line reads "Side influence: none" instead of ending after the
            ' colon.
            If vBegleit1 = "" And vBegleit2 = "" And vBegleit3 = "" Then vBegleit1 = "none"

            vanzeige = 1

            If vanzeige = 0 Then
                MsgBox("Beam is to high!" & vbLf & vbCr & "Please contact your Engineer")


            Else

                ' Report entries are collected in a local array of 301 Zeile items (indices 0 to
                ' 300) before anything prints. _Count(True) is called before the first entry is
                ' added.
                Dim myArray(300) As Zeile
                Dim n1 As Integer = 0
                _Count(True)
                ' Text entries passed False, True are placed on a grid. The sixth argument is a
                ' horizontal offset between 0 and 600, and the last is a row number, from 0 for
                ' this title to 62 for the footer. Rows 3 to 7 carry the three object lines, the
                ' proof type and the actions.
                IncrementPrintArray(myArray, BauteilEngl & " " & vproduct, New Font("Arial", 16, FontStyle.Bold), False, True, 0, 0)
                IncrementPrintArray(myArray, "Object:", fntStandard, False, True, 0, 3) 'Objekt
                IncrementPrintArray(myArray, Objekt1, fntStandard, False, True, 100, 3) 'Obj 1
                IncrementPrintArray(myArray, Objekt2, fntStandard, False, True, 100, 4)
                IncrementPrintArray(myArray, Objekt3, fntStandard, False, True, 100, 5)
                IncrementPrintArray(myArray, "Proof type: ", fntStandard, False, True, 0, 7)
                IncrementPrintArray(myArray, vpNachweis, fntStandard, False, True, 100, 7)

                ' The leading and accompanying actions share row 7 with the proof type, at offsets
                ' 300 and 500.
                IncrementPrintArray(myArray, "Main influence: " & vLeiteinwirkung, fntStandard, False, True, 300, 7)

                IncrementPrintArray(myArray, "Side influence: " & vBegleit1 & vBegleit2 & vBegleit3, fntStandard, False, True, 500, 7)


                ' The total drawn length is every span plus both cantilevers. A missing cantilever
                ' has length 0 and adds nothing.
                vlang = 0
                For i = 1 To AnzF
                    vlang = vlang + L(i)
                Next i

                vlang = vlang + LKrag(1) + LKrag(2)

                ' vxeinh converts one unit of beam length into drawing units, so the whole beam
                ' fills the band from 680 to 9760, a width of 9080, before the vPrtSizeKorr
                ' correction. Example: spans 4 and 5 with a left cantilever of 1 give vlang = 10
                ' and, with vPrtSizeKorr = 1, vxeinh = 908.
                vxeinh = 9080 / vPrtSizeKorr / vlang




                ' Entries passed True, False are drawn at absolute coordinates: a pen, then start
                ' and end points, each divided by vPrtSizeKorr. This first line is the beam axis
                ' across the full band.
                IncrementPrintArray(myArray, New Pen(Color.Black, 2), True, False, 680 / vPrtSizeKorr, 4380 / vPrtSizeKorr, False, 9760 / vPrtSizeKorr, 4400 / vPrtSizeKorr)
                'Beschriftung Linien
                If LKrag(1) > 0 Then
                    ' The ticks under the beam start at the first support, which sits one
                    ' left-cantilever length in from the beam end when that cantilever exists. One
                    ' tick is drawn per span start, and one more after the loop marks the end of
                    ' the last span.
                    vx = 680 / vPrtSizeKorr + LKrag(1) * vxeinh
                Else
                    vx = 680 / vPrtSizeKorr
                End If

                For i = 1 To AnzF
                    IncrementPrintArray(myArray, New Pen(Color.Black, 2), True, False, vx, 4400 / vPrtSizeKorr, False, vx, 4500 / vPrtSizeKorr)
                    vx = vx + L(i) * vxeinh
                Next i
                IncrementPrintArray(myArray, New Pen(Color.Black, 2), True, False, vx, 4400 / vPrtSizeKorr, False, vx, 4500 / vPrtSizeKorr)

                'Auflager
                If LKrag(1) > 0 Then
                    ' aaufl records the start position of every segment so that loads can be
                    ' placed by field number. aaufl(0) is the left beam end, aaufl(1) to
                    ' aaufl(AnzF) are the span starts and aaufl(AnzF + 1) is the end of the last
                    ' span. aaufl(0) is written only when a left cantilever exists.
                    vx = 680 / vPrtSizeKorr + LKrag(1) * vxeinh
                    aaufl(0) = 680 / vPrtSizeKorr
                Else
                    vx = 680 / vPrtSizeKorr
                End If
                For i = 1 To AnzF
                    aaufl(i) = vx
                    vx = vx + L(i) * vxeinh
                Next i
                ' i is AnzF + 1 here, so this stores the end of the last span. A load with LFeld =
                ' AnzF + 1, on the right cantilever, starts from this position.
                aaufl(i) = vx
                If LKrag(2) > 0 Then aaufl(i) = vx


                'Linien
                If LGleichWert(GB) > 0 Then
                    ' A load spread over all spans is a thick red line across the whole band at y
                    ' 4250. Its total value is written just right of the band at x 9850.
                    IncrementPrintArray(myArray, New Pen(Color.Red, 4), True, False, 680 / vPrtSizeKorr, 4250 / vPrtSizeKorr, False, 9760 / vPrtSizeKorr, 4250 / vPrtSizeKorr)
                    IncrementPrintArray(myArray, " " & FormatNumber(LGleichWert(GB), 2, , , True) & " kN/m1", fntNine, True, False, 9850 / vPrtSizeKorr, 4250 / vPrtSizeKorr)
                End If

                ' Loads are drawn in four passes, one per LTyp code, so each pass can use its own
                ' shape. Every load is labelled with its list number i at y 3800, the same number
                ' it gets in the Nbr. column of the load table.
                For i = 1 To AnzL(GB)
                    If LTyp(GB, i) = 2 Then
                        ' LFeld gives the segment: 0 is the left cantilever, 1 to AnzF a span and
                        ' anything above AnzF the right cantilever. The length is chosen in that
                        ' order, and the bar runs from aaufl(LFeld) over the whole segment.
                        ' Example: LFeld = 2 draws from the start of span 2 for L(2) * vxeinh
                        ' units.
                        vx = LFeld(GB, i)
                        If LFeld(GB, i) = 0 Then
                            länge = LKrag(1)
                        Else
                            länge = L(vx)
                        End If
                        If LFeld(GB, i) > AnzF Then länge = LKrag(2)

                        IncrementPrintArray(myArray, New Pen(Color.Blue, 2), True, False, aaufl(vx), 4120 / vPrtSizeKorr, False, aaufl(vx) + länge * vxeinh, 4120 / vPrtSizeKorr)
                        IncrementPrintArray(myArray, CStr(i), fntNine, True, False, aaufl(vx) + 10, 3800 / vPrtSizeKorr)
                    End If
                Next i

                For i = 1 To AnzL(GB)
                    ' A point load (type 1) is a vertical stroke from y 4120 to 3600, placed LLage
                    ' in from the start of its segment. Its number is printed just right of the
                    ' stroke.
                    If LTyp(GB, i) = 1 Then
                        vx = LFeld(GB, i)
                        IncrementPrintArray(myArray, New Pen(Color.Blue, 2), True, False, aaufl(vx) + LLage(GB, i) * vxeinh, 4120 / vPrtSizeKorr, False, aaufl(vx) + LLage(GB, i) * vxeinh, 3600 / vPrtSizeKorr)
                        IncrementPrintArray(myArray, CStr(i), fntNine, True, False, aaufl(vx) + LLage(GB, i) * vxeinh + 12, 3800 / vPrtSizeKorr)
                    End If
                Next i

                For i = 1 To AnzL(GB)
                    ' A partial load (type 3) is a horizontal bar from LLage to LLage + LBreite
                    ' within its segment. Example: LLage = 1 and LBreite = 2 on span 1 run from
                    ' aaufl(1) + vxeinh to aaufl(1) + 3 * vxeinh.
                    If LTyp(GB, i) = 3 Then
                        vx = LFeld(GB, i)
                        IncrementPrintArray(myArray, New Pen(Color.Blue, 2), True, False, aaufl(vx) + LLage(GB, i) * vxeinh, 4120 / vPrtSizeKorr, False, aaufl(vx) + (LLage(GB, i) + LBreite(GB, i)) * vxeinh, 4120 / vPrtSizeKorr)
                        IncrementPrintArray(myArray, CStr(i), fntNine, True, False, aaufl(vx) + LLage(GB, i) * vxeinh + 10, 3800 / vPrtSizeKorr)
                    End If
                Next i


                For i = 1 To AnzL(GB)
                    ' A trapezoidal load (type 4) covers its whole segment, and its length is
                    ' chosen exactly as for even loads.
                    If LTyp(GB, i) = 4 Then
                        vx = LFeld(GB, i)
                        If LFeld(GB, i) = 0 Then
                            länge = LKrag(1)
                        Else
                            länge = L(vx)
                        End If
                        If LFeld(GB, i) > AnzF Then länge = LKrag(2)
                        ' vy scales load values to drawing height so that the average of the two
                        ' ordinates is drawn 300 units tall. Example: LWert1 = 2 and LWert2 = 4
                        ' with a factor of 1 give vy = 300 / 3 = 100, so the two ends are 200 and
                        ' 400 units high. vy keeps its earlier value only when the previous load is
                        ' a trapezoid whose second value equals this load's first value.
                        If LTyp(GB, i - 1) <> 4 Or LWert1(GB, i) <> LWert2(GB, i - 1) Then
                            vy = 300 / vPrtSizeKorr / ((LWert1(GB, i) + LWert2(GB, i)) / 2)
                        End If
                        ' The four strokes are the left ordinate, the right ordinate, the sloped
                        ' top joining their ends and the baseline at y 4120. Together they give a
                        ' closed outline whose two heights are LWert1 * vy and LWert2 * vy.
                        IncrementPrintArray(myArray, New Pen(Color.Blue, 2), True, False, aaufl(vx), 4120 / vPrtSizeKorr, False, aaufl(vx), 4120 / vPrtSizeKorr - LWert1(GB, i) * vy)
                        IncrementPrintArray(myArray, New Pen(Color.Blue, 2), True, False, aaufl(vx) + länge * vxeinh, 4120 / vPrtSizeKorr, False, aaufl(vx) + länge * vxeinh, 4120 / vPrtSizeKorr - LWert2(GB, i) * vy)
                        IncrementPrintArray(myArray, New Pen(Color.Blue, 2), True, False, aaufl(vx), 4120 / vPrtSizeKorr - LWert1(GB, i) * vy, False, aaufl(vx) + länge * vxeinh, 4120 / vPrtSizeKorr - LWert2(GB, i) * vy)
                        IncrementPrintArray(myArray, New Pen(Color.Blue, 2), True, False, aaufl(vx), 4120 / vPrtSizeKorr, False, aaufl(vx) + länge * vxeinh, 4120 / vPrtSizeKorr)
                        IncrementPrintArray(myArray, CStr(i), fntNine, True, False, aaufl(vx) + 20, 3800 / vPrtSizeKorr)
                    End If
                Next i

                'Reaktionen

                If LKrag(1) > 0 Then
                    ' Reaction values are written 150 units left of each support at y 4550. A
                    ' fixed-end moment is added at y 4750 under the first support when RL = 1 and
                    ' under the last when RR = 1. aM holds a value for every support, but only
                    ' those two are printed.
                    vx = 680 / vPrtSizeKorr + LKrag(1) * vxeinh
                Else
                    vx = 680 / vPrtSizeKorr
                End If
                For i = 1 To AnzF + 1
                    IncrementPrintArray(myArray, CStr(aAV(i)), fntNine, True, False, vx - 150 / vPrtSizeKorr, 4550 / vPrtSizeKorr)
                    If RL = 1 And i = 1 Then IncrementPrintArray(myArray, CStr(aM(i)), fntNine, True, False, vx - 150 / vPrtSizeKorr, 4750 / vPrtSizeKorr)
                    If RR = 1 And i = AnzF + 1 Then IncrementPrintArray(myArray, CStr(aM(i)), fntNine, True, False, vx - 150 / vPrtSizeKorr, 4750 / vPrtSizeKorr)
                    vx = vx + L(i) * vxeinh
                Next i
                ' The captions for the reaction and moment lines sit right of the band at x 10000.
                ' The moment caption appears only when at least one end is fixed.
                IncrementPrintArray(myArray, "  Reaction", fntNine, True, False, 10000 / vPrtSizeKorr, 4550 / vPrtSizeKorr)
                If RL = 1 Or RR = 1 Then IncrementPrintArray(myArray, "  Moment fixed", fntNine, True, False, 10000 / vPrtSizeKorr, 4750 / vPrtSizeKorr)

                ' The scale is recomputed from the span and cantilever lengths before the
                ' dimension line. It gives the same vxeinh as the sketch as long as those lengths
                ' have not changed in between.
                vlang = 0
                For i = 1 To AnzF
                    vlang = vlang + L(i)
                Next i
                vlang = vlang + LKrag(1) + LKrag(2)

                vxeinh = 9080 / vPrtSizeKorr / vlang
                'Spannweite
                IncrementPrintArray(myArray, Pens.Black, True, False, 680 / vPrtSizeKorr, 2900 / vPrtSizeKorr, False, 9760 / vPrtSizeKorr, 2900 / vPrtSizeKorr)
                'Spannweiten Pfeil
                If LKrag(1) > 0 Then
                    ' The dimension line runs at y 2900 above the loads. Each mark is a vertical
                    ' tick from 2700 to 3100 plus a slash 100 units wide crossing it. Marks are
                    ' drawn at both beam ends and at every support.
                    vx = 680 / vPrtSizeKorr + LKrag(1) * vxeinh
                Else
                    vx = 680 / vPrtSizeKorr
                End If
                ' The mark at the left beam end, x 680, is always drawn, including when there is
                ' no left cantilever and the first support sits there.
                IncrementPrintArray(myArray, Pens.Black, True, False, 680 / vPrtSizeKorr, 2700 / vPrtSizeKorr, False, 680 / vPrtSizeKorr, 3100 / vPrtSizeKorr)
                IncrementPrintArray(myArray, Pens.Black, True, False, 730 / vPrtSizeKorr, 2800 / vPrtSizeKorr, False, 630 / vPrtSizeKorr, 3000 / vPrtSizeKorr)

                For i = 1 To AnzF
                    IncrementPrintArray(myArray, Pens.Black, True, False, vx, 2700 / vPrtSizeKorr, False, vx, 3100 / vPrtSizeKorr)
                    IncrementPrintArray(myArray, Pens.Black, True, False, vx + 50 / vPrtSizeKorr, 2800 / vPrtSizeKorr, False, vx - 50 / vPrtSizeKorr, 3000 / vPrtSizeKorr)
                    vx = vx + L(i) * vxeinh
                Next i
                IncrementPrintArray(myArray, Pens.Black, True, False, vx, 2700 / vPrtSizeKorr, False, vx, 3100 / vPrtSizeKorr)
                IncrementPrintArray(myArray, Pens.Black, True, False, vx + 50 / vPrtSizeKorr, 2800 / vPrtSizeKorr, False, vx - 50 / vPrtSizeKorr, 3000 / vPrtSizeKorr)

                ' The right beam end at 9760 gets its own mark whether or not a right cantilever
                ' exists.
                IncrementPrintArray(myArray, Pens.Black, True, False, 9760 / vPrtSizeKorr, 2700 / vPrtSizeKorr, False, 9760 / vPrtSizeKorr, 3100 / vPrtSizeKorr)
                IncrementPrintArray(myArray, Pens.Black, True, False, 9810 / vPrtSizeKorr, 2800 / vPrtSizeKorr, False, 9710 / vPrtSizeKorr, 3000 / vPrtSizeKorr)
                'Spannweitenangabe'Kragarm
                If LKrag(1) > 0 Then
                    ' Each length label is centred over its segment: it starts half a segment in
                    ' and moves back 280 units to allow for the text width. Example: a cantilever
                    ' of 1 at vxeinh = 908 starts its label at 680 + 454 - 280 = 854.
                    vx = 680 / vPrtSizeKorr + LKrag(1) * vxeinh / 2 - 280 / vPrtSizeKorr
                    IncrementPrintArray(myArray, CStr(aLang(0)), fntNine, True, False, vx, 3000 / vPrtSizeKorr)
                    vx = 680 / vPrtSizeKorr + LKrag(1) * vxeinh
                Else
                    vx = 680 / vPrtSizeKorr
                End If
                'Spannweitenangabe' Felder
                For i = 1 To AnzF
                    ' Span labels come from aLang, so a span of length 0 prints nothing and the
                    ' position advances by 0.
                    IncrementPrintArray(myArray, CStr(aLang(i)), fntNine, True, False, vx + L(i) * vxeinh / 2 - 280 / vPrtSizeKorr, 3000 / vPrtSizeKorr)
                    vx = vx + L(i) * vxeinh
                Next i

                'Spannweitenangabe' Kragarm
                If LKrag(2) > 0 Then IncrementPrintArray(myArray, CStr(aLang(i)), fntNine, True, False, vx + LKrag(2) * vxeinh / 2 - 250 / vPrtSizeKorr, 3000 / vPrtSizeKorr)


                ' The uniform-load table has its title on row 19, column heads on row 20 and
                ' entries from row 21 on. n1 counts the rows already written, so each present
                ' category takes the next free row and absent categories leave no gap.
                IncrementPrintArray(myArray, "Even loads over all spans", fntBold, False, True, 0, 19)
                IncrementPrintArray(myArray, "Type of load", fntNine, False, True, 0, 20)
                IncrementPrintArray(myArray, "Input", fntNine, False, True, 200, 20)
                IncrementPrintArray(myArray, "Surface load", fntNine, False, True, 300, 20)
                IncrementPrintArray(myArray, "load factor", fntNine, False, True, 400, 20)
                IncrementPrintArray(myArray, "Design value", fntNine, False, True, 500, 20)
                ' Each uniform-load category is printed only when its design value is positive.
                ' The surface-load column is the design value divided by the load factor, so a
                ' design value of 3.00 with factor 1.50 prints 2.00. The characteristic input and
                ' the factor come from fixed slots of aqLast, 6 and 8 for dead load.
                If aLGleichEigen(GB) > 0 Then
                    IncrementPrintArray(myArray, "Dead load", fntNine, False, True, 0, 21)
                    IncrementPrintArray(myArray, "gk = " & FormatNumber(aqLast(2, 2, 6), 2, , , True), fntNine, False, True, 200, 21)
                    IncrementPrintArray(myArray, FormatNumber(aLGleichEigen(GB) / Val(aqLast(2, 2, 8)), 2, , , True), fntNine, False, True, 300, 21)
                    IncrementPrintArray(myArray, FormatNumber(aqLast(2, 2, 8), 2, , , True), fntNine, False, True, 400, 21)
                    IncrementPrintArray(myArray, "g'd = " & FormatNumber(aLGleichEigen(GB), 2, , , True) & " kN/m1", fntNine, False, True, 500, 21)
                    n1 = n1 + 1
                End If

                ' This category reads its input and factor from slots 11 and 13. Its row is 21 +
                ' n1, so it moves up to row 21 when there is no dead-load row.
                If aLGleichAufl(GB) > 0 Then
                    IncrementPrintArray(myArray, "Imposed load", fntNine, False, True, 0, 21 + n1)
                    IncrementPrintArray(myArray, "gk = " & FormatNumber(aqLast(2, 2, 11), 2, , , True), fntNine, False, True, 200, 21 + n1)
                    IncrementPrintArray(myArray, FormatNumber(aLGleichAufl(GB) / Val(aqLast(2, 2, 13)), 2, , , True), fntNine, False, True, 300, 21 + n1)
                    IncrementPrintArray(myArray, FormatNumber(aqLast(2, 2, 13), 2, , , True), fntNine, False, True, 400, 21 + n1)
                    IncrementPrintArray(myArray, "g'd = " & FormatNumber(aLGleichAufl(GB), 2, , , True) & " kN/m1", fntNine, False, True, 500, 21 + n1)
                    n1 = n1 + 1

                End If
                ' Live load reads slots 17 and 19 and uses the q prefixes.
                If aLGleichNutz(GB) > 0 Then
                    IncrementPrintArray(myArray, "Live load", fntNine, False, True, 0, 21 + n1)
                    IncrementPrintArray(myArray, "qk = " & FormatNumber(aqLast(2, 2, 17), 2, , , True), fntNine, False, True, 200, 21 + n1)
                    IncrementPrintArray(myArray, FormatNumber(aLGleichNutz(GB) / Val(aqLast(2, 2, 19)), 2, , , True), fntNine, False, True, 300, 21 + n1)
                    IncrementPrintArray(myArray, FormatNumber(aqLast(2, 2, 19), 2, , , True), fntNine, False, True, 400, 21 + n1)
                    IncrementPrintArray(myArray, "q'd = " & FormatNumber(aLGleichNutz(GB), 2, , , True) & " kN/m1", fntNine, False, True, 500, 21 + n1)
                    n1 = n1 + 1

                End If
                ' The snow caption appends the value in slot 21, and input and factor come from
                ' slots 24 and 26.
                If aLGleichSchnee(GB) > 0 Then
                    IncrementPrintArray(myArray, "Snow load at " & Str(aqLast(2, 2, 21)) + " ALT", fntNine, False, True, 0, 21 + n1)
                    IncrementPrintArray(myArray, "qk = " & FormatNumber(aqLast(2, 2, 24), 2, , , True), fntNine, False, True, 200, 21 + n1)
                    IncrementPrintArray(myArray, FormatNumber(aLGleichSchnee(GB) / Val(aqLast(2, 2, 26)), 2, , , True), fntNine, False, True, 300, 21 + n1)
                    IncrementPrintArray(myArray, FormatNumber(aqLast(2, 2, 26), 2, , , True), fntNine, False, True, 400, 21 + n1)
                    IncrementPrintArray(myArray, "q'd = " & FormatNumber(aLGleichSchnee(GB), 2, , , True) & " kN/m1", fntNine, False, True, 500, 21 + n1)
                    n1 = n1 + 1

                End If
                ' Other loads read slots 29 and 31.
                If aLGleichAndere(GB) > 0 Then
                    IncrementPrintArray(myArray, "Others", fntNine, False, True, 0, 21 + n1)
                    IncrementPrintArray(myArray, "qk = " & FormatNumber(aqLast(2, 2, 29), 2, , , True), fntNine, False, True, 200, 21 + n1)
                    IncrementPrintArray(myArray, FormatNumber(aLGleichAndere(GB) / Val(aqLast(2, 2, 31)), 2, , , True), fntNine, False, True, 300, 21 + n1)
                    IncrementPrintArray(myArray, FormatNumber(aqLast(2, 2, 31), 2, , , True), fntNine, False, True, 400, 21 + n1)
                    IncrementPrintArray(myArray, "q'd = " & FormatNumber(aLGleichAndere(GB), 2, , , True) & " kN/m1", fntNine, False, True, 500, 21 + n1)
                    n1 = n1 + 1

                End If



                ' For product "P" the total is printed per square metre without a spacing. Other
                ' products also print the spacing Sprung, and their total is given per metre.
                If vProdukt = "P" Then
                    IncrementPrintArray(myArray, "total even load", fntNine, False, True, 0, 21 + n1)
                    IncrementPrintArray(myArray, FormatNumber(LGleichWert(GB), 2, , , True) & " kN/m2", fntStandard, False, True, 500, 21 + n1)
                Else
                    IncrementPrintArray(myArray, "total even load", fntNine, False, True, 0, 21 + n1)
                    IncrementPrintArray(myArray, "Spacing:", fntNine, False, True, 200, 21 + n1)
                    IncrementPrintArray(myArray, FormatNumber(Sprung, 2, , , True), fntNine, False, True, 300, 21 + n1)
                    IncrementPrintArray(myArray, FormatNumber(LGleichWert(GB), 2, , , True) & " kN/m1", fntNine, False, True, 500, 21 + n1)

                End If
                ' n1 is advanced so that the line-load row comes directly below the total.
                ' Example: with only dead and live load, rows 21 and 22 hold them, 23 the total,
                ' 24 the line load and 25 the roof note if there is one.
                n1 = n1 + 1

                IncrementPrintArray(myArray, "total even load", fntNine, False, True, 0, 21 + n1)
                IncrementPrintArray(myArray, "Line load", fntNine, False, True, 200, 21 + n1)
                IncrementPrintArray(myArray, FormatNumber(LGleichWert(GB), 2, , , True) & " kN/m1", fntNine, False, True, 500, 21 + n1)
                ' The roof note is added only for a non-zero roof pitch. It shows the pitch in
                ' whole degrees and the coefficient from slot 22 of aqLast.
                If Dachneigung <> 0 Then
                    n1 = n1 + 1
                    IncrementPrintArray(myArray, "(Roof inclination = " + FormatNumber(Dachneigung, 0, , , True) & " °, roof type coefficient= " + FormatNumber(aqLast(2, 2, 22), 2, , , True) & ")", fntStandard, False, True, 0, 21 + n1)
                End If
                ' n1 is cleared once the uniform-load table is done; the individual-load table
                ' below uses fixed rows.
                n1 = 0
                ' The individual-load table appears only when case GB has at least one load. Its
                ' title is on row 29, its column heads on row 30 and its loads from row 31 on.
                If AnzL(GB) <> 0 Then

                    IncrementPrintArray(myArray, "Loads on individual spans", fntBold, False, True, 0, 29)
                    IncrementPrintArray(myArray, "Nbr.", fntNine, False, True, 0, 30)
                    IncrementPrintArray(myArray, "Field", fntNine, False, True, 60, 30)
                    IncrementPrintArray(myArray, "L-distrib", fntNine, False, True, 120, 30)
                    IncrementPrintArray(myArray, "L-type", fntNine, False, True, 180, 30)
                    IncrementPrintArray(myArray, "L-factor", fntNine, False, True, 240, 30)
                    IncrementPrintArray(myArray, "Load 1", fntNine, False, True, 300, 30)
                    IncrementPrintArray(myArray, "Load 2", fntNine, False, True, 360, 30)
                    IncrementPrintArray(myArray, "BW 1", fntNine, False, True, 420, 30)
                    IncrementPrintArray(myArray, "BW 2", fntNine, False, True, 480, 30)
                    IncrementPrintArray(myArray, "L-pos", fntNine, False, True, 540, 30)
                    IncrementPrintArray(myArray, "L-length", fntNine, False, True, 600, 30)
                    ' At most six loads are listed, so the rows stop at 36, before the dimension
                    ' section at row 39. All loads were still drawn in the sketch above.
                    vAnzL = AnzL(GB)
                    If vAnzL > 6 Then vAnzL = 6

                    For i = 1 To vAnzL

                        ' Type and kind codes are turned into words. A code outside 1 to 4, or 1
                        ' to 5, leaves Typ or vArt with the text set for the previous load.
                        If LTyp(GB, i) = 1 Then Typ = "Point"
                        If LTyp(GB, i) = 2 Then Typ = "Even"
                        If LTyp(GB, i) = 3 Then Typ = "Partition"
                        If LTyp(GB, i) = 4 Then Typ = "Trapezoidal"
                        If LArt(GB, i) = 1 Then vArt = "Dead L"
                        If LArt(GB, i) = 2 Then vArt = "Imposed L"
                        If LArt(GB, i) = 3 Then vArt = "Live L"
                        If LArt(GB, i) = 4 Then vArt = "Snow"
                        If LArt(GB, i) = 5 Then vArt = "Others"

                        ' Row 30 + i gives each load the same number as its label in the sketch.
                        ' The columns show field, type, kind, factor, both LEingWert and both
                        ' LWert values, then LLage and LBreite.
                        IncrementPrintArray(myArray, CStr(i), fntNine, False, True, 0, 30 + i)
                        IncrementPrintArray(myArray, CStr(LFeld(GB, i)), fntNine, False, True, 60, 30 + i)
                        IncrementPrintArray(myArray, Typ, fntNine, False, True, 120, 30 + i)
                        IncrementPrintArray(myArray, vArt, fntNine, False, True, 180, 30 + i)
                        IncrementPrintArray(myArray, FormatNumber(LLastfaktor(GB, i), 2, , , True), fntNine, False, True, 240, 30 + i)
                        IncrementPrintArray(myArray, FormatNumber(LEingWert1(GB, i), 2, , , True), fntNine, False, True, 300, 30 + i)
                        IncrementPrintArray(myArray, FormatNumber(LEingWert2(GB, i), 2, , , True), fntNine, False, True, 360, 30 + i)
                        IncrementPrintArray(myArray, FormatNumber(LWert1(GB, i), 2, , , True), fntNine, False, True, 420, 30 + i)
                        IncrementPrintArray(myArray, FormatNumber(LWert2(GB, i), 2, , , True), fntNine, False, True, 480, 30 + i)
                        IncrementPrintArray(myArray, FormatNumber(LLage(GB, i), 2, , , True), fntNine, False, True, 540, 30 + i)
                        IncrementPrintArray(myArray, FormatNumber(LBreite(GB, i), 2, , , True), fntNine, False, True, 600, 30 + i)

                    Next i

                    ' i is 7 after the capped loop, so the remark about unlisted loads lands on
                    ' row 37, right below the sixth load.
                    If AnzL(GB) > 6 Then IncrementPrintArray(myArray, "Remark: Not all impacts are listed (although calculated)!", fntNine, False, True, 0, 30 + i)


                End If

                ' The dimension section starts on row 39 with the code caption from vpNorm. Rows
                ' 40 and 41 hold the headings and units.
                IncrementPrintArray(myArray, "Potential Dimensionen " & vpNorm, fntBold, False, True, 0, 39)

                ' Product "P" omits the overturning and Ch columns, which other products fill from
                ' Form2 label arrays.
                If vProdukt = "P" Then
                    IncrementPrintArray(myArray, "width", fntStandard, False, True, 0, 40)
                    IncrementPrintArray(myArray, "heigth", fntStandard, False, True, 70, 40)
                    IncrementPrintArray(myArray, "deflec", fntStandard, False, True, 140, 40)
                    IncrementPrintArray(myArray, "bending", fntStandard, False, True, 210, 40)
                    IncrementPrintArray(myArray, "fm,d", fntStandard, False, True, 280, 40)
                    IncrementPrintArray(myArray, "shear", fntStandard, False, True, 350, 40)
                    IncrementPrintArray(myArray, "fv,d", fntStandard, False, True, 420, 40)

                    IncrementPrintArray(myArray, "mm", fntStandard, False, True, 0, 41)
                    IncrementPrintArray(myArray, "mm", fntStandard, False, True, 70, 41)
                    IncrementPrintArray(myArray, "l/...", fntStandard, False, True, 140, 41)
                    IncrementPrintArray(myArray, "real", fntStandard, False, True, 210, 41)
                    IncrementPrintArray(myArray, "perm", fntStandard, False, True, 280, 41)
                    IncrementPrintArray(myArray, "real", fntStandard, False, True, 350, 41)
                    IncrementPrintArray(myArray, "perm", fntStandard, False, True, 420, 41)
                Else
                    IncrementPrintArray(myArray, "width", fntStandard, False, True, 0, 40)
                    IncrementPrintArray(myArray, "height", fntStandard, False, True, 70, 40)
                    IncrementPrintArray(myArray, "deflec", fntStandard, False, True, 140, 40)
                    IncrementPrintArray(myArray, "bending", fntStandard, False, True, 210, 40)
                    IncrementPrintArray(myArray, "fm,d", fntStandard, False, True, 280, 40)
                    IncrementPrintArray(myArray, "shear", fntStandard, False, True, 350, 40)
                    IncrementPrintArray(myArray, "fv,d", fntStandard, False, True, 420, 40)
                    IncrementPrintArray(myArray, "overturning", fntStandard, False, True, 490, 40)
                    IncrementPrintArray(myArray, "Ch", fntStandard, False, True, 560, 40)

                    IncrementPrintArray(myArray, "mm", fntStandard, False, True, 0, 41)
                    IncrementPrintArray(myArray, "mm", fntStandard, False, True, 70, 41)
                    IncrementPrintArray(myArray, "l/...", fntStandard, False, True, 140, 41)
                    IncrementPrintArray(myArray, "real", fntStandard, False, True, 210, 41)
                    IncrementPrintArray(myArray, "perm", fntStandard, False, True, 280, 41)
                    IncrementPrintArray(myArray, "real", fntStandard, False, True, 350, 41)
                    IncrementPrintArray(myArray, "perm", fntStandard, False, True, 420, 41)
                End If

                ' The resistance branch lists strengths per width. The serviceability branch
                ' further down lists deflection only.
                If Nachweis = "Tragwiderstand" Then

                    If vProdukt <> "P" Then

                        ' Width k goes on row 42 + k, so the first width is on row 43. Heights,
                        ' stresses and shear are read from arrays indexed 1 to anzbr. Label26 and
                        ' Label30 are zero-based control arrays on Form2, hence i - 1. Example:
                        ' anzbr = 4 for C24 prints widths 100, 120, 140 and 160 on rows 43 to 46.
                        vBreite = vStartBreite
                        For i = 1 To anzbr
                            IncrementPrintArray(myArray, CStr(vBreite), fntStandard, False, True, 0, 42 + i)
                            IncrementPrintArray(myArray, CStr(ahdrck(i)), fntStandard, False, True, 70, 42 + i)
                            IncrementPrintArray(myArray, FormatNumber(aSeff(i), 1, , , True), fntStandard, False, True, 210, 42 + i)
                            IncrementPrintArray(myArray, FormatNumber(aSigmasoll(i), 1, , , True), fntStandard, False, True, 280, 42 + i)
                            IncrementPrintArray(myArray, FormatNumber(aTeff(i), 2, , , True), fntStandard, False, True, 350, 42 + i)
                            IncrementPrintArray(myArray, FormatNumber(aTausoll(i), 2, , , True), fntStandard, False, True, 420, 42 + i)
                            IncrementPrintArray(myArray, Form2.Label26(i - 1).Text, fntStandard, False, True, 490, 42 + i)
                            IncrementPrintArray(myArray, Form2.Label30(i - 1).Text, fntStandard, False, True, 560, 42 + i)
                            vBreite = vBreite + vBreitensprung

                        Next i
                    Else
                        ' Product "P" gets a single result row 42 labelled "Misc". i is set to 1
                        ' so that the same array reads as in the width loop pick the first result.
                        i = 1
                        IncrementPrintArray(myArray, "Misc", fntStandard, False, True, 0, 42)
                        IncrementPrintArray(myArray, CStr(ahdrck(i)), fntStandard, False, True, 70, 42)
                        IncrementPrintArray(myArray, FormatNumber(aSeff(i), 1, , , True), fntStandard, False, True, 210, 42)
                        IncrementPrintArray(myArray, FormatNumber(aSigmasoll(i), 1, , , True), fntStandard, False, True, 280, 42)
                        IncrementPrintArray(myArray, FormatNumber(aTeff(i), 2, , , True), fntStandard, False, True, 350, 42)
                        IncrementPrintArray(myArray, FormatNumber(aTausoll(i), 2, , , True), fntStandard, False, True, 420, 42)
                        ' For cross-laminated panels the layer build-up is written on rows 43 and
                        ' 44. Only layers with a non-zero thickness overwrite their slot in
                        ' aGFPLagenAufbau, so a slot for a zero layer keeps whatever it held
                        ' before. All seven slots are then joined.
                        If vBaustoffGew = "GFP Standard" Or vBaustoffGew = "GFP individuell" Then
                            For n = 0 To 6
                                If GFPAufbau(n) <> 0 Then
                                    aGFPLagenAufbau(n) = GFPLagen(n) & " =" & Str(GFPAufbau(n)) & " mm  "
                                End If
                            Next

                            IncrementPrintArray(myArray, "-> Layers from bottom to top (L=longitudinal, Q=crosswise)", fntNine, False, True, 0, 42 + 1)
                            IncrementPrintArray(myArray, "-> " & aGFPLagenAufbau(0) & aGFPLagenAufbau(1) & aGFPLagenAufbau(2) & aGFPLagenAufbau(3) & aGFPLagenAufbau(4) & aGFPLagenAufbau(5) & aGFPLagenAufbau(6), fntNine, False, True, 0, 42 + 2)
                        End If

                    End If


                    ' A manual section prints only when both its width and height are non-zero.
                    ' For product "P" it goes on row 45, below the layer lines. For other products
                    ' it goes on row 42 + i: i is anzbr + 1 after the width loop, so this is the
                    ' row right after the last width, and the italic remark follows on the next
                    ' row.
                    If vorsbrei * vorshoh <> 0 Then
                        If vProdukt = "P" Then
                            IncrementPrintArray(myArray, "Misc", fntStandard, False, True, 0, 42 + 3)
                            IncrementPrintArray(myArray, vorshoh, fntStandard, False, True, 70, 42 + 3)
                            IncrementPrintArray(myArray, vorssef, fntStandard, False, True, 210, 42 + 3)
                            IncrementPrintArray(myArray, vorsszu, fntStandard, False, True, 280, 42 + 3)
                            IncrementPrintArray(myArray, vorstef, fntStandard, False, True, 350, 42 + 3)
                            IncrementPrintArray(myArray, vorstzu, fntStandard, False, True, 420, 42 + 3)
                            IncrementPrintArray(myArray, "The last dimension was manually entered!   -> Please check values!", fntItalic, False, True, 0, 42 + 4)
                        Else
                            IncrementPrintArray(myArray, vorsbrei, fntStandard, False, True, 0, 42 + i)
                            IncrementPrintArray(myArray, vorshoh, fntStandard, False, True, 70, 42 + i)
                            IncrementPrintArray(myArray, vorssef, fntStandard, False, True, 210, 42 + i)
                            IncrementPrintArray(myArray, vorsszu, fntStandard, False, True, 280, 42 + i)
                            IncrementPrintArray(myArray, vorstef, fntStandard, False, True, 350, 42 + i)
                            IncrementPrintArray(myArray, vorstzu, fntStandard, False, True, 420, 42 + i)
                            IncrementPrintArray(myArray, vorski, fntStandard, False, True, 490, 42 + i)
                            IncrementPrintArray(myArray, vorsbh, fntStandard, False, True, 560, 42 + i)
                            IncrementPrintArray(myArray, "The last dimension was manually entered!   -> Please check values!", fntItalic, False, True, 0, 43 + i)
                        End If
                    End If

                Else
                    'Serviceability limit state
                    'this has to be done in a separate loop!
                    If vProdukt <> "P" Then

                        ' The serviceability rows keep the same widths and heights as the
                        ' resistance table but show only the deflection, rounded to a whole
                        ' number.
                        vBreite = vStartBreite
                        For i = 1 To anzbr
                            IncrementPrintArray(myArray, CStr(vBreite), fntStandard, False, True, 0, 42 + i)
                            IncrementPrintArray(myArray, CStr(ahdrck(i)), fntStandard, False, True, 70, 42 + i)
                            IncrementPrintArray(myArray, FormatNumber(aWeff(i), 0, , , True), fntStandard, False, True, 140, 42 + i)
                            vBreite = vBreite + vBreitensprung

                        Next i
                    Else
                        ' Product "P" again gets one row 42. Cross-laminated panels add their
                        ' layer lines on rows 43 and 44, here in fntStandard instead of the
                        ' fntNine used in the resistance branch.
                        i = 1
                        IncrementPrintArray(myArray, "Misc", fntStandard, False, True, 0, 42)
                        IncrementPrintArray(myArray, CStr(ahdrck(i)), fntStandard, False, True, 70, 42)
                        IncrementPrintArray(myArray, FormatNumber(aWeff(i), 0, , , True), fntStandard, False, True, 140, 42)
                        If vBaustoffGew = "GFP Standard" Or vBaustoffGew = "GFP individuell" Then
                            For n = 0 To 6
                                If GFPAufbau(n) <> 0 Then
                                    aGFPLagenAufbau(n) = GFPLagen(n) & " =" & Str(GFPAufbau(n)) & " mm  "
                                End If
                            Next

                            IncrementPrintArray(myArray, "-> Layers from bottom to top (L=longitudinal, Q=crosswise)", fntStandard, False, True, 0, 42 + 1)
                            IncrementPrintArray(myArray, "-> " & aGFPLagenAufbau(0) & aGFPLagenAufbau(1) & aGFPLagenAufbau(2) & aGFPLagenAufbau(3) & aGFPLagenAufbau(4) & aGFPLagenAufbau(5) & aGFPLagenAufbau(6), fntStandard, False, True, 0, 42 + 2)
                        End If

                    End If


                    ' The serviceability manual row carries the height and the deflection text
                    ' from Label42 (vorswef). Products other than "P" also get the width.
                    If vorsbrei * vorshoh <> 0 Then
                        If vProdukt = "P" Then
                            IncrementPrintArray(myArray, "Misc", fntStandard, False, True, 0, 42 + 3)
                            IncrementPrintArray(myArray, vorshoh, fntStandard, False, True, 70, 42 + 3)
                            IncrementPrintArray(myArray, vorswef, fntStandard, False, True, 140, 42 + 3)
                            IncrementPrintArray(myArray, "The last dimension was manually entered!   -> Please check values!", fntItalic, False, True, 0, 42 + 4)
                        Else
                            IncrementPrintArray(myArray, vorsbrei, fntStandard, False, True, 0, 42 + i)
                            IncrementPrintArray(myArray, vorshoh, fntStandard, False, True, 70, 42 + i)
                            IncrementPrintArray(myArray, vorswef, fntStandard, False, True, 140, 42 + i)
                            IncrementPrintArray(myArray, "The last dimension was manually entered!   -> Please check values!", fntItalic, False, True, 0, 43 + i)
                        End If
                    End If


                End If


                ' Design values fill rows 54 to 58 in three columns at offsets 0, 250 and 500,
                ' each value 80 units right of its caption.
                IncrementPrintArray(myArray, "Design values", fntBold, False, True, 0, 54)

                ' The resistance variant shows fm,d, fv,d and the modulus. The serviceability
                ' variant shows the modulus, the limit vpwzu and creep instead.
                If Nachweis = "Tragwiderstand" Then
                    IncrementPrintArray(myArray, "Mmax: ", fntNine, False, True, 0, 55)
                    IncrementPrintArray(myArray, FormatNumber(vpmmax, 2, , , True) & " kNm", fntNine, False, True, 80, 55)
                    IncrementPrintArray(myArray, "DEJmax: ", fntNine, False, True, 250, 55)
                    IncrementPrintArray(myArray, FormatNumber(vpdejm, 2, , , True) & " kNm3", fntNine, False, True, 330, 55)
                    IncrementPrintArray(myArray, "fm,d: ", fntNine, False, True, 500, 55)
                    ' vpsig and vptau are printed exactly as typed on Form2. The modulus goes
                    ' through FormatNumber with no decimals and grouping, so 11000 prints as
                    ' 11,000 under an English culture.
                    IncrementPrintArray(myArray, CStr(vpsig) & " N/mm2", fntNine, False, True, 580, 55)

                    IncrementPrintArray(myArray, "Mmin: ", fntNine, False, True, 0, 56)
                    IncrementPrintArray(myArray, FormatNumber(vpmmin, 2, , , True) & " kNm", fntNine, False, True, 80, 56)
                    IncrementPrintArray(myArray, "DEJCant: ", fntNine, False, True, 250, 56)
                    IncrementPrintArray(myArray, FormatNumber(vpdejk, 2, , , True) & " kNm3", fntNine, False, True, 330, 56)
                    IncrementPrintArray(myArray, "fv,d: ", fntNine, False, True, 500, 56)
                    IncrementPrintArray(myArray, CStr(vptau) & " N/mm2", fntNine, False, True, 580, 56)

                    IncrementPrintArray(myArray, "Vmax: ", fntNine, False, True, 0, 57)
                    IncrementPrintArray(myArray, FormatNumber(vpvmax, 2, , , True) & " kN", fntNine, False, True, 80, 57)
                    IncrementPrintArray(myArray, "Eta w: ", fntNine, False, True, 250, 57)
                    IncrementPrintArray(myArray, CStr(vpeta), fntNine, False, True, 330, 57)
                    IncrementPrintArray(myArray, "E-Modulus: ", fntNine, False, True, 500, 57)
                    IncrementPrintArray(myArray, FormatNumber(vpem, 0, , , True) & " N/mm2", fntNine, False, True, 580, 57)

                    IncrementPrintArray(myArray, "Vmin: ", fntNine, False, True, 0, 58)
                    IncrementPrintArray(myArray, FormatNumber(vpvmin, 2, , , True) & " kN", fntNine, False, True, 80, 58)


                Else
                    IncrementPrintArray(myArray, "Mmax: ", fntNine, False, True, 0, 55)
                    IncrementPrintArray(myArray, FormatNumber(vpmmax, 2, , , True) & " kNm", fntNine, False, True, 80, 55)
                    IncrementPrintArray(myArray, "DEJmax: ", fntStandard, False, True, 250, 55)
                    IncrementPrintArray(myArray, FormatNumber(vpdejm, 2, , , True) & " kNm3", fntNine, False, True, 330, 55)
                    IncrementPrintArray(myArray, "E-Modul: ", fntNine, False, True, 500, 55)
                    IncrementPrintArray(myArray, FormatNumber(vpem, 0, , , True) & " N/mm2", fntNine, False, True, 580, 55)

                    IncrementPrintArray(myArray, "Mmin: ", fntNine, False, True, 0, 56)
                    IncrementPrintArray(myArray, FormatNumber(vpmmin, 2, , , True) & " kNm", fntNine, False, True, 80, 56)
                    IncrementPrintArray(myArray, "DEJCant: ", fntNine, False, True, 250, 56)
                    IncrementPrintArray(myArray, FormatNumber(vpdejk, 2, , , True) & " kNm3", fntNine, False, True, 330, 56)
                    IncrementPrintArray(myArray, "W,d:", fntNine, False, True, 500, 56)
                    IncrementPrintArray(myArray, CStr(vpwzu), fntNine, False, True, 580, 56)


                    IncrementPrintArray(myArray, "Vmax: ", fntNine, False, True, 0, 57)
                    IncrementPrintArray(myArray, FormatNumber(vpvmax, 2, , , True) & " kN", fntNine, False, True, 80, 57)
                    IncrementPrintArray(myArray, "Eta w: ", fntNine, False, True, 250, 57)
                    IncrementPrintArray(myArray, CStr(vpeta), fntNine, False, True, 330, 57)


                    IncrementPrintArray(myArray, "Vmin: ", fntNine, False, True, 0, 58)
                    IncrementPrintArray(myArray, FormatNumber(vpvmin, 2, , , True) & " kN", fntNine, False, True, 80, 58)
                    IncrementPrintArray(myArray, "Creep: ", fntNine, False, True, 250, 58)
                    IncrementPrintArray(myArray, CStr(vpkrie), fntNine, False, True, 330, 58)
                    ' The cantilever remark is added only when Check1 on Form2 is unchecked.
                    If Form2.Check1.CheckState = CheckState.Unchecked Then
                        IncrementPrintArray(myArray, "Remark: Deflection of cantilever was not considered!", fntNine, False, True, 0, 60)
                    End If
                End If


                ' The notch depth goes on row 59 and the bracket length into the free third column
                ' of row 58. Each appears only when it is positive, and both appear when both are
                ' positive. The nested branches give the same result as two independent checks.
                If vpker > 0 And Kipphalt > 0 Then

                    IncrementPrintArray(myArray, "Notch: ", fntNine, False, True, 0, 59)
                    IncrementPrintArray(myArray, CStr(vpker) & " mm", fntNine, False, True, 80, 59)
                    IncrementPrintArray(myArray, "Bracket:", fntNine, False, True, 500, 58)
                    IncrementPrintArray(myArray, FormatNumber(Kipphalt, 2, , , True) & " m", fntNine, False, True, 580, 58)

                Else

                    If vpker > 0 Then

                        IncrementPrintArray(myArray, "Notch: ", fntNine, False, True, 0, 59)
                        IncrementPrintArray(myArray, CStr(vpker) & " mm", fntNine, False, True, 80, 59)
                    Else
                        If Kipphalt > 0 Then
                            IncrementPrintArray(myArray, "Bracket:", fntNine, False, True, 500, 58)
                            IncrementPrintArray(myArray, FormatNumber(Kipphalt, 2, , , True) & " m", fntNine, False, True, 580, 58)
                        End If
                    End If
                End If


                IncrementPrintArray(myArray, vpLizenznehmerAdresse, fntItalic, False, True, 0, 60)
                IncrementPrintArray(myArray, "The software developers disclaim all liabilities relating to the application of this software. Copyr: Zenroza Holz AG, Ver 6.0/B1a", fntNarrow, False, True, 0, 61)
                IncrementPrintArray(myArray, "Further information: Zenroza Holz AG, Sample Street 1, CH-0000 Sampletown or www.zenroza.example     " & Now.ToString("dd.MM.yy HH:mm"), fntNarrow, False, True, 0, 62)

                ' The collected entries become a TextDocument. MyDoc_PrintPage is attached to its
                ' PrintPage event, so that handler renders the page when Print runs.
                Dim pd As New TextDocument(myArray)

                AddHandler pd.PrintPage, AddressOf MyDoc_PrintPage


                ' The dialog is bound to the document so that the chosen printer settings apply to
                ' it. Only OK prints. On Cancel the entries are dropped, but the shared fields
                ' written above keep their new values.
                Dim myPrintDialog As New PrintDialog()
                myPrintDialog.Document = pd
                Dim result As DialogResult = myPrintDialog.ShowDialog()

                If result = DialogResult.OK Then
                    pd.Print()
                End If


            End If

        End If

        ' This block serves every code other than SIA and follows the SIA block step by step. The
        ' differences are that the deflection limit text depends on Nachweis, the snow row adds
        ' slot 32 of aqLast, the left cantilever label reads "CL lt", and a few captions and fonts
        ' differ. A layout change usually has to be made in both blocks.
        If vNorm <> "SIA" Then
            vpjx = Form2.Text2.Text
            vpsig = Form2.Text3.Text
            vpem = Form2.Text4.Text
            vptau = Form2.Text5.Text
            vpmmin = Mminimal(GB)
            vpeta = Form2.Text7.Text
            ' For the comfort check the limit is an absolute deflection, so Text9 = "12" prints
            ' "12 mm". Any other Nachweis value gives a span ratio such as "l/300".
            If Nachweis = "Komfort" Then
                vpwzu = Form2.Text9.Text & " mm"
            Else
                vpwzu = "l/" + Form2.Text9.Text
            End If
            ' The extremes are read for load case GB, as in the SIA block.
            vpvmax = Vmaximal(GB)
            vpmmax = Mmaximal(GB)
            vpdejm = DEJmaximal(GB)
            vpdejk = DEJKragmaximal(GB)
            vpvmin = Vminimal(GB)
            vpkrie = Form2.Text15.Text
            vpker = Form2.Text20.Text

            ' Blank or invalid manual dimensions become 0, which later suppresses the manual row
            ' because its test multiplies width by height.
            If IsNumeric(Form2.Text21.Text) Then
                vorsbrei = Form2.Text21.Text
            Else
                vorsbrei = 0
            End If

            If IsNumeric(Form2.Text22.Text) Then
                vorshoh = Form2.Text22.Text
            Else
                vorshoh = 0
            End If

            ' The manual-section results are copied as text from the labels on Form2 and printed
            ' unchanged.
            vorswef = Form2.Label42.Text
            vorssef = Form2.Label43.Text
            vorsszu = Form2.Label44.Text
            vorstef = Form2.Label45.Text
            vorstzu = Form2.Label46.Text
            vorski = Form2.Label47.Text
            vorsbh = Form2.Label48.Text


            ' Only "Tragwiderstand" selects the resistance branches below. "Komfort" and every
            ' other value take the serviceability path.
            If Nachweis = "Tragwiderstand" Then
                vpNachweis = NachweisEngl
            Else
                vpNachweis = "serviceability " & NachweisEngl
            End If

            ' The segment labels use the same indexing: 0 for the left cantilever, 1 to AnzF for
            ' the spans and AnzF + 1 for the right cantilever.
            If LKrag(1) > 0 Then
                aLang(0) = FormatNumber(LKrag(1), 2, , , True)
                aFeldname(0) = "CL lt"
            End If

            For i = 1 To AnzF
                If L(i) <> 0 Then
                    aLang(i) = FormatNumber(L(i), 2, , , True)
                    aFeldname(i) = i
                Else
                    aLang(i) = ""
                    aFeldname(i) = ""
                End If
            Next i

            ' i equals AnzF + 1 after the loop, which is the slot for the right cantilever.
            If LKrag(2) > 0 Then
                aLang(i) = FormatNumber(LKrag(2), 2, , , True)
                aFeldname(i) = "CL rt"
            End If

            ' One formatted reaction and one moment per support, AnzF + 1 in all.
            For i = 1 To AnzF + 1
                aAV(i) = FormatNumber(AV(GB, i), 2, , , True)
                aM(i) = FormatNumber(M(GB, i), 2, , , True)
            Next i

            ' This is the same material table as in the SIA block: it sets the number of width
            ' rows, the caption, the start width and the step. Example: glulam GL28h gives widths
            ' 100, 120, 140 and so on, while the CLT choices give 1000 on every row.
            If vBaustoffGew = "VH_C24" Then
                anzbr = vGwBAnz(1)
                vproduct = "Timber C24"
                vStartBreite = 100
                vBreitensprung = 20
            End If
            If vBaustoffGew = "VH_C16" Then
                anzbr = vGwBAnz(2)
                vproduct = "Timber C16"
                vStartBreite = 100
                vBreitensprung = 20
            End If
            If vBaustoffGew = "VH_manuell" Then
                anzbr = vGwBAnz(3)
                vproduct = "Timber (manual values)"
                vStartBreite = 100
                vBreitensprung = 20
            End If
            If vBaustoffGew = "BaSH_C24" Then
                anzbr = vGwBAnz(4)
                vproduct = "glued Timber C24"
                vStartBreite = 100
                vBreitensprung = 20
            End If
            If vBaustoffGew = "GL24h" Then
                anzbr = vGwBAnz(5)
                vproduct = "Glulam GL24h"
                vStartBreite = 100
                vBreitensprung = 20
            End If
            If vBaustoffGew = "GL28h" Then
                anzbr = vGwBAnz(6)
                vproduct = "Glulam GL28h"
                vStartBreite = 100
                vBreitensprung = 20
            End If
            If vBaustoffGew = "BSH_manuell" Then
                anzbr = vGwBAnz(7)
                vproduct = "Glulam (manual values)"
                vStartBreite = 100
                vBreitensprung = 20
            End If
            If vBaustoffGew = "KVH_C24" Then
                anzbr = vGwBAnz(8)
                vproduct = "Finger jointed C24"
                vStartBreite = 100
                vBreitensprung = 20
            End If
            ' Framing timber is the only choice with a start width of 60.
            If vBaustoffGew = "Rahmenbaukanteln_GL20h" Then
                anzbr = vGwBAnz(9)
                vproduct = "Framing Timber GL20h"
                vStartBreite = 60
                vBreitensprung = 20
            End If
            If vBaustoffGew = "MHP" Then
                anzbr = vGwBAnz(10)
                vproduct = "SLP"
                vStartBreite = 1000
                vBreitensprung = 0
            End If
            If vBaustoffGew = "MHP Manuell" Then
                anzbr = vGwBAnz(11)
                vproduct = "SLP (manual values)"
                vStartBreite = 1000
                vBreitensprung = 0
            End If
            If vBaustoffGew = "GFP Standard" Then
                anzbr = vGwBAnz(12)
                vproduct = "CLT Standard"
                vStartBreite = 1000
                vBreitensprung = 0
            End If
            If vBaustoffGew = "GFP individuell" Then
                anzbr = vGwBAnz(13)
                vproduct = "CLT indivdual"
                vStartBreite = 1000
                vBreitensprung = 0
            End If

            ' Leading action code 1, 2 or 3 picks the caption; any other value leaves it
            ' unchanged.
            If Val(aqLast(2, 2, 0)) = 1 Then vLeiteinwirkung = "Live load"
            If Val(aqLast(2, 2, 0)) = 2 Then vLeiteinwirkung = "Snow"
            If Val(aqLast(2, 2, 0)) = 3 Then vLeiteinwirkung = "Other"

            ' The accompanying flags in slots 1 to 3 are joined in the order live load, snow,
            ' other.
            If Val(aqLast(2, 2, 1)) = 1 Then
                vBegleit1 = "Live load "
            Else
                vBegleit1 = ""

            End If
            If Val(aqLast(2, 2, 2)) = 1 Then
                vBegleit2 = "Snow "

            Else
                vBegleit2 = ""
            End If

            If Val(aqLast(2, 2, 3)) = 1 Then
                vBegleit3 = "Other"

            Else
                vBegleit3 = ""
            End If

            ' With no accompanying action, the caption reads "none".
            If vBegleit1 = "" And vBegleit2 = "" And vBegleit3 = "" Then vBegleit1 = "none"

            vanzeige = 1


            If vanzeige = 0 Then
                MsgBox("Beam is to high!" & vbLf & vbCr & "Please contact your engineer")
            Else

                ' A fresh local array of Zeile entries is built for this report, and _Count(True)
                ' is called before the first entry, as in the SIA block.
                Dim myArray(300) As Zeile
                Dim n1 As Integer = 0
                _Count(True)
                ' The header rows 0 to 7 match the SIA block.
                IncrementPrintArray(myArray, BauteilEngl & " " & vproduct, New Font("Arial", 16, FontStyle.Bold), False, True, 0, 0)
                IncrementPrintArray(myArray, "Object:", fntStandard, False, True, 0, 3) 'Objekt
                IncrementPrintArray(myArray, Objekt1, fntStandard, False, True, 100, 3) 'Obj 1
                IncrementPrintArray(myArray, Objekt2, fntStandard, False, True, 100, 4)
                IncrementPrintArray(myArray, Objekt3, fntStandard, False, True, 100, 5)
                IncrementPrintArray(myArray, "Proof type: ", fntStandard, False, True, 0, 7)
                IncrementPrintArray(myArray, vpNachweis, fntStandard, False, True, 100, 7)

                IncrementPrintArray(myArray, "Main influence: " & vLeiteinwirkung, fntStandard, False, True, 300, 7)

                IncrementPrintArray(myArray, "Side influence: " & vBegleit1 & vBegleit2 & vBegleit3, fntStandard, False, True, 500, 7)




                ' The whole beam is fitted into 9080 units starting at 680, each divided by
                ' vPrtSizeKorr. Example: one span of 6 with no cantilevers gives vxeinh = 9080 /
                ' 6, about 1513, with vPrtSizeKorr = 1.
                vlang = 0
                For i = 1 To AnzF
                    vlang = vlang + L(i)
                Next i

                vlang = vlang + LKrag(1) + LKrag(2)

                vxeinh = 9080 / vPrtSizeKorr / vlang




                ' The beam axis is drawn first, then a tick under every support.
                IncrementPrintArray(myArray, New Pen(Color.Black, 2), True, False, 680 / vPrtSizeKorr, 4380 / vPrtSizeKorr, False, 9760 / vPrtSizeKorr, 4400 / vPrtSizeKorr)
                'Beschriftung Linien
                If LKrag(1) > 0 Then
                    vx = 680 / vPrtSizeKorr + LKrag(1) * vxeinh
                Else
                    vx = 680 / vPrtSizeKorr
                End If

                For i = 1 To AnzF
                    IncrementPrintArray(myArray, New Pen(Color.Black, 2), True, False, vx, 4400 / vPrtSizeKorr, False, vx, 4500 / vPrtSizeKorr)
                    vx = vx + L(i) * vxeinh
                Next i
                IncrementPrintArray(myArray, New Pen(Color.Black, 2), True, False, vx, 4400 / vPrtSizeKorr, False, vx, 4500 / vPrtSizeKorr)

                'Auflager
                If LKrag(1) > 0 Then
                    ' aaufl maps field numbers to start positions: the beam end for field 0, the
                    ' span starts for 1 to AnzF, and the end of the last span for AnzF + 1.
                    vx = 680 / vPrtSizeKorr + LKrag(1) * vxeinh
                    aaufl(0) = 680 / vPrtSizeKorr
                Else
                    vx = 680 / vPrtSizeKorr
                End If
                For i = 1 To AnzF
                    aaufl(i) = vx
                    vx = vx + L(i) * vxeinh
                Next i
                aaufl(i) = vx
                If LKrag(2) > 0 Then aaufl(i) = vx


                'Linien
                If LGleichWert(GB) > 0 Then
                    ' The all-span uniform load is drawn in red, with its value printed beside the
                    ' band.
                    IncrementPrintArray(myArray, New Pen(Color.Red, 4), True, False, 680 / vPrtSizeKorr, 4250 / vPrtSizeKorr, False, 9760 / vPrtSizeKorr, 4250 / vPrtSizeKorr)
                    IncrementPrintArray(myArray, " " & FormatNumber(LGleichWert(GB), 2, , , True) & " kN/m1", fntNine, True, False, 9850 / vPrtSizeKorr, 4250 / vPrtSizeKorr)
                End If

                For i = 1 To AnzL(GB)
                    If LTyp(GB, i) = 2 Then
                        ' Even loads (type 2) cover their whole segment, whose length is picked by
                        ' field number: 0, 1 to AnzF, or above AnzF.
                        vx = LFeld(GB, i)
                        If LFeld(GB, i) = 0 Then
                            länge = LKrag(1)
                        Else
                            länge = L(vx)
                        End If
                        If LFeld(GB, i) > AnzF Then länge = LKrag(2)

                        IncrementPrintArray(myArray, New Pen(Color.Blue, 2), True, False, aaufl(vx), 4120 / vPrtSizeKorr, False, aaufl(vx) + länge * vxeinh, 4120 / vPrtSizeKorr)
                        IncrementPrintArray(myArray, CStr(i), fntNine, True, False, aaufl(vx) + 10, 3800 / vPrtSizeKorr)
                    End If
                Next i

                For i = 1 To AnzL(GB)
                    If LTyp(GB, i) = 1 Then
                        ' Point loads (type 1) are vertical strokes placed LLage in from the start
                        ' of their segment.
                        vx = LFeld(GB, i)
                        IncrementPrintArray(myArray, New Pen(Color.Blue, 2), True, False, aaufl(vx) + LLage(GB, i) * vxeinh, 4120 / vPrtSizeKorr, False, aaufl(vx) + LLage(GB, i) * vxeinh, 3600 / vPrtSizeKorr)
                        IncrementPrintArray(myArray, CStr(i), fntNine, True, False, aaufl(vx) + LLage(GB, i) * vxeinh + 12, 3800 / vPrtSizeKorr)
                    End If
                Next i

                For i = 1 To AnzL(GB)
                    If LTyp(GB, i) = 3 Then
                        ' Partial loads (type 3) run from LLage over a length of LBreite within
                        ' their segment.
                        vx = LFeld(GB, i)
                        IncrementPrintArray(myArray, New Pen(Color.Blue, 2), True, False, aaufl(vx) + LLage(GB, i) * vxeinh, 4120 / vPrtSizeKorr, False, aaufl(vx) + (LLage(GB, i) + LBreite(GB, i)) * vxeinh, 4120 / vPrtSizeKorr)
                        IncrementPrintArray(myArray, CStr(i), fntNine, True, False, aaufl(vx) + LLage(GB, i) * vxeinh + 10, 3800 / vPrtSizeKorr)
                    End If
                Next i


                For i = 1 To AnzL(GB)
                    If LTyp(GB, i) = 4 Then
                        vx = LFeld(GB, i)
                        If LFeld(GB, i) = 0 Then
                            länge = LKrag(1)
                        Else
                            länge = L(vx)
                        End If
                        If LFeld(GB, i) > AnzF Then länge = LKrag(2)
                        ' Keeping vy when a trapezoid continues the previous one at the same value
                        ' means both outlines have the same height where they join. Otherwise a
                        ' fresh scale is taken. Example: LWert1 = 5 and LWert2 = 1 with
                        ' vPrtSizeKorr = 1 give vy = 300 / 3 = 100, so the ordinates are 500 and
                        ' 100 units tall.
                        If LTyp(GB, i - 1) <> 4 Or LWert1(GB, i) <> LWert2(GB, i - 1) Then
                            vy = 300 / vPrtSizeKorr / ((LWert1(GB, i) + LWert2(GB, i)) / 2)
                        End If
                        ' The left ordinate, right ordinate, sloped top and baseline are drawn as
                        ' four separate lines.
                        IncrementPrintArray(myArray, New Pen(Color.Blue, 2), True, False, aaufl(vx), 4120 / vPrtSizeKorr, False, aaufl(vx), 4120 / vPrtSizeKorr - LWert1(GB, i) * vy)
                        IncrementPrintArray(myArray, New Pen(Color.Blue, 2), True, False, aaufl(vx) + länge * vxeinh, 4120 / vPrtSizeKorr, False, aaufl(vx) + länge * vxeinh, 4120 / vPrtSizeKorr - LWert2(GB, i) * vy)
                        IncrementPrintArray(myArray, New Pen(Color.Blue, 2), True, False, aaufl(vx), 4120 / vPrtSizeKorr - LWert1(GB, i) * vy, False, aaufl(vx) + länge * vxeinh, 4120 / vPrtSizeKorr - LWert2(GB, i) * vy)
                        IncrementPrintArray(myArray, New Pen(Color.Blue, 2), True, False, aaufl(vx), 4120 / vPrtSizeKorr, False, aaufl(vx) + länge * vxeinh, 4120 / vPrtSizeKorr)
                        IncrementPrintArray(myArray, CStr(i), fntNine, True, False, aaufl(vx) + 20, 3800 / vPrtSizeKorr)
                    End If
                Next i

                'Reaktionen

                If LKrag(1) > 0 Then
                    ' Reactions go under every support at y 4550. Fixed-end moments go at y 4750
                    ' under the first support when RL = 1 and under the last when RR = 1.
                    vx = 680 / vPrtSizeKorr + LKrag(1) * vxeinh
                Else
                    vx = 680 / vPrtSizeKorr
                End If
                For i = 1 To AnzF + 1
                    IncrementPrintArray(myArray, CStr(aAV(i)), fntNine, True, False, vx - 150 / vPrtSizeKorr, 4550 / vPrtSizeKorr)
                    If RL = 1 And i = 1 Then IncrementPrintArray(myArray, CStr(aM(i)), fntNine, True, False, vx - 150 / vPrtSizeKorr, 4750 / vPrtSizeKorr)
                    If RR = 1 And i = AnzF + 1 Then IncrementPrintArray(myArray, CStr(aM(i)), fntNine, True, False, vx - 150 / vPrtSizeKorr, 4750 / vPrtSizeKorr)
                    vx = vx + L(i) * vxeinh
                Next i
                ' The captions for the reaction and moment rows are at x 10000; here the moment
                ' caption starts with one space instead of two.
                IncrementPrintArray(myArray, "  Reaction", fntNine, True, False, 10000 / vPrtSizeKorr, 4550 / vPrtSizeKorr)
                If RL = 1 Or RR = 1 Then IncrementPrintArray(myArray, " Moment fixed", fntNine, True, False, 10000 / vPrtSizeKorr, 4750 / vPrtSizeKorr)

                ' The scale is recomputed from the same lengths before the dimension line is
                ' drawn.
                vlang = 0
                For i = 1 To AnzF
                    vlang = vlang + L(i)
                Next i
                vlang = vlang + LKrag(1) + LKrag(2)

                vxeinh = 9080 / vPrtSizeKorr / vlang
                'Spannweite
                IncrementPrintArray(myArray, Pens.Black, True, False, 680 / vPrtSizeKorr, 2900 / vPrtSizeKorr, False, 9760 / vPrtSizeKorr, 2900 / vPrtSizeKorr)
                'Spannweiten Pfeil
                If LKrag(1) > 0 Then
                    ' The dimension marks are ticks from y 2700 to 3100 with a crossing slash, at
                    ' both beam ends and at every support.
                    vx = 680 / vPrtSizeKorr + LKrag(1) * vxeinh
                Else
                    vx = 680 / vPrtSizeKorr
                End If
                IncrementPrintArray(myArray, Pens.Black, True, False, 680 / vPrtSizeKorr, 2700 / vPrtSizeKorr, False, 680 / vPrtSizeKorr, 3100 / vPrtSizeKorr)
                IncrementPrintArray(myArray, Pens.Black, True, False, 730 / vPrtSizeKorr, 2800 / vPrtSizeKorr, False, 630 / vPrtSizeKorr, 3000 / vPrtSizeKorr)

                For i = 1 To AnzF
                    IncrementPrintArray(myArray, Pens.Black, True, False, vx, 2700 / vPrtSizeKorr, False, vx, 3100 / vPrtSizeKorr)
                    IncrementPrintArray(myArray, Pens.Black, True, False, vx + 50 / vPrtSizeKorr, 2800 / vPrtSizeKorr, False, vx - 50 / vPrtSizeKorr, 3000 / vPrtSizeKorr)
                    vx = vx + L(i) * vxeinh
                Next i
                IncrementPrintArray(myArray, Pens.Black, True, False, vx, 2700 / vPrtSizeKorr, False, vx, 3100 / vPrtSizeKorr)
                IncrementPrintArray(myArray, Pens.Black, True, False, vx + 50 / vPrtSizeKorr, 2800 / vPrtSizeKorr, False, vx - 50 / vPrtSizeKorr, 3000 / vPrtSizeKorr)

                IncrementPrintArray(myArray, Pens.Black, True, False, 9760 / vPrtSizeKorr, 2700 / vPrtSizeKorr, False, 9760 / vPrtSizeKorr, 3100 / vPrtSizeKorr)
                IncrementPrintArray(myArray, Pens.Black, True, False, 9810 / vPrtSizeKorr, 2800 / vPrtSizeKorr, False, 9710 / vPrtSizeKorr, 3000 / vPrtSizeKorr)
                'Spannweitenangabe'Kragarm
                If LKrag(1) > 0 Then
                    ' Cantilever and span lengths are centred over their segments with a 280-unit
                    ' shift for the text width; the right cantilever uses 250.
                    vx = 680 / vPrtSizeKorr + LKrag(1) * vxeinh / 2 - 280 / vPrtSizeKorr
                    IncrementPrintArray(myArray, CStr(aLang(0)), fntNine, True, False, vx, 3000 / vPrtSizeKorr)
                    vx = 680 / vPrtSizeKorr + LKrag(1) * vxeinh
                Else
                    vx = 680 / vPrtSizeKorr
                End If
                'Spannweitenangabe' Felder
                For i = 1 To AnzF
                    IncrementPrintArray(myArray, CStr(aLang(i)), fntNine, True, False, vx + L(i) * vxeinh / 2 - 280 / vPrtSizeKorr, 3000 / vPrtSizeKorr)
                    vx = vx + L(i) * vxeinh
                Next i

                'Spannweitenangabe' Kragarm
                If LKrag(2) > 0 Then IncrementPrintArray(myArray, CStr(aLang(i)), fntNine, True, False, vx + LKrag(2) * vxeinh / 2 - 250 / vPrtSizeKorr, 3000 / vPrtSizeKorr)


                ' The uniform-load table has its title on row 19 and its heads on row 20, with one
                ' row per positive category from row 21 on, counted by n1.
                IncrementPrintArray(myArray, "Even loads over all spans", fntBold, False, True, 0, 19)
                IncrementPrintArray(myArray, "Type of load", fntNine, False, True, 0, 20)
                IncrementPrintArray(myArray, "Input", fntNine, False, True, 200, 20)
                IncrementPrintArray(myArray, "Surface load", fntNine, False, True, 300, 20)
                IncrementPrintArray(myArray, "Load factor", fntNine, False, True, 400, 20)
                IncrementPrintArray(myArray, "Design value", fntNine, False, True, 500, 20)
                If aLGleichEigen(GB) > 0 Then
                    IncrementPrintArray(myArray, "Dead load", fntNine, False, True, 0, 21)
                    IncrementPrintArray(myArray, "gk = " & FormatNumber(aqLast(2, 2, 6), 2, , , True), fntNine, False, True, 200, 21)
                    ' The surface load is the design value divided by the factor in slot 8.
                    ' Example: design 2.70 with factor 1.35 gives 2.00.
                    IncrementPrintArray(myArray, FormatNumber(aLGleichEigen(GB) / Val(aqLast(2, 2, 8)), 2, , , True), fntNine, False, True, 300, 21)
                    IncrementPrintArray(myArray, FormatNumber(aqLast(2, 2, 8), 2, , , True), fntNine, False, True, 400, 21)
                    IncrementPrintArray(myArray, "g'd = " & FormatNumber(aLGleichEigen(GB), 2, , , True) & " kN/m1", fntNine, False, True, 500, 21)
                    n1 = n1 + 1
                End If

                If aLGleichAufl(GB) > 0 Then
                    IncrementPrintArray(myArray, "Imposed load", fntNine, False, True, 0, 21 + n1)
                    IncrementPrintArray(myArray, "gk = " & FormatNumber(aqLast(2, 2, 11), 2, , , True), fntNine, False, True, 200, 21 + n1)
                    IncrementPrintArray(myArray, FormatNumber(aLGleichAufl(GB) / Val(aqLast(2, 2, 13)), 2, , , True), fntNine, False, True, 300, 21 + n1)
                    IncrementPrintArray(myArray, FormatNumber(aqLast(2, 2, 13), 2, , , True), fntNine, False, True, 400, 21 + n1)
                    IncrementPrintArray(myArray, "g'd = " & FormatNumber(aLGleichAufl(GB), 2, , , True) & " kN/m1", fntNine, False, True, 500, 21 + n1)
                    n1 = n1 + 1

                End If
                If aLGleichNutz(GB) > 0 Then
                    IncrementPrintArray(myArray, "Live load", fntNine, False, True, 0, 21 + n1)
                    IncrementPrintArray(myArray, "qk = " & FormatNumber(aqLast(2, 2, 17), 2, , , True), fntNine, False, True, 200, 21 + n1)
                    IncrementPrintArray(myArray, FormatNumber(aLGleichNutz(GB) / Val(aqLast(2, 2, 19)), 2, , , True), fntNine, False, True, 300, 21 + n1)
                    IncrementPrintArray(myArray, FormatNumber(aqLast(2, 2, 19), 2, , , True), fntNine, False, True, 400, 21 + n1)
                    IncrementPrintArray(myArray, "q'd = " & FormatNumber(aLGleichNutz(GB), 2, , , True) & " kN/m1", fntNine, False, True, 500, 21 + n1)
                    n1 = n1 + 1

                End If
                If aLGleichSchnee(GB) > 0 Then
                    ' Unlike the SIA block, the snow caption also carries the value of slot 32 of
                    ' aqLast after "Z=".
                    IncrementPrintArray(myArray, "Snow load at " & Str(aqLast(2, 2, 21)) + " ALT Z=" & aqLast(2, 2, 32), fntNine, False, True, 0, 21 + n1)
                    IncrementPrintArray(myArray, "qk = " & FormatNumber(aqLast(2, 2, 24), 2, , , True), fntNine, False, True, 200, 21 + n1)
                    IncrementPrintArray(myArray, FormatNumber(aLGleichSchnee(GB) / Val(aqLast(2, 2, 26)), 2, , , True), fntNine, False, True, 300, 21 + n1)
                    IncrementPrintArray(myArray, FormatNumber(aqLast(2, 2, 26), 2, , , True), fntNine, False, True, 400, 21 + n1)
                    IncrementPrintArray(myArray, "q'd = " & FormatNumber(aLGleichSchnee(GB), 2, , , True) & " kN/m1", fntNine, False, True, 500, 21 + n1)
                    n1 = n1 + 1

                End If
                If aLGleichAndere(GB) > 0 Then
                    IncrementPrintArray(myArray, "Others", fntNine, False, True, 0, 21 + n1)
                    IncrementPrintArray(myArray, "qk = " & FormatNumber(aqLast(2, 2, 29), 2, , , True), fntNine, False, True, 200, 21 + n1)
                    IncrementPrintArray(myArray, FormatNumber(aLGleichAndere(GB) / Val(aqLast(2, 2, 31)), 2, , , True), fntNine, False, True, 300, 21 + n1)
                    IncrementPrintArray(myArray, FormatNumber(aqLast(2, 2, 31), 2, , , True), fntNine, False, True, 400, 21 + n1)
                    IncrementPrintArray(myArray, "q'd = " & FormatNumber(aLGleichAndere(GB), 2, , , True) & " kN/m1", fntNine, False, True, 500, 21 + n1)
                    n1 = n1 + 1

                End If
                ' Product "P" reports the total per square metre. Other products print the spacing
                ' Sprung and the total per metre.
                If vProdukt = "P" Then
                    IncrementPrintArray(myArray, "Total even load", fntNine, False, True, 0, 21 + n1)
                    IncrementPrintArray(myArray, FormatNumber(LGleichWert(GB), 2, , , True) & " kN/m2", fntStandard, False, True, 500, 21 + n1)
                Else
                    IncrementPrintArray(myArray, "Total even load", fntNine, False, True, 0, 21 + n1)
                    IncrementPrintArray(myArray, "Spacing:", fntNine, False, True, 200, 21 + n1)
                    IncrementPrintArray(myArray, FormatNumber(Sprung, 2, , , True), fntNine, False, True, 300, 21 + n1)
                    IncrementPrintArray(myArray, FormatNumber(LGleichWert(GB), 2, , , True) & " kN/m1", fntNine, False, True, 500, 21 + n1)

                End If
                ' The line-load row follows the total, and the roof note comes on the next row
                ' when the pitch is non-zero.
                n1 = n1 + 1

                IncrementPrintArray(myArray, "Total even load", fntNine, False, True, 0, 21 + n1)
                IncrementPrintArray(myArray, "Line load", fntNine, False, True, 200, 21 + n1)
                IncrementPrintArray(myArray, FormatNumber(LGleichWert(GB), 2, , , True) & " kN/m1", fntNine, False, True, 500, 21 + n1)
                If Dachneigung <> 0 Then
                    n1 = n1 + 1
                    IncrementPrintArray(myArray, "(Roof inclination = " + FormatNumber(Dachneigung, 0, , , True) & " °, coefficient = " + FormatNumber(aqLast(2, 2, 22), 2, , , True) & ")", fntStandard, False, True, 0, 21 + n1)
                End If

                ' n1 is reset because the individual-load table uses fixed rows 29 to 37.
                n1 = 0
                If AnzL(GB) <> 0 Then

                    IncrementPrintArray(myArray, "loads on individual spans", fntBold, False, True, 0, 29)
                    IncrementPrintArray(myArray, "Nbr.", fntNine, False, True, 0, 30)
                    IncrementPrintArray(myArray, "Field", fntNine, False, True, 60, 30)
                    IncrementPrintArray(myArray, "L-distrib", fntNine, False, True, 120, 30)
                    IncrementPrintArray(myArray, "L-type", fntNine, False, True, 180, 30)
                    IncrementPrintArray(myArray, "L-factor", fntNine, False, True, 240, 30)
                    IncrementPrintArray(myArray, "Load 1", fntNine, False, True, 300, 30)
                    IncrementPrintArray(myArray, "Load 2", fntNine, False, True, 360, 30)
                    IncrementPrintArray(myArray, "BW 1", fntNine, False, True, 420, 30)
                    IncrementPrintArray(myArray, "BW 2", fntNine, False, True, 480, 30)
                    IncrementPrintArray(myArray, "L-pos", fntNine, False, True, 540, 30)
                    IncrementPrintArray(myArray, "L-length", fntNine, False, True, 600, 30)
                    ' At most six loads appear, on rows 31 to 36. The remark on row 37 says that
                    ' more were calculated than listed.
                    vAnzL = AnzL(GB)
                    If vAnzL > 6 Then vAnzL = 6

                    For i = 1 To vAnzL

                        ' Unknown codes keep the Typ or vArt text of the previous load.
                        If LTyp(GB, i) = 1 Then Typ = "Point"
                        If LTyp(GB, i) = 2 Then Typ = "Even"
                        If LTyp(GB, i) = 3 Then Typ = "Partition"
                        If LTyp(GB, i) = 4 Then Typ = "Trapezoidal"
                        If LArt(GB, i) = 1 Then vArt = "Dead L"
                        If LArt(GB, i) = 2 Then vArt = "Imposed L"
                        If LArt(GB, i) = 3 Then vArt = "Live L"
                        If LArt(GB, i) = 4 Then vArt = "Snow"
                        If LArt(GB, i) = 5 Then vArt = "Others"

                        IncrementPrintArray(myArray, CStr(i), fntNine, False, True, 0, 30 + i)
                        IncrementPrintArray(myArray, CStr(LFeld(GB, i)), fntNine, False, True, 60, 30 + i)
                        IncrementPrintArray(myArray, Typ, fntNine, False, True, 120, 30 + i)
                        IncrementPrintArray(myArray, vArt, fntNine, False, True, 180, 30 + i)
                        IncrementPrintArray(myArray, FormatNumber(LLastfaktor(GB, i), 2, , , True), fntNine, False, True, 240, 30 + i)
                        IncrementPrintArray(myArray, FormatNumber(LEingWert1(GB, i), 2, , , True), fntNine, False, True, 300, 30 + i)
                        IncrementPrintArray(myArray, FormatNumber(LEingWert2(GB, i), 2, , , True), fntNine, False, True, 360, 30 + i)
                        IncrementPrintArray(myArray, FormatNumber(LWert1(GB, i), 2, , , True), fntNine, False, True, 420, 30 + i)
                        IncrementPrintArray(myArray, FormatNumber(LWert2(GB, i), 2, , , True), fntNine, False, True, 480, 30 + i)
                        IncrementPrintArray(myArray, FormatNumber(LLage(GB, i), 2, , , True), fntNine, False, True, 540, 30 + i)
                        IncrementPrintArray(myArray, FormatNumber(LBreite(GB, i), 2, , , True), fntNine, False, True, 600, 30 + i)

                    Next i

                    If AnzL(GB) > 6 Then IncrementPrintArray(myArray, "Remark: Not all impacts are listed (although calculated)!", fntNine, False, True, 0, 30 + i)


                End If

                ' The dimension section starts on row 39 with the code caption; the headings and
                ' units are on rows 40 and 41.
                IncrementPrintArray(myArray, "Potential Dimensionen " & vpNorm, fntBold, False, True, 0, 39)

                If vProdukt = "P" Then
                    IncrementPrintArray(myArray, "width", fntStandard, False, True, 0, 40)
                    IncrementPrintArray(myArray, "height", fntStandard, False, True, 70, 40)
                    IncrementPrintArray(myArray, "deflec", fntStandard, False, True, 140, 40)
                    IncrementPrintArray(myArray, "bending", fntStandard, False, True, 210, 40)
                    IncrementPrintArray(myArray, "fm,d", fntStandard, False, True, 280, 40)
                    IncrementPrintArray(myArray, "shear", fntStandard, False, True, 350, 40)
                    IncrementPrintArray(myArray, "fv,d", fntStandard, False, True, 420, 40)

                    IncrementPrintArray(myArray, "mm", fntStandard, False, True, 0, 41)
                    IncrementPrintArray(myArray, "mm", fntStandard, False, True, 70, 41)
                    IncrementPrintArray(myArray, "l/...", fntStandard, False, True, 140, 41)
                    IncrementPrintArray(myArray, "real", fntStandard, False, True, 210, 41)
                    IncrementPrintArray(myArray, "perm", fntStandard, False, True, 280, 41)
                    IncrementPrintArray(myArray, "real", fntStandard, False, True, 350, 41)
                    IncrementPrintArray(myArray, "perm", fntStandard, False, True, 420, 41)
                Else
                    IncrementPrintArray(myArray, "width", fntStandard, False, True, 0, 40)
                    IncrementPrintArray(myArray, "height", fntStandard, False, True, 70, 40)
                    IncrementPrintArray(myArray, "deflec", fntStandard, False, True, 140, 40)
                    IncrementPrintArray(myArray, "bending", fntStandard, False, True, 210, 40)
                    IncrementPrintArray(myArray, "fm,d", fntStandard, False, True, 280, 40)
                    IncrementPrintArray(myArray, "shear", fntStandard, False, True, 350, 40)
                    IncrementPrintArray(myArray, "fv,d", fntStandard, False, True, 420, 40)
                    IncrementPrintArray(myArray, "overturning", fntStandard, False, True, 490, 40)
                    IncrementPrintArray(myArray, "Ch", fntStandard, False, True, 560, 40)

                    IncrementPrintArray(myArray, "mm", fntStandard, False, True, 0, 41)
                    IncrementPrintArray(myArray, "mm", fntStandard, False, True, 70, 41)
                    IncrementPrintArray(myArray, "l/...", fntStandard, False, True, 140, 41)
                    IncrementPrintArray(myArray, "real", fntStandard, False, True, 210, 41)
                    IncrementPrintArray(myArray, "perm", fntStandard, False, True, 280, 41)
                    IncrementPrintArray(myArray, "real", fntStandard, False, True, 350, 41)
                    IncrementPrintArray(myArray, "perm", fntStandard, False, True, 420, 41)
                End If

                ' The resistance table has one row per width for beams and row 42 for product "P",
                ' followed by the manual section when both of its dimensions are non-zero.
                If Nachweis = "Tragwiderstand" Then

                    If vProdukt <> "P" Then

                        ' The width of row k is vStartBreite + (k - 1) * vBreitensprung. Label26
                        ' and Label30 are read at k - 1 because those control arrays start at 0.
                        vBreite = vStartBreite
                        For i = 1 To anzbr
                            IncrementPrintArray(myArray, CStr(vBreite), fntStandard, False, True, 0, 42 + i)
                            IncrementPrintArray(myArray, CStr(ahdrck(i)), fntStandard, False, True, 70, 42 + i)
                            IncrementPrintArray(myArray, FormatNumber(aSeff(i), 1, , , True), fntStandard, False, True, 210, 42 + i)
                            IncrementPrintArray(myArray, FormatNumber(aSigmasoll(i), 1, , , True), fntStandard, False, True, 280, 42 + i)
                            IncrementPrintArray(myArray, FormatNumber(aTeff(i), 2, , , True), fntStandard, False, True, 350, 42 + i)
                            IncrementPrintArray(myArray, FormatNumber(aTausoll(i), 2, , , True), fntStandard, False, True, 420, 42 + i)
                            IncrementPrintArray(myArray, Form2.Label26(i - 1).Text, fntStandard, False, True, 490, 42 + i)
                            IncrementPrintArray(myArray, Form2.Label30(i - 1).Text, fntStandard, False, True, 560, 42 + i)
                            vBreite = vBreite + vBreitensprung

                        Next i
                    Else
                        ' Product "P" shows a single result row 42, read from index 1 of the
                        ' result arrays.
                        i = 1
                        IncrementPrintArray(myArray, "Misc", fntStandard, False, True, 0, 42)
                        IncrementPrintArray(myArray, CStr(ahdrck(i)), fntStandard, False, True, 70, 42)
                        IncrementPrintArray(myArray, FormatNumber(aSeff(i), 1, , , True), fntStandard, False, True, 210, 42)
                        IncrementPrintArray(myArray, FormatNumber(aSigmasoll(i), 1, , , True), fntStandard, False, True, 280, 42)
                        IncrementPrintArray(myArray, FormatNumber(aTeff(i), 2, , , True), fntStandard, False, True, 350, 42)
                        IncrementPrintArray(myArray, FormatNumber(aTausoll(i), 2, , , True), fntStandard, False, True, 420, 42)
                        ' Cross-laminated panels get their layer lines on rows 43 and 44. Only
                        ' non-zero layers overwrite their slot before all seven slots are joined.
                        If vBaustoffGew = "GFP Standard" Or vBaustoffGew = "GFP individuell" Then
                            For n = 0 To 6
                                If GFPAufbau(n) <> 0 Then
                                    aGFPLagenAufbau(n) = GFPLagen(n) & " =" & Str(GFPAufbau(n)) & " mm  "
                                End If
                            Next

                            IncrementPrintArray(myArray, "-> Layers from bottom to top (L=longitudinal, Q=crosswise)", fntStandard, False, True, 0, 42 + 1)
                            IncrementPrintArray(myArray, "-> " & aGFPLagenAufbau(0) & aGFPLagenAufbau(1) & aGFPLagenAufbau(2) & aGFPLagenAufbau(3) & aGFPLagenAufbau(4) & aGFPLagenAufbau(5) & aGFPLagenAufbau(6), fntStandard, False, True, 0, 42 + 2)
                        End If

                    End If


                    ' The manual row goes on row 45 for product "P", after the layer lines, or on
                    ' row 42 + i for other products, where i is anzbr + 1 after the width loop.
                    ' The remark follows on the next row.
                    If vorsbrei * vorshoh <> 0 Then
                        If vProdukt = "P" Then
                            IncrementPrintArray(myArray, "Misc", fntStandard, False, True, 0, 42 + 3)
                            IncrementPrintArray(myArray, vorshoh, fntStandard, False, True, 70, 42 + 3)
                            IncrementPrintArray(myArray, vorssef, fntStandard, False, True, 210, 42 + 3)
                            IncrementPrintArray(myArray, vorsszu, fntStandard, False, True, 280, 42 + 3)
                            IncrementPrintArray(myArray, vorstef, fntStandard, False, True, 350, 42 + 3)
                            IncrementPrintArray(myArray, vorstzu, fntStandard, False, True, 420, 42 + 3)
                            IncrementPrintArray(myArray, "The last dimension was manually entered!   -> Please check the values!", fntItalic, False, True, 0, 42 + 4)
                        Else
                            IncrementPrintArray(myArray, vorsbrei, fntStandard, False, True, 0, 42 + i)
                            IncrementPrintArray(myArray, vorshoh, fntStandard, False, True, 70, 42 + i)
                            IncrementPrintArray(myArray, vorssef, fntStandard, False, True, 210, 42 + i)
                            IncrementPrintArray(myArray, vorsszu, fntStandard, False, True, 280, 42 + i)
                            IncrementPrintArray(myArray, vorstef, fntStandard, False, True, 350, 42 + i)
                            IncrementPrintArray(myArray, vorstzu, fntStandard, False, True, 420, 42 + i)
                            IncrementPrintArray(myArray, vorski, fntStandard, False, True, 490, 42 + i)
                            IncrementPrintArray(myArray, vorsbh, fntStandard, False, True, 560, 42 + i)
                            IncrementPrintArray(myArray, "The last dimension was manually entered!   -> Please check the values!", fntItalic, False, True, 0, 43 + i)
                        End If
                    End If

                Else
                    'Serviceability limit state
                    'this has to be done in a separate loop!
                    If vProdukt <> "P" Then

                        ' The serviceability rows show width, height and deflection, with the
                        ' deflection rounded to a whole number.
                        vBreite = vStartBreite
                        For i = 1 To anzbr
                            IncrementPrintArray(myArray, CStr(vBreite), fntStandard, False, True, 0, 42 + i)
                            IncrementPrintArray(myArray, CStr(ahdrck(i)), fntStandard, False, True, 70, 42 + i)
                            IncrementPrintArray(myArray, FormatNumber(aWeff(i), 0, , , True), fntStandard, False, True, 140, 42 + i)
                            vBreite = vBreite + vBreitensprung

                        Next i
                    Else
                        ' The serviceability row for product "P" is row 42, with the layer lines
                        ' below it for cross-laminated panels.
                        i = 1
                        IncrementPrintArray(myArray, "Misc", fntStandard, False, True, 0, 42)
                        IncrementPrintArray(myArray, CStr(ahdrck(i)), fntStandard, False, True, 70, 42)
                        IncrementPrintArray(myArray, FormatNumber(aWeff(i), 0, , , True), fntStandard, False, True, 140, 42)
                        If vBaustoffGew = "GFP Standard" Or vBaustoffGew = "GFP individuell" Then
                            For n = 0 To 6
                                If GFPAufbau(n) <> 0 Then
                                    aGFPLagenAufbau(n) = GFPLagen(n) & " =" & Str(GFPAufbau(n)) & " mm  "
                                End If
                            Next

                            IncrementPrintArray(myArray, "-> Layers from bottom to top (L=longitudinal, Q=crosswise)", fntStandard, False, True, 0, 42 + 1)
                            IncrementPrintArray(myArray, "-> " & aGFPLagenAufbau(0) & aGFPLagenAufbau(1) & aGFPLagenAufbau(2) & aGFPLagenAufbau(3) & aGFPLagenAufbau(4) & aGFPLagenAufbau(5) & aGFPLagenAufbau(6), fntStandard, False, True, 0, 42 + 2)
                        End If

                    End If


                    ' The serviceability manual row shows the height and the deflection text, plus
                    ' the width for products other than "P".
                    If vorsbrei * vorshoh <> 0 Then
                        If vProdukt = "P" Then
                            IncrementPrintArray(myArray, "Misc", fntStandard, False, True, 0, 42 + 3)
                            IncrementPrintArray(myArray, vorshoh, fntStandard, False, True, 70, 42 + 3)
                            IncrementPrintArray(myArray, vorswef, fntStandard, False, True, 140, 42 + 3)
                            IncrementPrintArray(myArray, "The last dimension was manually entered!   -> Please check the values!", fntItalic, False, True, 0, 42 + 4)
                        Else
                            IncrementPrintArray(myArray, vorsbrei, fntStandard, False, True, 0, 42 + i)
                            IncrementPrintArray(myArray, vorshoh, fntStandard, False, True, 70, 42 + i)
                            IncrementPrintArray(myArray, vorswef, fntStandard, False, True, 140, 42 + i)
                            IncrementPrintArray(myArray, "The last dimension was manually entered!   -> Please check the values!", fntItalic, False, True, 0, 43 + i)
                        End If
                    End If


                End If


                ' The design values fill rows 54 to 58.
                IncrementPrintArray(myArray, "Design values", fntBold, False, True, 0, 54)

                ' The resistance variant shows fm,d, fv,d and the modulus. The serviceability
                ' variant shows the modulus, the limit vpwzu (a ratio or millimetres) and creep.
                If Nachweis = "Tragwiderstand" Then
                    IncrementPrintArray(myArray, "Mmax: ", fntNine, False, True, 0, 55)
                    IncrementPrintArray(myArray, FormatNumber(vpmmax, 2, , , True) & " kNm", fntNine, False, True, 80, 55)
                    IncrementPrintArray(myArray, "DEJmax: ", fntNine, False, True, 250, 55)
                    IncrementPrintArray(myArray, FormatNumber(vpdejm, 2, , , True) & " kNm3", fntNine, False, True, 330, 55)
                    IncrementPrintArray(myArray, "fm,d: ", fntNine, False, True, 500, 55)
                    IncrementPrintArray(myArray, CStr(vpsig) & " N/mm2", fntNine, False, True, 580, 55)

                    IncrementPrintArray(myArray, "Mmin: ", fntNine, False, True, 0, 56)
                    IncrementPrintArray(myArray, FormatNumber(vpmmin, 2, , , True) & " kNm", fntNine, False, True, 80, 56)
                    IncrementPrintArray(myArray, "DEJCant: ", fntNine, False, True, 250, 56)
                    IncrementPrintArray(myArray, FormatNumber(vpdejk, 2, , , True) & " kNm3", fntNine, False, True, 330, 56)
                    IncrementPrintArray(myArray, "fv,d: ", fntNine, False, True, 500, 56)
                    IncrementPrintArray(myArray, CStr(vptau) & " N/mm2", fntNine, False, True, 580, 56)

                    IncrementPrintArray(myArray, "Vmax: ", fntNine, False, True, 0, 57)
                    IncrementPrintArray(myArray, FormatNumber(vpvmax, 2, , , True) & " kN", fntNine, False, True, 80, 57)
                    IncrementPrintArray(myArray, "Eta w: ", fntNine, False, True, 250, 57)
                    IncrementPrintArray(myArray, CStr(vpeta), fntNine, False, True, 330, 57)
                    IncrementPrintArray(myArray, "E-Modulus: ", fntNine, False, True, 500, 57)
                    IncrementPrintArray(myArray, FormatNumber(vpem, 0, , , True) & " N/mm2", fntNine, False, True, 580, 57)

                    IncrementPrintArray(myArray, "Vmin: ", fntNine, False, True, 0, 58)
                    IncrementPrintArray(myArray, FormatNumber(vpvmin, 2, , , True) & " kN", fntNine, False, True, 80, 58)


                Else
                    IncrementPrintArray(myArray, "Mmax: ", fntNine, False, True, 0, 55)
                    IncrementPrintArray(myArray, FormatNumber(vpmmax, 2, , , True) & " kNm", fntNine, False, True, 80, 55)
                    IncrementPrintArray(myArray, "DEJmax: ", fntStandard, False, True, 250, 55)
                    IncrementPrintArray(myArray, FormatNumber(vpdejm, 2, , , True) & " kNm3", fntNine, False, True, 330, 55)
                    IncrementPrintArray(myArray, "E-Modulus: ", fntNine, False, True, 500, 55)
                    IncrementPrintArray(myArray, FormatNumber(vpem, 0, , , True) & " N/mm2", fntNine, False, True, 580, 55)

                    IncrementPrintArray(myArray, "Mmin: ", fntNine, False, True, 0, 56)
                    IncrementPrintArray(myArray, FormatNumber(vpmmin, 2, , , True) & " kNm", fntNine, False, True, 80, 56)
                    IncrementPrintArray(myArray, "DEJCant: ", fntNine, False, True, 250, 56)
                    IncrementPrintArray(myArray, FormatNumber(vpdejk, 2, , , True) & " kNm3", fntNine, False, True, 330, 56)
                    IncrementPrintArray(myArray, "W,d:", fntNine, False, True, 500, 56)
                    ' vpwzu was built at the start of this block, so a comfort check prints its
                    ' millimetre limit here.
                    IncrementPrintArray(myArray, CStr(vpwzu), fntNine, False, True, 580, 56)


                    IncrementPrintArray(myArray, "Vmax: ", fntNine, False, True, 0, 57)
                    IncrementPrintArray(myArray, FormatNumber(vpvmax, 2, , , True) & " kN", fntNine, False, True, 80, 57)
                    IncrementPrintArray(myArray, "Eta w: ", fntNine, False, True, 250, 57)
                    IncrementPrintArray(myArray, CStr(vpeta), fntNine, False, True, 330, 57)


                    IncrementPrintArray(myArray, "Vmin: ", fntNine, False, True, 0, 58)
                    IncrementPrintArray(myArray, FormatNumber(vpvmin, 2, , , True) & " kN", fntNine, False, True, 80, 58)
                    IncrementPrintArray(myArray, "Creep: ", fntNine, False, True, 250, 58)
                    IncrementPrintArray(myArray, CStr(vpkrie), fntNine, False, True, 330, 58)
                    ' The remark on row 60 appears when Check1 shows that cantilever deflection
                    ' was left out.
                    If Form2.Check1.CheckState = CheckState.Unchecked Then
                        IncrementPrintArray(myArray, "Remark: Deflection of cantilever was not considered!", fntNine, False, True, 0, 60)
                    End If
                End If


                ' The notch goes on row 59 and the bracket on row 58 at offset 500, each only when
                ' it is positive.
                If vpker > 0 And Kipphalt > 0 Then

                    IncrementPrintArray(myArray, "Notch: ", fntNine, False, True, 0, 59)
                    IncrementPrintArray(myArray, CStr(vpker) & " mm", fntNine, False, True, 80, 59)
                    IncrementPrintArray(myArray, "Bracket:", fntNine, False, True, 500, 58)
                    IncrementPrintArray(myArray, FormatNumber(Kipphalt, 2, , , True) & " m", fntNine, False, True, 580, 58)

                Else

                    If vpker > 0 Then

                        IncrementPrintArray(myArray, "Notch: ", fntNine, False, True, 0, 59)
                        IncrementPrintArray(myArray, CStr(vpker) & " mm", fntNine, False, True, 80, 59)
                    Else
                        If Kipphalt > 0 Then
                            IncrementPrintArray(myArray, "Bracket:", fntNine, False, True, 500, 58)
                            IncrementPrintArray(myArray, FormatNumber(Kipphalt, 2, , , True) & " m", fntNine, False, True, 580, 58)
                        End If
                    End If
                End If


                ' The footer rows 60 to 62 hold the licensee text, the liability and contact
                ' lines, and the print time.
                IncrementPrintArray(myArray, vpLizenznehmerAdresse, fntItalic, False, True, 0, 60)
                IncrementPrintArray(myArray, "The software developer disclaim all liabilities relating to the application of this software. Copyr: Zenroza Holz AG, Ver 6.0/B1b", fntNarrow, False, True, 0, 61)
                IncrementPrintArray(myArray, "Further informationen: Zenroza Holz AG, Sample Street 1, CH-0000 Sampletown or www.zenroza.example     " & Now.ToString("dd.MM.yy HH:mm"), fntNarrow, False, True, 0, 62)

                ' The entries become a TextDocument, which MyDoc_PrintPage renders.
                Dim pd As New TextDocument(myArray)

                AddHandler pd.PrintPage, AddressOf MyDoc_PrintPage


                ' Printing happens only when the dialog returns OK.
                Dim myPrintDialog As New PrintDialog()
                myPrintDialog.Document = pd
                Dim result As DialogResult = myPrintDialog.ShowDialog()

                If result = DialogResult.OK Then
                    pd.Print()
                End If


            End If

        End If

    End Sub
End Class
