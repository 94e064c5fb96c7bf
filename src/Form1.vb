Option Strict Off
Option Explicit On
''' <summary>
''' Start window: language, norm, component and check, read by every other form through the
''' globals of Modul1. It is only hidden while a workflow runs, and Zuruecksetzen brings it back.
''' </summary>
Friend Class Form1
	Inherits System.Windows.Forms.Form

	''' <summary>
	''' Raised while the code itself changes controls, so that the CheckedChanged and
	''' SelectedIndexChanged handlers return at once instead of acting on a half-built state.
	''' Norm_Click raises it while it refills Combo1, and Zuruecksetzen raises it while it checks
	''' Option8.
	''' </summary>
	Dim IsInitializing As Boolean

	'=====Bauteil, BauteilFranz, BauteilEngl; 0-2 Träger, 3 Pfosten, 4 Wand M+N, 5 Element V+N
	Private ReadOnly aBauteil(,) As String = {
		{"Sparrenlage", "Chevrons", "Rafters"},
		{"Pfette, Träger", "Panne, poutre", "Purlin, beam"},
		{"Platte (Dachkonstruktion)", "Panneau (toiture)", "Plate (roof construction)"},
		{"Pfosten", "Montant", "Post"},
		{"Wandelement M+N", "Élément de paroi M+N", "Wall panel M+N"},
		{"Element V+N", "Élément V+N", "Element V+N"}}

	'=====Lastfall, LastfallFranz, LastfallEngl
	Private ReadOnly aLastfall(,) As String = {
		{"Tragsicherheit", "Sécurité structurale", "Ultimate limit state"},
		{"selten", "rare", "characteristic"},
		{"häufig", "fréquent", "frequent"},
		{"quasi-ständig", "quasi-permanent", "quasi-permanent"}}

	'=====Nachweis, NachweisFranz, NachweisEngl, Zeile in aLastfall
	Private ReadOnly aNachweisSIA(,) As String = {
		{"Tragwiderstand", "Résistance structurale", "Load-bearing resistance", "0"},
		{"spröde Einbauten", "Éléments fragiles", "Brittle fittings", "1"},
		{"duktile Einbauten", "Éléments ductiles", "Ductile fittings", "2"},
		{"keine Einbauten", "Sans éléments", "No fittings", "2"},
		{"Komfort", "Confort", "Comfort", "2"}}
	''' <summary>
	''' The fourth column is the row in aLastfall, kept as text and read with CInt in
	''' NachweisSetzen, so it must stay between 0 and 3. Under EN, "keine Einbauten" points to row 1
	''' (selten), while SIA points it to row 2.
	''' </summary>
	Private ReadOnly aNachweisEN(,) As String = {
		{"Tragwiderstand", "Résistance structurale", "Load-bearing resistance", "0"},
		{"spröde Einbauten", "Éléments fragiles", "Brittle fittings", "1"},
		{"keine Einbauten", "Sans éléments", "No fittings", "1"},
		{"Komfort", "Confort", "Comfort", "2"}}
	''' <summary>
	''' All four deflection checks point to row 1 of aLastfall.
	''' </summary>
	Private ReadOnly aNachweisF(,) As String = {
		{"Tragwiderstand", "Résistance structurale", "Load-bearing resistance", "0"},
		{"Bauteile generell, Anfangsverformung", "Éléments courants, flèche initiale", "Members in general, initial deflection", "1"},
		{"Bauteile generell, Endverformung", "Éléments courants, flèche finale", "Members in general, final deflection", "1"},
		{"untergeordnete Bauteile, Anfangsverformung", "Éléments secondaires, flèche initiale", "Secondary members, initial deflection", "1"},
		{"untergeordnete Bauteile, Endverformung", "Éléments secondaires, flèche finale", "Secondary members, final deflection", "1"}}

	''' <summary>Column of the texts for vSprache: 0 German, 1 French, 2 English.</summary>
	Private Function Spalte() As Integer
		Select Case vSprache
			Case "f" : Return 1
			Case "e" : Return 2
			Case Else : Return 0
		End Select
	End Function

	''' <summary>
	''' EN_D, EN_UK and any other value fall to aNachweisEN. The rows of Combo1 match the rows of
	''' this list, so Combo1 must be refilled whenever vNorm changes.
	''' </summary>
	Private Function Nachweisliste() As String(,)
		Select Case vNorm
			Case "SIA" : Return aNachweisSIA
			Case "EN_F" : Return aNachweisF
			Case Else : Return aNachweisEN
		End Select
	End Function

	''' <summary>
	''' Materialtabelle runs first. Sprache_Click then runs Norm_Click, which runs Auswahl_Click, so
	''' every global that this window sets is filled before the form shows.
	''' </summary>
	Private Sub Form1_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
		Materialtabelle()
		Sprache_Click(Nothing, Nothing)
	End Sub

	''' <summary>
	''' CheckedChanged fires for the option that is unchecked as well as for the one that is
	''' checked, so a change runs this twice. The result depends only on which option is checked, so
	''' both runs give the same state.
	''' </summary>
	Private Sub Sprache_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Option1.CheckedChanged, Option2.CheckedChanged, Option3.CheckedChanged
		If IsInitializing Then Exit Sub
		If Option2.Checked Then
			vSprache = "f"
			gRes = ResourceFR.ResourceManager
			gAppTitle = "Bemessen - Dimensionnement bois"
		ElseIf Option3.Checked Then
			vSprache = "e"
			gRes = My.Resources.ResourceEN.ResourceManager
			gAppTitle = "Bemessen - Timber design"
		Else
			vSprache = "d"
			gRes = My.Resources.ResourceDE.ResourceManager
			gAppTitle = "Bemessen - Holzbemessung"
		End If
		Me.Text = gAppTitle
		Option4.Text = gRes.GetString("errSIA265")
		Option5.Text = gRes.GetString("errEN_D")
		Option6.Text = gRes.GetString("errBSENUK")
		Option7.Text = gRes.GetString("errNAF")
		Frame4.Text = gRes.GetString("errTragfaehigkeitGebrauchstauglichkeit")
		' Only the three roof components get option captions. Rows 3 to 5 are reached through
		' Command2 to Command4.
		Option8.Text = aBauteil(0, Spalte())
		Option9.Text = aBauteil(1, Spalte())
		Option10.Text = aBauteil(2, Spalte())
		Norm_Click(Nothing, Nothing)
	End Sub

	Private Sub Norm_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Option4.CheckedChanged, Option5.CheckedChanged, Option6.CheckedChanged, Option7.CheckedChanged
		If IsInitializing Then Exit Sub
		' A norm change keeps the chosen check where the new norm has it, else Tragwiderstand.
		If Option5.Checked Then
			vNorm = "EN_D"
		ElseIf Option6.Checked Then
			vNorm = "EN_UK"
		ElseIf Option7.Checked Then
			vNorm = "EN_F"
		Else
			vNorm = "SIA"
		End If
		Dim aListe(,) As String = Nachweisliste()
		' Nachweis holds the German text from column 0, so the match works whatever the language.
		' For example, "duktile Einbauten" (SIA row 2) has no EN row, so it falls back to row 0,
		' while "keine Einbauten" moves from SIA row 3 to EN row 2.
		Dim vAlt As String = Nachweis
		Dim i As Integer
		IsInitializing = True
		Combo1.Items.Clear()
		For i = 0 To aListe.GetUpperBound(0)
			Combo1.Items.Add(aListe(i, Spalte()))
		Next i
		' On the first run, and after Zuruecksetzen, Nachweis is Nothing, so no row matches and
		' index 0 stays selected.
		Combo1.SelectedIndex = 0
		For i = 0 To aListe.GetUpperBound(0)
			If aListe(i, 0) = vAlt Then Combo1.SelectedIndex = i
		Next i
		IsInitializing = False
		' The guard has suppressed SelectedIndexChanged, so the globals are updated by this
		' explicit call.
		Auswahl_Click(Nothing, Nothing)
	End Sub

	''' <summary>Sets Bauteil (roof members) and Nachweis with its Lastfall from the choices.</summary>
	Private Sub Auswahl_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Option8.CheckedChanged, Option9.CheckedChanged, Option10.CheckedChanged, Combo1.SelectedIndexChanged
		If IsInitializing Then Exit Sub
		If Option9.Checked Then
			BauteilSetzen(1)
		ElseIf Option10.Checked Then
			BauteilSetzen(2)
		Else
			BauteilSetzen(0)
		End If
		' The index is read against Nachweisliste for the current vNorm, which is the same list
		' that filled Combo1.
		NachweisSetzen(Combo1.SelectedIndex)
	End Sub

	Private Sub BauteilSetzen(ByVal vNr As Integer)
		Bauteil = aBauteil(vNr, 0)
		BauteilFranz = aBauteil(vNr, 1)
		BauteilEngl = aBauteil(vNr, 2)
		' The plate is the product with loads per m2 and one width row.
		If vNr = 2 Then vProdukt = "P" Else vProdukt = ""
		' This resets the flag for every component, so Command2 must set it after calling
		' BauteilSetzen.
		vBauteilPfostenWand = False
	End Sub

	Private Sub NachweisSetzen(ByVal vNr As Integer)
		Dim aListe(,) As String = Nachweisliste()
		' For example, EN row 1 gives vFall 1, so the Lastfall globals become selten, rare and
		' characteristic, and Label1 shows the text in the current language.
		Dim vFall As Integer = CInt(aListe(vNr, 3))
		Nachweis = aListe(vNr, 0)
		NachweisFranz = aListe(vNr, 1)
		NachweisEngl = aListe(vNr, 2)
		Lastfall = aLastfall(vFall, 0)
		LastfallFranz = aLastfall(vFall, 1)
		LastfallEngl = aLastfall(vFall, 2)
		Label1.Text = aLastfall(vFall, Spalte())
	End Sub

	'=====Träger, Sparren, Pfette, Platte
	Private Sub Command1_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command1.Click
		' Command2 to Command4 overwrite Bauteil and Nachweis with rows 3 to 5 and check 0, so the
		' globals are read again from the current choices before Form25 opens.
		Auswahl_Click(Nothing, Nothing)
		Form25.Show()
		Me.Visible = False
	End Sub

	'=====Pfosten allein
	Private Sub Command2_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command2.Click
		' The post always uses check 0, whatever Combo1 shows.
		BauteilSetzen(3)
		NachweisSetzen(0)
		' Form19 reads this flag to hide the support-force frame and to choose where its back
		' button returns.
		vBauteilPfostenWand = True
		Form19.Show()
		Me.Visible = False
	End Sub

	'=====Wandelement M+N
	Private Sub Command3_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command3.Click
		BauteilSetzen(4)
		NachweisSetzen(0)
		Form32.Show()
		Me.Visible = False
	End Sub

	'=====Element V+N
	Private Sub Command4_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command4.Click
		BauteilSetzen(5)
		NachweisSetzen(0)
		Form34.Show()
		Me.Visible = False
	End Sub

	'=====Materialwerte
	Private Sub Command5_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command5.Click
		Form30.Show()
		Me.Visible = False
	End Sub

	'=====Beenden
	Private Sub Command6_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command6.Click
		Me.Close()
	End Sub

	Private Sub Form1_FormClosing(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
		' Only a close started by the user asks for confirmation. Other close reasons end without
		' a prompt.
		If eventArgs.CloseReason <> CloseReason.UserClosing Then Exit Sub
		If MessageBox.Show(gRes.GetString("errBeenden"), gAppTitle, MessageBoxButtons.YesNo, MessageBoxIcon.Question) = DialogResult.No Then
			eventArgs.Cancel = True
		End If
	End Sub

	''' <summary>
	''' Back to the start: clears the system, the loads, the results and the saved entries of the
	''' input forms, closes the hidden forms of the last workflow so that their Load runs again, and
	''' takes the choices of this window again.
	''' </summary>
	Public Sub Zuruecksetzen()
		Dim vForm As Form
		' ToList takes a copy, because closing a form changes Application.OpenForms during the
		' loop. Visible forms are left open.
		For Each vForm In Application.OpenForms.Cast(Of Form)().ToList()
			If vForm IsNot Me And Not vForm.Visible Then vForm.Close()
		Next vForm

		Dim vFeld As Array
		' Array.Clear zeroes each element in place and keeps the bounds, including for
		' multi-dimensional arrays. Every array listed here must already be allocated, because
		' Array.Clear throws on Nothing.
		For Each vFeld In New Array() {aLastMN, aLastVN, aqLast, LGleichWert, aLGleichEigen, aLGleichAufl, aLGleichNutz, aLGleichSchnee, aLGleichAndere,
				AnzL, LFeld, LTyp, LArt, LWert1, LWert2, LLage, LBreite, LEingWert1, LEingWert2, LLastfaktor, LKled,
				L, LKrag, S, M, Phi, VL, VR, AV, MKrag, Mmax, Mmin, Vmax, Vmin, xMmax, xMmin, xVmax, xVmin,
				MmaxKrag, MminKrag, VmaxKrag, VminKrag, xMmaxKrag, xMminKrag, xVmaxKrag, xVminKrag, DEJ, DEJKrag,
				Mmaximal, Mminimal, Vmaximal, Vminimal, DEJmaximal, DEJKragmaximal, GFPAufbau, GFPLagen, ahVH_C24, ahBaSH_C24, ahGL_24h}
			Array.Clear(vFeld, 0, vFeld.Length)
		Next vFeld
		AnzF = 0
		RL = 0
		RR = 0
		Sprung = 0
		Dachneigung = 0
		Kippen = 1
		Kipphalt = 0
		EtaWF = 0
		vKmod = 0
		vLastfaktoraenderungEinzelfelder = ""

		' Clearing Nachweis makes Norm_Click find no matching row, so Combo1 falls back to index
		' 0.
		Nachweis = Nothing
		' The guard stops Auswahl_Click from running on Option8 before Norm_Click has refilled
		' Combo1. Norm_Click then runs it once. The language and norm choices are kept.
		IsInitializing = True
		Option8.Checked = True
		IsInitializing = False
		Norm_Click(Nothing, Nothing)
	End Sub
End Class
