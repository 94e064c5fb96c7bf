Option Strict Off
Option Explicit On
''' <summary>
''' System of the beam: number of spans, span lengths, the supports at both ends with their
''' cantilevers, the spacing and the roof pitch. It refills from the globals each time it opens
''' and goes on to Form5, or back to Form1.
''' </summary>
Friend Class Form25
	Inherits System.Windows.Forms.Form

	Dim IsInitializing As Boolean

	Private Sub Form25_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
		Dim i As Short
		Text1.Text = AnzF.ToString
		For i = 1 To 8
			Text2(i).Text = L(i).ToString
		Next i
		Select Case RL
			Case 1 : Option2.Checked = True
			Case 2 : Option3.Checked = True
			Case Else : Option1.Checked = True
		End Select
		Select Case RR
			Case 1 : Option5.Checked = True
			Case 2 : Option6.Checked = True
			Case Else : Option4.Checked = True
		End Select
		Text3.Text = LKrag(1).ToString
		Text4.Text = LKrag(2).ToString
		Text5.Text = Sprung.ToString
		Text6.Text = Dachneigung.ToString
	End Sub

	'Nur die Feldlängen der gewählten Anzahl Felder sind offen
	Private Sub Text1_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Text1.TextChanged
		If IsInitializing Then Exit Sub
		Dim i As Short
		For i = 1 To 8
			Text2(i).Enabled = i <= Wert(Text1.Text)
		Next i
	End Sub

	'=====Weiter zu den Gleichlasten
	Private Sub Command1_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command1.Click
		Dim i As Short
		Dim vAnzF As Double = Wert(Text1.Text)
		If vAnzF < 1 Or vAnzF > 8 Or vAnzF <> Int(vAnzF) Then
			MessageBox.Show(gRes.GetString("errAnzahlFelder"), gAppTitle, MessageBoxButtons.OK, MessageBoxIcon.Hand)
			Exit Sub
		End If
		For i = 1 To vAnzF
			If Wert(Text2(i).Text) <= 0 Then
				MessageBox.Show(gRes.GetString("errFeldlaenge0"), gAppTitle, MessageBoxButtons.OK, MessageBoxIcon.Hand)
				Exit Sub
			End If
		Next i
		If Option3.Checked And Wert(Text3.Text) <= 0 Then
			MessageBox.Show(gRes.GetString("errLinkeRand"), gAppTitle, MessageBoxButtons.OK, MessageBoxIcon.Hand)
			Exit Sub
		End If
		If Option6.Checked And Wert(Text4.Text) <= 0 Then
			MessageBox.Show(gRes.GetString("errRechteRand"), gAppTitle, MessageBoxButtons.OK, MessageBoxIcon.Hand)
			Exit Sub
		End If
		If Wert(Text5.Text) <= 0 Then
			MessageBox.Show(gRes.GetString("errSprungmass0"), gAppTitle, MessageBoxButtons.OK, MessageBoxIcon.Hand)
			Exit Sub
		End If

		'Felder mit gleichem Querschnitt (S = 1), die übrigen Feldlängen 0
		AnzF = vAnzF
		For i = 1 To 8
			If i <= AnzF Then L(i) = Wert(Text2(i).Text) Else L(i) = 0
			S(i) = 1
		Next i
		'Lagerung: 0 gelenkig, 1 eingespannt, 2 Kragarm; eine Kraglänge gibt es nur mit Kragarm
		RL = 0
		If Option2.Checked Then RL = 1
		If Option3.Checked Then RL = 2
		RR = 0
		If Option5.Checked Then RR = 1
		If Option6.Checked Then RR = 2
		If RL = 2 Then LKrag(1) = Wert(Text3.Text) Else LKrag(1) = 0
		If RR = 2 Then LKrag(2) = Wert(Text4.Text) Else LKrag(2) = 0
		Sprung = Wert(Text5.Text)
		Dachneigung = Wert(Text6.Text)
		Form5.Show()
		Me.Close()
	End Sub

	'=====Zurück zum Start
	Private Sub Command2_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command2.Click
		Form1.Zuruecksetzen()
		Form1.Visible = True
		Me.Close()
	End Sub
End Class
