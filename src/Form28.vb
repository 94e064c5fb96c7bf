Option Strict Off
Option Explicit On
''' <summary>
''' Factors under EN 1995-1-1 (D, UK, F) after the load input of the beam (Form5), the wall panel
''' M+N (Form32) and the element V+N (Form34): the load-duration class, preset from vKled, and the
''' service class give kmod and kdef. Weiter goes on by Bauteil, Zurück returns to the input it
''' came from.
''' </summary>
Friend Class Form28
	Inherits System.Windows.Forms.Form

	Dim IsInitializing As Boolean
	'kmod nach EN 1995-1-1 Tab. 3.1 (Vollholz, Brettschichtholz, Sperrholz) für die Klassen der
	'Lasteinwirkungsdauer 1 bis 5; Zeile 0 Nutzungsklasse 1 und 2, Zeile 1 Nutzungsklasse 3
	Private ReadOnly aKmod(,) As Double = {{0.6, 0.7, 0.8, 0.9, 1.1}, {0.5, 0.55, 0.65, 0.7, 0.9}}
	'kdef nach EN 1995-1-1 Tab. 3.2 für Nutzungsklasse 1 bis 3; Zeile 0 Vollholz und Brettschichtholz,
	'Zeile 1 Platte wie Sperrholz EN 636-2, das in Nutzungsklasse 3 kein kdef hat (0)
	Private ReadOnly aKdef(,) As Double = {{0.6, 0.8, 2.0}, {0.8, 1.0, 0}}
	'quasi-ständiger Anteil der Last des Nachweises (Träger, aus Form5), nur er kriecht
	Dim vAnteil As Double = 1

	Private Function Kled() As Short
		If Option5.Checked Then Return 5
		If Option4.Checked Then Return 4
		If Option3.Checked Then Return 3
		If Option2.Checked Then Return 2
		Return 1
	End Function

	Private Function Nutzungsklasse() As Short
		If Option8.Checked Then Return 3
		If Option7.Checked Then Return 2
		Return 1
	End Function

	Private Function Kmod() As Double
		If Nutzungsklasse() = 3 Then Return aKmod(1, Kled() - 1)
		Return aKmod(0, Kled() - 1)
	End Function

	Private Function Kdef() As Double
		If vProdukt = "P" Then Return aKdef(1, Nutzungsklasse() - 1)
		Return aKdef(0, Nutzungsklasse() - 1)
	End Function

	Private Sub Form28_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
		vAnteil = KriechAnteil()
		'die kürzeste Klasse der eingegebenen Lasten (vKled)
		Select Case vKled
			Case 2 : Option2.Checked = True
			Case 3 : Option3.Checked = True
			Case 4 : Option4.Checked = True
			Case 5 : Option5.Checked = True
			Case Else : Option1.Checked = True
		End Select
		Select Case Feuchteklasse
			Case 2 : Option7.Checked = True
			Case 3 : Option8.Checked = True
			Case Else : Option6.Checked = True
		End Select
		Beiwerte(Nothing, Nothing)
	End Sub

	'Anzeige von kmod, kdef und Kriechfaktor; Form5 wählt Option4 schon vor dem Laden
	Private Sub Beiwerte(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Option1.CheckedChanged, Option2.CheckedChanged, Option3.CheckedChanged, Option4.CheckedChanged, Option5.CheckedChanged, Option6.CheckedChanged, Option7.CheckedChanged, Option8.CheckedChanged
		If IsInitializing Then Exit Sub
		Label2.Text = FormatNumber(Kmod(), 2, , , TriState.True)
		If Kdef() > 0 Then Label4.Text = FormatNumber(Kdef(), 2, , , TriState.True) Else Label4.Text = "-"
		Label6.Text = FormatNumber(1 + Kdef() * vAnteil, 2, , , TriState.True)
	End Sub

	'=====Weiter: Träger zum Kippen, Wand zum Nachweis M+N, Element V+N zurück zum Start
	Private Sub Command1_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command1.Click
		If Kdef() = 0 Then
			MessageBox.Show(gRes.GetString("errKdefunzuteilbar"), gAppTitle, MessageBoxButtons.OK, MessageBoxIcon.Hand)
			Exit Sub
		End If
		vKled = Kled()
		Feuchteklasse = Nutzungsklasse()
		vKmod = Kmod()
		EtaWS = 1
		vKriechfaktor = 1 + Kdef() * vAnteil
		WeiterNachBeiwerten()
		Me.Close()
	End Sub

	'=====Zurück zur Lasteingabe
	Private Sub Command2_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command2.Click
		ZurueckZurLasteingabe()
		Me.Close()
	End Sub
End Class
