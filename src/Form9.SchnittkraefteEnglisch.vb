' Builds and prints the English report of stress resultants and support reactions for a beam of
' AnzF spans with optional left and right cantilevers. Button2_Click reads result arrays held
' outside this file, all indexed by the load set GB and a span or support number. It formats them
' into shared string arrays and appends them as positioned text cells to a Zeile array through
' IncrementPrintArray. Between the two tables it adds pen segments for the shear and moment
' diagrams, carrying the running drawing position in vx, vx2, vy1 and vy2 from one beam part to
' the next, so the left cantilever, the spans and the right cantilever must be drawn in that
' order. The finished array is wrapped in a TextDocument and printed only after the user confirms
' a PrintDialog.
Imports Bemessen.TextDocument
Imports System.Drawing.Imaging

Partial Friend Class Form9
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' None of GB, i, vx, vy, vlang or the a… string arrays is declared in this method, so they are
    ''' shared state, and a value left from an earlier click stays wherever this method does not
    ''' overwrite it.
    ''' </summary>
    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        'Ausdruck der Schnittkräfte - Auflagerkräfte
        If vFreeware = True Then
            MessageBox.Show(gres.GetString("errIstFreeware"), gAppTitle, MessageBoxButtons.OK, MessageBoxIcon.Information)
            Exit Sub
        End If

        ' GB is the first index of every result array read below (Mmax, Vmax, DEJ, AV, Vmaximal
        ' and the rest), so the whole printout shows only set 1.
        GB = 1

        ' When DruckmassstabLesen returns False the click ends with nothing added to the print
        ' array and no dialog shown.
        If Not DruckmassstabLesen() Then Exit Sub

        ' Only the four codes tested here set vpNorm; any other vNorm leaves the text it already
        ' had, and that text appears in the footer after "Norm:".
        If vNorm = "SIA" Then
            vpNorm = "SIA 265:2021"
        End If

        If vNorm = "EN_D" Then
            vpNorm = "DIN EN 1995-1-1:2010-12+A2:2014-07 mit NA D"
        End If

        If vNorm = "EN_F" Then
            vpNorm = "Eurocode NF EN 1995-1-1 mit NF EN 1995-1-1/NA:2010-05"
        End If

        If vNorm = "EN_UK" Then
            vpNorm = "Eurocode BS EN 1995-1-1:2004+A1:2008 mit NA UK"
        End If

        ' Any Nachweis other than "Tragwiderstand" is printed as a serviceability check, with that
        ' word placed in front of NachweisEngl.
        If Nachweis = "Tragwiderstand" Then
            vpNachweis = NachweisEngl
        Else
            vpNachweis = "serviceability " & NachweisEngl
        End If

        ' Val turns the stored code into a number, so a blank or non-numeric entry gives 0; only
        ' codes 1, 2 and 3 set the leading action, and any other code leaves vLeiteinwirkung
        ' unchanged.
        If Val(aqLast(2, 2, 0)) = 1 Then
            vLeiteinwirkung = "Live load"
        End If

        If Val(aqLast(2, 2, 0)) = 2 Then
            vLeiteinwirkung = "Snow "
        End If

        If Val(aqLast(2, 2, 0)) = 3 Then
            vLeiteinwirkung = "Others "
        End If

        ' Each accompanying action is its own flag in slots 1 to 3 of the same aqLast entry; the
        ' three texts are concatenated later, so flags 1, 0, 1 print as "Live load Others".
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
            vBegleit3 = "Others"
        Else
            vBegleit3 = ""
        End If

        ' With no flag set the concatenation would be empty, so "none" goes into vBegleit1 and
        ' prints as "Side influence: none".
        If vBegleit1 = "" And vBegleit2 = "" And vBegleit3 = "" Then
            vBegleit1 = "none"
        End If

        ' Column 0 of the stress table belongs to the left cantilever and is written only when
        ' LKrag(1) is positive. FormatNumber with TriState.True as the fifth argument groups
        ' digits, so 1234.5 prints as "1,234.50" under an English culture; DEJ alone gets three
        ' decimals.
        If LKrag(1) > 0 Then
            aLang(0) = FormatNumber(LKrag(1), 2, , , TriState.True)
            aFeldname(0) = "CL lt"
            amamo(0) = FormatNumber(MmaxKrag(GB, 1), 2, , , TriState.True)
            amamlag(0) = FormatNumber(xMmaxKrag(GB, 1), 2, , , TriState.True)
            amimo(0) = FormatNumber(MminKrag(GB, 1), 2, , , TriState.True)
            amimlag(0) = FormatNumber(xMminKrag(GB, 1), 2, , , TriState.True)
            amaq(0) = FormatNumber(VmaxKrag(GB, 1), 2, , , TriState.True)
            amaqla(0) = FormatNumber(xVmaxKrag(GB, 1), 2, , , TriState.True)
            amiq(0) = FormatNumber(VminKrag(GB, 1), 2, , , TriState.True)
            amiqla(0) = FormatNumber(xVminKrag(GB, 1), 2, , , TriState.True)
            adej(0) = FormatNumber(DEJKrag(GB, 1), 3, , , TriState.True)
        End If

        ' Spans fill columns 1 to AnzF; a span of length 0 gets an empty string in every row, so
        ' its column prints blank instead of zeros.
        For i = 1 To AnzF
            If L(i) <> 0 Then
                aLang(i) = FormatNumber(L(i), 2, , , TriState.True)
                aFeldname(i) = i
                amamo(i) = FormatNumber(Mmax(GB, i), 2, , , TriState.True)
                amamlag(i) = FormatNumber(xMmax(GB, i), 2, , , TriState.True)
                amimo(i) = FormatNumber(Mmin(GB, i), 2, , , TriState.True)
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
        Next

        ' When the span loop ends, i has been stepped to AnzF + 1, so the right cantilever lands
        ' in the column after the last span; with AnzF = 3 it is column 4, printed at x = 360.
        If LKrag(2) > 0 Then
            'Kragarm rechts
            aLang(i) = FormatNumber(LKrag(2), 2, , , TriState.True)
            aFeldname(i) = "CL rt"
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

        ' AZeilen collects every text cell and line segment of the printout in the order added,
        ' with indices 0 to 5000; each diagram adds one segment per 0.1 m of beam.
        Dim AZeilen(5000) As Zeile
        _Count(True)
        'Page1
        IncrementPrintArray(AZeilen, "Stress resultants and support reaction", New Font("Arial", 16, FontStyle.Bold), False, True, 0, 0)
        IncrementPrintArray(AZeilen, "Object:", fntStandard, False, True, 0, 3)
        IncrementPrintArray(AZeilen, Objekt1, fntStandard, False, True, 100, 3)
        IncrementPrintArray(AZeilen, Objekt2, fntStandard, False, True, 100, 4)
        IncrementPrintArray(AZeilen, Objekt3, fntStandard, False, True, 100, 5)
        IncrementPrintArray(AZeilen, "Proof type: ", fntStandard, False, True, 0, 7)
        IncrementPrintArray(AZeilen, vpNachweis, fntStandard, False, True, 100, 7)
        IncrementPrintArray(AZeilen, "Main influence: " & vLeiteinwirkung, fntStandard, False, True, 300, 7)
        IncrementPrintArray(AZeilen, "Side influence: " & vBegleit1 & vBegleit2 & vBegleit3, fntStandard, False, True, 500, 7)

        'Kopfzeile Schnittkräfte
        IncrementPrintArray(AZeilen, "Stress resultants", fntBold, False, True, 0, 10)
        ' Table cells sit at x = 120 + 60·k for columns k = 0 to 9, with the row label at x = 0;
        ' all ten columns are printed whatever AnzF is, each showing the string its array slot
        ' holds.
        IncrementPrintArray(AZeilen, "Span number", fntNine, False, True, 0, 12)
        IncrementPrintArray(AZeilen, aFeldname(0), fntNine, False, True, 120, 12)
        IncrementPrintArray(AZeilen, aFeldname(1), fntNine, False, True, 180, 12)
        IncrementPrintArray(AZeilen, aFeldname(2), fntNine, False, True, 240, 12)
        IncrementPrintArray(AZeilen, aFeldname(3), fntNine, False, True, 300, 12)
        IncrementPrintArray(AZeilen, aFeldname(4), fntNine, False, True, 360, 12)
        IncrementPrintArray(AZeilen, aFeldname(5), fntNine, False, True, 420, 12)
        IncrementPrintArray(AZeilen, aFeldname(6), fntNine, False, True, 480, 12)
        IncrementPrintArray(AZeilen, aFeldname(7), fntNine, False, True, 540, 12)
        IncrementPrintArray(AZeilen, aFeldname(8), fntNine, False, True, 600, 12)
        IncrementPrintArray(AZeilen, aFeldname(9), fntNine, False, True, 660, 12)

        ' Each following block prints one result row across the same ten columns: rows 14 to 23
        ' give lengths, the extreme moments and shear forces each followed by its position, and
        ' DEJ.
        IncrementPrintArray(AZeilen, "Span length [m]", fntNine, False, True, 0, 14)
        IncrementPrintArray(AZeilen, aLang(0), fntNine, False, True, 120, 14)
        IncrementPrintArray(AZeilen, aLang(1), fntNine, False, True, 180, 14)
        IncrementPrintArray(AZeilen, aLang(2), fntNine, False, True, 240, 14)
        IncrementPrintArray(AZeilen, aLang(3), fntNine, False, True, 300, 14)
        IncrementPrintArray(AZeilen, aLang(4), fntNine, False, True, 360, 14)
        IncrementPrintArray(AZeilen, aLang(5), fntNine, False, True, 420, 14)
        IncrementPrintArray(AZeilen, aLang(6), fntNine, False, True, 480, 14)
        IncrementPrintArray(AZeilen, aLang(7), fntNine, False, True, 540, 14)
        IncrementPrintArray(AZeilen, aLang(8), fntNine, False, True, 600, 14)
        IncrementPrintArray(AZeilen, aLang(9), fntNine, False, True, 660, 14)

        IncrementPrintArray(AZeilen, "Max. Moment [kNm]", fntNine, False, True, 0, 15)
        IncrementPrintArray(AZeilen, amamo(0), fntNine, False, True, 120, 15)
        IncrementPrintArray(AZeilen, amamo(1), fntNine, False, True, 180, 15)
        IncrementPrintArray(AZeilen, amamo(2), fntNine, False, True, 240, 15)
        IncrementPrintArray(AZeilen, amamo(3), fntNine, False, True, 300, 15)
        IncrementPrintArray(AZeilen, amamo(4), fntNine, False, True, 360, 15)
        IncrementPrintArray(AZeilen, amamo(5), fntNine, False, True, 420, 15)
        IncrementPrintArray(AZeilen, amamo(6), fntNine, False, True, 480, 15)
        IncrementPrintArray(AZeilen, amamo(7), fntNine, False, True, 540, 15)
        IncrementPrintArray(AZeilen, amamo(8), fntNine, False, True, 600, 15)
        IncrementPrintArray(AZeilen, amamo(9), fntNine, False, True, 660, 15)

        IncrementPrintArray(AZeilen, "Position [m]", fntNine, False, True, 0, 16)
        IncrementPrintArray(AZeilen, amamlag(0), fntNine, False, True, 120, 16)
        IncrementPrintArray(AZeilen, amamlag(1), fntNine, False, True, 180, 16)
        IncrementPrintArray(AZeilen, amamlag(2), fntNine, False, True, 240, 16)
        IncrementPrintArray(AZeilen, amamlag(3), fntNine, False, True, 300, 16)
        IncrementPrintArray(AZeilen, amamlag(4), fntNine, False, True, 360, 16)
        IncrementPrintArray(AZeilen, amamlag(5), fntNine, False, True, 420, 16)
        IncrementPrintArray(AZeilen, amamlag(6), fntNine, False, True, 480, 16)
        IncrementPrintArray(AZeilen, amamlag(7), fntNine, False, True, 540, 16)
        IncrementPrintArray(AZeilen, amamlag(8), fntNine, False, True, 600, 16)
        IncrementPrintArray(AZeilen, amamlag(9), fntNine, False, True, 660, 16)

        IncrementPrintArray(AZeilen, "Min. Moment [kNm]", fntNine, False, True, 0, 17)
        IncrementPrintArray(AZeilen, amimo(0), fntNine, False, True, 120, 17)
        IncrementPrintArray(AZeilen, amimo(1), fntNine, False, True, 180, 17)
        IncrementPrintArray(AZeilen, amimo(2), fntNine, False, True, 240, 17)
        IncrementPrintArray(AZeilen, amimo(3), fntNine, False, True, 300, 17)
        IncrementPrintArray(AZeilen, amimo(4), fntNine, False, True, 360, 17)
        IncrementPrintArray(AZeilen, amimo(5), fntNine, False, True, 420, 17)
        IncrementPrintArray(AZeilen, amimo(6), fntNine, False, True, 480, 17)
        IncrementPrintArray(AZeilen, amimo(7), fntNine, False, True, 540, 17)
        IncrementPrintArray(AZeilen, amimo(8), fntNine, False, True, 600, 17)
        IncrementPrintArray(AZeilen, amimo(9), fntNine, False, True, 660, 17)

        IncrementPrintArray(AZeilen, "Position [m]", fntNine, False, True, 0, 18)
        IncrementPrintArray(AZeilen, amimlag(0), fntNine, False, True, 120, 18)
        IncrementPrintArray(AZeilen, amimlag(1), fntNine, False, True, 180, 18)
        IncrementPrintArray(AZeilen, amimlag(2), fntNine, False, True, 240, 18)
        IncrementPrintArray(AZeilen, amimlag(3), fntNine, False, True, 300, 18)
        IncrementPrintArray(AZeilen, amimlag(4), fntNine, False, True, 360, 18)
        IncrementPrintArray(AZeilen, amimlag(5), fntNine, False, True, 420, 18)
        IncrementPrintArray(AZeilen, amimlag(6), fntNine, False, True, 480, 18)
        IncrementPrintArray(AZeilen, amimlag(7), fntNine, False, True, 540, 18)
        IncrementPrintArray(AZeilen, amimlag(8), fntNine, False, True, 600, 18)
        IncrementPrintArray(AZeilen, amimlag(9), fntNine, False, True, 660, 18)

        IncrementPrintArray(AZeilen, "Max. shear force [kN]", fntNine, False, True, 0, 19)
        IncrementPrintArray(AZeilen, amaq(0), fntNine, False, True, 120, 19)
        IncrementPrintArray(AZeilen, amaq(1), fntNine, False, True, 180, 19)
        IncrementPrintArray(AZeilen, amaq(2), fntNine, False, True, 240, 19)
        IncrementPrintArray(AZeilen, amaq(3), fntNine, False, True, 300, 19)
        IncrementPrintArray(AZeilen, amaq(4), fntNine, False, True, 360, 19)
        IncrementPrintArray(AZeilen, amaq(5), fntNine, False, True, 420, 19)
        IncrementPrintArray(AZeilen, amaq(6), fntNine, False, True, 480, 19)
        IncrementPrintArray(AZeilen, amaq(7), fntNine, False, True, 540, 19)
        IncrementPrintArray(AZeilen, amaq(8), fntNine, False, True, 600, 19)
        IncrementPrintArray(AZeilen, amaq(9), fntNine, False, True, 660, 19)

        IncrementPrintArray(AZeilen, "Position [m]", fntNine, False, True, 0, 20)
        IncrementPrintArray(AZeilen, amaqla(0), fntNine, False, True, 120, 20)
        IncrementPrintArray(AZeilen, amaqla(1), fntNine, False, True, 180, 20)
        IncrementPrintArray(AZeilen, amaqla(2), fntNine, False, True, 240, 20)
        IncrementPrintArray(AZeilen, amaqla(3), fntNine, False, True, 300, 20)
        IncrementPrintArray(AZeilen, amaqla(4), fntNine, False, True, 360, 20)
        IncrementPrintArray(AZeilen, amaqla(5), fntNine, False, True, 420, 20)
        IncrementPrintArray(AZeilen, amaqla(6), fntNine, False, True, 480, 20)
        IncrementPrintArray(AZeilen, amaqla(7), fntNine, False, True, 540, 20)
        IncrementPrintArray(AZeilen, amaqla(8), fntNine, False, True, 600, 20)
        IncrementPrintArray(AZeilen, amaqla(9), fntNine, False, True, 660, 20)

        IncrementPrintArray(AZeilen, "Min. shear force [kN]", fntNine, False, True, 0, 21)
        IncrementPrintArray(AZeilen, amiq(0), fntNine, False, True, 120, 21)
        IncrementPrintArray(AZeilen, amiq(1), fntNine, False, True, 180, 21)
        IncrementPrintArray(AZeilen, amiq(2), fntNine, False, True, 240, 21)
        IncrementPrintArray(AZeilen, amiq(3), fntNine, False, True, 300, 21)
        IncrementPrintArray(AZeilen, amiq(4), fntNine, False, True, 360, 21)
        IncrementPrintArray(AZeilen, amiq(5), fntNine, False, True, 420, 21)
        IncrementPrintArray(AZeilen, amiq(6), fntNine, False, True, 480, 21)
        IncrementPrintArray(AZeilen, amiq(7), fntNine, False, True, 540, 21)
        IncrementPrintArray(AZeilen, amiq(8), fntNine, False, True, 600, 21)
        IncrementPrintArray(AZeilen, amiq(9), fntNine, False, True, 660, 21)

        IncrementPrintArray(AZeilen, "posittion [m]", fntNine, False, True, 0, 22)
        IncrementPrintArray(AZeilen, amiqla(0), fntNine, False, True, 120, 22)
        IncrementPrintArray(AZeilen, amiqla(1), fntNine, False, True, 180, 22)
        IncrementPrintArray(AZeilen, amiqla(2), fntNine, False, True, 240, 22)
        IncrementPrintArray(AZeilen, amiqla(3), fntNine, False, True, 300, 22)
        IncrementPrintArray(AZeilen, amiqla(4), fntNine, False, True, 360, 22)
        IncrementPrintArray(AZeilen, amiqla(5), fntNine, False, True, 420, 22)
        IncrementPrintArray(AZeilen, amiqla(6), fntNine, False, True, 480, 22)
        IncrementPrintArray(AZeilen, amiqla(7), fntNine, False, True, 540, 22)
        IncrementPrintArray(AZeilen, amiqla(8), fntNine, False, True, 600, 22)
        IncrementPrintArray(AZeilen, amiqla(9), fntNine, False, True, 660, 22)

        IncrementPrintArray(AZeilen, "DEJ [kNm3]", fntNine, False, True, 0, 23)
        IncrementPrintArray(AZeilen, adej(0), fntNine, False, True, 120, 23)
        IncrementPrintArray(AZeilen, adej(1), fntNine, False, True, 180, 23)
        IncrementPrintArray(AZeilen, adej(2), fntNine, False, True, 240, 23)
        IncrementPrintArray(AZeilen, adej(3), fntNine, False, True, 300, 23)
        IncrementPrintArray(AZeilen, adej(4), fntNine, False, True, 360, 23)
        IncrementPrintArray(AZeilen, adej(5), fntNine, False, True, 420, 23)
        IncrementPrintArray(AZeilen, adej(6), fntNine, False, True, 480, 23)
        IncrementPrintArray(AZeilen, adej(7), fntNine, False, True, 540, 23)
        IncrementPrintArray(AZeilen, adej(8), fntNine, False, True, 600, 23)
        IncrementPrintArray(AZeilen, adej(9), fntNine, False, True, 660, 23)

        'Schnittkraftverlauf Q-Verlauf
        vlang = 0
        ' vlang is the total drawn length in metres, spans plus both cantilevers; a missing
        ' cantilever has length 0 and adds nothing.
        For i = 1 To AnzF
            vlang = vlang + L(i)
        Next
        'Kragarm rechts und links
        vlang = vlang + LKrag(1) + LKrag(2)

        ' vxeinh converts metres to drawing units so that vlang fills the 9080 units between x =
        ' 680 and x = 9760; vPrtSizeKorr = 1 and vlang = 9.08 m give 1000 units per metre.
        vxeinh = 9080 / vPrtSizeKorr / vlang 'Länge eines Abschnittes für x Verlauf
        'Nulllinie
        IncrementPrintArray(AZeilen, New Pen(Color.Black, 2),
                             True, False, 680 / vPrtSizeKorr, 8400 / vPrtSizeKorr, False, 9760 / vPrtSizeKorr, 8420 / vPrtSizeKorr)
        ' Support ticks begin where the left cantilever ends; at 1000 units per metre with
        ' LKrag(1) = 1.5 the first tick is at x = 2180.
        If LKrag(1) > 0 Then
            vx = 680 / vPrtSizeKorr + (LKrag(1) * vxeinh)  'Anfangspunkt x-Achse
        Else
            vx = 680 / vPrtSizeKorr 'Anfangspunkt x-Achse
        End If

        'Vertikale Begrenzungen
        For i = 1 To AnzF
            ' Each tick marks the left support of span i and hangs below the axis from y = 8420 to
            ' 8500, after which vx moves on by that span's scaled length.
            IncrementPrintArray(AZeilen, New Pen(Color.Black, 2),
                             True, False, vx, 8420 / vPrtSizeKorr, False, vx, 8500 / vPrtSizeKorr)
            vx = vx + (L(i) * vxeinh)
        Next
        ' After the loop, vx sits on the last support, which gets its tick here.
        IncrementPrintArray(AZeilen, New Pen(Color.Black, 2),
                         True, False, vx, 8420 / vPrtSizeKorr, False, vx, 8500 / vPrtSizeKorr)

        ' From here on vxeinh is the width of one 0.1 m sample step, a tenth of the per-metre
        ' value, because every diagram loop below advances x by 0.1.
        vxeinh = 9080 / vPrtSizeKorr / vlang * 0.1 'Länge eines Abschnittes für x Verlauf
        'Nur für Kragarm links Randunktion zeichnen
        If Vmaximal(GB) >= -1 * Vminimal(GB) Then
            vy = 1200 / vPrtSizeKorr / Vmaximal(GB) 'Kraftfaktor
        Else
            vy = 1200 / vPrtSizeKorr / Vminimal(GB) * -1 'Momentfaktor
        End If


        ' Every curve point is placed at y = 8400 + value · vy, so y = 8400, where the axis line
        ' starts, is the zero line for both diagrams.
        vx = 680 / vPrtSizeKorr 'Anfangspunkt x-Achse

        ' The left cantilever is drawn from its free end at x = 680 towards the first support,
        ' sampling VxKrag(1, x) and VxKrag(1, x + 0.1) for each segment.
        If LKrag(1) > 0 Then
            vx2 = vx + vxeinh
            For x = 0 To LKrag(1) Step 0.1
                vy1 = 8400 / vPrtSizeKorr + Modul2.VxKrag(1, x) * vy
                vy2 = 8400 / vPrtSizeKorr + Modul2.VxKrag(1, x + 0.1) * vy
                ' Segments are drawn only while x is below LKrag(1) − 0.1, yet the loop also
                ' passes through the last sample points up to LKrag(1) itself, so those final
                ' passes only advance vx.
                If x < LKrag(1) - 0.1 Then IncrementPrintArray(AZeilen, New Pen(Color.Blue, 1),
                                    True, False, vx, vy1, False, vx2, vy2)
                vx = vx + vxeinh
                vx2 = vx + vxeinh
            Next
            ' The last pass, at the bound LKrag(1), leaves vx one step beyond the first support;
            ' stepping back puts it on the support. LKrag(1) = 1.0 gives 11 passes, so vx ends at
            ' 680 + 10 steps.
            vx = vx - vxeinh
            vx2 = vx2 - vxeinh

            ' This vertical line at the first support joins the cantilever's end value vy1 to the
            ' first span's start value VxFeld(1, 0), showing the shear jump there.
            IncrementPrintArray(AZeilen, New Pen(Color.Blue, 1), True, False, vx, vy1, False, vx, 8400 / vPrtSizeKorr + Modul2.VxFeld(1, 0) * vy)
        Else
            'Nulllinie
            IncrementPrintArray(AZeilen, New Pen(Color.Blue, 1),
                                 True, False, 680 / vPrtSizeKorr, 8400 / vPrtSizeKorr, False, 680 / vPrtSizeKorr, 8400 / vPrtSizeKorr + Modul2.VxFeld(1, 0) * vy)
        End If

        ' Each span is sampled every 0.1 m from x = 0 and drawn as straight segments, continuing
        ' from the x where the previous part ended.
        ' The bound lies half a step before the span end, so the last segment ends on the support
        ' however the sums of 0.1 round.
        For feld = 1 To AnzF
            For x = 0 To L(feld) - 0.05 Step 0.1
                vy1 = 8400 / vPrtSizeKorr + Modul2.VxFeld(feld, x) * vy
                vy2 = 8400 / vPrtSizeKorr + Modul2.VxFeld(feld, x + 0.1) * vy

                vx2 = vx + vxeinh

                IncrementPrintArray(AZeilen, Pens.Blue,
                                True, False, vx, vy1, False, vx2, vy2)
                vx = vx + vxeinh
            Next

            ' At each interior support a vertical segment at vx2, the end of the span just drawn,
            ' joins its last sample vy2 to the next span's first value; after the last span this
            ' jump is drawn by the right-cantilever block or the closing line instead.
            If feld < AnzF Then
                IncrementPrintArray(AZeilen, New Pen(Color.Blue, 1),
                                True, False, vx2, vy2, False, vx2, 8400 / vPrtSizeKorr + Modul2.VxFeld(feld + 1, 0) * vy)
            End If
        Next

        'Kragarm rechts
        If LKrag(2) > 0 Then
            ' The right cantilever starts with the same kind of jump, from the last span's end
            ' value vy2 to VxKrag(2, 0), drawn at the current vx.
            IncrementPrintArray(AZeilen, New Pen(Color.Blue, 1),
                            True, False, vx, vy2, False, vx, 8400 / vPrtSizeKorr + Modul2.VxKrag(2, 0) * vy)

            ' The bound LKrag(2) − 0.1 keeps x + 0.1 within the cantilever. The closing line after
            ' this block is drawn at the fixed x = 9760 rather than at vx; the two agree because
            ' vxeinh scales the whole length to 9080 units. It drops from the last value vy2 back
            ' to the axis.
            For x = 0 To LKrag(2) - 0.1 Step 0.1 'Länge eines Abschnittes für x Verlauf
                vy1 = 8400 / vPrtSizeKorr + Modul2.VxKrag(2, x) * vy
                vy2 = 8400 / vPrtSizeKorr + Modul2.VxKrag(2, x + 0.1) * vy

                vx2 = vx + vxeinh
                IncrementPrintArray(AZeilen, New Pen(Color.Blue, 1),
                                 True, False, vx, vy1, False, vx2, vy2)
                vx = vx + vxeinh
            Next
        End If

        'Schlussline
        IncrementPrintArray(AZeilen, New Pen(Color.Blue, 1),
                             True, False, 9760 / vPrtSizeKorr, vy2, False, 9760 / vPrtSizeKorr, 8400 / vPrtSizeKorr)


        'Schnittkraftverlauf M-Verlauf
        'Anpassung Länge für M-Verlauf
        vlang = 0
        ' The moment diagram recomputes the same total length and step width as the shear diagram
        ' and restarts at x = 680, so both curves share one axis and one set of support ticks.
        For i = 1 To AnzF
            vlang = vlang + L(i)
        Next
        'Kragarm rechts und links
        vlang = vlang + LKrag(1) + LKrag(2)

        vxeinh = 9080 / vPrtSizeKorr / vlang * 0.1 'Länge eines Abschnittes für x Verlauf

        ' The same scaling rule as for shear, now for the larger absolute moment: Mmaximal = 45
        ' and Mminimal = −15 pass the test and give vy = 1200 / 45 ≈ 26.7 units per kNm.
        If Mmaximal(GB) >= -1 * Mminimal(GB) Then
            vy = 1200 / vPrtSizeKorr / Mmaximal(GB) 'Kraftfaktor
        Else
            vy = 1200 / vPrtSizeKorr / Mminimal(GB) * -1 'Momentfaktor
        End If

        vx = 680 / vPrtSizeKorr 'Anfangspunkt x-Achse

        ' The left cantilever moment curve uses the same draw bound and step-back as the shear
        ' curve. No vertical connectors are added here or at the supports, so neighbouring parts
        ' meet only where their end values agree.
        If LKrag(1) > 0 Then
            vx2 = vx + vxeinh
            For x = 0 To LKrag(1) Step 0.1
                vy1 = 8400 / vPrtSizeKorr + Modul2.MxKrag(1, x) * vy
                vy2 = 8400 / vPrtSizeKorr + Modul2.MxKrag(1, x + 0.1) * vy

                If x < LKrag(1) - 0.1 Then IncrementPrintArray(AZeilen, New Pen(Color.Green, 1),
                                    True, False, vx, vy1, False, vx2, vy2)
                vx = vx + vxeinh
                vx2 = vx + vxeinh
            Next
            vx = vx - vxeinh
            vx2 = vx2 - vxeinh
        End If

        ' Spans use the same half-step bound as the shear loop, continuing vx from the
        ' cantilever's end or from x = 680.
        For feld = 1 To AnzF
            For x = 0 To L(feld) - 0.05 Step 0.1
                vy1 = 8400 / vPrtSizeKorr + Modul2.MxFeld(feld, x) * vy
                vy2 = 8400 / vPrtSizeKorr + Modul2.MxFeld(feld, x + 0.1) * vy

                vx2 = vx + vxeinh

                IncrementPrintArray(AZeilen, Pens.Green,
                                True, False, vx, vy1, False, vx2, vy2)
                vx = vx + vxeinh
            Next
        Next

        'Kragarm rechts
        If LKrag(2) > 0 Then
            ' The right cantilever moment curve follows the last span directly, and no closing
            ' line is drawn for the moment diagram.
            For x = 0 To LKrag(2) - 0.1 Step 0.1 'Länge eines Abschnittes für x Verlauf
                vy1 = 8400 / vPrtSizeKorr + Modul2.MxKrag(2, x) * vy
                vy2 = 8400 / vPrtSizeKorr + Modul2.MxKrag(2, x + 0.1) * vy

                vx2 = vx + vxeinh
                IncrementPrintArray(AZeilen, New Pen(Color.Green, 1),
                                 True, False, vx, vy1, False, vx2, vy2)
                vx = vx + vxeinh
            Next
        End If

        'Kopfzeile Auflagerkräfte
        For i = 1 To AnzF + 1
            ' Supports are numbered 1 to AnzF + 1, one more than the spans; aFeldname is
            ' overwritten with these numbers, so the span labels set earlier are gone after this
            ' loop.
            aFeldname(i) = i
            aAV(i) = FormatNumber(AV(GB, i), 2, , , TriState.True)
            aM(i) = FormatNumber(M(GB, i), 2, , , TriState.True)
            aVL(i) = FormatNumber(VL(GB, i), 2, , , TriState.True)
            aVR(i) = FormatNumber(VR(GB, i), 2, , , TriState.True)
        Next

        ' The support table reuses the column positions, so support k prints at x = 120 + 60·k
        ' under span k, in rows 45 to 50.
        IncrementPrintArray(AZeilen, "Support reaction", fntBold, False, True, 0, 43)

        IncrementPrintArray(AZeilen, "Support", fntNine, False, True, 0, 45)
        IncrementPrintArray(AZeilen, aFeldname(1), fntNine, False, True, 180, 45)
        IncrementPrintArray(AZeilen, aFeldname(2), fntNine, False, True, 240, 45)
        IncrementPrintArray(AZeilen, aFeldname(3), fntNine, False, True, 300, 45)
        IncrementPrintArray(AZeilen, aFeldname(4), fntNine, False, True, 360, 45)
        IncrementPrintArray(AZeilen, aFeldname(5), fntNine, False, True, 420, 45)
        IncrementPrintArray(AZeilen, aFeldname(6), fntNine, False, True, 480, 45)
        IncrementPrintArray(AZeilen, aFeldname(7), fntNine, False, True, 540, 45)
        IncrementPrintArray(AZeilen, aFeldname(8), fntNine, False, True, 600, 45)
        IncrementPrintArray(AZeilen, aFeldname(9), fntNine, False, True, 660, 45)

        IncrementPrintArray(AZeilen, "Reaction [kN]", fntNine, False, True, 0, 47)
        IncrementPrintArray(AZeilen, aAV(0), fntNine, False, True, 120, 47)
        IncrementPrintArray(AZeilen, aAV(1), fntNine, False, True, 180, 47)
        IncrementPrintArray(AZeilen, aAV(2), fntNine, False, True, 240, 47)
        IncrementPrintArray(AZeilen, aAV(3), fntNine, False, True, 300, 47)
        IncrementPrintArray(AZeilen, aAV(4), fntNine, False, True, 360, 47)
        IncrementPrintArray(AZeilen, aAV(5), fntNine, False, True, 420, 47)
        IncrementPrintArray(AZeilen, aAV(6), fntNine, False, True, 480, 47)
        IncrementPrintArray(AZeilen, aAV(7), fntNine, False, True, 540, 47)
        IncrementPrintArray(AZeilen, aAV(8), fntNine, False, True, 600, 47)
        IncrementPrintArray(AZeilen, aAV(9), fntNine, False, True, 660, 47)

        IncrementPrintArray(AZeilen, "Support moment [kNm]", fntNine, False, True, 0, 48)
        IncrementPrintArray(AZeilen, aM(0), fntNine, False, True, 120, 48)
        IncrementPrintArray(AZeilen, aM(1), fntNine, False, True, 180, 48)
        IncrementPrintArray(AZeilen, aM(2), fntNine, False, True, 240, 48)
        IncrementPrintArray(AZeilen, aM(3), fntNine, False, True, 300, 48)
        IncrementPrintArray(AZeilen, aM(4), fntNine, False, True, 360, 48)
        IncrementPrintArray(AZeilen, aM(5), fntNine, False, True, 420, 48)
        IncrementPrintArray(AZeilen, aM(6), fntNine, False, True, 480, 48)
        IncrementPrintArray(AZeilen, aM(7), fntNine, False, True, 540, 48)
        IncrementPrintArray(AZeilen, aM(8), fntNine, False, True, 600, 48)
        IncrementPrintArray(AZeilen, aM(9), fntNine, False, True, 660, 48)

        IncrementPrintArray(AZeilen, "Shear force left [kN]", fntNine, False, True, 0, 49)
        IncrementPrintArray(AZeilen, aVL(0), fntNine, False, True, 120, 49)
        IncrementPrintArray(AZeilen, aVL(1), fntNine, False, True, 180, 49)
        IncrementPrintArray(AZeilen, aVL(2), fntNine, False, True, 240, 49)
        IncrementPrintArray(AZeilen, aVL(3), fntNine, False, True, 300, 49)
        IncrementPrintArray(AZeilen, aVL(4), fntNine, False, True, 360, 49)
        IncrementPrintArray(AZeilen, aVL(5), fntNine, False, True, 420, 49)
        IncrementPrintArray(AZeilen, aVL(6), fntNine, False, True, 480, 49)
        IncrementPrintArray(AZeilen, aVL(7), fntNine, False, True, 540, 49)
        IncrementPrintArray(AZeilen, aVL(8), fntNine, False, True, 600, 49)
        IncrementPrintArray(AZeilen, aVL(9), fntNine, False, True, 660, 49)

        IncrementPrintArray(AZeilen, "Shear force right [kN]", fntNine, False, True, 0, 50)
        IncrementPrintArray(AZeilen, aVR(0), fntNine, False, True, 120, 50)
        IncrementPrintArray(AZeilen, aVR(1), fntNine, False, True, 180, 50)
        IncrementPrintArray(AZeilen, aVR(2), fntNine, False, True, 240, 50)
        IncrementPrintArray(AZeilen, aVR(3), fntNine, False, True, 300, 50)
        IncrementPrintArray(AZeilen, aVR(4), fntNine, False, True, 360, 50)
        IncrementPrintArray(AZeilen, aVR(5), fntNine, False, True, 420, 50)
        IncrementPrintArray(AZeilen, aVR(6), fntNine, False, True, 480, 50)
        IncrementPrintArray(AZeilen, aVR(7), fntNine, False, True, 540, 50)
        IncrementPrintArray(AZeilen, aVR(8), fntNine, False, True, 600, 50)
        IncrementPrintArray(AZeilen, aVR(9), fntNine, False, True, 660, 50)


        'Fusszeile
        IncrementPrintArray(AZeilen, "Norm: " & vpNorm, fntNine, False, True, 0, 58)
        ' The footer fills rows 58 to 62 at x = 0: the norm, the licensee address, then two lines
        ' in the narrow font.
        IncrementPrintArray(AZeilen, vpLizenznehmerAdresse, fntNine, False, True, 0, 60)

        IncrementPrintArray(AZeilen, "The software developer disclaim all liabilities in relation to the application of the software. Copyr: Zenroza Holz AG, Ver 6.0/B2", fntNarrow, False, True, 0, 61)
        ' "HH" prints the hour on a 24-hour clock.
        IncrementPrintArray(AZeilen, "Further informationen: Zenroza Holz AG, Musterstrasse 1, CH-0000 Musterdorf or www.zenroza.example     " & Now.ToString("dd.MM.yy HH:mm"), fntNarrow, False, True, 0, 62)

        'Zeilen ausgeben
        Dim myDoc As TextDocument = New TextDocument(AZeilen)
        ' MyDoc_PrintPage handles the document's PrintPage event, and its code decides how the
        ' collected AZeilen entries are rendered on each page.
        AddHandler myDoc.PrintPage, AddressOf MyDoc_PrintPage

        ' Handing the document to the dialog lets the printer and settings chosen there apply to
        ' it.
        Dim Dialog As New PrintDialog()
        Dialog.Document = myDoc

        Dim result As DialogResult = Dialog.ShowDialog()
        ' Print runs only on OK; any other result ends the click, and the prepared rows are
        ' discarded.
        If (result = DialogResult.OK) Then
            myDoc.Print()
        End If
    End Sub

End Class
