' Builds and prints a French-language report for a beam made of spans with optional cantilevers at
' either end. The report has a header, a table of span results, shear-force and bending-moment
' diagrams, and a table of support reactions. The Command9 handler reads results that are already
' held in shared arrays, indexed by result set GB and by span or support. It turns them into
' formatted strings column by column and appends text and line entries to the MyDoc2 array through
' IncrementPrintArray. Diagram coordinates use a fixed grid divided by vPrtSizeKorr, with the beam
' axis at height 8400 running from 680 to 9760. The finished array is wrapped in a TextDocument
' and printed only after the user confirms the print dialog.
Partial Friend Class Form9
	Inherits System.Windows.Forms.Form
	''' <summary>
	''' Runs the whole report in one pass: the header strings, then the span table, the two diagrams
	''' and the reactions table, in the order the entries are appended to MyDoc2, and finally the
	''' print dialog.
	''' </summary>
	Private Sub Command9_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command9.Click

        ' In the freeware build the handler shows a message and returns before any result is read
        ' or any entry is added.
        If vFreeware Then
            MessageBox.Show(gRes.GetString("errIstFreeware"), gAppTitle, MessageBoxButtons.OK, MessageBoxIcon.Information)

            Exit Sub

        End If

        ' GB is the first index of every result array read below, so setting it to 1 chooses that
        ' result set for the whole printout.
        GB = 1

        ' When DruckmassstabLesen returns False, the handler stops here and nothing is printed.
        If Not DruckmassstabLesen() Then Exit Sub

        ' If vNorm matches none of the four codes, vpNorm keeps the value it already had, and that
        ' value appears on the standard line near the foot of the page.
        If vNorm = "SIA" Then
            vpNorm = "selon SIA 265:2021"
        End If
        If vNorm = "EN_D" Then
            vpNorm = "selon DIN EN 1995-1-1:2010-12+A2:2014-07 avec NA D"
        End If
        If vNorm = "EN_F" Then
            vpNorm = "selon Eurocode NF EN 1995-1-1 avec NF EN 1995-1-1/NA:2010-05"
        End If
        If vNorm = "EN_UK" Then
            vpNorm = "selon Eurocode BS EN 1995-1-1:2004+A1:2008 avec NA UK"
        End If

        ' Any value other than "Tragwiderstand" gets the serviceability prefix in front of
        ' NachweisFranz.
        If Nachweis = "Tragwiderstand" Then
            vpNachweis = NachweisFranz
        Else
            vpNachweis = "Apt.au service: " & NachweisFranz
        End If


        ' Val turns the stored code into a number, and a non-numeric entry gives 0. A code other
        ' than 1, 2 or 3 leaves vLeiteinwirkung at its previous value.
        If Val(aqLast(2, 2, 0)) = 1 Then
            vLeiteinwirkung = "Ch.utile"
        End If
        If Val(aqLast(2, 2, 0)) = 2 Then
            vLeiteinwirkung = "Neige"
        End If
        If Val(aqLast(2, 2, 0)) = 3 Then
            vLeiteinwirkung = "Autres"
        End If


        If Val(aqLast(2, 2, 1)) = 1 Then
            vBegleit1 = "Ch.utile "
        Else
            vBegleit1 = ""
        End If
        If Val(aqLast(2, 2, 2)) = 1 Then
            vBegleit2 = "Neige "
        Else
            vBegleit2 = ""
        End If
        If Val(aqLast(2, 2, 3)) = 1 Then
            vBegleit3 = "Autres"
        Else
            vBegleit3 = ""
        End If

        ' With no accompanying action selected, the line reads "Concomitant: Aucun" rather than
        ' ending empty.
        If vBegleit1 = "" And vBegleit2 = "" And vBegleit3 = "" Then
            vBegleit1 = "Aucun"
        End If


        ' Column 0 of the span table holds the left cantilever. When LKrag(1) is not positive, the
        ' column-0 strings are not rewritten here and keep whatever they already held.
        If LKrag(1) > 0 Then

            ' FormatNumber with GroupDigits True adds the culture's thousands separator, so 1234.5
            ' becomes a string like "1,234.50".
            aLang(0) = FormatNumber(LKrag(1), 2, , , True)
            aFeldname(0) = "pàf ga"
            amamo(0) = FormatNumber(MmaxKrag(GB, 1), 2, , , True)
            amamlag(0) = FormatNumber(xMmaxKrag(GB, 1), 2, , , True)
            amimo(0) = FormatNumber(MminKrag(GB, 1), 2, , , True)
            amimlag(0) = FormatNumber(xMminKrag(GB, 1), 2, , , True)
            amaq(0) = FormatNumber(VmaxKrag(GB, 1), 2, , , True)
            amaqla(0) = FormatNumber(xVmaxKrag(GB, 1), 2, , , True)
            amiq(0) = FormatNumber(VminKrag(GB, 1), 2, , , True)
            amiqla(0) = FormatNumber(xVminKrag(GB, 1), 2, , , True)
            ' DEJ is printed with three decimals, while every other value in the table uses two.
            adej(0) = FormatNumber(DEJKrag(GB, 1), 3, , , True)

        End If

        ' Spans 1 to AnzF fill columns 1 to AnzF. A span of length 0 gets empty strings, so its
        ' column prints blank.
        For i = 1 To AnzF

            If L(i) <> 0 Then
                aLang(i) = FormatNumber(L(i), 2, , , True)
                aFeldname(i) = i
                amamo(i) = FormatNumber(Mmax(GB, i), 2, , , True)

                amamlag(i) = FormatNumber(xMmax(GB, i), 2, , , True)

                amimo(i) = FormatNumber(Mmin(GB, i), 2, , , True)

                amimlag(i) = FormatNumber(xMmin(GB, i), 2, , , True)

                amaq(i) = FormatNumber(Vmax(GB, i), 2, , , True)

                amaqla(i) = FormatNumber(xVmax(GB, i), 2, , , True)

                amiq(i) = FormatNumber(Vmin(GB, i), 2, , , True)

                amiqla(i) = FormatNumber(xVmin(GB, i), 2, , , True)

                ' The DEJ row is filled here from DEJ(GB, i) and printed on row 23.
                adej(i) = FormatNumber(DEJ(GB, i), 3, , , True)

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


        ' After the For loop, i equals AnzF + 1, so the right cantilever goes into the column just
        ' after the last span. For example, with AnzF = 3 it lands in column 4 at offset 360.
        If LKrag(2) > 0 Then

            aLang(i) = FormatNumber(LKrag(2), 2, , , True)
            aFeldname(i) = "pàf dr"
            amamo(i) = FormatNumber(MmaxKrag(GB, 2), 2, , , True)
            amamlag(i) = FormatNumber(xMmaxKrag(GB, 2), 2, , , True)
            amimo(i) = FormatNumber(MminKrag(GB, 2), 2, , , True)
            amimlag(i) = FormatNumber(xMminKrag(GB, 2), 2, , , True)
            amaq(i) = FormatNumber(VmaxKrag(GB, 2), 2, , , True)
            amaqla(i) = FormatNumber(xVmaxKrag(GB, 2), 2, , , True)
            amiq(i) = FormatNumber(VminKrag(GB, 2), 2, , , True)
            amiqla(i) = FormatNumber(xVminKrag(GB, 2), 2, , , True)
            adej(i) = FormatNumber(DEJKrag(GB, 2), 3, , , True)
        End If

        ' MyDoc2 has indexes 0 to 5000 and collects every text and line entry of the page before
        ' it is handed to TextDocument.
        Dim MyDoc2(5000) As Zeile


        _Count(True)


        ' For text entries, the last two arguments are the horizontal offset and the row. Table
        ' column k sits at 120 + 60·k, so column 0 (left cantilever) is at 120 and column 9 at
        ' 660.
        IncrementPrintArray(MyDoc2, "Efforts tranchants et réactions d'appuis", New System.Drawing.Font("Arial", 16, FontStyle.Bold), False, True, 0, 0)

        IncrementPrintArray(MyDoc2, "Objet: ", fntStandard, False, True, 0, 3)
        IncrementPrintArray(MyDoc2, Objekt1, fntStandard, False, True, 100, 3)
        IncrementPrintArray(MyDoc2, Objekt2, fntStandard, False, True, 100, 4)
        IncrementPrintArray(MyDoc2, Objekt3, fntStandard, False, True, 100, 5)

        IncrementPrintArray(MyDoc2, "Contrôle: ", fntNine, False, True, 0, 7)
        IncrementPrintArray(MyDoc2, vpNachweis, fntNine, False, True, 100, 7)

        IncrementPrintArray(MyDoc2, "Prépondérant: " & vLeiteinwirkung, fntNine, False, True, 300, 7)
        IncrementPrintArray(MyDoc2, "Concomitant: " & vBegleit1 & vBegleit2 & vBegleit3, fntNine, False, True, 500, 7)

        IncrementPrintArray(MyDoc2, "Eff.tranchants", fntBold, False, True, 0, 10)
        ' Only columns 0 to 9 are placed on the page, so the table shows the left cantilever plus
        ' at most nine further columns.
        IncrementPrintArray(MyDoc2, "No. champ", fntNine, False, True, 0, 12)
        IncrementPrintArray(MyDoc2, aFeldname(0), fntNine, False, True, 120, 12)
        IncrementPrintArray(MyDoc2, aFeldname(1), fntNine, False, True, 180, 12)
        IncrementPrintArray(MyDoc2, aFeldname(2), fntNine, False, True, 240, 12)
        IncrementPrintArray(MyDoc2, aFeldname(3), fntNine, False, True, 300, 12)
        IncrementPrintArray(MyDoc2, aFeldname(4), fntNine, False, True, 360, 12)
        IncrementPrintArray(MyDoc2, aFeldname(5), fntNine, False, True, 420, 12)
        IncrementPrintArray(MyDoc2, aFeldname(6), fntNine, False, True, 480, 12)
        IncrementPrintArray(MyDoc2, aFeldname(7), fntNine, False, True, 540, 12)
        IncrementPrintArray(MyDoc2, aFeldname(8), fntNine, False, True, 600, 12)
        IncrementPrintArray(MyDoc2, aFeldname(9), fntNine, False, True, 660, 12)

        IncrementPrintArray(MyDoc2, "Longueur champ [m]", fntNine, False, True, 0, 14)
        IncrementPrintArray(MyDoc2, aLang(0), fntNine, False, True, 120, 14)
        IncrementPrintArray(MyDoc2, aLang(1), fntNine, False, True, 180, 14)
        IncrementPrintArray(MyDoc2, aLang(2), fntNine, False, True, 240, 14)
        IncrementPrintArray(MyDoc2, aLang(3), fntNine, False, True, 300, 14)
        IncrementPrintArray(MyDoc2, aLang(4), fntNine, False, True, 360, 14)
        IncrementPrintArray(MyDoc2, aLang(5), fntNine, False, True, 420, 14)
        IncrementPrintArray(MyDoc2, aLang(6), fntNine, False, True, 480, 14)
        IncrementPrintArray(MyDoc2, aLang(7), fntNine, False, True, 540, 14)
        IncrementPrintArray(MyDoc2, aLang(8), fntNine, False, True, 600, 14)
        IncrementPrintArray(MyDoc2, aLang(9), fntNine, False, True, 660, 14)

        IncrementPrintArray(MyDoc2, "Moment max. [kNm]", fntNine, False, True, 0, 15)
        IncrementPrintArray(MyDoc2, amamo(0), fntNine, False, True, 120, 15)
        IncrementPrintArray(MyDoc2, amamo(1), fntNine, False, True, 180, 15)
        IncrementPrintArray(MyDoc2, amamo(2), fntNine, False, True, 240, 15)
        IncrementPrintArray(MyDoc2, amamo(3), fntNine, False, True, 300, 15)
        IncrementPrintArray(MyDoc2, amamo(4), fntNine, False, True, 360, 15)
        IncrementPrintArray(MyDoc2, amamo(5), fntNine, False, True, 420, 15)
        IncrementPrintArray(MyDoc2, amamo(6), fntNine, False, True, 480, 15)
        IncrementPrintArray(MyDoc2, amamo(7), fntNine, False, True, 540, 15)
        IncrementPrintArray(MyDoc2, amamo(8), fntNine, False, True, 600, 15)
        IncrementPrintArray(MyDoc2, amamo(9), fntNine, False, True, 660, 15)

        IncrementPrintArray(MyDoc2, "Point [m]", fntNine, False, True, 0, 16)
        IncrementPrintArray(MyDoc2, amamlag(0), fntNine, False, True, 120, 16)
        IncrementPrintArray(MyDoc2, amamlag(1), fntNine, False, True, 180, 16)
        IncrementPrintArray(MyDoc2, amamlag(2), fntNine, False, True, 240, 16)
        IncrementPrintArray(MyDoc2, amamlag(3), fntNine, False, True, 300, 16)
        IncrementPrintArray(MyDoc2, amamlag(4), fntNine, False, True, 360, 16)
        IncrementPrintArray(MyDoc2, amamlag(5), fntNine, False, True, 420, 16)
        IncrementPrintArray(MyDoc2, amamlag(6), fntNine, False, True, 480, 16)
        IncrementPrintArray(MyDoc2, amamlag(7), fntNine, False, True, 540, 16)
        IncrementPrintArray(MyDoc2, amamlag(8), fntNine, False, True, 600, 16)
        IncrementPrintArray(MyDoc2, amamlag(9), fntNine, False, True, 660, 16)

        IncrementPrintArray(MyDoc2, "Moment min. [kNm]", fntNine, False, True, 0, 17)
        IncrementPrintArray(MyDoc2, amimo(0), fntNine, False, True, 120, 17)
        IncrementPrintArray(MyDoc2, amimo(1), fntNine, False, True, 180, 17)
        IncrementPrintArray(MyDoc2, amimo(2), fntNine, False, True, 240, 17)
        IncrementPrintArray(MyDoc2, amimo(3), fntNine, False, True, 300, 17)
        IncrementPrintArray(MyDoc2, amimo(4), fntNine, False, True, 360, 17)
        IncrementPrintArray(MyDoc2, amimo(5), fntNine, False, True, 420, 17)
        IncrementPrintArray(MyDoc2, amimo(6), fntNine, False, True, 480, 17)
        IncrementPrintArray(MyDoc2, amimo(7), fntNine, False, True, 540, 17)
        IncrementPrintArray(MyDoc2, amimo(8), fntNine, False, True, 600, 17)
        IncrementPrintArray(MyDoc2, amimo(9), fntNine, False, True, 660, 17)

        IncrementPrintArray(MyDoc2, "Point [m]", fntNine, False, True, 0, 18)
        IncrementPrintArray(MyDoc2, amimlag(0), fntNine, False, True, 120, 18)
        IncrementPrintArray(MyDoc2, amimlag(1), fntNine, False, True, 180, 18)
        IncrementPrintArray(MyDoc2, amimlag(2), fntNine, False, True, 240, 18)
        IncrementPrintArray(MyDoc2, amimlag(3), fntNine, False, True, 300, 18)
        IncrementPrintArray(MyDoc2, amimlag(4), fntNine, False, True, 360, 18)
        IncrementPrintArray(MyDoc2, amimlag(5), fntNine, False, True, 420, 18)
        IncrementPrintArray(MyDoc2, amimlag(6), fntNine, False, True, 480, 18)
        IncrementPrintArray(MyDoc2, amimlag(7), fntNine, False, True, 540, 18)
        IncrementPrintArray(MyDoc2, amimlag(8), fntNine, False, True, 600, 18)
        IncrementPrintArray(MyDoc2, amimlag(9), fntNine, False, True, 660, 18)

        IncrementPrintArray(MyDoc2, "Eff.tranch. max [kN]", fntNine, False, True, 0, 19)
        IncrementPrintArray(MyDoc2, amaq(0), fntNine, False, True, 120, 19)
        IncrementPrintArray(MyDoc2, amaq(1), fntNine, False, True, 180, 19)
        IncrementPrintArray(MyDoc2, amaq(2), fntNine, False, True, 240, 19)
        IncrementPrintArray(MyDoc2, amaq(3), fntNine, False, True, 300, 19)
        IncrementPrintArray(MyDoc2, amaq(4), fntNine, False, True, 360, 19)
        IncrementPrintArray(MyDoc2, amaq(5), fntNine, False, True, 420, 19)
        IncrementPrintArray(MyDoc2, amaq(6), fntNine, False, True, 480, 19)
        IncrementPrintArray(MyDoc2, amaq(7), fntNine, False, True, 540, 19)
        IncrementPrintArray(MyDoc2, amaq(8), fntNine, False, True, 600, 19)
        IncrementPrintArray(MyDoc2, amaq(9), fntNine, False, True, 660, 19)

        IncrementPrintArray(MyDoc2, "Point [m]", fntNine, False, True, 0, 20)
        IncrementPrintArray(MyDoc2, amaqla(0), fntNine, False, True, 120, 20)
        IncrementPrintArray(MyDoc2, amaqla(1), fntNine, False, True, 180, 20)
        IncrementPrintArray(MyDoc2, amaqla(2), fntNine, False, True, 240, 20)
        IncrementPrintArray(MyDoc2, amaqla(3), fntNine, False, True, 300, 20)
        IncrementPrintArray(MyDoc2, amaqla(4), fntNine, False, True, 360, 20)
        IncrementPrintArray(MyDoc2, amaqla(5), fntNine, False, True, 420, 20)
        IncrementPrintArray(MyDoc2, amaqla(6), fntNine, False, True, 480, 20)
        IncrementPrintArray(MyDoc2, amaqla(7), fntNine, False, True, 540, 20)
        IncrementPrintArray(MyDoc2, amaqla(8), fntNine, False, True, 600, 20)
        IncrementPrintArray(MyDoc2, amaqla(9), fntNine, False, True, 660, 20)

        IncrementPrintArray(MyDoc2, "Eff.tranch. min [kN]", fntNine, False, True, 0, 21)
        IncrementPrintArray(MyDoc2, amiq(0), fntNine, False, True, 120, 21)
        IncrementPrintArray(MyDoc2, amiq(1), fntNine, False, True, 180, 21)
        IncrementPrintArray(MyDoc2, amiq(2), fntNine, False, True, 240, 21)
        IncrementPrintArray(MyDoc2, amiq(3), fntNine, False, True, 300, 21)
        IncrementPrintArray(MyDoc2, amiq(4), fntNine, False, True, 360, 21)
        IncrementPrintArray(MyDoc2, amiq(5), fntNine, False, True, 420, 21)
        IncrementPrintArray(MyDoc2, amiq(6), fntNine, False, True, 480, 21)
        IncrementPrintArray(MyDoc2, amiq(7), fntNine, False, True, 540, 21)
        IncrementPrintArray(MyDoc2, amiq(8), fntNine, False, True, 600, 21)
        IncrementPrintArray(MyDoc2, amiq(9), fntNine, False, True, 660, 21)

        IncrementPrintArray(MyDoc2, "Point [m]", fntNine, False, True, 0, 22)
        IncrementPrintArray(MyDoc2, amiqla(0), fntNine, False, True, 120, 22)
        IncrementPrintArray(MyDoc2, amiqla(1), fntNine, False, True, 180, 22)
        IncrementPrintArray(MyDoc2, amiqla(2), fntNine, False, True, 240, 22)
        IncrementPrintArray(MyDoc2, amiqla(3), fntNine, False, True, 300, 22)
        IncrementPrintArray(MyDoc2, amiqla(4), fntNine, False, True, 360, 22)
        IncrementPrintArray(MyDoc2, amiqla(5), fntNine, False, True, 420, 22)
        IncrementPrintArray(MyDoc2, amiqla(6), fntNine, False, True, 480, 22)
        IncrementPrintArray(MyDoc2, amiqla(7), fntNine, False, True, 540, 22)
        IncrementPrintArray(MyDoc2, amiqla(8), fntNine, False, True, 600, 22)
        IncrementPrintArray(MyDoc2, amiqla(9), fntNine, False, True, 660, 22)

        IncrementPrintArray(MyDoc2, "DEJ [kNm3]", fntNine, False, True, 0, 23)
        IncrementPrintArray(MyDoc2, adej(0), fntNine, False, True, 120, 23)
        IncrementPrintArray(MyDoc2, adej(1), fntNine, False, True, 180, 23)
        IncrementPrintArray(MyDoc2, adej(2), fntNine, False, True, 240, 23)
        IncrementPrintArray(MyDoc2, adej(3), fntNine, False, True, 300, 23)
        IncrementPrintArray(MyDoc2, adej(4), fntNine, False, True, 360, 23)
        IncrementPrintArray(MyDoc2, adej(5), fntNine, False, True, 420, 23)
        IncrementPrintArray(MyDoc2, adej(6), fntNine, False, True, 480, 23)
        IncrementPrintArray(MyDoc2, adej(7), fntNine, False, True, 540, 23)
        IncrementPrintArray(MyDoc2, adej(8), fntNine, False, True, 600, 23)
        IncrementPrintArray(MyDoc2, adej(9), fntNine, False, True, 660, 23)

        ' vlang is the total drawn length: all span lengths plus both cantilevers. For example,
        ' spans of 4 and 5 m with a 1 m left cantilever give 10 m.
        vlang = 0
        For i = 1 To AnzF
            vlang = vlang + L(i)
        Next

        vlang = vlang + LKrag(1) + LKrag(2)

        ' Drawing units per metre: the axis is 9080 units wide (680 to 9760). With vPrtSizeKorr =
        ' 1 and vlang = 10, each metre takes 908 units.
        vxeinh = 9080 / vPrtSizeKorr / vlang

        ' For line entries, the arguments after the two flags are start x, start y, a flag, end x
        ' and end y. Every coordinate is divided by vPrtSizeKorr, matching the scale used for
        ' vxeinh.
        IncrementPrintArray(MyDoc2, New System.Drawing.Pen(Color.Black, 2), True, False, CInt(680 / vPrtSizeKorr), CInt(8400 / vPrtSizeKorr), False, CInt(9760 / vPrtSizeKorr), CInt(8420 / vPrtSizeKorr))

        ' The first support tick sits after the left cantilever. For example, with 908 units per
        ' metre and LKrag(1) = 1.5, it is at 680 + 1362 = 2042.
        If LKrag(1) > 0 Then

            vx = 680 / vPrtSizeKorr + LKrag(1) * vxeinh
        Else
            vx = 680 / vPrtSizeKorr
        End If


        ' Each pass draws the tick at the left support of span i and then moves vx by that span's
        ' drawn width.
        For i = 1 To AnzF

            IncrementPrintArray(MyDoc2, New System.Drawing.Pen(Color.Black, 2), True, False, CInt(vx), CInt(8420 / vPrtSizeKorr), False, CInt(vx), CInt(8500 / vPrtSizeKorr))
            vx = vx + L(i) * vxeinh

        Next

        ' After the loop, vx sits on the last support, which gets its tick here.
        IncrementPrintArray(MyDoc2, New System.Drawing.Pen(Color.Black, 2), True, False, CInt(vx), CInt(8420 / vPrtSizeKorr), False, CInt(vx), CInt(8500 / vPrtSizeKorr))

        ' *********************************************************************************************************
        '              Querkraftverlauf mit blauen Linien
        ' *********************************************************************************************************
        vxeinh = 9080 / vPrtSizeKorr / vlang * 0.1

        ' The larger of |Vmax| and |Vmin| maps to an offset of 1200 units from the axis. For
        ' example, with Vmax = 30 and Vmin = -50, vy = 1200 / -50 · -1 = 24 units per kN, so -50
        ' kN plots 1200 units from 8400. From here on vxeinh is the width of one 0.1 m step.
        If Vmaximal(GB) >= -1 * Vminimal(GB) Then
            vy = 1200 / vPrtSizeKorr / Vmaximal(GB)
        Else
            vy = 1200 / vPrtSizeKorr / Vminimal(GB) * -1
        End If

        vx = 680 / vPrtSizeKorr

        If LKrag(1) > 0 Then

            vx2 = vx + vxeinh

            ' Every pass, including the one at the bound, advances vx by one step. A segment is
            ' drawn only while x is below LKrag(1) - 0.1.
            For x = 0 To LKrag(1) Step 0.1

                vy1 = 8400 / vPrtSizeKorr + VxKrag(1, x) * vy
                vy2 = 8400 / vPrtSizeKorr + VxKrag(1, x + 0.1) * vy

                If x < LKrag(1) - 0.1 Then

                    IncrementPrintArray(MyDoc2, New System.Drawing.Pen(Color.Blue, 1), True, False, CInt(vx), CInt(vy1), False, CInt(vx2), CInt(vy2))

                End If

                vx = vx + vxeinh
                vx2 = vx + vxeinh

            Next

            ' This takes back the extra advance made by the final pass, leaving vx on the first
            ' support where the span curve starts.
            vx = vx - vxeinh
            vx2 = vx2 - vxeinh

            ' Draws a vertical jump at the first support, from the cantilever's last plotted shear
            ' to the shear at the start of span 1.
            IncrementPrintArray(MyDoc2, New System.Drawing.Pen(Color.Blue, 1), True, False, CInt(vx), CInt(vy1), False, CInt(vx), CInt(8400 / vPrtSizeKorr + VxFeld(1, 0) * vy))

        Else
            ' Without a left cantilever, the curve opens with a vertical line from the axis to the
            ' shear at the start of span 1.
            IncrementPrintArray(MyDoc2, New System.Drawing.Pen(Color.Blue, 1), True, False, CInt(680 / vPrtSizeKorr), CInt(8400 / vPrtSizeKorr), False, CInt(680 / vPrtSizeKorr), CInt(8400 / vPrtSizeKorr + VxFeld(1, 0) * vy))

        End If


        ' The bound lies half a step before the span end, so the last segment ends on the support
        ' however the sums of 0.1 round.
        For feld = 1 To AnzF

            ' For example, with L = 4.0 the counter x runs 0, 0.1 … 3.9, giving 40 segments whose
            ' last one ends at x + 0.1 = 4.0.
            For x = 0 To L(feld) - 0.05 Step 0.1

                vy1 = 8400 / vPrtSizeKorr + VxFeld(feld, x) * vy
                vy2 = 8400 / vPrtSizeKorr + VxFeld(feld, x + 0.1) * vy
                vx2 = vx + vxeinh
                IncrementPrintArray(MyDoc2, New System.Drawing.Pen(Color.Blue, 1), True, False, CInt(vx), CInt(vy1), False, CInt(vx2), CInt(vy2))

                vx = vx + vxeinh
            Next

            ' At each interior support, a vertical line joins the end value of this span to the
            ' start value of the next span. vx2 equals vx after the inner loop, so the line sits
            ' on the support.
            If feld < AnzF Then
                IncrementPrintArray(MyDoc2, New System.Drawing.Pen(Color.Blue, 1), True, False, CInt(vx2), CInt(vy2), False, CInt(vx2), CInt(8400 / vPrtSizeKorr + VxFeld(feld + 1, 0) * vy))

            End If

        Next

        ' Draws the jump from the last span's end shear to the right cantilever's start shear,
        ' then plots the cantilever up to LKrag(2) in 0.1 m segments.
        If LKrag(2) > 0 Then

            IncrementPrintArray(MyDoc2, New System.Drawing.Pen(Color.Blue, 1), True, False, CInt(vx), CInt(vy2), False, CInt(vx), CInt(8400 / vPrtSizeKorr + VxKrag(2, 0) * vy))
            For x = 0 To LKrag(2) - 0.1 Step 0.1

                vy1 = 8400 / vPrtSizeKorr + VxKrag(2, x) * vy
                vy2 = 8400 / vPrtSizeKorr + VxKrag(2, x + 0.1) * vy
                vx2 = vx + vxeinh
                IncrementPrintArray(MyDoc2, New System.Drawing.Pen(Color.Blue, 1), True, False, CInt(vx), CInt(vy1), False, CInt(vx2), CInt(vy2))

                vx = vx + vxeinh
            Next

        End If


        ' Closes the shear curve with a vertical line at the right end of the axis (9760), from
        ' the last plotted value back to the axis at 8400.
        IncrementPrintArray(MyDoc2, New System.Drawing.Pen(Color.Blue, 1), True, False, CInt(9760 / vPrtSizeKorr), CInt(vy2), False, CInt(9760 / vPrtSizeKorr), CInt(8400 / vPrtSizeKorr))


        ' *********************************************************************************************************
        '                                      Momentenverlauf mit grünen Linien  
        ' *********************************************************************************************************


        vlang = 0
        ' The total length and the per-step width are computed again in the same way for the
        ' moment diagram.
        For i = 1 To AnzF
            vlang = vlang + L(i)
        Next

        vlang = vlang + LKrag(1) + LKrag(2)

        vxeinh = 9080 / vPrtSizeKorr / vlang * 0.1


        ' Same scaling as for shear: the larger of |Mmax| and |Mmin| maps to 1200 units from the
        ' axis.
        If Mmaximal(GB) >= -1 * Mminimal(GB) Then
            vy = 1200 / vPrtSizeKorr / Mmaximal(GB)
        Else
            vy = 1200 / vPrtSizeKorr / Mminimal(GB) * -1
        End If
        vx = 680 / vPrtSizeKorr


        ' The left-cantilever moment loop uses the same advance-and-step-back pattern as the shear
        ' loop, so vx ends on the first support.
        If LKrag(1) > 0 Then

            vx2 = vx + vxeinh

            For x = 0 To LKrag(1) Step 0.1

                vy1 = 8400 / vPrtSizeKorr + MxKrag(1, x) * vy
                vy2 = 8400 / vPrtSizeKorr + MxKrag(1, x + 0.1) * vy

                If x < LKrag(1) - 0.1 Then

                    IncrementPrintArray(MyDoc2, New System.Drawing.Pen(Color.Green, 1), True, False, CInt(vx), CInt(vy1), False, CInt(vx2), CInt(vy2))

                End If

                vx = vx + vxeinh
                vx2 = vx + vxeinh

            Next

            vx = vx - vxeinh
            vx2 = vx2 - vxeinh


        End If


        ' The moment curve has no vertical joins at the supports; each span's segments continue
        ' from where the previous span ended.
        For feld = 1 To AnzF

            For x = 0 To L(feld) - 0.05 Step 0.1

                vy1 = 8400 / vPrtSizeKorr + MxFeld(feld, x) * vy
                vy2 = 8400 / vPrtSizeKorr + MxFeld(feld, x + 0.1) * vy
                vx2 = vx + vxeinh
                ' Pens.Green is the shared 1-unit green pen and draws the same way as the new
                ' Green pens of width 1 used around it.
                IncrementPrintArray(MyDoc2, Pens.Green, True, False, CInt(vx), CInt(vy1), False, CInt(vx2), CInt(vy2))

                vx = vx + vxeinh
            Next

        Next

        ' The right cantilever's moment segments follow directly from the last span's end point.
        If LKrag(2) > 0 Then

            For x = 0 To LKrag(2) - 0.1 Step 0.1

                vy1 = 8400 / vPrtSizeKorr + MxKrag(2, x) * vy
                vy2 = 8400 / vPrtSizeKorr + MxKrag(2, x + 0.1) * vy
                vx2 = vx + vxeinh
                IncrementPrintArray(MyDoc2, New System.Drawing.Pen(Color.Green, 1), True, False, CInt(vx), CInt(vy1), False, CInt(vx2), CInt(vy2))

                vx = vx + vxeinh
            Next

        End If


        ' AnzF spans give AnzF + 1 supports, so this loop fills support columns 1 to AnzF + 1. For
        ' example, three spans give supports 1 to 4.
        For i = 1 To AnzF + 1
            aFeldname(i) = i
            aAV(i) = FormatNumber(AV(GB, i), 2, , , True)
            aM(i) = FormatNumber(M(GB, i), 2, , , True)
            aVL(i) = FormatNumber(VL(GB, i), 2, , , True)
            aVR(i) = FormatNumber(VR(GB, i), 2, , , True)
        Next

        ' The reactions table reuses the column offsets of the span table, with support k at 120 +
        ' 60·k.
        IncrementPrintArray(MyDoc2, "Réactions d'appuis", fntBold, False, True, 0, 43)
        IncrementPrintArray(MyDoc2, "Appui", fntNine, False, True, 0, 45)
        IncrementPrintArray(MyDoc2, aFeldname(1), fntNine, False, True, 180, 45)
        IncrementPrintArray(MyDoc2, aFeldname(2), fntNine, False, True, 240, 45)
        IncrementPrintArray(MyDoc2, aFeldname(3), fntNine, False, True, 300, 45)
        IncrementPrintArray(MyDoc2, aFeldname(4), fntNine, False, True, 360, 45)
        IncrementPrintArray(MyDoc2, aFeldname(5), fntNine, False, True, 420, 45)
        IncrementPrintArray(MyDoc2, aFeldname(6), fntNine, False, True, 480, 45)
        IncrementPrintArray(MyDoc2, aFeldname(7), fntNine, False, True, 540, 45)
        IncrementPrintArray(MyDoc2, aFeldname(8), fntNine, False, True, 600, 45)
        IncrementPrintArray(MyDoc2, aFeldname(9), fntNine, False, True, 660, 45)

        IncrementPrintArray(MyDoc2, "Réaction [kN]", fntNine, False, True, 0, 47)
        ' Column 0 prints the aAV(0) value, which is not written by the loop above; the same
        ' applies to aM, aVL and aVR on the next rows.
        IncrementPrintArray(MyDoc2, aAV(0), fntNine, False, True, 120, 47)
        IncrementPrintArray(MyDoc2, aAV(1), fntNine, False, True, 180, 47)
        IncrementPrintArray(MyDoc2, aAV(2), fntNine, False, True, 240, 47)
        IncrementPrintArray(MyDoc2, aAV(3), fntNine, False, True, 300, 47)
        IncrementPrintArray(MyDoc2, aAV(4), fntNine, False, True, 360, 47)
        IncrementPrintArray(MyDoc2, aAV(5), fntNine, False, True, 420, 47)
        IncrementPrintArray(MyDoc2, aAV(6), fntNine, False, True, 480, 47)
        IncrementPrintArray(MyDoc2, aAV(7), fntNine, False, True, 540, 47)
        IncrementPrintArray(MyDoc2, aAV(8), fntNine, False, True, 600, 47)
        IncrementPrintArray(MyDoc2, aAV(9), fntNine, False, True, 660, 47)

        IncrementPrintArray(MyDoc2, "Moment appui [kNm]", fntNine, False, True, 0, 48)
        IncrementPrintArray(MyDoc2, aM(0), fntNine, False, True, 120, 48)
        IncrementPrintArray(MyDoc2, aM(1), fntNine, False, True, 180, 48)
        IncrementPrintArray(MyDoc2, aM(2), fntNine, False, True, 240, 48)
        IncrementPrintArray(MyDoc2, aM(3), fntNine, False, True, 300, 48)
        IncrementPrintArray(MyDoc2, aM(4), fntNine, False, True, 360, 48)
        IncrementPrintArray(MyDoc2, aM(5), fntNine, False, True, 420, 48)
        IncrementPrintArray(MyDoc2, aM(6), fntNine, False, True, 480, 48)
        IncrementPrintArray(MyDoc2, aM(7), fntNine, False, True, 540, 48)
        IncrementPrintArray(MyDoc2, aM(8), fntNine, False, True, 600, 48)
        IncrementPrintArray(MyDoc2, aM(9), fntNine, False, True, 660, 48)

        IncrementPrintArray(MyDoc2, "Eff.tranchant ga [kN]", fntNine, False, True, 0, 49)
        IncrementPrintArray(MyDoc2, aVL(0), fntNine, False, True, 120, 49)
        IncrementPrintArray(MyDoc2, aVL(1), fntNine, False, True, 180, 49)
        IncrementPrintArray(MyDoc2, aVL(2), fntNine, False, True, 240, 49)
        IncrementPrintArray(MyDoc2, aVL(3), fntNine, False, True, 300, 49)
        IncrementPrintArray(MyDoc2, aVL(4), fntNine, False, True, 360, 49)
        IncrementPrintArray(MyDoc2, aVL(5), fntNine, False, True, 420, 49)
        IncrementPrintArray(MyDoc2, aVL(6), fntNine, False, True, 480, 49)
        IncrementPrintArray(MyDoc2, aVL(7), fntNine, False, True, 540, 49)
        IncrementPrintArray(MyDoc2, aVL(8), fntNine, False, True, 600, 49)
        IncrementPrintArray(MyDoc2, aVL(9), fntNine, False, True, 660, 49)

        IncrementPrintArray(MyDoc2, "Eff.tranchant dr [kN]", fntNine, False, True, 0, 50)
        IncrementPrintArray(MyDoc2, aVR(0), fntNine, False, True, 120, 50)
        IncrementPrintArray(MyDoc2, aVR(1), fntNine, False, True, 180, 50)
        IncrementPrintArray(MyDoc2, aVR(2), fntNine, False, True, 240, 50)
        IncrementPrintArray(MyDoc2, aVR(3), fntNine, False, True, 300, 50)
        IncrementPrintArray(MyDoc2, aVR(4), fntNine, False, True, 360, 50)
        IncrementPrintArray(MyDoc2, aVR(5), fntNine, False, True, 420, 50)
        IncrementPrintArray(MyDoc2, aVR(6), fntNine, False, True, 480, 50)
        IncrementPrintArray(MyDoc2, aVR(7), fntNine, False, True, 540, 50)
        IncrementPrintArray(MyDoc2, aVR(8), fntNine, False, True, 600, 50)
        IncrementPrintArray(MyDoc2, aVR(9), fntNine, False, True, 660, 50)


        ' Prints the standard text chosen at the top, or the earlier value of vpNorm if vNorm
        ' matched none of the codes.
        IncrementPrintArray(MyDoc2, "Norm: " & vpNorm, fntNine, False, True, 0, 58)


        ' The licensee line comes from vpLizenznehmerAdresse and is set in italics at row 60.
        IncrementPrintArray(MyDoc2, vpLizenznehmerAdresse, fntItalic, False, True, 0, 60)
        IncrementPrintArray(MyDoc2, "Les développeurs déclinent toutes responsabilité en relation avec l'utilisation de ce logiciel. Copyr: Zenroza Holz AG, Ver 6.0/C9", fntNarrow, False, True, 0, 61)
        ' Now.ToString("dd.MM.yy HH:mm") stamps the printout with the local date and time in
        ' day.month.year and 24-hour form.
        IncrementPrintArray(MyDoc2, "Autres informations: Zenroza Holz AG, Exempleville, CH-0000 Exemple, www.zenroza.example     " & Now.ToString("dd.MM.yy HH:mm"), fntNarrow, False, True, 0, 62)


        ' ------------- Wo anfangen mit drucken? ------------------------
        Dim MyTextDocument As TextDocument = New TextDocument(MyDoc2)

        ' MyDoc_PrintPage handles the PrintPage event of the TextDocument that wraps MyDoc2.
        AddHandler MyTextDocument.PrintPage, AddressOf MyDoc_PrintPage

        ' ------------- Anzeige "drucken" Dialog -----------------------
        Dim _PrintDialog1 As PrintDialog = New PrintDialog
        ' Attaching the document lets the dialog's printer and page choices apply to this
        ' TextDocument.
        _PrintDialog1.Document = MyTextDocument
        Dim dr As DialogResult = _PrintDialog1.ShowDialog

        ' Bestätigung drucken

        If dr = Windows.Forms.DialogResult.OK Then
            ' Print is called only when the dialog returns OK; cancelling discards the built page.
            MyTextDocument.Print()
        End If


    End Sub

End Class
