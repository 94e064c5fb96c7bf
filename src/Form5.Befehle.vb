' Collects the uniform loads for the current component (covering, ceiling, live, snow and other
' loads), saves every control's state into the shared aqLast(2, 2, …) slots and checks the entries
' before moving on. Command1 checks the load factors, sets vKled for the Eurocode norms and vF0
' from the label values, then validates. If validation passes, it stores the per-load totals for
' index GB, calls hauptprogramm and opens Form4 or Form28 depending on vNorm. Command4 saves the
' slots and returns to Form3, and Command2 clears LGleichWert(1) and opens Form25. On activation
' the form sets its title by norm and restores its controls from aqLast when LGleichWert(1) is
' positive. It then runs Linienlast and Lastfaktor(1..5), with vStartupForm set to 1, then 2 while
' restoring, then 0 at the end.
Partial Friend Class Form5
	Inherits System.Windows.Forms.Form

	Public WithEvents Command4 As System.Windows.Forms.Button
	Public WithEvents Label54 As System.Windows.Forms.Label
	Public WithEvents Label53 As System.Windows.Forms.Label
	Public WithEvents Label47 As System.Windows.Forms.Label
	Public WithEvents Label20 As System.Windows.Forms.Label
	Public WithEvents Label19 As System.Windows.Forms.Label
	Public WithEvents Label18 As System.Windows.Forms.Label
	Public WithEvents Label17 As System.Windows.Forms.Label
	Public WithEvents Label14 As System.Windows.Forms.Label

	'''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
	'''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
	Private Sub Command1_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command1.Click
		' vaNu and vaSn stay 0 when their load is unchecked, so those terms drop out of vF0.
		Dim vaSn, vaNu, vSumme As Double
		Dim I As Integer
		' Acts as a "J"/"N" flag; any failed check sets "N", which keeps the form open and skips
		' the calculation.
		Dim vEingabeGleichLast As String
		Dim vBenutzerantwort As Integer
		
        ''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
        ''' Fehlercheck: Lastfaktoren UND Fensteringabe vorhanden?
        ''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
        vEingabeGleichLast = "J"
        NachweisVorher = Nachweis
        ' A non-zero sum of LEingWert1(GB, 0..50) means single-field entries exist that the prompt
        ' below may need to update.
        For I = 0 To 50
            vSumme = vSumme + LEingWert1(GB, I)
        Next I
        ' The prompt appears only when the single-field load factors were last set for a different
        ' Nachweis and single entries exist.
        If vLastfaktoraenderungEinzelfelder <> Nachweis And vSumme > 0 Then
            vBenutzerantwort = MessageBox.Show(gRes.GetString("errLastfaktoren"), gAppTitle, MessageBoxButtons.YesNo, MessageBoxIcon.Question)
            ' Yes updates the single loads, and both Yes and No record the current Nachweis, so
            ' the question is not asked again for the same Nachweis.
            If vBenutzerantwort = vbYes Then
                Call LastfaktorUpdateEinzellasten()
                vLastfaktoraenderungEinzelfelder = Nachweis
            End If
            If vBenutzerantwort = vbNo Then
                vLastfaktoraenderungEinzelfelder = Nachweis
            End If
            If vBenutzerantwort = vbCancel Then
                vEingabeGleichLast = "N"
            End If
        End If

        ' Meldung Lastfaktoren wurden manuell eingegeben bzw. geändert!
        If vLastfaktorAenderung = True Then
            ' This only warns; it does not stop the calculation.
            MessageBox.Show(gRes.GetString("errManEingabeLastfaktor"), gAppTitle, MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
        End If
        '___________ENDE Fehlercheck________________________________________________

		'''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
		'''''Berücksichtigung Kopfleiste: max Kopfleiste für Version Norm Eurocode
		'''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
		If vNorm = "EN_D" Or vNorm = "EN_UK" Or vNorm = "EN_F" Then
			'Initialisierung des Kopfleistenfaktors
			vKled = 1.0#
			' vKled becomes the largest of 1.0, the factors of the checked load types and
			' LKled(GB, 1..50). Example: live 1.2 checked, snow 1.4 unchecked, largest LKled 1.1
			' gives 1.2.
			If vKledNutzlast > vKled And Check6.CheckState = 1 Then
				vKled = vKledNutzlast
			End If
			If vKledSchnee > vKled And Check7.CheckState = 1 Then
				vKled = vKledSchnee
			End If
			If vKledAndere > vKled And Check8.CheckState = 1 Then
				vKled = vKledAndere
			End If
			For I = 1 To 50
				If LKled(GB, I) > vKled Then
					vKled = LKled(GB, I)
				End If
			Next I
		End If
		'''''''''''''''''End Berücksichtigung Kopfleiste''''''''''''''''''''''
		
		
		'''''''''''''''''Lastfaktor und gleichlast  mit dem f0-Faktor multiplizieren''''''''''''
        Select Case Nachweis
            ' These checks use no f0 part, so vF0 is forced to 0 and the factor calculation is
            ' skipped.
            Case "keine Einbauten", "Komfort", "Bauteile generell, Anfangsverformung", "untergeordnete Bauteile, Anfangsverformung"
                vF0 = 0
                GoTo Resume_next
        End Select
		If Check6.CheckState = 1 Then 'Nutzlast vorhanden?
			' The live and snow loads are scaled by their quasi-permanent load factors.
			vaNu = LastfaktorNutzlast(False, "quasi-ständig")
		End If
		If Check7.CheckState = 1 Then 'Schneelast vorhanden?
			vaSn = LastfaktorSchnee(False, "quasi-ständig")
		End If
		
        ' vF0 is covering + ceiling + live·vaNu + snow·vaSn + other. Example: 0.5 + 0.3 + 2.0·0.3
        ' + 1.0·0 + 0.2 = 1.6.
        vF0 = CDbl(Label5.Text) + CDbl(Label7.Text) + CDbl(Label9.Text) * vaNu + CDbl(Label32.Text) * vaSn + CDbl(Label33.Text)
		'''''''''''''''''''''''''''''''''''''''
Resume_next: 
		' vF is taken from Label39 on both branches.
		vF = Label39.Text
		'''''''''''''''''''''''''''''''''''''''
		
		
		' Gleichlast
		If Option1.Checked = True Then aqLast(2, 2, 0) = 1
		' Slot 0 holds which of Option1..3 is selected (1, 2 or 3); if none is checked, the
		' previous value stays.
		If Option2.Checked = True Then aqLast(2, 2, 0) = 2
		If Option3.Checked = True Then aqLast(2, 2, 0) = 3
		' Slot layout: 1–3 are the checkboxes next to those options, 4–8 covering, 9–13 ceiling,
		' 14–19 live, 20–26 snow, 27–31 other. Form5_Activated reads the same indexes back, so
		' both places must stay in step.
		aqLast(2, 2, 1) = Check1.CheckState
		aqLast(2, 2, 2) = Check2.CheckState
		aqLast(2, 2, 3) = Check3.CheckState
        aqLast(2, 2, 4) = Check4.CheckState
		aqLast(2, 2, 5) = Option4.Checked
		aqLast(2, 2, 6) = Text1.Text
		aqLast(2, 2, 8) = Text11.Text
        aqLast(2, 2, 9) = Check5.CheckState
		aqLast(2, 2, 10) = Option6.Checked
		aqLast(2, 2, 11) = Text3.Text
		aqLast(2, 2, 13) = Text12.Text
        aqLast(2, 2, 14) = Check6.CheckState
		aqLast(2, 2, 15) = CInt(Combo1.SelectedIndex)
		aqLast(2, 2, 16) = Option8.Checked
		aqLast(2, 2, 17) = Text5.Text
		aqLast(2, 2, 19) = Text14.Text
        aqLast(2, 2, 20) = Check7.CheckState
		aqLast(2, 2, 21) = Text23.Text
		aqLast(2, 2, 22) = Text13.Text
		aqLast(2, 2, 23) = Option10.Checked
		aqLast(2, 2, 24) = Text7.Text
		aqLast(2, 2, 26) = Text15.Text
        aqLast(2, 2, 27) = Check8.CheckState
		aqLast(2, 2, 28) = Option12.Checked
		aqLast(2, 2, 29) = Text9.Text
		aqLast(2, 2, 31) = Text16.Text
		' Slot 32 is written only outside SIA, where Combo2 is visible.
		If vNorm <> "SIA" Then aqLast(2, 2, 32) = Combo2.SelectedItem
		'___________________________________________
		
		'''''''''''''''''''''''''
		'  Fehlerchecks
		'''''''''''''''''''''''''
		If Check4.CheckState = 1 And Label5.Text <= 0 Then
			' Each check shows its message and continues, so one click can raise several messages
			' before the flag is tested.
			MessageBox.Show(gRes.GetString("errEigenlast0"), gAppTitle, MessageBoxButtons.OK, MessageBoxIcon.Hand)
			vEingabeGleichLast = "N"
		End If
		If Check5.CheckState = 1 And Label7.Text <= 0 Then
			MessageBox.Show(gRes.GetString("errAuflast0"), gAppTitle, MessageBoxButtons.OK, MessageBoxIcon.Hand)
			vEingabeGleichLast = "N"
		End If
		If Check6.CheckState = 1 Then
			' An active live load must either be selected by Option1 or have Check1 ticked.
			If Option1.Checked = False And Check1.CheckState = 0 Then
				MessageBox.Show(gRes.GetString("errNutzlast0"), gAppTitle, MessageBoxButtons.OK, MessageBoxIcon.Hand)
				vEingabeGleichLast = "N"
			End If
			If Label9.Text <= 0 Then
				MessageBox.Show(gRes.GetString("errNutzlast0"), gAppTitle, MessageBoxButtons.OK, MessageBoxIcon.Hand)
				vEingabeGleichLast = "N"
			End If
		End If
		If Check7.CheckState = 1 Then
			If Option2.Checked = False And Check2.CheckState = 0 Then
				MessageBox.Show(gRes.GetString("errSchnee0"), gAppTitle, MessageBoxButtons.OK, MessageBoxIcon.Hand)
				vEingabeGleichLast = "N"
			End If
			If Label32.Text <= 0 Or Text23.Text <= 0 Then
				' When Text13 evaluates to 0 (Val also gives 0 for non-numeric text), the snow
				' message appears but the flag stays "J", so this case only warns.
				If Val(Text13.Text) <> 0 Then
					MessageBox.Show(gRes.GetString("errSchnee0"), gAppTitle, MessageBoxButtons.OK, MessageBoxIcon.Hand)
					vEingabeGleichLast = "N"
				Else
					MessageBox.Show(gRes.GetString("errSchnee0"), gAppTitle, MessageBoxButtons.OK, MessageBoxIcon.Hand)
				End If
			End If
		End If
		If Check8.CheckState = 1 Then
			If Option3.Checked = False And Check3.CheckState = 0 Then
				MessageBox.Show(gRes.GetString("errAndere0"), gAppTitle, MessageBoxButtons.OK, MessageBoxIcon.Hand)
				vEingabeGleichLast = "N"
			End If
			If Label33.Text <= 0 Then
				MessageBox.Show(gRes.GetString("errAndere0"), gAppTitle, MessageBoxButtons.OK, MessageBoxIcon.Hand)
				vEingabeGleichLast = "N"
			End If
		End If
		' The combined uniform load in Label39 must be positive.
		If Label39.Text <= 0 Then
			MessageBox.Show(gRes.GetString("errGleich0"), gAppTitle, MessageBoxButtons.OK, MessageBoxIcon.Hand)
			vEingabeGleichLast = "N"
		End If
		''''''''''''''''''''''''''''''
		
		
		
		If vEingabeGleichLast = "J" Then
            ' Per-load totals are stored under index GB, and LGleichWert(GB) is their sum, which
            ' hauptprogramm reads through these shared arrays.
            aLGleichNutz(GB) = CDbl(Label36.Text)
            aLGleichAufl(GB) = CDbl(Label35.Text)
            aLGleichEigen(GB) = CDbl(Label34.Text)
            aLGleichSchnee(GB) = CDbl(Label37.Text)
            aLGleichAndere(GB) = CDbl(Label38.Text)
            LGleichWert(GB) = aLGleichNutz(GB) + aLGleichAufl(GB) + aLGleichEigen(GB) + aLGleichSchnee(GB) + aLGleichAndere(GB)
            ' The result form opened afterwards depends on the norm; for other vNorm values none
            ' is shown, but this form still closes.
            Call hauptprogramm()
            Select Case vNorm
                Case "SIA"
                    Form4.Show()
                Case "EN_D", "EN_UK", "EN_F"
                    Form28.Show()
            End Select
            Me.Close()
        End If
	End Sub
	'''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
	Private Sub Command2_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command2.Click
		Dim vEingabeGleichLast As String = ""
		'''''''''''''''''''''''''''''''''''''''''''''''
		'  Fehlerchecks
		'''''''''''''''''''''''''''''''''''''''''''''''
		If vLastfaktorAenderung = True Then
			MessageBox.Show(gRes.GetString("errManEingabeLastfaktor"), gAppTitle, MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
		End If
		' Setting LGleichWert(1) to 0 stops the next activation from restoring controls from
		' aqLast.
		LGleichWert(1) = 0
		' The form is hidden, not closed, so its controls keep their values.
		Me.Visible = False
		Form25.Show()
    End Sub
	'''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
	'''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
	Private Sub Command4_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command4.Click
        ' Ignores clicks while the form is still being set up.
        If IsInitializing Then Exit Sub
        Dim vEingabeGleichLast As String = ""
		'''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
		' Fehlerchecks
		'''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
		If vLastfaktorAenderung = True Then
			MessageBox.Show(gRes.GetString("errManEingabeLastfaktor"), gAppTitle, MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
		End If
		'''''''''''''''''''''''''''''''''''''''''''''''
		'''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
		'''''''''''''Speichern in der Datenliste'''''''''''''''''''''''
		' Gleichlast
		If Option1.Checked = True Then aqLast(2, 2, 0) = 1
		If Option2.Checked = True Then aqLast(2, 2, 0) = 2
		If Option3.Checked = True Then aqLast(2, 2, 0) = 3
		' Uses the same slot layout as Command1, except that slot 32 is not stored here.
		aqLast(2, 2, 1) = Check1.CheckState
		aqLast(2, 2, 2) = Check2.CheckState
		aqLast(2, 2, 3) = Check3.CheckState
		aqLast(2, 2, 4) = Check4.CheckState
		aqLast(2, 2, 5) = Option4.Checked
		aqLast(2, 2, 6) = Text1.Text
		aqLast(2, 2, 8) = Text11.Text
		aqLast(2, 2, 9) = Check5.CheckState
		aqLast(2, 2, 10) = Option6.Checked
		aqLast(2, 2, 11) = Text3.Text
		aqLast(2, 2, 13) = Text12.Text
		aqLast(2, 2, 14) = Check6.CheckState
		aqLast(2, 2, 15) = CInt(Combo1.SelectedIndex)
		aqLast(2, 2, 16) = Option8.Checked
		aqLast(2, 2, 17) = Text5.Text
		aqLast(2, 2, 19) = Text14.Text
		aqLast(2, 2, 20) = Check7.CheckState
		aqLast(2, 2, 21) = Text23.Text
		aqLast(2, 2, 22) = Text13.Text
		aqLast(2, 2, 23) = Option10.Checked
		aqLast(2, 2, 24) = Text7.Text
		aqLast(2, 2, 26) = Text15.Text
		aqLast(2, 2, 27) = Check8.CheckState
		aqLast(2, 2, 28) = Option12.Checked
		aqLast(2, 2, 29) = Text9.Text
		aqLast(2, 2, 31) = Text16.Text
		''''''''''''''''''''''''''''''''''''''''''''''''''''''
		'Übertragen der Schneezuschlagshöhe nach Form03
        Form3.Text7.Text = Text23.Text
		'''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
		'  Fehlerchecks
		'''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
		vEingabeGleichLast = "J"
		''''''''''''''''''''''''''''''''
		If Check7.CheckState = 1 Then
			' On this path only the snow entries are validated.
			If Label32.Text <= 0 Or Text23.Text <= 0 Then
				MessageBox.Show(gRes.GetString("errSchnee0"), gAppTitle, MessageBoxButtons.OK, MessageBoxIcon.Hand)
				vEingabeGleichLast = "N"
			End If
		End If
		'''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
		'''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
		If vEingabeGleichLast = "J" Then
			Me.Visible = False
			Form3.Show()
		End If
	End Sub
	
	Private Sub Form5_Activated(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Me.Activated
        If IsInitializing Then Exit Sub
		' vStartupForm stays 1 during activation; it becomes 2 while restoring from aqLast and 0
		' at the end.
		vStartupForm = 1
		Command4.Visible = True
		Check7.Visible = True
		Check8.Visible = True
		' Label53 and Label54 show the load case, which is hidden for Tragwiderstand.
		If Nachweis = "Tragwiderstand" Then
			Label53.Visible = False
			Label54.Visible = False
		Else
			Label53.Visible = True
			Label54.Visible = True
		End If
		
        '=====Titel des Dialogfelds je nach Norm
        Select Case vNorm
            ' For SIA, Label47 and Combo2 are hidden, matching the slot-32 skip in Command1.
            Case "SIA"
                Label47.Visible = False
                Combo2.Visible = False
                Me.Text = gRes.GetString("errGleichlastenSIA")
            Case "EN_D" 'Norm DIN EN 1995-1-1:2010-12
                Label47.Visible = True
                Combo2.Visible = True
                Me.Text = gRes.GetString("errGleichlastenD")
            Case "EN_UK" 'Norm UK
                Label47.Visible = True
                Combo2.Visible = True
                Me.Text = gRes.GetString("errGleichlastenUK")
            Case "EN_F" 'Norm F
                Label47.Visible = True
                Combo2.Visible = True
                Me.Text = gRes.GetString("errGleichlastenF")
        End Select
		
		' The manual-entry flag is cleared on every activation, so the warnings in the buttons
		' refer only to changes made since then.
		vLastfaktorAenderung = False
		
        Label18.Text = Bauteil
        ' Sprung is shown with two decimals, with digit grouping switched on.
        Label19.Text = FormatNumber(Sprung, 2, , , TriState.True)
        Label14.Text = Nachweis
        Label54.Text = Lastfall
        ' The roof slope is shown only for the three roof-type components.
        If Bauteil = "Sparrenlage" Or Bauteil = "Pfette, Träger" Or Bauteil = "Platte (Dachkonstruktion)" Then
            Label20.Text = Dachneigung.ToString
            Label17.Visible = True
            Label20.Visible = True
        Else
            Label17.Visible = False
            Label20.Visible = False
        End If

        '=====Sprache des Dialogfelds falls Französisch
        If vSprache = "f" Then
            Label18.Text = BauteilFranz.ToString
            Label14.Text = NachweisFranz
            Label54.Text = LastfallFranz
        End If
        If vSprache = "e" Then
            Label18.Text = BauteilEngl.ToString
            Label14.Text = NachweisEngl
            Label54.Text = LastfallEngl
        End If

        '''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
        '''''''''''''''''Daten aus der Liste aqLast abrufen''''''''''''''''''
        '''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
        If LGleichWert(1) > 0 Then 'muss vor den folgenden Zuweisungen stehen
            ' Restoring depends on LGleichWert(1), not index GB, and must come before the control
            ' assignments below.
            vStartupForm = 2
            '.Value der Optionknöpfe sind = 0/-1 wobei true= -1
            '.Value der CheckboxAuswahlfelder sind = 0/1 wobei unchecked= 0
            Text23.Text = aqLast(2, 2, 21).ToString()
            'Belag
			If CDbl(aqLast(2, 2, 4)) = 1 Then
				' Each group is restored only when its checkbox slot is 1; unchecked groups keep
				' their current controls. The Boolean slots select the first option when True and
				' the second otherwise.
				Check4.CheckState = IIf(CDbl(aqLast(2, 2, 4)) = 1, CheckState.Checked, CheckState.Unchecked)
                If aqLast(2, 2, 5) Then
                    Option4.Checked = True
                Else
                    Option5.Checked = True
                End If
                Text1.Text = aqLast(2, 2, 6).ToString()
                Text11.Text = aqLast(2, 2, 8).ToString()
            End If
            'Decke
            If CDbl(aqLast(2, 2, 9)) = 1 Then
                Check5.CheckState = IIf(CDbl(aqLast(2, 2, 9)) = 1, CheckState.Checked, CheckState.Unchecked)
                If aqLast(2, 2, 10) Then
                    Option6.Checked = True
                Else
                    Option7.Checked = True
                End If
                Text3.Text = aqLast(2, 2, 11).ToString()
                Text12.Text = aqLast(2, 2, 13).ToString()
            End If
            'Nutzlast
            If CDbl(aqLast(2, 2, 14)) = 1 Then
                Check6.CheckState = IIf(CDbl(aqLast(2, 2, 14)) = 1, CheckState.Checked, CheckState.Unchecked)
                ' Slot 0 decides whether this load is the selected option; otherwise its checkbox
                ' state is restored from slot 1.
                If CDbl(aqLast(2, 2, 0)) = 1 Then
                    Option1.Checked = True
                Else
                    Check1.CheckState = IIf(CDbl(aqLast(2, 2, 1)) = 1, CheckState.Checked, CheckState.Unchecked)
                End If
                ' The index is taken as stored; a stored -1 clears the selection.
                Combo1.SelectedIndex = aqLast(2, 2, 15)
                If aqLast(2, 2, 16) Then
                    Option8.Checked = True
                Else
                    Option9.Checked = True
                End If
                Text5.Text = aqLast(2, 2, 17).ToString()
                Text14.Text = aqLast(2, 2, 19).ToString()
            End If
            'Schnee
            If CDbl(aqLast(2, 2, 20)) = 1 Then
                Check7.CheckState = IIf(CDbl(aqLast(2, 2, 20)) = 1, CheckState.Checked, CheckState.Unchecked)
                If CDbl(aqLast(2, 2, 0)) = 2 Then
                    Option2.Checked = True
                Else
                    Check2.CheckState = IIf(CDbl(aqLast(2, 2, 2)) = 1, CheckState.Checked, CheckState.Unchecked)
                End If
                Text7.Text = aqLast(2, 2, 24).ToString()
                Text15.Text = aqLast(2, 2, 26).ToString()
                If aqLast(2, 2, 23) Then
                    Option10.Checked = True
                Else
                    Option11.Checked = True
                End If
            End If
            ' Text13 is restored even when snow is unchecked.
            Text13.Text = aqLast(2, 2, 22).ToString()
            'Andere
            If CDbl(aqLast(2, 2, 27)) = 1 Then
                Check8.CheckState = IIf(CDbl(aqLast(2, 2, 27)) = 1, CheckState.Checked, CheckState.Unchecked)
                If CDbl(aqLast(2, 2, 0)) = 3 Then
                    Option3.Checked = True
                Else
                    Check3.CheckState = IIf(CDbl(aqLast(2, 2, 3)) = 1, CheckState.Checked, CheckState.Unchecked)
                End If
                If aqLast(2, 2, 28) Then
                    Option12.Checked = True
                Else
                    Option13.Checked = True
                End If
                Text9.Text = aqLast(2, 2, 29).ToString()
                Text16.Text = aqLast(2, 2, 31).ToString()
            End If
        End If
        ' These run on every activation, after any restore, so they see the restored control
        ' values.
        Call Linienlast()
		Call Lastfaktor(1)
		Call Lastfaktor(2)
		Call Lastfaktor(3)
		Call Lastfaktor(4)
		Call Lastfaktor(5)
		' Initialised only once, so the Command1 prompt compares against the first Nachweis seen
		' here until a Yes or No answer updates it.
		If vLastfaktoraenderungEinzelfelder = "" Then
			vLastfaktoraenderungEinzelfelder = Nachweis
		End If
		' Resetting to 0 marks the end of activation.
		vStartupForm = 0
		''''''''''''''''''''''''''''''''''''''
		
	End Sub
End Class
