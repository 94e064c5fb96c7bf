' Prints a cover sheet for a calculation. A button handler fills an eleven-slot array of
' positioned text entries in German, French or English, with two reference lines chosen by vNorm,
' wraps the array in a TextDocument and prints it once the user confirms the print dialog.
' MyDoc_PrintPage, attached as the document's PrintPage handler, walks the entries from the
' document's Offset and draws text or lines relative to the page margins. It stops at an empty
' slot, the array end or the bottom margin. Offset and PageNumber live on the document, so paging
' state carries from one PrintPage call to the next, and Offset goes back to 0 when printing ends.
' A second button returns to Form2.
Option Strict Off
Option Explicit On
Imports VB = Microsoft.VisualBasic
Imports System.Drawing.Printing
Partial Friend Class Form9
	Inherits System.Windows.Forms.Form
	Friend WithEvents Label3 As System.Windows.Forms.Label
	''' <summary>
	''' These fonts are shared by several slots of PrintText in Command10_Click and are kept for the
	''' form's lifetime. MyDoc_PrintPage declares its own local fntStandard instead of using this
	''' one.
	''' </summary>
	Dim fntStandard As New System.Drawing.Font("Arial", 10)
	Dim fntNarrow As New System.Drawing.Font("Arial Narrow", 8)
	Dim fntBold As New System.Drawing.Font("Arial", 10, System.Drawing.FontStyle.Bold)
	''' <summary>
	''' Holds eleven slots, indices 0 to 10, one per printed entry. The array is refilled on every
	''' click of Command10, and a slot that a click does not assign keeps its earlier entry.
	''' </summary>
	Dim PrintText(10) As Zeile
	Dim x As Double
	'=====Werte und Texte der Druckroutinen
	Dim i As Integer
	Dim vPrtSizeKorr, vxeinh, vx, vx2, vy, vy1, vy2, vlang, länge As Double
	Dim vStartBreite, vBreitensprung, vBreite As Double
	Dim anzbr, vAnzL, vanzeige As Short
	Dim aaufl(11) As Single
	Dim aFeldname(11), aLang(11), aM(11), aAV(11), aVL(11), aVR(11), adej(11) As String
	Dim amamo(11), amamlag(11), amimo(11), amimlag(11), amaq(11), amaqla(11), amiq(11), amiqla(11) As String
	Dim aGFPLagenAufbau(6) As String
	Dim Typ, vArt, vproduct, vLeiteinwirkung, vBegleit1, vBegleit2, vBegleit3 As String
	Dim vpNorm, vpNachweis, vpLizenznehmerAdresse, vpjx, vpsig, vpem, vptau, vpeta, vpwzu, vpkrie, vpker As String
	Dim vpmmax, vpmmin, vpvmax, vpvmin, vpdejm, vpdejk As Double
	Dim vorsbrei, vorshoh, vorswef, vorssef, vorsszu, vorstef, vorstzu, vorski, vorsbh As String
	
	''' <summary>
	''' Draws entries from MyDoc.Offset onward and advances Offset past each one it handles. Paging
	''' depends on Offset surviving between calls, and the method relies on the TextDocument raising
	''' it once per page.
	''' </summary>
	Private Sub MyDoc_PrintPage(ByVal sender As System.Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs)
		'Gets called once for every page that will be printed
		Dim MyDoc As TextDocument
		' This local font is used only to measure line height and is disposed right after. Entries
		' are drawn with their own Zeile font.
		Dim fntStandard As New System.Drawing.Font("Arial",10) 
		
		Dim top, left, lineheight As Single
		Dim xKo, yKo As Single 'Second coordinates to draw pen line
		
		MyDoc = CType(sender, TextDocument)
		' Line height in page units for the 10 pt font. It scales relative text rows and also sets
		' the bottom-margin test in the loop.
		lineheight = fntStandard.GetHeight(e.Graphics)
		fntStandard.Dispose()
		
		MyDoc.PageNumber += 1
		
		'Now print one page, or until you run out of lines
		Do While (top + lineheight <= e.MarginBounds.Bottom )
			'If no more lines, get out of here
			If (MyDoc.Offset > MyDoc.Zeile.GetUpperBound(0)) Then
				Exit Do
				'print text else pen
			Else
				
				' The cases are tested in order. An empty slot ends the page, an entry with text
				' is drawn as a string, and otherwise an entry with a pen is drawn as a line. An
				' entry with neither is skipped, but Offset still advances past it.
				Select Case True
					Case MyDoc.Zeile(MyDoc.Offset) Is Nothing
						' Offset is not advanced here, so the check after the loop sees the same
						' empty slot and finishes the job.
						Exit Do
						
					Case MyDoc.Zeile(MyDoc.Offset).Text IsNot Nothing
						If (MyDoc.Zeile(MyDoc.Offset).TwipsToPixel) Then
							left = MyDoc.Zeile(MyDoc.Offset).x
							top = MyDoc.Zeile(MyDoc.Offset).y
						Else
							left = MyDoc.Zeile(MyDoc.Offset).x
							top = MyDoc.Zeile(MyDoc.Offset).y
						End If
						
						'if starting position is relative to current position, adjust left and top accordingly
						If (MyDoc.Zeile(MyDoc.Offset).RelativeStart) Then
							left = e.MarginBounds.Left + left
							' For relative text, y counts rows and x is an offset from the left
							' margin. For example, y = 13 with a line height of 16 puts top at
							' MarginBounds.Top + 208.
							top = e.MarginBounds.Top + (top*lineheight)
						Else
							'else if starting position is absolute (i.e. NOT relative to current position) do nothing
						End If
						' Both coordinates are multiplied by vDruckTextFaktor after the margin is
						' added, so the margins scale too. Lines drawn by the pen case below are
						' not scaled.
						e.Graphics.DrawString(MyDoc.Zeile(MyDoc.Offset).Text, MyDoc.Zeile(MyDoc.Offset).Font, System.Drawing.Brushes.Black, left * vDruckTextFaktor, top * vDruckTextFaktor)
						
						
					Case MyDoc.Zeile(MyDoc.Offset).Pen IsNot Nothing
						
						If (MyDoc.Zeile(MyDoc.Offset).TwipsToPixel) Then
							left = MyDoc.Zeile(MyDoc.Offset).x
							top = MyDoc.Zeile(MyDoc.Offset).y
							xKo = MyDoc.Zeile(MyDoc.Offset).x2
							yKo = MyDoc.Zeile(MyDoc.Offset).y2
						Else
							left = MyDoc.Zeile(MyDoc.Offset).x
							top = MyDoc.Zeile(MyDoc.Offset).y
							xKo = MyDoc.Zeile(MyDoc.Offset).x2
							yKo = MyDoc.Zeile(MyDoc.Offset).y2
						End If
						
						'if starting position is relative to current position, adjust left and top accordingly
						If (MyDoc.Zeile(MyDoc.Offset).RelativeStart) Then
							left = e.MarginBounds.Left + left
							' Unlike text, a relative line's y is not multiplied by lineheight, so
							' line coordinates stay in page units.
							top = e.MarginBounds.Top + top
							xKo = e.MarginBounds.Left + xKo
							yKo = e.MarginBounds.Top + yKo
						Else
							'else if starting position is absolute (i.e. NOT relative to current position) do nothing
						End If
						
						'is ending position relative to end of starting position
						If (MyDoc.Zeile(MyDoc.Offset).RelativeEnd) Then
							' With RelativeEnd, x2 and y2 are lengths measured from the start
							' point. For example, start (100, 50) with x2 = 200 and y2 = 0 gives a
							' horizontal line to (300, 50).
							xKo = left + xKo
							yKo = top + yKo
						End If
						
						e.Graphics.DrawLine(MyDoc.Zeile(MyDoc.Offset).Pen, left, top, xKo, yKo)
						
				End Select
				'increment line count
				MyDoc.Offset += 1
			End If
		Loop
		
		'If more lines exist, print another page.
		If MyDoc.Offset <= MyDoc.Zeile.GetUpperBound(0) AndAlso MyDoc.Zeile(MyDoc.Offset) IsNot Nothing Then
			e.HasMorePages = True
		Else
			' Resetting Offset lets the same document print again from its first entry.
			MyDoc.Offset = 0
		End If
		
	End Sub
	
	Private Sub Command1_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command1.Click
		' Shows Form2 before closing this form, so the application keeps a visible window.
		Form2.Visible = True
		Me.Close()
	End Sub
	
	Private Sub Command10_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command10.Click
		' When vFreeware is True, the handler shows the message and returns before any entry is
		' built or any dialog opens.
		If vFreeware = True Then
			MessageBox.Show((gRes.GetString("errIstFreeware")), gAppTitle, MessageBoxButtons.OK, MessageBoxIcon.Information)
			Exit Sub
		End If
		
		Dim MyDoc As TextDocument = Nothing
		
		Select Case vSprache
			Case "d"
				' Each entry gets its text, font, two flags and an x and y position. The y values
				' (0, 13 to 15, 29 to 31, 57, 59, 60) act as row numbers once MyDoc_PrintPage
				' applies RelativeStart.
				PrintText(0) = New Zeile("Statische Berechnungen", New System.Drawing.Font("Arial", 16, System.Drawing.FontStyle.Bold), False, True, 0, 0)
				PrintText(1) = New Zeile("Objekt:", fntStandard, False, True, 0, 13)
				PrintText(2) = New Zeile(Objekt1, fntStandard, False, True, 100, 13)
				PrintText(3) = New Zeile(Objekt2, fntStandard, False, True, 100, 14)
				PrintText(4) = New Zeile(Objekt3, fntStandard, False, True, 100, 15)
				
				PrintText(5) = New Zeile("EDV-Berechnungen basierend auf:", fntBold, False, True, 0, 29)
				' If vNorm matches no case, slots 6 and 7 keep whatever an earlier click stored.
				' On a first click they stay Nothing, which ends the page loop in MyDoc_PrintPage
				' at slot 6.
				Select Case vNorm
					Case "SIA"
						PrintText(6) = New Zeile("- SIA 265:2021", fntStandard, False, True, 20, 30)
						PrintText(7) = New Zeile("- SIA 260/261", fntStandard, False, True, 20, 31)
					Case "EN_D"
						PrintText(6) = New Zeile("- DIN EN 1995-1-1:2010-12+A2:2014-07, DIN EN 1995-1-1/NA:2013-08", fntStandard, False, True, 20, 30)
						PrintText(7) = New Zeile("- DIN EN 1990:2021-10, DIN EN 1990/NA:2010-12+A1:2012-08", fntStandard, False, True, 20, 31)
					Case "EN_UK"
						PrintText(6) = New Zeile("- BS EN 1995-1-1:2004, NA to BS EN 1995-1-1:2004", fntStandard, False, True, 20, 30)
						PrintText(7) = New Zeile("- BS EN 1990:2002, NA to BS EN 1990:2002", fntStandard, False, True, 20, 31)
					Case "EN_F"
						PrintText(6) = New Zeile("- NF EN 1995-1-1, NF EN 1995-1-1/NA:2010-05", fntStandard, False, True, 20, 30)
						PrintText(7) = New Zeile("- NF EN 1990 avec NF EN 1990/NA:2011-12", fntStandard, False, True, 20, 31)
				End Select
				
				PrintText(8) = New Zeile(vpLizenznehmerAdresse, New System.Drawing.Font("Arial", 10, System.Drawing.FontStyle.Italic), False, True, 0, 57)
				PrintText(9) = New Zeile("Die Entwickler lehnen jede Haftung im Zusammenhang mit der Anwendung dieser Software ab. Copyr: Zenroza Holz AG, Ver 6.0", fntNarrow, False, True, 0, 59)
				' The timestamp is taken when the entries are built, on the click, not when the
				' page prints.
				PrintText(10) = New Zeile("Weitere Informationen: Zenroza Holz AG, Musterstrasse 1, CH-0000 Musterort oder www.zenroza.example     " & Now.ToString("dd.MM.yy HH:mm"), fntNarrow, False, True, 0, 60)
				
			Case "f"
				PrintText(0) = New Zeile("Calculs Statiques", New System.Drawing.Font("Arial", 16, System.Drawing.FontStyle.Bold), False, True, 0, 0)
				PrintText(1) = New Zeile("Objet:", fntStandard, False, True, 0, 13)
				PrintText(2) = New Zeile(Objekt1, fntStandard, False, True, 100, 13)
				PrintText(3) = New Zeile(Objekt2, fntStandard, False, True, 100, 14)
				PrintText(4) = New Zeile(Objekt3, fntStandard, False, True, 100, 15)
				
				PrintText(5) = New Zeile("Calculs selon normes:", fntBold, False, True, 0, 29)
				Select Case vNorm
					Case "SIA"
						PrintText(6) = New Zeile("- SIA 265:2021", fntStandard, False, True, 20, 30)
						PrintText(7) = New Zeile("- SIA 260/261", fntStandard, False, True, 20, 31)
					Case "EN_D"
						PrintText(6) = New Zeile("- DIN EN 1995-1-1:2010-12+A2:2014-07, DIN EN 1995-1-1/NA:2013-08", fntStandard, False, True, 20, 30)
						PrintText(7) = New Zeile("- DIN EN 1990:2021-10, DIN EN 1990/NA:2010-12+A1:2012-08", fntStandard, False, True, 20, 31)
					Case "EN_UK"
						PrintText(6) = New Zeile("- BS EN 1995-1-1:2004, NA to BS EN 1995-1-1:2004", fntStandard, False, True, 20, 30)
						PrintText(7) = New Zeile("- BS EN 1990:2002, NA to BS EN 1990:2002", fntStandard, False, True, 20, 31)
					Case "EN_F"
						PrintText(6) = New Zeile("- NF EN 1995-1-1, NF EN 1995-1-1/NA:2010-05", fntStandard, False, True, 20, 30)
						PrintText(7) = New Zeile("- NF EN 1990 avec NF EN 1990/NA:2011-12", fntStandard, False, True, 20, 31)
				End Select
				
				PrintText(8) = New Zeile(vpLizenznehmerAdresse, New System.Drawing.Font("Arial", 10, System.Drawing.FontStyle.Italic), False, True, 0, 57)
				PrintText(9) = New Zeile("Les développeurs déclinent toutes responsabilité en relation avec l'utilisation de ce logiciel. Copyr: Zenroza Holz AG, Ver 6.0/C10b", fntNarrow, False, True, 0, 59)
				PrintText(10) = New Zeile("Autres informations: Zenroza Holz AG, Musterstrasse 1, CH-0000 Musterort, www.zenroza.example     " & Now.ToString("dd.MM.yy HH:mm"), fntNarrow, False, True, 0, 60)
				
			Case Else
				PrintText(0) = New Zeile("Timber Design by Zenroza Holz", New System.Drawing.Font("Arial", 16, System.Drawing.FontStyle.Bold), False, True, 0, 0)
				PrintText(1) = New Zeile("Object:", fntStandard, False, True, 0, 13)
				PrintText(2) = New Zeile(Objekt1, fntStandard, False, True, 100, 13)
				PrintText(3) = New Zeile(Objekt2, fntStandard, False, True, 100, 14)
				PrintText(4) = New Zeile(Objekt3, fntStandard, False, True, 100, 15)
				
				PrintText(5) = New Zeile("Calculation according to: ", fntBold, False, True, 0, 29)
				Select Case vNorm
					Case "SIA"
						PrintText(6) = New Zeile("- SIA 265:2021", fntStandard, False, True, 20, 30)
						PrintText(7) = New Zeile("- SIA 260/261", fntStandard, False, True, 20, 31)
					Case "EN_D"
						PrintText(6) = New Zeile("- DIN EN 1995-1-1:2010-12+A2:2014-07, DIN EN 1995-1-1/NA:2013-08", fntStandard, False, True, 20, 30)
						PrintText(7) = New Zeile("- DIN EN 1990:2021-10, DIN EN 1990/NA:2010-12+A1:2012-08", fntStandard, False, True, 20, 31)
					Case "EN_UK"
						PrintText(6) = New Zeile("- BS EN 1995-1-1:2004, NA to BS EN 1995-1-1:2004", fntStandard, False, True, 20, 30)
						PrintText(7) = New Zeile("- BS EN 1990:2002, NA to BS EN 1990:2002", fntStandard, False, True, 20, 31)
					Case "EN_F"
						PrintText(6) = New Zeile("- NF EN 1995-1-1, NF EN 1995-1-1/NA:2010-05", fntStandard, False, True, 20, 30)
						PrintText(7) = New Zeile("- NF EN 1990 avec NF EN 1990/NA:2011-12", fntStandard, False, True, 20, 31)
				End Select
				
				PrintText(8) = New Zeile(vpLizenznehmerAdresse, New System.Drawing.Font("Arial", 10, System.Drawing.FontStyle.Italic), False, True, 0, 57)
				PrintText(9) = New Zeile("The software developer disclaim all liabilities relating to the application of this software. Copyr: Zenroza Holz AG, Ver 6.0/C10", fntNarrow, False, True, 0, 59)
				PrintText(10) = New Zeile("Further informationen: Zenroza Holz AG, Musterstrasse 1, CH-0000 Musterort or www.zenroza.example     " & Now.ToString("dd.MM.yy HH:mm"), fntNarrow, False, True, 0, 60)
				
		End Select
		
		' A new document and handler are created on each click, so each document carries exactly
		' one PrintPage handler. Its Offset and PageNumber start fresh.
		MyDoc = New TextDocument(PrintText)
		AddHandler MyDoc.PrintPage, AddressOf MyDoc_PrintPage
		
		Dim dlg As New PrintDialog
		' Assigning the document lets the dialog apply the chosen printer settings to it before
		' Print runs.
		dlg.Document = MyDoc
		
		Dim result As DialogResult = dlg.ShowDialog()
		' Only OK starts printing. Cancel leaves the built entries in PrintText and discards the
		' document.
		If result = Windows.Forms.DialogResult.OK Then
			MyDoc.Print()
		End If
		
	End Sub
End Class
