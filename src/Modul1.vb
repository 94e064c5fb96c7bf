Module Modul1
	'################################################################################
	'Globale Variablen des Programms. Die Benennung der Variablen beginnt immer mit
	'einem Kleinbuchstaben, bis auf die der Statik (wie im Rest des Programms).
	'################################################################################

	Public Const Pi As Double = System.Math.PI

	'=====Sprache, Norm, Programm
	''' <summary>"d", "f" or "e"; gRes and gAppTitle follow it (Form1).</summary>
	Public vSprache As String = "d"
	Public gRes As System.Resources.ResourceManager = My.Resources.ResourceDE.ResourceManager
	Public gAppTitle As String = "Bemessen"
	''' <summary>"SIA", "EN_D", "EN_UK" or "EN_F".</summary>
	Public vNorm As String = "SIA"
	''' <summary>"P" plate product, "S" product with a notch lamella, "" a beam with a series of widths.</summary>
	Public vProdukt As String = ""
	Public vFreeware As Boolean
	Public vZulassung As Integer
	Public pDecimalSeparator As String = System.Globalization.CultureInfo.CurrentCulture.NumberFormat.NumberDecimalSeparator

	'=====Auswahl auf Form1
	Public Bauteil As String
	Public BauteilFranz As String
	Public BauteilEngl As String
	Public vBauteilPfostenWand As Boolean
	Public Nachweis As String
	Public NachweisFranz As String
	Public NachweisEngl As String
	Public Lastfall As String
	Public LastfallFranz As String
	Public LastfallEngl As String

	'=====System des Trägers (Lastgruppe GB, Felder 1..AnzF, Kragarme 1 links, 2 rechts)
	Public GB As Short = 1
	Public AnzF As Short
	Public L(11) As Double
	Public LKrag(2) As Double
	Public S(10) As Double
	''' <summary>Supports at the ends: 0 hinge, 1 clamp, 2 cantilever.</summary>
	Public RL As Short
	Public RR As Short
	Public Sprung As Double
	Public Dachneigung As Double

	'=====Lasten
	Public AnzL(1) As Short
	Public LFeld(1, 50) As Short
	Public LTyp(1, 50) As Short
	Public LArt(1, 50) As Short
	Public LWert1(1, 50) As Double
	Public LWert2(1, 50) As Double
	Public LLage(1, 50) As Double
	Public LBreite(1, 50) As Double
	Public LEingWert1(1, 50) As Double
	Public LEingWert2(1, 50) As Double
	Public LLastfaktor(1, 50) As Double
	Public LKled(1, 50) As Double
	Public LGleichWert(1) As Double
	Public aLGleichEigen(1) As Double
	Public aLGleichAufl(1) As Double
	Public aLGleichNutz(1) As Double
	Public aLGleichSchnee(1) As Double
	Public aLGleichAndere(1) As Double
	Public vLastfaktoraenderungEinzelfelder As String = ""
	Public vKled As Double
	''' <summary>Saved entries of Form5, Form32 and Form34.</summary>
	Public aqLast(2, 2, 32) As Object
	Public aLastMN(7, 10) As Object
	Public aLastVN(7, 9) As Object

	'=====Resultate der Statik
	Public M(1, 11) As Double
	Public Phi(1, 11) As Double
	Public VL(1, 11) As Double
	Public VR(1, 11) As Double
	Public AV(1, 11) As Double
	Public MKrag(1, 2) As Double
	Public Mmax(1, 11) As Double
	Public Mmin(1, 11) As Double
	Public Vmax(1, 11) As Double
	Public Vmin(1, 11) As Double
	Public xMmax(1, 11) As Double
	Public xMmin(1, 11) As Double
	Public xVmax(1, 11) As Double
	Public xVmin(1, 11) As Double
	Public MmaxKrag(1, 2) As Double
	Public MminKrag(1, 2) As Double
	Public VmaxKrag(1, 2) As Double
	Public VminKrag(1, 2) As Double
	Public xMmaxKrag(1, 2) As Double
	Public xMminKrag(1, 2) As Double
	Public xVmaxKrag(1, 2) As Double
	Public xVminKrag(1, 2) As Double
	Public DEJ(1, 10) As Double
	Public DEJKrag(1, 2) As Double
	Public Mmaximal(1) As Double
	Public Mminimal(1) As Double
	Public Vmaximal(1) As Double
	Public Vminimal(1) As Double
	Public DEJmaximal(1) As Double
	Public DEJKragmaximal(1) As Double

	'=====Statik des Trägers der Lastgruppe GB (aufgerufen von Form5)
	Sub hauptprogramm()
		Dim i, k As Short
		'Berechnung macht aus einem Kragarm (2) ein Gelenk (0), daher RL und RR sichern
		Dim vRL As Short = RL
		Dim vRR As Short = RR
		Call Berechnung()
		RL = vRL
		RR = vRR
		Call maxSchnittkraftFeld()
		For k = 1 To 2
			If LKrag(k) > 0 Then
				Call maxSchnittkraftKragarm(k)
				DEJKrag(GB, k) = DEJKragarm(k)
			Else
				'ohne Kragarm die Werte eines früheren Laufs löschen
				MmaxKrag(GB, k) = 0
				MminKrag(GB, k) = 0
				VmaxKrag(GB, k) = 0
				VminKrag(GB, k) = 0
				xMmaxKrag(GB, k) = 0
				xMminKrag(GB, k) = 0
				xVmaxKrag(GB, k) = 0
				xVminKrag(GB, k) = 0
				DEJKrag(GB, k) = 0
			End If
		Next k
		For i = 1 To AnzF
			DEJ(GB, i) = DEJFeld(i)
		Next i
		Call Bemessungswerte()
	End Sub

	'=====Beiwerte (Form4 SIA, Form28 EN) und Kippen (Form16)
	Public EtaWF As Double
	Public EtaWS As Double
	Public Feuchteklasse As Short
	Public vKmod As Double
	Public vKriechfaktor As Double
	''' <summary>1 = lateral buckling excluded, 0.1 = a buckling length Kipphalt is given.</summary>
	Public Kippen As Double = 1
	Public Kipphalt As Double

	'=====Bemessung (Form2) und Druck
	Public vBaustoffGew As String
	Public ahgew(10) As Double
	Public ahdrck(10) As String
	Public aSigmasoll(10) As Double
	Public aTausoll(10) As Double
	Public aSeff(10) As Double
	Public aTeff(10) As Double
	Public aWeff(10) As Double
	''' <summary>Heights per width row 1..7 of GL24h, BaSH C24 and VH C24 from Form2, compared on Form17.</summary>
	Public ahGL_24h(7) As Double
	Public ahBaSH_C24(7) As Double
	Public ahVH_C24(7) As Double
	Public Objekt1 As String
	Public Objekt2 As String
	Public Objekt3 As String
	Public fntNine As New System.Drawing.Font("Arial", 9)
	Public fntItalic As New System.Drawing.Font("Arial", 9, System.Drawing.FontStyle.Italic)
	''' <summary>
	''' Mono prints text at its position in points whatever the page unit, lines in the page unit
	''' (1/100 inch): the print routines scale text positions by this so that text meets the lines.
	''' </summary>
	Public ReadOnly vDruckTextFaktor As Single = If(Type.GetType("Mono.Runtime") Is Nothing, 1, 0.72)

	'=====Wand (Form33)
	Public GFPAufbau(8) As Double
	Public GFPLagen(6) As String
	Public vGammaFaktor(7) As Double
	Public Const vFaserverlaufLaengs As String = "L"
	Public Const vFaserverlaufQuer As String = "Q"

	'=====Materialtabelle (Baustoff 1..13)
	Public vGwBez(13) As String
	Public vGwBmin(13) As Double
	Public vGwBAnz(13) As Short
	Public vGwBSprung(13) As Double
	Public vGwLam(13) As Double
	Public vGwHmin(13) As Double
	Public VGwHmax(13) As Double
	Public VGwfmd(13) As Double
	Public VGwfvd(13) As Double
	Public VGwfvhkd(13) As Double
	Public VGwfc0d(13) As Double
	Public VGwfmk(13) As Double
	Public VGwfvk(13) As Double
	Public VGwfvhkk(13) As Double
	Public VGwfc0k(13) As Double
	Public VGwE(13) As Double
	Public VGwE90(13) As Double
	Public VGwE005(13) As Double
	Public VGwG005(13) As Double
	Public VGwG90(13) As Double
	Public VGwGammaM(13) As Double

	'Zahl aus einem Textfeld, leer oder ungültig gibt 0
	Function Wert(ByVal vText As String) As Double
		If IsNumeric(vText) Then Wert = CDbl(vText) Else Wert = 0
	End Function

	'=====Nach den Beiwerten von Form4 (SIA) und Form28 (EN)
	''' <summary>
	''' Share of the check's load that creeps: the quasi-permanent share vF0 / vF of the beam's
	''' loads (Form5 closes only after Form4/Form28 have loaded), else 1.
	''' </summary>
	Function KriechAnteil() As Double
		KriechAnteil = 1
		If Bauteil <> "Wandelement M+N" And Bauteil <> "Element V+N" Then
			If Form5.vF > 0 Then KriechAnteil = Form5.vF0 / Form5.vF
		End If
	End Function

	'Weiter: Träger zum Kippen, Wand zum Nachweis M+N, Element V+N zurück zum Start
	Sub WeiterNachBeiwerten()
		Select Case Bauteil
			Case "Wandelement M+N"
				Form33.Show()
			Case "Element V+N"
				'ohne Zuruecksetzen: Form34 holt seine Eingaben beim nächsten Mal aus aLastVN
				Form1.Visible = True
			Case Else
				Form16.Show()
		End Select
	End Sub

	'Zurück zur Lasteingabe, die ihre Eingaben wieder herstellt
	Sub ZurueckZurLasteingabe()
		Select Case Bauteil
			Case "Wandelement M+N"
				Form32.Show()
			Case "Element V+N"
				Form34.Show()
			Case Else
				Form5.Show()
		End Select
	End Sub

	'Füllt die Materialtabelle beim Start (Form1_Load), Baustoff 1..13 in der Reihenfolge von Form9:
	'VH_C24, VH_C16, VH_manuell, BaSH_C24, GL24h, GL28h, BSH_manuell, KVH_C24, Rahmenbaukanteln_GL20h,
	'MHP, MHP Manuell, GFP Standard, GFP individuell. Breiten und Höhen in mm, alle Werte in N/mm².
	'SIA 265: Bemessungswerte fd; EN 338 (C), EN 14080 (GL): charakteristische Werte, gamma_M nach
	'EN 1995-1-1. f v,h,k ist der Rollschub, G 90 der Rollschubmodul. Die manuellen Baustoffe (3, 7, 11)
	'tragen die Werte ihrer Grundklasse, MHP und GFP die ihrer Lamellen C24.
	Sub Materialtabelle()
		Dim i As Short
		For i = 1 To 13
			vGwBez(i) = Choose(i, "VH C24", "VH C16", "VH manuell", "BaSH C24", "GL24h", "GL28h", "BSH manuell", "KVH C24", "Rahmenbaukanteln GL20h", "MHP", "MHP manuell", "GFP Standard", "GFP individuell")
			vGwBmin(i) = Choose(i, 100, 100, 100, 100, 100, 100, 100, 100, 60, 1000, 1000, 1000, 1000)
			vGwBSprung(i) = Choose(i, 20, 20, 20, 20, 20, 20, 20, 20, 20, 0, 0, 0, 0)
			vGwBAnz(i) = Choose(i, 7, 7, 7, 7, 7, 7, 7, 4, 4, 1, 1, 1, 1)
			vGwLam(i) = Choose(i, 20, 20, 20, 20, 40, 40, 40, 20, 20, 1, 1, 20, 20)
			vGwHmin(i) = Choose(i, 100, 100, 100, 100, 120, 120, 120, 100, 120, 12, 12, 60, 60)
			VGwHmax(i) = Choose(i, 280, 280, 280, 280, 1200, 1200, 1200, 240, 240, 60, 60, 500, 500)
			VGwfmd(i) = Choose(i, 14, 9.4, 14, 14, 16, 18.6, 16, 14, 13.3, 14, 14, 14, 14)
			VGwfvd(i) = Choose(i, 1.5, 1.1, 1.5, 1.5, 1.8, 2.1, 1.8, 1.5, 1.8, 1.5, 1.5, 1.5, 1.5)
			VGwfvhkd(i) = Choose(i, 0.5, 0.5, 0.5, 0.5, 0.8, 0.8, 0.8, 0.5, 0.8, 0.5, 0.5, 0.5, 0.5)
			VGwfc0d(i) = Choose(i, 12, 10, 12, 12, 16, 18.6, 16, 12, 13.3, 12, 12, 12, 12)
			VGwfmk(i) = Choose(i, 24, 16, 24, 24, 24, 28, 24, 24, 20, 24, 24, 24, 24)
			VGwfvk(i) = Choose(i, 4, 3.2, 4, 4, 3.5, 3.5, 3.5, 4, 3.5, 4, 4, 4, 4)
			VGwfvhkk(i) = Choose(i, 0.8, 0.8, 0.8, 0.8, 1.2, 1.2, 1.2, 0.8, 1.2, 0.8, 0.8, 0.8, 0.8)
			VGwfc0k(i) = Choose(i, 21, 17, 21, 21, 24, 28, 24, 21, 20, 21, 21, 21, 21)
			VGwE(i) = Choose(i, 11000, 8000, 11000, 11000, 11500, 12600, 11500, 11000, 8400, 11000, 11000, 11000, 11000)
			VGwE90(i) = Choose(i, 370, 270, 370, 370, 300, 300, 300, 370, 300, 370, 370, 370, 370)
			VGwE005(i) = Choose(i, 7400, 5400, 7400, 7400, 9600, 10500, 9600, 7400, 7000, 7400, 7400, 7400, 7400)
			VGwG005(i) = Choose(i, 460, 340, 460, 460, 540, 540, 540, 460, 540, 460, 460, 460, 460)
			VGwG90(i) = Choose(i, 69, 50, 69, 69, 65, 65, 65, 69, 65, 50, 50, 50, 50)
			VGwGammaM(i) = Choose(i, 1.3, 1.3, 1.3, 1.3, 1.25, 1.25, 1.25, 1.3, 1.25, 1.2, 1.2, 1.25, 1.25)
		Next i
	End Sub
End Module
