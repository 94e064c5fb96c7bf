Option Strict Off
Option Explicit On
''' <summary>
''' Loads on single spans or cantilevers of the load group GB: point load, uniform load over the
''' segment, partial load and trapezoid load. Form5 opens it with the altitude in Text7; Back
''' shows Form5 again. The loads are factored like those of Form5.
''' </summary>
Friend Class Form3
	Inherits System.Windows.Forms.Form

	Dim IsInitializing As Boolean

	'Lastfeld: 0 Kragarm links, 1 bis AnzF Felder, AnzF + 1 Kragarm rechts
	Private Function Feldname(ByVal vFeld As Short) As String
		If vFeld = 0 Then Return "Kragarm links"
		If vFeld > AnzF Then Return "Kragarm rechts"
		Return "Feld " & vFeld
	End Function

	Private Function Feldlaenge(ByVal vFeld As Short) As Double
		If vFeld = 0 Then Return LKrag(1)
		If vFeld > AnzF Then Return LKrag(2)
		Return L(vFeld)
	End Function

	Private Sub Form3_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
		Dim i As Short
		Select Case vNorm
			Case "SIA"
				Me.Text = gRes.GetString("errLastenSIA")
			Case "EN_D"
				Me.Text = gRes.GetString("errLastenD")
			Case "EN_UK"
				Me.Text = gRes.GetString("errLastenUK")
			Case "EN_F"
				Me.Text = gRes.GetString("errLastenF")
		End Select
		'die Kragarme nur, wenn es sie gibt
		For i = 0 To AnzF + 1
			If Feldlaenge(i) > 0 Then Combo1.Items.Add(Feldname(i))
		Next i
		Combo1.SelectedIndex = 0
		Combo2.SelectedIndex = 0
		Combo3.SelectedIndex = 0
		'Plätze der in Form5 gelöschten Lastarten schliessen
		For i = AnzL(GB) To 1 Step -1
			If LArt(GB, i) = 0 Then Loeschen(i)
		Next i
		Liste()
	End Sub

	Private Sub Liste()
		Dim i As Short
		List1.Items.Clear()
		For i = 1 To AnzL(GB)
			List1.Items.Add(Feldname(LFeld(GB, i)).PadRight(15) & Combo2.Items(LTyp(GB, i) - 1).ToString.PadRight(19) & Combo3.Items(LArt(GB, i) - 1).ToString.PadRight(11) _
				& FormatNumber(LEingWert1(GB, i), 2).PadLeft(8) & FormatNumber(LEingWert2(GB, i), 2).PadLeft(8) & FormatNumber(LLage(GB, i), 2).PadLeft(8) & FormatNumber(LBreite(GB, i), 2).PadLeft(8))
		Next i
	End Sub

	Private Sub List1_SelectedIndexChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles List1.SelectedIndexChanged
		If IsInitializing Or List1.SelectedIndex < 0 Then Exit Sub
		Dim i As Short = List1.SelectedIndex + 1
		Combo1.SelectedItem = Feldname(LFeld(GB, i))
		Combo2.SelectedIndex = LTyp(GB, i) - 1
		Combo3.SelectedIndex = LArt(GB, i) - 1
		Text1.Text = LEingWert1(GB, i).ToString
		Text2.Text = LEingWert2(GB, i).ToString
		Text3.Text = LLage(GB, i).ToString
		Text4.Text = LBreite(GB, i).ToString
	End Sub

	'Wert 2 nur für die Trapezlast, Lage für Einzel- und Teilstreckenlast, Breite für die Teilstreckenlast
	Private Sub Combo2_SelectedIndexChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Combo2.SelectedIndexChanged
		If IsInitializing Then Exit Sub
		Text2.Enabled = Combo2.SelectedIndex = 3
		Text3.Enabled = Combo2.SelectedIndex = 0 Or Combo2.SelectedIndex = 2
		Text4.Enabled = Combo2.SelectedIndex = 2
		If Combo2.SelectedIndex = 0 Then Label5.Text = "kN" Else Label5.Text = "kN/m"
	End Sub

	''' <summary>Checks the entry and writes it into load slot i; False after a message.</summary>
	Private Function Speichern(ByVal i As Short) As Boolean
		Dim vFeld As Short = Combo1.SelectedIndex
		Dim vTyp As Short = Combo2.SelectedIndex + 1
		Dim vWert2, vLage, vBreite As Double
		If LKrag(1) = 0 Then vFeld = vFeld + 1
		If vTyp = 4 Then vWert2 = Wert(Text2.Text)
		If vTyp = 1 Or vTyp = 3 Then vLage = Wert(Text3.Text)
		If vTyp = 3 Then vBreite = Wert(Text4.Text)

		If vTyp = 1 And Wert(Text1.Text) = 0 Then
			MessageBox.Show(gRes.GetString("errLastF"), gAppTitle, MessageBoxButtons.OK, MessageBoxIcon.Hand)
			Return False
		End If
		If vTyp > 1 And Wert(Text1.Text) = 0 And vWert2 = 0 Then
			MessageBox.Show(gRes.GetString("errLastq"), gAppTitle, MessageBoxButtons.OK, MessageBoxIcon.Hand)
			Return False
		End If
		If vLage + vBreite > Feldlaenge(vFeld) Then
			MessageBox.Show(gRes.GetString("errLastlinks"), gAppTitle, MessageBoxButtons.OK, MessageBoxIcon.Hand)
			Return False
		End If
		If Combo3.SelectedIndex = 3 And Wert(Text7.Text) <= 0 Then
			MessageBox.Show(gRes.GetString("errMeereshoehe0"), gAppTitle, MessageBoxButtons.OK, MessageBoxIcon.Hand)
			Return False
		End If

		LFeld(GB, i) = vFeld
		LTyp(GB, i) = vTyp
		LArt(GB, i) = Combo3.SelectedIndex + 1
		LEingWert1(GB, i) = Wert(Text1.Text)
		LEingWert2(GB, i) = vWert2
		LLage(GB, i) = vLage
		LBreite(GB, i) = vBreite
		'Klasse der Lasteinwirkungsdauer (EN) wie in Form5: Schnee kurz, über 1000 m mittel (UK immer
		'kurz), Andere lang; die Nutzlast nimmt Form5 mit der Klasse ihrer Kategorie auf (Check6)
		Select Case LArt(GB, i)
			Case 4
				If vNorm <> "EN_UK" And Wert(Text7.Text) > 1000 Then LKled(GB, i) = 3 Else LKled(GB, i) = 4
			Case 5
				LKled(GB, i) = 2
			Case Else
				LKled(GB, i) = 1
		End Select
		'Lastfaktor der Lastart aus Form5; dort werden nur Plätze mit einem Wert faktorisiert
		LWert1(GB, i) = LEingWert1(GB, i)
		LWert2(GB, i) = LEingWert2(GB, i)
		Form5.LastfaktorUpdateEinzellasten()
		Return True
	End Function

	''' <summary>Removes load slot i and closes the gap; the last slot is cleared from slot 0, which is never used.</summary>
	Private Sub Loeschen(ByVal i As Short)
		Dim j, k As Short
		For j = i To AnzL(GB)
			If j < AnzL(GB) Then k = j + 1 Else k = 0
			LFeld(GB, j) = LFeld(GB, k)
			LTyp(GB, j) = LTyp(GB, k)
			LArt(GB, j) = LArt(GB, k)
			LWert1(GB, j) = LWert1(GB, k)
			LWert2(GB, j) = LWert2(GB, k)
			LLage(GB, j) = LLage(GB, k)
			LBreite(GB, j) = LBreite(GB, k)
			LEingWert1(GB, j) = LEingWert1(GB, k)
			LEingWert2(GB, j) = LEingWert2(GB, k)
			LLastfaktor(GB, j) = LLastfaktor(GB, k)
			LKled(GB, j) = LKled(GB, k)
		Next j
		AnzL(GB) = AnzL(GB) - 1
	End Sub

	'=====Last hinzufügen
	Private Sub Command1_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command1.Click
		If AnzL(GB) >= 50 Then
			MessageBox.Show(gRes.GetString("errAnzahlLastfaelle"), gAppTitle, MessageBoxButtons.OK, MessageBoxIcon.Hand)
			Exit Sub
		End If
		If Speichern(AnzL(GB) + 1) Then
			AnzL(GB) = AnzL(GB) + 1
			Liste()
		End If
	End Sub

	'=====gewählte Last ändern
	Private Sub Command2_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command2.Click
		If List1.SelectedIndex < 0 Then Exit Sub
		If Speichern(List1.SelectedIndex + 1) Then Liste()
	End Sub

	'=====gewählte Last löschen
	Private Sub Command3_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command3.Click
		If List1.SelectedIndex < 0 Then Exit Sub
		Loeschen(List1.SelectedIndex + 1)
		Liste()
	End Sub

	'=====Zurück zu den Gleichlasten
	Private Sub Command4_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command4.Click
		Form5.Visible = True
		Me.Close()
	End Sub
End Class
