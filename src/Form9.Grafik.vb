' Builds and prints a one-page graphical summary of a continuous beam: a header, a system sketch
' with supports and loads, a dimension chain, shear-force and bending-moment curves with their
' extreme values, a row of deflection values and a footer. The click handler first picks German,
' French or English labels, then formats the results of load case GB = 1 into shared text arrays.
' Those arrays are indexed 0 for the left cantilever, 1 to AnzF for the spans and AnzF + 1 for the
' right cantilever or the last support. Every text and line is appended in order to NewLZeile
' through IncrementPrintArray. Only at the end is the array wrapped in a TextDocument and handed
' to a PrintDialog. All horizontal positions share one scale, vxeinh, which maps the total beam
' length onto the 9080 units between x = 680 and x = 9760, each divided by vPrtSizeKorr.
Option Strict Off
Option Explicit On

Partial Friend Class Form9
    Inherits System.Windows.Forms.Form

#Region "   Code Print"

    ''' <summary>
    ''' The order of steps matters here. The freeware check comes first, so nothing shared is
    ''' changed when printing is refused. DruckmassstabLesen must succeed before any coordinate is
    ''' divided by vPrtSizeKorr.
    ''' </summary>
    Private Sub Command3_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command3.Click
        ' German texts are the defaults. The Select Case below overwrites them only for "f" and
        ' "e", so any other value of vSprache prints in German.
        Dim kwsia As String = "nach SIA 265:2021"
        Dim kweurod As String = "nach Eurocode DIN EN 1995-1-1:2010-12+A2:2014-07 mit NA D"
        Dim kweurof As String = "nach Eurocode NF EN 1995-1-1 mit NF EN 1995-1-1/NA:2010-05"
        Dim kweuouk As String = "nach Eurocode BS EN 1995-1-1:2004+A1:2008 mit NA UK"
        Dim ub1 As String = "Kr li"
        Dim ub2 As String = "Kr re"
        Dim wekqnutz As String = "Nutzlast"
        Dim wekqschnee As String = "Schnee"
        Dim wekqandere As String = "Andere"
        Dim vbkeine As String = "keine"

        Dim utext As String = "Grafische Anzeige für " & Bauteil
        Dim uobjekt As String = "Objekt:"
        Dim unachweis As String = "Nachweis: "
        Dim uleit As String = "Leiteinwirkung: "
        Dim ubegleit As String = "Begleiteinwirkung: "
        Dim uquer As String = "  Reaktion"
        Dim umomang As String = " Einspannm."
        Dim uquerkraft As String = "Querkräfte"
        Dim uqueli As String = "Querkraft Li"
        Dim uquerre As String = "Querkraft Re"
        Dim umom As String = "Biegemomente"
        Dim umommin As String = "Mmin/Lage"
        Dim umommax As String = "Mmax/Lage"
        Dim udurchb As String = "Durchbiegung"
        Dim udej1 As String = "DEJ"
        Dim unorm As String = "Norm: "
        Dim unorminfo As String = "Die Entwickler lehnen jede Haftung im Zusammenhang mit der Anwendung dieser Software ab. Copyr: Beispielbau GmbH, Ver 6.0/C3"
        Dim uinfo2 As String = "Weitere Informationen: Beispielbau GmbH, Musterweg 1, CH-0000 Musterort oder www.beispielbau.example     "

        ' Returns before vpNachweis, vpNorm or any of the result arrays are touched.
        If vFreeware = True Then
            MessageBox.Show(gRes.GetString("errIstFreeware"), gAppTitle, MessageBoxButtons.OK, MessageBoxIcon.Information)
            Exit Sub
        End If

        ' "Tragwiderstand" is printed unchanged, and every other Nachweis gets a serviceability
        ' prefix. The French and English branches below rebuild vpNachweis from their own
        ' translated names, replacing this German text.
        If Nachweis = "Tragwiderstand" Then
            vpNachweis = Nachweis
        Else
            vpNachweis = "Gebrauchst. " & Nachweis
        End If

        Select Case vSprache
            Case "f"
                kwsia = "selon SIA 265:2021"
                kweurod = "selon Eurocode DIN EN 1995-1-1:2010-12+A2:2014-07 avec NA D"
                kweurof = "selon Eurocode NF EN 1995-1-1 avec NF EN 1995-1-1/NA:2010-05"
                kweuouk = "selon Eurocode BS EN 1995-1-1:2004+A1:2008 avec NA UK"
                ub1 = "pàf ga"
                ub2 = "pàf dr"
                wekqnutz = "Charge utile"
                wekqschnee = "Neige"
                wekqandere = "Autres"
                vbkeine = "Aucun"
                utext = "Affichage graphique pour " & BauteilFranz

                uobjekt = "Objet: "
                unachweis = "Preuve: "
                uleit = "Prépondérant: "
                ubegleit = "Concomitant: "
                uquer = " Réaction"
                umomang = " Moment encastré"
                uquerkraft = "Efforts tranchants"
                uqueli = "Tranchant ga"
                uquerre = "Tranchant dr"
                umom = "Moment de flexion"
                umommin = "Mmin/point"
                umommax = "Mmax/point"
                udurchb = "Déformation"
                udej1 = "DEJ"    'Deplacement At Join
                unorm = "Norm: "
                unorminfo = "Les développeurs déclinent toutes responsabilité en relation avec l'utilisation de ce logiciel. Copyr: Beispielbau GmbH, Ver 6.0/C3"
                uinfo2 = "Autres informations: Beispielbau GmbH, Musterweg 1, CH-0000 Musterort, www.beispielbau.example     "
                ' Same rule as above, but using NachweisFranz, so the French printout never shows
                ' the German proof name.
                If Nachweis = "Tragwiderstand" Then
                    vpNachweis = NachweisFranz
                Else
                    vpNachweis = "Apt.au service: " & NachweisFranz
                End If
            Case "e"
                kwsia = "SIA 265:2021"
                kweurod = "Eurocode DIN EN 1995-1-1:2010-12+A2:2014-07 mit NA D"
                kweurof = "Eurocode NF EN 1995-1-1 mit NF EN 1995-1-1/NA:2010-05"
                kweuouk = "Eurocode BS EN 1995-1-1:2004+A1:2008 mit NA UK"
                ub1 = "CL lt"
                ub2 = "CL rt"
                wekqnutz = "Live load"
                wekqschnee = "Snow"
                wekqandere = "Other"
                vbkeine = "none"
                utext = "Graphics for " & BauteilEngl
                uobjekt = "Object:"
                unachweis = "Proof type: "
                uleit = "Main influence: "
                ubegleit = "Side influence: "
                uquer = "  Reaction"
                umomang = " Moment fixed spt"
                uquerkraft = "Shear force"
                uqueli = "Shear force lt"
                uquerre = "Shear force rt"
                umom = "Bending moment"
                umommin = "Mmin/position"
                umommax = "Mmax/position"
                udurchb = "Bending"
                udej1 = "DEJ"            'Deplacement At Join
                unorm = "Code: "
                unorminfo = "The Software developer disclaim all liabilities relating to the application of this software. Copyr: Beispielbau GmbH, Ver 6.0/C3"
                uinfo2 = "Further informationen: Beispielbau GmbH, Musterweg 1, CH-0000 Musterort or www.beispielbau.example     "
                If Nachweis = "Tragwiderstand" Then
                    vpNachweis = NachweisEngl
                Else
                    vpNachweis = "serviceability " & NachweisEngl
                End If
        End Select

        ' GB is the first index of every per-case result array used below (Mmax(GB, i), AV(GB, i),
        ' LTyp(GB, i) and so on), so only this case is printed.
        GB = 1

        ' If DruckmassstabLesen returns False, the handler leaves before any print item is
        ' created.
        If Not DruckmassstabLesen() Then Exit Sub

        ' A vNorm value not listed here leaves vpNorm at whatever it held before, and that value
        ' is printed in the footer.
        Select Case vNorm
            Case "SIA"
                vpNorm = kwsia
            Case "EN_D"
                vpNorm = kweurod
            Case "EN_F"
                vpNorm = kweurof
            Case "EN_UK"
                vpNorm = kweuouk
        End Select
        ' Slot 0 holds the left cantilever. It is filled only when LKrag(1) > 0, and the later
        ' drawing code reads slot 0 only under the same condition, so stale content there is never
        ' printed.
        If LKrag(1) > 0 Then
            aLang(0) = FormatNumber(LKrag(1), 2, , , TriState.True)
            aFeldname(0) = ub1
            amamo(0) = FormatNumber(MmaxKrag(GB, 1), 1, , , TriState.True)
            amamlag(0) = FormatNumber(xMmaxKrag(GB, 1), 2, , , TriState.True)
            amimo(0) = FormatNumber(MminKrag(GB, 1), 1, , , TriState.True)
            amimlag(0) = FormatNumber(xMminKrag(GB, 1), 2, , , TriState.True)
            amaq(0) = FormatNumber(VmaxKrag(GB, 1), 2, , , TriState.True)
            amaqla(0) = FormatNumber(xVmaxKrag(GB, 1), 2, , , TriState.True)
            amiq(0) = FormatNumber(VminKrag(GB, 1), 2, , , TriState.True)
            amiqla(0) = FormatNumber(xVminKrag(GB, 1), 2, , , TriState.True)
            adej(0) = FormatNumber(DEJKrag(GB, 1), 3, , , TriState.True)
        End If
        ' Spans of zero length get empty strings in every column, so their labels print blank
        ' instead of showing 0.00 values.
        For i = 1 To AnzF
            If L(i) <> 0 Then
                aLang(i) = FormatNumber(L(i), 2, , , TriState.True)
                aFeldname(i) = i
                amamo(i) = FormatNumber(Mmax(GB, i), 1, , , TriState.True)
                amamlag(i) = FormatNumber(xMmax(GB, i), 2, , , TriState.True)
                amimo(i) = FormatNumber(Mmin(GB, i), 1, , , TriState.True)
                amimlag(i) = FormatNumber(xMmin(GB, i), 2, , , TriState.True)
                amaq(i) = FormatNumber(Vmax(GB, i), 2, , , TriState.True)
                amaqla(i) = FormatNumber(xVmax(GB, i), 2, , , TriState.True)
                amiq(i) = FormatNumber(Vmin(GB, i), 2, , , TriState.True)
                amiqla(i) = FormatNumber(xVmin(GB, i), 2, , , TriState.True)
                adej(i) = FormatNumber(DEJ(GB, i), 3, , , TriState.True)
            Else
                aLang(i) = ""
                aFeldname(i) = ""
                amamo(i) = ""
                amamlag(i) = ""
                amimo(i) = ""
                amimlag(i) = ""
                amaq(i) = ""
                amaqla(i) = ""
                amiq(i) = ""
                amiqla(i) = ""
                adej(i) = ""
            End If
        Next i
        ' After the span loop the loop variable is AnzF + 1, so the right cantilever lands in the
        ' slot after the last span. For example, with AnzF = 3 it is written to index 4.
        If LKrag(2) > 0 Then
            aLang(i) = FormatNumber(LKrag(2), 2, , , TriState.True)
            aFeldname(i) = ub2
            amamo(i) = FormatNumber(MmaxKrag(GB, 2), 2, , , TriState.True)
            amamlag(i) = FormatNumber(xMmaxKrag(GB, 2), 2, , , TriState.True)
            amimo(i) = FormatNumber(MminKrag(GB, 2), 2, , , TriState.True)
            amimlag(i) = FormatNumber(xMminKrag(GB, 2), 2, , , TriState.True)
            amaq(i) = FormatNumber(VmaxKrag(GB, 2), 2, , , TriState.True)
            amaqla(i) = FormatNumber(xVmaxKrag(GB, 2), 2, , , TriState.True)
            amiq(i) = FormatNumber(VminKrag(GB, 2), 2, , , TriState.True)
            amiqla(i) = FormatNumber(xVminKrag(GB, 2), 2, , , TriState.True)
            adej(i) = FormatNumber(DEJKrag(GB, 2), 3, , , TriState.True)
        End If

        ' With AnzF spans there are AnzF + 1 supports, so reactions, clamping moments and the
        ' shear values left and right of each support use indices 1 to AnzF + 1.
        For i = 1 To AnzF + 1
            aFeldname(i) = i
            aAV(i) = FormatNumber(AV(GB, i), 2, , , TriState.True)
            aM(i) = FormatNumber(M(GB, i), 2, , , TriState.True)
            aVL(i) = FormatNumber(VL(GB, i), 2, , , TriState.True)
            aVR(i) = FormatNumber(VR(GB, i), 2, , , TriState.True)
        Next i

        ' Codes 1, 2 and 3 select live load, snow and other. Any other value leaves
        ' vLeiteinwirkung as it was before this click.
        If Val(aqLast(2, 2, 0)) = 1 Then vLeiteinwirkung = wekqnutz
        If Val(aqLast(2, 2, 0)) = 2 Then vLeiteinwirkung = wekqschnee
        If Val(aqLast(2, 2, 0)) = 3 Then vLeiteinwirkung = wekqandere

        ' Each accompanying action is a separate 0/1 flag, and the flags set are joined into one
        ' string. When no flag is set, the localized "none" text is printed in place of an empty
        ' label.
        If Val(aqLast(2, 2, 1)) = 1 Then vBegleit1 = wekqnutz Else vBegleit1 = ""
        If Val(aqLast(2, 2, 2)) = 1 Then vBegleit2 = wekqschnee Else vBegleit2 = ""
        If Val(aqLast(2, 2, 3)) = 1 Then vBegleit3 = wekqandere Else vBegleit3 = ""
        If vBegleit1 = "" And vBegleit2 = "" And vBegleit3 = "" Then vBegleit1 = vbkeine

        '--- Printing --

        Dim NewLZeile(5000) As Zeile
        _Count(True)                                  '!! jeder Doc'ment nur kompletter Seite
        '---  Systemgraphik drucken  ----
        IncrementPrintArray(NewLZeile, utext, New Font("Arial", 16, FontStyle.Bold), False, True, 0, 0)
        ' Calls passing False, True take a small row number as their last argument (0 to 62 in
        ' this handler) and a horizontal offset of 0, 100, 300 or 500. Calls passing True, False
        ' take x and y coordinates scaled by vPrtSizeKorr.
        IncrementPrintArray(NewLZeile, uobjekt, fntStandard, False, True, 0, 3)
        IncrementPrintArray(NewLZeile, Objekt1, fntStandard, False, True, 100, 3)
        IncrementPrintArray(NewLZeile, Objekt2, fntStandard, False, True, 100, 4)
        IncrementPrintArray(NewLZeile, Objekt3, fntStandard, False, True, 100, 5)
        IncrementPrintArray(NewLZeile, unachweis, fntStandard, False, True, 0, 7)
        IncrementPrintArray(NewLZeile, CStr(vpNachweis), fntStandard, False, True, 100, 7)
        IncrementPrintArray(NewLZeile, uleit & vLeiteinwirkung, fntStandard, False, True, 300, 7)
        IncrementPrintArray(NewLZeile, ubegleit & vBegleit1 & vBegleit2 & vBegleit3, fntStandard, False, True, 500, 7)

        ' Total length is the sum of all spans plus both cantilever lengths. This scale assumes
        ' that sum is not zero.
        vlang = 0
        For i = 1 To AnzF
            vlang = vlang + L(i)
        Next i
        vlang = vlang + LKrag(1) + LKrag(2)
        ' vxeinh is print units per unit of beam length. For example, with vPrtSizeKorr = 1 and a
        ' total length of 10, vxeinh = 9080 / 10 = 908, so a 4 m span is drawn 3632 units wide.
        vxeinh = 9080 / vPrtSizeKorr / vlang
        ' Beam axis of the system sketch spans the full drawing width from 680 to 9760.
        IncrementPrintArray(NewLZeile, New Pen(Color.Black, 2), True, False, 680 / vPrtSizeKorr, 4380 / vPrtSizeKorr, False, 9760 / vPrtSizeKorr, 4400 / vPrtSizeKorr)

        ' Span ticks start after the left cantilever, because the cantilever's left end has no
        ' support.
        If LKrag(1) > 0 Then     '  Träger
            vx = 680 / vPrtSizeKorr + LKrag(1) * vxeinh
        Else
            vx = 680 / vPrtSizeKorr
        End If
        ' One support tick at the start of each span; the tick after the loop closes the last
        ' span.
        For i = 1 To AnzF
            IncrementPrintArray(NewLZeile, New Pen(Color.Black, 2), True, False, vx, 4400 / vPrtSizeKorr, False, vx, 4500 / vPrtSizeKorr)
            vx = vx + L(i) * vxeinh
        Next i

        IncrementPrintArray(NewLZeile, New Pen(Color.Black, 2), True, False, vx, 4400 / vPrtSizeKorr, False, vx, 4500 / vPrtSizeKorr)

        ' aaufl records the x position of each field start, so loads can be placed by field
        ' number. Index 0 is the cantilever start, 1 to AnzF are span starts and AnzF + 1 is the
        ' end of the last span.
        If LKrag(1) > 0 Then
            vx = 680 / vPrtSizeKorr + LKrag(1) * vxeinh
            ' aaufl(0) is set only when a left cantilever exists; loads with field 0 are expected
            ' only in that case.
            aaufl(0) = CSng(680 / vPrtSizeKorr)
        Else
            vx = 680 / vPrtSizeKorr
        End If

        For i = 1 To AnzF
            aaufl(i) = CSng(vx)
            vx = vx + L(i) * vxeinh
        Next i
        ' i is AnzF + 1 here, so this stores the end of the last span, which is also where a right
        ' cantilever begins.
        aaufl(i) = CSng(vx)          ' Ende letzte Öffnung

        If LKrag(2) > 0 Then
            aaufl(i) = CSng(vx)
        End If

        ' g Gleichlast
        If LGleichWert(GB) > 0 Then
            ' System.Drawing y grows downward, so y = 4250 places the red line of the general
            ' uniform load above the beam axis at 4380 to 4400.
            IncrementPrintArray(NewLZeile, New Pen(Color.Red, 4), True, False, 680 / vPrtSizeKorr, 4250 / vPrtSizeKorr, False, 9760 / vPrtSizeKorr, 4250 / vPrtSizeKorr)
            IncrementPrintArray(NewLZeile, " " & FormatNumber(LGleichWert(GB), 2, , , TriState.True) & " kN/m1", fntNine, True, False, 9850 / vPrtSizeKorr, 4250 / vPrtSizeKorr)
        End If

        ' Gleichlast
        For i = 1 To AnzL(GB)
            ' Type 2 covers a whole field. vx is reused here as a field number, not as a
            ' coordinate, and it indexes aaufl.
            If LTyp(GB, i) = 2 Then
                vx = LFeld(GB, i)
                ' Field 0 means the left cantilever and any field number above AnzF means the
                ' right one; otherwise the span length L(field) applies.
                If LFeld(GB, i) = 0 Then länge = LKrag(1) Else länge = L(vx)
                If LFeld(GB, i) > AnzF Then länge = LKrag(2)
                IncrementPrintArray(NewLZeile, New Pen(Color.Blue, 2), True, False, aaufl(vx), 4120 / vPrtSizeKorr, False, CSng(aaufl(vx) + länge * vxeinh), 4120 / vPrtSizeKorr)
                IncrementPrintArray(NewLZeile, CStr(i), fntNine, True, False, aaufl(vx) + 10, 3800 / vPrtSizeKorr)
            End If
        Next i
        ' Einzellast
        For i = 1 To AnzL(GB)
            ' Type 1 is a point load, drawn as a vertical line from the load level at 4120 up to
            ' 3600, at distance LLage from the start of its field.
            If LTyp(GB, i) = 1 Then
                vx = LFeld(GB, i)
                IncrementPrintArray(NewLZeile, New Pen(Color.Blue, 2), True, False, CSng(aaufl(vx) + LLage(GB, i) * vxeinh), 4120 / vPrtSizeKorr, False, CSng(aaufl(vx) + LLage(GB, i) * vxeinh), 3600 / vPrtSizeKorr)
                IncrementPrintArray(NewLZeile, CStr(i), fntNine, True, False, CSng(aaufl(vx) + LLage(GB, i) * vxeinh + 12), 3800 / vPrtSizeKorr)
            End If
        Next i
        ' Linienlast
        For i = 1 To AnzL(GB)
            ' Type 3 is a partial load drawn from LLage to LLage + LBreite inside its field; its
            ' number label sits just right of the start.
            If LTyp(GB, i) = 3 Then
                vx = LFeld(GB, i)
                IncrementPrintArray(NewLZeile, New Pen(Color.Blue, 2), True, False, CSng(aaufl(vx) + LLage(GB, i) * vxeinh), 4120 / vPrtSizeKorr, False, CSng(aaufl(vx) + (LLage(GB, i) + LBreite(GB, i)) * vxeinh), 4120 / vPrtSizeKorr)
                IncrementPrintArray(NewLZeile, CStr(i), fntNine, True, False, CSng(aaufl(vx) + LLage(GB, i) * vxeinh + 10), 3800 / vPrtSizeKorr)
            End If
        Next i
        ' Trapezlast
        For i = 1 To AnzL(GB)
            ' Type 4 is a trapezoid spanning the whole field, with end ordinates LWert1 and
            ' LWert2.
            If LTyp(GB, i) = 4 Then
                vx = LFeld(GB, i)
                If LFeld(GB, i) = 0 Then länge = LKrag(1) Else länge = L(vx)
                If LFeld(GB, i) > AnzF Then länge = LKrag(2)
                ' The mean of the two end values is drawn 300 units tall at scale 1. For example, end
                ' values of 2 and 4 give a mean of 3 and vy = 100, so the ends stand 200 and 400
                ' units above the line. A trapezoid that goes on from the end value of the trapezoid
                ' before keeps its scale.
                If LTyp(GB, i - 1) <> 4 Or LWert1(GB, i) <> LWert2(GB, i - 1) Then vy = 300 / vPrtSizeKorr / ((LWert1(GB, i) + LWert2(GB, i)) / 2) '30% der Höhe
                ' Four lines form the trapezoid: the left post, the right post, the sloped top
                ' joining both ordinates, and the base along the load level at 4120.
                IncrementPrintArray(NewLZeile, New Pen(Color.Blue, 2), True, False, aaufl(vx), 4120 / vPrtSizeKorr, False, aaufl(vx), CSng(4120 / vPrtSizeKorr - LWert1(GB, i) * vy))
                IncrementPrintArray(NewLZeile, New Pen(Color.Blue, 2), True, False, CSng(aaufl(vx) + länge * vxeinh), 4120 / vPrtSizeKorr, False, CSng(aaufl(vx) + länge * vxeinh), CSng(4120 / vPrtSizeKorr - LWert2(GB, i) * vy))
                IncrementPrintArray(NewLZeile, New Pen(Color.Blue, 2), True, False, aaufl(vx), CSng(4120 / vPrtSizeKorr - LWert1(GB, i) * vy), False, CSng(aaufl(vx) + länge * vxeinh), CSng(4120 / vPrtSizeKorr - LWert2(GB, i) * vy))
                IncrementPrintArray(NewLZeile, New Pen(Color.Blue, 2), True, False, aaufl(vx), 4120 / vPrtSizeKorr, False, CSng(aaufl(vx) + länge * vxeinh), 4120 / vPrtSizeKorr)
                IncrementPrintArray(NewLZeile, CStr(i), fntNine, True, False, aaufl(vx) + 20, 3800 / vPrtSizeKorr)
            End If
        Next i

        '---  Systemgraphik Beschriftung ----

        If LKrag(1) > 0 Then     '  Träger
            ' Reaction values are written under each support, with the text starting 150 units
            ' left of it.
            vx = 680 / vPrtSizeKorr + LKrag(1) * vxeinh
        Else
            vx = 680 / vPrtSizeKorr
        End If

        For i = 1 To AnzF + 1
            IncrementPrintArray(NewLZeile, aAV(i), fntNine, True, False, vx - 150 / vPrtSizeKorr, 4550 / vPrtSizeKorr)
            ' Clamping moments are printed only at the outer supports whose fixity flag is 1, the
            ' first for RL and the last for RR.
            If RL = 1 And i = 1 Then
                IncrementPrintArray(NewLZeile, aM(i), fntNine, True, False, vx - 150 / vPrtSizeKorr, 4750 / vPrtSizeKorr)
            End If
            If RR = 1 And i = AnzF + 1 Then
                IncrementPrintArray(NewLZeile, aM(i), fntNine, True, False, vx - 150 / vPrtSizeKorr, 4750 / vPrtSizeKorr)
            End If
            vx = vx + L(i) * vxeinh
        Next i

        ' Row captions sit at x = 10000, right of the drawing, on the same y as the values they
        ' name.
        IncrementPrintArray(NewLZeile, uquer, fntNine, True, False, 10000 / vPrtSizeKorr, 4550 / vPrtSizeKorr)
        If RL = 1 Or RR = 1 Then
            IncrementPrintArray(NewLZeile, umomang, fntNine, True, False, 10000 / vPrtSizeKorr, 4750 / vPrtSizeKorr)
        End If

        ' Recomputes the same per-length scale as before; nothing has changed it yet.
        vlang = 0
        For i = 1 To AnzF
            vlang = vlang + L(i)
        Next i
        vlang = vlang + LKrag(1) + LKrag(2)
        vxeinh = 9080 / vPrtSizeKorr / vlang
        ' Dimension chain: a horizontal line at 5200 with a vertical tick and a short slash at
        ' every field boundary.
        IncrementPrintArray(NewLZeile, Pens.Black, True, False, 680 / vPrtSizeKorr, 5200 / vPrtSizeKorr, False, 9760 / vPrtSizeKorr, 5200 / vPrtSizeKorr)

        If LKrag(1) > 0 Then     '  Träger
            vx = 680 / vPrtSizeKorr + LKrag(1) * vxeinh
        Else
            vx = 680 / vPrtSizeKorr
        End If
        ' Left end mark at 680, which is the cantilever tip when LKrag(1) > 0 or the first support
        ' otherwise.
        IncrementPrintArray(NewLZeile, Pens.Black, True, False, 680 / vPrtSizeKorr, 5000 / vPrtSizeKorr, False, 680 / vPrtSizeKorr, 5400 / vPrtSizeKorr)
        IncrementPrintArray(NewLZeile, Pens.Black, True, False, 730 / vPrtSizeKorr, 5100 / vPrtSizeKorr, False, 630 / vPrtSizeKorr, 5300 / vPrtSizeKorr)
        For i = 1 To AnzF
            IncrementPrintArray(NewLZeile, Pens.Black, True, False, vx, 5000 / vPrtSizeKorr, False, vx, 5400 / vPrtSizeKorr)
            IncrementPrintArray(NewLZeile, Pens.Black, True, False, vx + 50 / vPrtSizeKorr, 5100 / vPrtSizeKorr, False, vx - 50 / vPrtSizeKorr, 5300 / vPrtSizeKorr)
            vx = vx + L(i) * vxeinh
        Next i
        IncrementPrintArray(NewLZeile, Pens.Black, True, False, vx, 5000 / vPrtSizeKorr, False, vx, 5400 / vPrtSizeKorr)
        IncrementPrintArray(NewLZeile, Pens.Black, True, False, vx + 50 / vPrtSizeKorr, 5100 / vPrtSizeKorr, False, vx - 50 / vPrtSizeKorr, 5300 / vPrtSizeKorr)

        ' Right end mark at 9760. When LKrag(2) = 0 this falls on the last support, which is then
        ' marked twice.
        IncrementPrintArray(NewLZeile, Pens.Black, True, False, 9760 / vPrtSizeKorr, 5000 / vPrtSizeKorr, False, 9760 / vPrtSizeKorr, 5400 / vPrtSizeKorr)
        IncrementPrintArray(NewLZeile, Pens.Black, True, False, 9810 / vPrtSizeKorr, 5100 / vPrtSizeKorr, False, 9710 / vPrtSizeKorr, 5300 / vPrtSizeKorr)
        ' Each length label is centred in its field; the 280-unit shift roughly offsets half the
        ' text width.
        If LKrag(1) > 0 Then     '  Träger
            vx = 680 / vPrtSizeKorr + LKrag(1) * vxeinh / 2 - 280 / vPrtSizeKorr
            IncrementPrintArray(NewLZeile, aLang(0), fntNine, True, False, vx, 5300 / vPrtSizeKorr)
            vx = 680 / vPrtSizeKorr + LKrag(1) * vxeinh
        Else
            vx = 680 / vPrtSizeKorr
        End If
        For i = 1 To AnzF
            IncrementPrintArray(NewLZeile, aLang(i), fntNine, True, False, CSng(vx + L(i) * vxeinh / 2 - 280 / vPrtSizeKorr), 5300 / vPrtSizeKorr)
            vx = vx + L(i) * vxeinh
        Next i
        ' i is AnzF + 1 after the loop, the slot where the right cantilever length was stored.
        If LKrag(2) > 0 Then
            IncrementPrintArray(NewLZeile, aLang(i), fntNine, True, False, CSng(vx + LKrag(2) * vxeinh / 2 - 250 / vPrtSizeKorr), 5300 / vPrtSizeKorr)
        End If


        vlang = 0
        For i = 1 To AnzF
            vlang = vlang + L(i)
        Next i
        vlang = vlang + LKrag(1) + LKrag(2)
        vxeinh = 9080 / vPrtSizeKorr / vlang

        ' Axis and support ticks for the shear diagram, drawn the same way as for the system
        ' sketch but 3000 units lower.
        IncrementPrintArray(NewLZeile, New Pen(Color.Black, 2), True, False, 680 / vPrtSizeKorr, 7380 / vPrtSizeKorr, False, 9760 / vPrtSizeKorr, 7400 / vPrtSizeKorr)
        If LKrag(1) > 0 Then     '  Träger
            vx = 680 / vPrtSizeKorr + LKrag(1) * vxeinh
        Else
            vx = 680 / vPrtSizeKorr
        End If
        For i = 1 To AnzF
            IncrementPrintArray(NewLZeile, New Pen(Color.Black, 2), True, False, vx, 7400 / vPrtSizeKorr, False, vx, 7500 / vPrtSizeKorr)
            vx = vx + L(i) * vxeinh
        Next i
        IncrementPrintArray(NewLZeile, New Pen(Color.Black, 2), True, False, vx, 7400 / vPrtSizeKorr, False, vx, 7500 / vPrtSizeKorr)

        vlang = 0
        For i = 1 To AnzF
            vlang = vlang + L(i)
        Next i
        vlang = vlang + LKrag(1) + LKrag(2)
        ' vxeinh now holds the width of one 0.1 step rather than one length unit. In the 10-unit
        ' example it becomes 90.8. It must be restored before any label is placed by length.
        vxeinh = 9080 / vPrtSizeKorr / vlang * 0.1

        ' The larger absolute extreme is scaled to 1200 units. For example, Vmax = 50 and Vmin =
        ' -80 gives 80 > 50, so vy = 1200 / -80 * -1 = 15, and -80 plots 1200 units above the
        ' axis. An all-zero shear line would divide by zero.
        If Vmaximal(GB) >= (-1 * Vminimal(GB)) Then
            vy = 1200 / vPrtSizeKorr / Vmaximal(GB)
        Else
            vy = 1200 / vPrtSizeKorr / Vminimal(GB) * (-1)
        End If
        ' The curve starts at the far left end, including the cantilever, because each step moves
        ' vx by one step width.
        vx = 680 / vPrtSizeKorr
        If LKrag(1) > 0 Then
            vx2 = vx + vxeinh
            ' vx advances on every pass, including passes whose segment is skipped by the guard.
            ' It is moved back one step afterwards so that it sits at the cantilever end.
            For x = 0 To LKrag(1) Step 0.1
                vy1 = 7390 / vPrtSizeKorr + VxKrag(1, x) * vy
                vy2 = 7390 / vPrtSizeKorr + VxKrag(1, x + 0.1) * vy
                If x < LKrag(1) - 0.1 Then IncrementPrintArray(NewLZeile, New Pen(Color.Blue, 1), True, False, vx, vy1, False, vx2, vy2)
                vx = vx + vxeinh
                vx2 = vx + vxeinh
            Next x
            vx = vx - vxeinh
            vx2 = vx2 - vxeinh
            ' Vertical line at the first support from the last cantilever value to the first
            ' span's start value, showing the jump in shear there.
            IncrementPrintArray(NewLZeile, New Pen(Color.Blue, 1), True, False, vx, vy1, False, vx, CSng(7390 / vPrtSizeKorr + VxFeld(1, 0) * vy))
        Else
            ' Without a left cantilever, the curve starts with a vertical line from the axis to
            ' the shear at the start of span 1.
            IncrementPrintArray(NewLZeile, New Pen(Color.Blue, 1), True, False, 680 / vPrtSizeKorr, 7390 / vPrtSizeKorr, False, 680 / vPrtSizeKorr, CSng(7390 / vPrtSizeKorr + VxFeld(1, 0) * vy))
        End If

        For feld = 1 To CShort(AnzF)
            ' Each 0.1 m step advances vx by one step width. A span of L metres therefore covers L
            ' * 908 units in the 10 m example, which matches the supports drawn above.
            ' The bound lies half a step before the span end, so the last segment ends on the support
            ' however the sums of 0.1 round.
            For x = 0 To L(feld) - 0.05 Step 0.1
                vy1 = 7390 / vPrtSizeKorr + VxFeld(feld, x) * vy
                vy2 = 7390 / vPrtSizeKorr + VxFeld(feld, x + 0.1) * vy
                vx2 = vx + vxeinh
                IncrementPrintArray(NewLZeile, New Pen(Color.Blue, 1), True, False, vx, vy1, False, vx2, vy2)
                vx = vx + vxeinh
            Next x
            ' Joins the end of each span to the start value of the next span at the interior
            ' support. The last span is joined separately: to the right cantilever, or to the axis
            ' by the closing line.
            If feld < AnzF Then
                IncrementPrintArray(NewLZeile, New Pen(Color.Blue, 1), True, False, vx2, vy2, False, vx2, CSng(7390 / vPrtSizeKorr + VxFeld(CShort(feld + 1), 0) * vy))
            End If
        Next feld
        If LKrag(2) > 0 Then
            ' Jump at the last support onto the right cantilever's first value. This uses vy2 left
            ' by the last span segment.
            IncrementPrintArray(NewLZeile, New Pen(Color.Blue, 1), True, False, vx, vy2, False, vx, CSng(7390 / vPrtSizeKorr + VxKrag(2, 0) * vy))
            For x = 0 To LKrag(2) - 0.1 Step 0.1
                vy1 = 7390 / vPrtSizeKorr + VxKrag(2, x) * vy
                vy2 = 7390 / vPrtSizeKorr + VxKrag(2, x + 0.1) * vy
                vx2 = vx + vxeinh
                IncrementPrintArray(NewLZeile, New Pen(Color.Blue, 1), True, False, vx, vy1, False, vx2, vy2)
                vx = vx + vxeinh
            Next x
        End If
        ' Closes the curve back to the axis at the right edge, starting from whatever vy2 the last
        ' drawn segment left.
        IncrementPrintArray(NewLZeile, New Pen(Color.Blue, 1), True, False, 9760 / vPrtSizeKorr, vy2, False, 9760 / vPrtSizeKorr, 7390 / vPrtSizeKorr)
        '------ Max. Querkraft
        vlang = 0
        For i = 1 To AnzF
            vlang = vlang + L(i)
        Next i
        vlang = vlang + LKrag(1) + LKrag(2)
        ' Restores the per-length scale. Without this, the labels below would be placed using the
        ' 0.1-step width and crowd the left tenth of the page.
        vxeinh = 9080 / vPrtSizeKorr / vlang

        If LKrag(1) > 0 Then     '  Träger
            vx = 680 / vPrtSizeKorr + LKrag(1) * vxeinh
        Else
            vx = 680 / vPrtSizeKorr
        End If
        For i = 1 To AnzF + 1
            ' Shear left of each support is printed slightly left and higher; shear right of it is
            ' printed closer to the support and one row lower.
            IncrementPrintArray(NewLZeile, CStr(aVL(i)), fntNine, True, False, vx - 380 / vPrtSizeKorr, 7550 / vPrtSizeKorr)
            IncrementPrintArray(NewLZeile, CStr(aVR(i)), fntNine, True, False, vx - 100 / vPrtSizeKorr, 7750 / vPrtSizeKorr)
            vx = vx + L(i) * vxeinh
        Next i
        IncrementPrintArray(NewLZeile, uquerkraft, fntBold, True, False, 680 / vPrtSizeKorr, 5900 / vPrtSizeKorr)
        IncrementPrintArray(NewLZeile, uqueli, fntNine, True, False, 10000 / vPrtSizeKorr, 7550 / vPrtSizeKorr)
        IncrementPrintArray(NewLZeile, uquerre, fntNine, True, False, 10000 / vPrtSizeKorr, 7750 / vPrtSizeKorr)

        '------ MomentenLinie
        vlang = 0
        For i = 1 To AnzF
            vlang = vlang + L(i)
        Next i
        vlang = vlang + LKrag(1) + LKrag(2)
        vxeinh = 9080 / vPrtSizeKorr / vlang
        ' Axis and support ticks for the moment diagram, 3000 units below the shear axis.
        IncrementPrintArray(NewLZeile, New Pen(Color.Black, 2), True, False, 680 / vPrtSizeKorr, 10380 / vPrtSizeKorr, False, 9760 / vPrtSizeKorr, 10400 / vPrtSizeKorr)
        If LKrag(1) > 0 Then     '  Träger
            vx = 680 / vPrtSizeKorr + LKrag(1) * vxeinh
        Else
            vx = 680 / vPrtSizeKorr
        End If
        For i = 1 To AnzF
            IncrementPrintArray(NewLZeile, New Pen(Color.Black, 2), True, False, vx, 10400 / vPrtSizeKorr, False, vx, 10500 / vPrtSizeKorr)
            vx = vx + L(i) * vxeinh
        Next i
        IncrementPrintArray(NewLZeile, New Pen(Color.Black, 2), True, False, vx, 10400 / vPrtSizeKorr, False, vx, 10500 / vPrtSizeKorr)

        vlang = 0
        For i = 1 To AnzF
            vlang = vlang + L(i)
        Next i
        vlang = vlang + LKrag(1) + LKrag(2)
        ' Switches vxeinh to the 0.1-step width again, for the same reason as in the shear plot.
        vxeinh = 9080 / vPrtSizeKorr / vlang * 0.1

        ' Same scaling rule as for shear: the larger of Mmax and -Mmin becomes 1200 units tall.
        ' Positive moments plot below the axis because y grows downward.
        If Mmaximal(GB) >= (-1 * Mminimal(GB)) Then
            vy = 1200 / vPrtSizeKorr / Mmaximal(GB)
        Else
            vy = 1200 / vPrtSizeKorr / Mminimal(GB) * (-1)
        End If
        vx = 680 / vPrtSizeKorr
        If LKrag(1) > 0 Then
            vx2 = vx + vxeinh
            For x = 0 To LKrag(1) Step 0.1
                vy1 = 10390 / vPrtSizeKorr + MxKrag(1, x) * vy
                vy2 = 10390 / vPrtSizeKorr + MxKrag(1, x + 0.1) * vy
                If x < LKrag(1) - 0.1 Then IncrementPrintArray(NewLZeile, New Pen(Color.Green, 1), True, False, vx, vy1, False, vx2, vy2)
                vx = vx + vxeinh
                vx2 = vx + vxeinh
            Next x
            vx = vx - vxeinh
            vx2 = vx2 - vxeinh
        End If

        ' Unlike the shear plot, no vertical joins are added at supports or ends. Consecutive
        ' fields simply continue from the current vx.
        For feld = 1 To CShort(AnzF)
            For x = 0 To L(feld) - 0.05 Step 0.1
                vy1 = 10390 / vPrtSizeKorr + MxFeld(feld, x) * vy
                vy2 = 10390 / vPrtSizeKorr + MxFeld(feld, x + 0.1) * vy
                vx2 = vx + vxeinh
                IncrementPrintArray(NewLZeile, Pens.Green, True, False, vx, vy1, False, vx2, vy2)
                vx = vx + vxeinh
            Next x
        Next feld
        If LKrag(2) > 0 Then
            For x = 0 To LKrag(2) - 0.1 Step 0.1
                vy1 = 10390 / vPrtSizeKorr + MxKrag(2, x) * vy
                vy2 = 10390 / vPrtSizeKorr + MxKrag(2, x + 0.1) * vy
                vx2 = vx + vxeinh
                IncrementPrintArray(NewLZeile, New Pen(Color.Green, 1), True, False, vx, vy1, False, vx2, vy2)
                vx = vx + vxeinh
            Next x
        End If

        vlang = 0
        For i = 1 To AnzF
            vlang = vlang + L(i)
        Next i
        vlang = vlang + LKrag(1) + LKrag(2)
        ' Per-length scale again, needed so the value labels can be centred on their fields.
        vxeinh = 9080 / vPrtSizeKorr / vlang
        If LKrag(1) > 0 Then     '  Träger
            vx = 680 / vPrtSizeKorr + LKrag(1) * vxeinh
            ' vx already points at the cantilever end, so half the cantilever length is subtracted
            ' to reach its middle. Minimum and maximum moment with their positions go above and
            ' below the axis, and the deflection value goes to row 13000.
            IncrementPrintArray(NewLZeile, amimo(0) & "  " & amimlag(0), fntNine, True, False, CSng(vx - LKrag(1) * vxeinh / 2 - 320 / vPrtSizeKorr), 10130 / vPrtSizeKorr)
            IncrementPrintArray(NewLZeile, amamo(0) & "  " & amamlag(0), fntNine, True, False, CSng(vx - LKrag(1) * vxeinh / 2 - 320 / vPrtSizeKorr), 10550 / vPrtSizeKorr)
            IncrementPrintArray(NewLZeile, adej(0), fntNine, True, False, CSng(vx - LKrag(1) * vxeinh / 2 - 320 / vPrtSizeKorr), 13000 / vPrtSizeKorr)

        Else
            vx = 680 / vPrtSizeKorr
        End If
        For i = 1 To AnzF
            IncrementPrintArray(NewLZeile, amimo(i) & "  " & amimlag(i), fntNine, True, False, CSng(vx + L(i) * vxeinh / 2 - 320 / vPrtSizeKorr), 10130 / vPrtSizeKorr)
            IncrementPrintArray(NewLZeile, amamo(i) & "  " & amamlag(i), fntNine, True, False, CSng(vx + L(i) * vxeinh / 2 - 320 / vPrtSizeKorr), 10550 / vPrtSizeKorr)
            IncrementPrintArray(NewLZeile, adej(i), fntNine, True, False, CSng(vx + L(i) * vxeinh / 2 - 320 / vPrtSizeKorr), 13000 / vPrtSizeKorr)
            vx = vx + L(i) * vxeinh
        Next i
        ' Right cantilever values come from slot AnzF + 1, the value i holds after the span loop.
        If LKrag(2) > 0 Then
            IncrementPrintArray(NewLZeile, amimo(i) & "  " & amimlag(i), fntNine, True, False, CSng(vx + LKrag(2) * vxeinh / 2 - 320 / vPrtSizeKorr), 10130 / vPrtSizeKorr)
            IncrementPrintArray(NewLZeile, amamo(i) & "  " & amamlag(i), fntNine, True, False, CSng(vx + LKrag(2) * vxeinh / 2 - 320 / vPrtSizeKorr), 10550 / vPrtSizeKorr)
            IncrementPrintArray(NewLZeile, adej(i), fntNine, True, False, CSng(vx + LKrag(2) * vxeinh / 2 - 320 / vPrtSizeKorr), 13000 / vPrtSizeKorr)
        End If

        ' Section titles sit above each diagram. The deflection section shows only the per-field
        ' values at 13000, with no curve drawn.
        IncrementPrintArray(NewLZeile, umom, fntBold, True, False, 680 / vPrtSizeKorr, 8900 / vPrtSizeKorr)
        IncrementPrintArray(NewLZeile, umommin, fntNine, True, False, 10000 / vPrtSizeKorr, 10130 / vPrtSizeKorr)
        IncrementPrintArray(NewLZeile, umommax, fntNine, True, False, 10000 / vPrtSizeKorr, 10550 / vPrtSizeKorr)
        IncrementPrintArray(NewLZeile, udurchb, fntBold, True, False, 680 / vPrtSizeKorr, 12500 / vPrtSizeKorr)
        IncrementPrintArray(NewLZeile, udej1, fntNine, True, False, 10000 / vPrtSizeKorr, 13000 / vPrtSizeKorr)

        ' Footer rows 58 to 62: code name, licensee address, disclaimer, and contact text followed
        ' by the current local time.
        IncrementPrintArray(NewLZeile, unorm & CStr(vpNorm), fntNine, False, True, 0, 58)
        IncrementPrintArray(NewLZeile, vpLizenznehmerAdresse, fntItalic, False, True, 0, 60)
        IncrementPrintArray(NewLZeile, CStr(unorminfo), fntNarrow, False, True, 0, 61)
        IncrementPrintArray(NewLZeile, CStr(uinfo2 & Now.ToString("dd.MM.yy HH:mm")), fntNarrow, False, True, 0, 62)

        ' The TextDocument is built only after every item has been appended; nothing is printed
        ' before this point.
        Dim MyDoc As New TextDocument(NewLZeile)
        AddHandler MyDoc.PrintPage, AddressOf MyDoc_PrintPage
        Dim dlgPrint As New PrintDialog
        dlgPrint.Document = MyDoc
        'Call för dialog
        Dim result As DialogResult = dlgPrint.ShowDialog()
        If (result = DialogResult.OK) Then
            MyDoc.Print()
        End If
    End Sub
#End Region

End Class
