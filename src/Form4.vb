Option Strict Off
Option Explicit On
''' <summary>
''' Factors under SIA 265 after the load input of the beam (Form5), the wall panel M+N (Form32) and
''' the element V+N (Form34): the moisture class with eta_w for strength and stiffness and the
''' creep number. Weiter goes on by Bauteil, Zurück returns to the input it came from.
''' </summary>
Friend Class Form4
	Inherits System.Windows.Forms.Form

	Dim IsInitializing As Boolean
	'ηw für Festigkeit und Steifigkeit und Kriechzahl φ nach SIA 265, Feuchteklasse 1 bis 3
	Private ReadOnly aEtaWF() As Double = {1.0, 0.8, 0.6}
	Private ReadOnly aEtaWS() As Double = {1.0, 0.9, 0.8}
	Private ReadOnly aPhi() As Double = {0.6, 0.8, 2.0}
	'quasi-ständiger Anteil der Last des Nachweises (Träger, aus Form5), nur er kriecht
	Dim vAnteil As Double = 1

	Private Function Klasse() As Short
		If Option3.Checked Then Return 3
		If Option2.Checked Then Return 2
		Return 1
	End Function

	Private Sub Form4_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
		vAnteil = KriechAnteil()
		Select Case Feuchteklasse
			Case 2 : Option2.Checked = True
			Case 3 : Option3.Checked = True
			Case Else : Option1.Checked = True
		End Select
	End Sub

	Private Sub Option1_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Option1.CheckedChanged, Option2.CheckedChanged, Option3.CheckedChanged
		If IsInitializing Then Exit Sub
		Dim k As Short = Klasse() - 1
		Label2.Text = FormatNumber(aEtaWF(k), 2, , , TriState.True)
		Label4.Text = FormatNumber(aEtaWS(k), 2, , , TriState.True)
		Label6.Text = FormatNumber(aPhi(k), 2, , , TriState.True)
		Label8.Text = FormatNumber(1 + aPhi(k) * vAnteil, 2, , , TriState.True)
	End Sub

	'=====Weiter: Träger zum Kippen, Wand zum Nachweis M+N, Element V+N zurück zum Start
	Private Sub Command1_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command1.Click
		Feuchteklasse = Klasse()
		EtaWF = aEtaWF(Feuchteklasse - 1)
		EtaWS = aEtaWS(Feuchteklasse - 1)
		vKriechfaktor = 1 + aPhi(Feuchteklasse - 1) * vAnteil
		WeiterNachBeiwerten()
		Me.Close()
	End Sub

	'=====Zurück zur Lasteingabe
	Private Sub Command2_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command2.Click
		ZurueckZurLasteingabe()
		Me.Close()
	End Sub
End Class
