Option Strict Off
Option Explicit On
Imports System.Drawing.Printing
''' <summary>
''' Ausdruck des Pfostennachweises von Form19: Objektzeilen, Eingaben, Tabelle der Querschnitte
''' und der eigene Querschnitt, über den PrintDialog auf den Drucker.
''' </summary>
Friend Class Form20
	Inherits System.Windows.Forms.Form

	''' <summary>
	''' These fonts are shared by every row. fntStandard also sets the line height in
	''' MyDoc_PrintPage, so changing its size moves every row on the page, not only the rows set in
	''' it.
	''' </summary>
	Dim fntStandard As New System.Drawing.Font("Arial", 10)
	Dim fntBold As New System.Drawing.Font("Arial", 10, System.Drawing.FontStyle.Bold)
	Dim fntNarrow As New System.Drawing.Font("Arial", 7)

	'=====Texte Deutsch, Französisch, Englisch
	Private ReadOnly aText(,) As String = {
		{"Objekt:", "Objet:", "Object:"},
		{"Baustoff:", "Matériau:", "Material:"},
		{"Knicklänge [m]:", "Longueur de flambage [m]:", "Buckling length [m]:"},
		{"Normalkraft [kN]:", "Effort normal [kN]:", "Axial force [kN]:"},
		{"Auflager", "Appui", "Support"},
		{"Beiwert:", "Coefficient:", "Factor:"},
		{"b [mm]", "b [mm]", "b [mm]"},
		{"h Knicken", "h flambage", "h buckling"},
		{"h Auflager", "h appui", "h bearing"},
		{"h gewählt", "h choisie", "h chosen"},
		{"Bemerkung", "Remarque", "Remark"},
		{"Eigener Querschnitt b x h [mm]:", "Section choisie b x h [mm]:", "Own cross-section b x h [mm]:"},
		{"Die Entwickler lehnen jede Haftung im Zusammenhang mit der Anwendung dieser Software ab. Copyr: Zenroza Holz AG, Ver 6.0",
		 "Les développeurs déclinent toutes responsabilité en relation avec l'utilisation de ce logiciel. Copyr: Zenroza Holz AG, Ver 6.0/C10b",
		 "The software developer disclaim all liabilities relating to the application of this software. Copyr: Zenroza Holz AG, Ver 6.0/C10"}}

	''' <summary>
	''' Picks the column of aText by vSprache: "f" gives column 1, "e" gives column 2, and any other
	''' value falls back to the German column 0. vNr must lie between 0 and 12, the row range of
	''' aText.
	''' </summary>
	Private Function T(ByVal vNr As Integer) As String
		Select Case vSprache
			Case "f" : Return aText(vNr, 1)
			Case "e" : Return aText(vNr, 2)
			Case Else : Return aText(vNr, 0)
		End Select
	End Function

	''' <summary>
	''' Fills the three object lines from the globals, so earlier entries reappear each time the
	''' form opens.
	''' </summary>
	Private Sub Form20_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
		Text1.Text = Objekt1
		Text2.Text = Objekt2
		Text3.Text = Objekt3
	End Sub

	Private Sub Command1_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command1.Click
		' The freeware check exits before the object lines are written back, so edits made in that
		' mode are not kept in the globals.
		If vFreeware = True Then
			MessageBox.Show(gRes.GetString("errIstFreeware"), gAppTitle, MessageBoxButtons.OK, MessageBoxIcon.Information)
			Exit Sub
		End If

		' The edited object lines go back to the globals before printing, so they stay saved even
		' if the print dialog is cancelled.
		Objekt1 = Text1.Text
		Objekt2 = Text2.Text
		Objekt3 = Text3.Text

		' Each Zeile holds text, font, two flags, x in 1/100 inch from the left margin and y as a
		' row number. MyDoc_PrintPage turns the row number into a height, so rows need not be
		' added in order.
		Dim aZeilen As New List(Of Zeile)
		Dim i, y As Integer
		' These are the x positions of the table columns. Indexes 0 to 6 match the seven headers
		' on row 13.
		Dim aSpalte() As Integer = {0, 80, 180, 280, 380, 470, 560}

		' The title goes on row 0 in 16 pt bold. Rows 3 to 5 hold the object label and the three
		' object lines at x 100.
		aZeilen.Add(New Zeile(Form19.Text, New System.Drawing.Font("Arial", 16, System.Drawing.FontStyle.Bold), False, True, 0, 0))
		aZeilen.Add(New Zeile(T(0), fntStandard, False, True, 0, 3))
		aZeilen.Add(New Zeile(Objekt1, fntStandard, False, True, 100, 3))
		aZeilen.Add(New Zeile(Objekt2, fntStandard, False, True, 100, 4))
		aZeilen.Add(New Zeile(Objekt3, fntStandard, False, True, 100, 5))

		'=====Eingaben
		aZeilen.Add(New Zeile(T(1), fntStandard, False, True, 0, 7))
		aZeilen.Add(New Zeile(Form19.Label14.Text, fntBold, False, True, 200, 7))
		aZeilen.Add(New Zeile(T(2), fntStandard, False, True, 0, 8))
		aZeilen.Add(New Zeile(Form19.Text1.Text, fntStandard, False, True, 200, 8))
		aZeilen.Add(New Zeile(T(3), fntStandard, False, True, 0, 9))
		aZeilen.Add(New Zeile(Form19.Text5.Text, fntStandard, False, True, 200, 9))
		' The support text shares row 9 with the axial force at x 300. It is left out when
		' Form19.Text7 is empty.
		If Form19.Text7.Text <> "" Then aZeilen.Add(New Zeile(T(4) & " " & Form19.Text7.Text, fntStandard, False, True, 300, 9))
		aZeilen.Add(New Zeile(T(5), fntStandard, False, True, 0, 10))
		' Under SIA a single factor is printed as ηw. Otherwise kmod and γM share row 10 side by
		' side.
		If vNorm = "SIA" Then
			aZeilen.Add(New Zeile("ηw = " & Form19.Text3.Text, fntStandard, False, True, 200, 10))
		Else
			aZeilen.Add(New Zeile("kmod = " & Form19.Text3.Text, fntStandard, False, True, 200, 10))
			aZeilen.Add(New Zeile("γM = " & Form19.Text2.Text, fntStandard, False, True, 300, 10))
		End If
		aZeilen.Add(New Zeile("f" & Form19.Label7.Text & " = " & Form19.Text4.Text & " N/mm²", fntStandard, False, True, 200, 11))
		aZeilen.Add(New Zeile("f" & Form19.Label21.Text & " = " & Form19.Text6.Text & " N/mm²", fntStandard, False, True, 400, 11))

		'=====Tabelle der Querschnitte, nur die angezeigten Zeilen
		aZeilen.Add(New Zeile(T(6), fntBold, False, True, aSpalte(0), 13))
		aZeilen.Add(New Zeile(T(7), fntBold, False, True, aSpalte(1), 13))
		aZeilen.Add(New Zeile(T(8), fntBold, False, True, aSpalte(2), 13))
		aZeilen.Add(New Zeile(T(9), fntBold, False, True, aSpalte(3), 13))
		aZeilen.Add(New Zeile("σc,0,d", fntBold, False, True, aSpalte(4), 13))
		aZeilen.Add(New Zeile("kc·fc,0,d", fntBold, False, True, aSpalte(5), 13))
		aZeilen.Add(New Zeile(T(10), fntBold, False, True, aSpalte(6), 13))
		' Table rows start at 14, below header row 13. y advances only for rows visible in Form19,
		' so hidden rows leave no gaps. Example: with Label6(0), (2) and (3) visible, they print
		' on rows 14, 15 and 16, and y ends at 17.
		y = 14
		For i = 0 To 6
			If Form19.Label6(i).Visible Then
				aZeilen.Add(New Zeile(Form19.Label6(i).Text, fntNine, False, True, aSpalte(0), y))
				' When Label9 is hidden, only the b value and the remark are printed for that row.
				If Form19.Label9(i).Visible Then
					aZeilen.Add(New Zeile(Form19.Label13(i).Text, fntNine, False, True, aSpalte(1), y))
					' Label16 keeps its own font from Form19, so its styling on screen carries
					' over to the print.
					aZeilen.Add(New Zeile(Form19.Label16(i).Text, Form19.Label16(i).Font, False, True, aSpalte(2), y))
					aZeilen.Add(New Zeile(Form19.Label9(i).Text, fntNine, False, True, aSpalte(3), y))
					aZeilen.Add(New Zeile(Form19.Label12(i).Text, fntNine, False, True, aSpalte(4), y))
					aZeilen.Add(New Zeile(Form19.Label15(i).Text, fntNine, False, True, aSpalte(5), y))
				End If
				aZeilen.Add(New Zeile(Form19.Label18(i).Text, fntNine, False, True, aSpalte(6), y))
				y = y + 1
			End If
		Next i
		' Label22 prints on row y, the first row after the table, and y is not advanced.
		If Form19.Label22.Visible Then aZeilen.Add(New Zeile(Form19.Label22.Text, fntNine, False, True, 0, y))

		'=====Eigener Querschnitt
		If Form19.Label31.Visible Then
			' The own cross-section prints two rows below the table end. With y = 17 from the
			' example above, it lands on row 19.
			aZeilen.Add(New Zeile(T(11), fntStandard, False, True, 0, y + 2))
			aZeilen.Add(New Zeile(Form19.Text8.Text & " x " & Form19.Text9.Text, fntStandard, False, True, aSpalte(3), y + 2))
			aZeilen.Add(New Zeile(Form19.Label31.Text, fntStandard, False, True, aSpalte(4), y + 2))
			If Form19.Label32.Visible Then aZeilen.Add(New Zeile(Form19.Label32.Text, fntStandard, False, True, aSpalte(5), y + 2))
			If Form19.Label33.Visible Then aZeilen.Add(New Zeile(Form19.Label33.Text, fntStandard, False, True, aSpalte(6), y + 2))
		End If

		' The footer rows at y+5 and y+6 keep the same distance below the table whatever its
		' length.
		aZeilen.Add(New Zeile(T(12), fntNarrow, False, True, 0, y + 5))
		aZeilen.Add(New Zeile("Zenroza Holz AG, Musterstrasse 1, CH-0000 Musterort, www.zenroza.example     " & Now.ToString("dd.MM.yy HH:mm"), fntNarrow, False, True, 0, y + 6))

		Dim MyDoc As New TextDocument(aZeilen.ToArray())
		AddHandler MyDoc.PrintPage, AddressOf MyDoc_PrintPage

		Dim dlg As New PrintDialog
		dlg.Document = MyDoc
		' Printing runs only when the dialog returns OK.
		If dlg.ShowDialog() = Windows.Forms.DialogResult.OK Then
			MyDoc.Print()
		End If
	End Sub

	''' <summary>
	''' Eine Seite: x in 1/100 Zoll ab dem linken Rand, y als Zeilennummer in der Zeilenhöhe von
	''' Arial 10 (wie Form9); Einträge ohne Text werden übergangen.
	''' </summary>
	Private Sub MyDoc_PrintPage(ByVal sender As System.Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs)
		' Casting the sender gives the handler the rows of whichever TextDocument raised the
		' event.
		Dim MyDoc As TextDocument = CType(sender, TextDocument)
		' The line height of fntStandard is measured on the printer Graphics, and row y lies y
		' line heights below the top margin. For example, with a line height of 16, row 14 sits
		' 224 below the margin before scaling.
		Dim lineheight As Single = fntStandard.GetHeight(e.Graphics)
		For Each vZeile As Zeile In MyDoc.Zeile
			' Rows whose text is Nothing are skipped.
			If vZeile.Text IsNot Nothing Then
				' The margin offset is inside the product, so vDruckTextFaktor scales the margins
				' as well. For example, a left margin of 100 plus x 380 gives 480 times the
				' factor.
				e.Graphics.DrawString(vZeile.Text, vZeile.Font, System.Drawing.Brushes.Black, (e.MarginBounds.Left + vZeile.x) * vDruckTextFaktor, (e.MarginBounds.Top + vZeile.y * lineheight) * vDruckTextFaktor)
			End If
		Next vZeile
	End Sub

	Private Sub Command2_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command2.Click
		Me.Close()
	End Sub
End Class
