' Collects the element height and width plus four optional load groups (51, 52, wind group 61 and
' group 62), fills each group's factor for the current norm and Lastfall, multiplies it by the
' entered value and passes everything on to the next form. The checkbox and radio handlers enable
' fields and mark either wind or group 62 as the leading action, then call Lastfaktor, which
' writes the factor and ends in Lastrechnung for the products and sums. While vStartupForm is 1,
' Load and Activated can set controls without the handlers recalculating. Command1 validates and
' copies the entries into the shared aLastVN array, and Activated restores them from there once.
Option Strict Off
Option Explicit On
Imports Microsoft.VisualBasic.Compatibility
Friend Class Form34
	Inherits System.Windows.Forms.Form
    ''' <summary>
    ''' Load sets this to 2 and vKledWind to 4. On OK under an EN norm, vKled is raised to the
    ''' larger of these values among the groups that are checked.
    ''' </summary>
    Dim vKledAndere As Double
	Dim vKledWind As Double
	''' <summary>
	''' Every change handler and Activated test this first and return at once while it is True, so
	''' no field logic runs.
	''' </summary>
	Dim IsInitializing As Boolean
	''' <summary>
	''' Option62_CheckedChanged sets this to 6 when group 62 becomes leading, and
	''' Option61_CheckedChanged sets it to 5 when wind becomes leading.
	''' </summary>
	Dim vLeiteinwauswahl As Object
	''' <summary>
	''' LastfaktorAndere and LastfaktorWind share vLeiteinw and vBegleiteinw as scratch values. Each
	''' function fills both, returns one and resets both to 0, so a norm or Lastfall that no case
	''' matches returns 0.
	''' </summary>
	Dim vLeiteinw As Double
	Dim vBegleiteinw As Double
	''' <summary>
	''' Holds 1 while Load or Activated sets controls and 0 otherwise. The handlers skip Lastfaktor
	''' and Lastrechnung while it is 1, and the Check61/Check62 handlers then only adjust visibility
	''' instead of choosing a leading action.
	''' </summary>
	Dim vStartupForm As Integer
	''' <summary>
	''' Set once Activated has put the stored entries back, so a later activation keeps the edits.
	''' </summary>
	Dim bEingabenGeholt As Boolean
	
	''' <summary>
	''' Enables or clears group 51's value box and factor box, then refreshes its factor and the
	''' totals.
	''' </summary>
	Private Sub Check51_CheckStateChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Check51.CheckStateChanged
		If IsInitializing Then Exit Sub
        If Check51.CheckState = System.Windows.Forms.CheckState.Checked Then
            Text51(0).Enabled = True
            ' QBColor(15) gives a white background for an active box, and QBColor(7) gives a grey
            ' one for a disabled box.
            Text51(0).BackColor = System.Drawing.ColorTranslator.FromOle(QBColor(15))
            Text51(2).Enabled = True
            Text51(2).BackColor = System.Drawing.ColorTranslator.FromOle(QBColor(15))
        Else
            ' Clearing the text raises Text51_TextChanged, which turns an empty box into "0", so
            ' the disabled boxes end up showing 0 rather than blank.
            Text51(0).Text = Nothing
            Text51(0).Enabled = False
            Text51(0).BackColor = System.Drawing.ColorTranslator.FromOle(QBColor(7))
            Text51(2).Text = Nothing
            Text51(2).Enabled = False
            Text51(2).BackColor = System.Drawing.ColorTranslator.FromOle(QBColor(7))
            Label51(7).Text = FormatNumber(0, 2, TriState.UseDefault, TriState.UseDefault, TriState.True)
        End If
		' Skipped during startup, because Activated calls Lastfaktor for all four groups after
		' restoring entries.
		If vStartupForm = 0 Then Call Lastfaktor(1)
	End Sub
	
	''' <summary>
	''' Same pattern as Check51_CheckStateChanged, for group 52, whose factor comes from
	''' Lastfaktor(2).
	''' </summary>
	Private Sub Check52_CheckStateChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Check52.CheckStateChanged
		If IsInitializing Then Exit Sub
        If Check52.CheckState = System.Windows.Forms.CheckState.Checked Then
            Text52(0).Enabled = True
            Text52(0).BackColor = System.Drawing.ColorTranslator.FromOle(QBColor(15))
            Text52(2).Enabled = True
            Text52(2).BackColor = System.Drawing.ColorTranslator.FromOle(QBColor(15))
        Else
            Text52(0).Text = Nothing
            Text52(0).Enabled = False
            Text52(0).BackColor = System.Drawing.ColorTranslator.FromOle(QBColor(7))
            Text52(2).Text = Nothing
            Text52(2).Enabled = False
            Text52(2).BackColor = System.Drawing.ColorTranslator.FromOle(QBColor(7))
            Label52(7).Text = FormatNumber(0, 2, TriState.UseDefault, TriState.UseDefault, TriState.True)
        End If
		If vStartupForm = 0 Then Call Lastfaktor(2)
	End Sub
	
	''' <summary>
	''' Turns group 62 on or off and keeps the leading-action choice consistent with wind group 61,
	''' then refreshes factor 5.
	''' </summary>
	Private Sub Check62_CheckStateChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Check62.CheckStateChanged
		If IsInitializing Then Exit Sub
        If Check62.CheckState = System.Windows.Forms.CheckState.Checked Then
            Text62(0).Enabled = True
            Text62(0).BackColor = System.Drawing.ColorTranslator.FromOle(QBColor(15))
            Text62(2).Enabled = True
            Text62(2).BackColor = System.Drawing.ColorTranslator.FromOle(QBColor(15))
            Option62.Enabled = True
            Option62.Visible = True
            ' Check621 is only an indicator that group 62 is accompanying; the user never ticks
            ' it.
            Check621.Enabled = False
            ' During startup the option and indicator states come from Load or from aLastVN, so
            ' only visibility is adjusted here.
            If vStartupForm = 1 Then
                If Option62.Checked = True Then
                    Check621.Visible = False
                Else
                    Check621.Visible = True
                End If
            Else
                ' If wind is already checked and leading, group 62 joins as accompanying. If wind
                ' is checked but not leading, nothing changes here.
                If Check61.CheckState = System.Windows.Forms.CheckState.Checked Then
                    If Option61.Checked = True Then
                        Check621.CheckState = System.Windows.Forms.CheckState.Checked
                        Check621.Visible = True
                    End If
                Else
                    ' With no wind group active, group 62 becomes the leading action. Setting
                    ' Option62 raises Option62_CheckedChanged, which recomputes both factors.
                    Option62.Checked = True
                    Check621.CheckState = System.Windows.Forms.CheckState.Unchecked
                    Check621.Visible = False
                End If
            End If
        Else
            Text62(0).Text = Nothing
            Text62(0).Enabled = False
            Text62(0).BackColor = System.Drawing.ColorTranslator.FromOle(QBColor(7))
            Text62(2).Text = Nothing
            Text62(2).Enabled = False
            Text62(2).BackColor = System.Drawing.ColorTranslator.FromOle(QBColor(7))
            ' Turning group 62 off also drops its indicator and radio button.
            Check621.CheckState = System.Windows.Forms.CheckState.Unchecked
            Check621.Visible = False
            Option62.Enabled = False
            Option62.Visible = False
            ' If group 62 was leading, the lead passes to wind, but only when wind was marked
            ' accompanying (Check611 ticked).
            If Option62.Checked = True Then
                Option62.Checked = False
                If Check611.CheckState = System.Windows.Forms.CheckState.Checked Then
                    Option61.Checked = True
                End If
            End If
        End If
		' Lastfaktor(5) clears Text62(2) when the box is unchecked, so Label62(9) and the
		' Label63(1) sum drop to the remaining value.
		If vStartupForm = 0 Then Call Lastfaktor(5)
	End Sub
	
	''' <summary>
	''' Mirror of Check62_CheckStateChanged for the wind group, with the two groups' roles swapped.
	''' </summary>
	Private Sub Check61_CheckStateChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Check61.CheckStateChanged
		If IsInitializing Then Exit Sub
        If Check61.CheckState = System.Windows.Forms.CheckState.Checked Then
            Text61(0).Enabled = True
            Text61(0).BackColor = System.Drawing.ColorTranslator.FromOle(QBColor(15))
            Text61(2).Enabled = True
            Text61(2).BackColor = System.Drawing.ColorTranslator.FromOle(QBColor(15))
            Option61.Enabled = True
            Option61.Visible = True
            Check611.Enabled = False
            If vStartupForm = 1 Then
                If Option61.Checked = True Then
                    Check611.Visible = False
                Else
                    Check611.Visible = True
                End If
            Else
                ' Wind joins as accompanying when group 62 is already leading. Option61 is cleared
                ' and Check611 is shown ticked.
                If Check62.CheckState = System.Windows.Forms.CheckState.Checked Then
                    If Option62.Checked = True Then
                        Option61.Checked = False
                        Check611.CheckState = System.Windows.Forms.CheckState.Checked
                        Check611.Visible = True
                    End If
                Else
                    ' With group 62 off, wind becomes the leading action, and
                    ' Option61_CheckedChanged recomputes its factor.
                    Option61.Checked = True
                    Check611.CheckState = System.Windows.Forms.CheckState.Unchecked
                    Check611.Visible = False
                End If
            End If
        Else
            Text61(0).Text = Nothing
            Text61(0).Enabled = False
            Text61(0).BackColor = System.Drawing.ColorTranslator.FromOle(QBColor(7))
            Text61(2).Text = Nothing
            Text61(2).Enabled = False
            Text61(2).BackColor = System.Drawing.ColorTranslator.FromOle(QBColor(7))
            Check611.CheckState = System.Windows.Forms.CheckState.Unchecked
            Check611.Visible = False
            Option61.Enabled = False
            Option61.Visible = False
            ' If wind was leading, the lead passes to group 62 when its indicator Check621 shows
            ' it accompanying.
            If Option61.Checked = True Then
                Option61.Checked = False
                If Check621.CheckState = System.Windows.Forms.CheckState.Checked Then
                    Option62.Checked = True
                End If
            End If
        End If
		If vStartupForm = 0 Then Call Lastfaktor(6)
	End Sub
	
	''' <summary>
	''' Validates every input and shows a message for each failure, not just the first. Only when
	''' all checks pass does it store the entries and open the next form.
	''' </summary>
	Private Sub Command1_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command1.Click
		
		' Holds "J" until any check fails and sets it to "N".
		Dim Antwort As String = "J"
		If IsNumeric(Text1.Text) Then
            ' With Option Strict Off, the text is compared as a number. The accepted height range
            ' is above 0 up to 13.7, so "14" shows errVNElementzuhoch and moves focus back to
            ' Text1.
            If Text1.Text <= 0 Then
                MessageBox.Show(gRes.GetString("errVNElementhoehe"), gAppTitle, MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                Antwort = "N"
            End If
            If Text1.Text > 13.7 Then
                MessageBox.Show(gRes.GetString("errVNElementzuhoch"), gAppTitle, MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                Antwort = "N"
                Text1.Focus()
            End If
        Else
            MessageBox.Show(gRes.GetString("errVNElementhoehe"), gAppTitle, MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            Antwort = "N"
        End If
		
		If IsNumeric(Text3.Text) Then
            If Text3.Text <= 0 Then
                MessageBox.Show(gRes.GetString("errVNElementbreite"), gAppTitle, MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                Antwort = "N"
            End If
        Else
            MessageBox.Show(gRes.GetString("errVNElementbreite"), gAppTitle, MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            Antwort = "N"
        End If
		
		' A checked group whose product label is 0 or negative blocks saving. This covers a
		' missing value or a factor of -1 from LastfaktorEigenAufLast.
		If Check51.CheckState = System.Windows.Forms.CheckState.Checked And Label51(7).Text <= 0 Then
            MessageBox.Show(gRes.GetString("errEigenlast0"), gAppTitle, MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            Antwort = "N"
        End If
		If Check52.CheckState = System.Windows.Forms.CheckState.Checked And Label52(7).Text <= 0 Then
            MessageBox.Show(gRes.GetString("errAuflast0"), gAppTitle, MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            Antwort = "N"
        End If
		If Check61.CheckState = System.Windows.Forms.CheckState.Checked And Label61(9).Text <= 0 Then
            MessageBox.Show(gRes.GetString("errWind0"), gAppTitle, MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            Antwort = "N"
        End If
        If Check62.CheckState = System.Windows.Forms.CheckState.Checked And Label62(9).Text <= 0 Then
            MessageBox.Show(gRes.GetString("errAndere0"), gAppTitle, MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            Antwort = "N"
        End If
		
        ' Row layout in aLastVN: 0 holds dimensions; 1, 2, 5 and 6 hold the groups (column 0
        ' checkbox, 1 radio, 2 indicator, 3 value, 7 factor, 8 or 9 product); 7 holds the two
        ' sums. Activated reads back the same cells.
        If Antwort = "J" Then
            aLastVN(0, 0) = Text1.Text
            aLastVN(0, 2) = Text3.Text
            ' CheckState is stored as its enum value; Activated treats 1 (Checked) as ticked.
            aLastVN(1, 0) = Check51.CheckState
            aLastVN(1, 3) = Text51(0).Text
            aLastVN(1, 7) = Text51(2).Text
            aLastVN(1, 8) = Label51(7).Text
            aLastVN(2, 0) = Check52.CheckState
            aLastVN(2, 3) = Text52(0).Text
            aLastVN(2, 7) = Text52(2).Text
            aLastVN(2, 8) = Label52(7).Text
            aLastVN(5, 0) = Check62.CheckState
            aLastVN(5, 1) = Option62.Checked
            aLastVN(5, 2) = Check621.CheckState
            aLastVN(5, 3) = Text62(0).Text
            aLastVN(5, 7) = Text62(2).Text
            aLastVN(5, 9) = Label62(9).Text
            aLastVN(6, 0) = Check61.CheckState
            aLastVN(6, 1) = Option61.Checked
            aLastVN(6, 2) = Check611.CheckState
            aLastVN(6, 3) = Text61(0).Text
            aLastVN(6, 7) = Text61(2).Text
            aLastVN(6, 9) = Label61(9).Text
            aLastVN(7, 7) = Label56(1).Text
            aLastVN(7, 9) = Label63(1).Text

            ' Example: under EN_D with both groups 62 and 61 checked, vKled goes 1, then 2, then
            ' 4. With only group 62 it ends at 2, and with neither it stays 1. SIA leaves vKled
            ' untouched.
            If vNorm = "EN_D" Or vNorm = "EN_UK" Or vNorm = "EN_F" Then
                vKled = 1
                If vKledAndere > vKled And Check62.CheckState = System.Windows.Forms.CheckState.Checked Then vKled = vKledAndere
                If vKledWind > vKled And Check61.CheckState = System.Windows.Forms.CheckState.Checked Then vKled = vKledWind
            End If
            ' A norm not listed opens no form, yet the form still closes.
            Select Case vNorm
                Case "SIA"
                    Form4.Show()
                Case "EN_D", "EN_UK", "EN_F"
                    Form28.Show()
            End Select
            Me.Close()
        End If
	End Sub
	
	''' <summary>
	''' Cancels: clears Bauteil, resets Form1 and shows it again without storing anything in
	''' aLastVN.
	''' </summary>
	Private Sub Command2_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command2.Click
		
		Bauteil = Nothing
		Form1.Zuruecksetzen()
		Form1.Visible = True
		Me.Close()
	End Sub
	
	''' <summary>
	''' Sets defaults with vStartupForm = 1 so the CheckStateChanged handlers only toggle fields and
	''' do not compute factors.
	''' </summary>
	Private Sub Form34_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
		
		vStartupForm = 1
		
		Check51.CheckState = System.Windows.Forms.CheckState.Unchecked
		Check52.CheckState = System.Windows.Forms.CheckState.Unchecked
		
		Check62.CheckState = System.Windows.Forms.CheckState.Unchecked
		Option62.Visible = False
		Check621.CheckState = System.Windows.Forms.CheckState.Unchecked
		Check621.Visible = False
		
		' Wind is on by default. Checking it here runs Check61_CheckStateChanged's startup branch,
		' which enables its boxes and radio button.
		Check61.CheckState = System.Windows.Forms.CheckState.Checked
		Option61.Visible = True
		Check611.CheckState = System.Windows.Forms.CheckState.Unchecked
		Check611.Visible = False
		
		' These values feed vKled in Command1_Click.
		vKledAndere = 2
		vKledWind = 4
		vKled = 1
		' From here on, user edits trigger factor and total recalculation.
		vStartupForm = 0
		
		' Lastfaktor passes this shared load case to the factor functions.
		Lastfall = "Tragsicherheit"
	End Sub
	
	''' <summary>
	''' Runs on every activation. On the first one, stored entries in aLastVN replace the defaults
	''' from Load.
	''' </summary>
	Private Sub Form34_Activated(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Activated
		If IsInitializing Then Exit Sub
		
		' Keeps the restore below from triggering per-field recalculation; the four Lastfaktor
		' calls at the end do it once.
		vStartupForm = 1
		
		'Sprachauswahl
		Select Case vSprache
			Case "d"
			Case "f"
			Case "e"
		End Select
		
        ' The window title depends on the norm. A norm not listed keeps the existing title.
        Select Case vNorm
            Case "SIA"
                Me.Text = gRes.GetString("errVNLasteingSIA")
            Case "EN_D"
                Me.Text = gRes.GetString("errVNLasteingD")
            Case "EN_UK"
                Me.Text = gRes.GetString("errVNLasteingUK")
            Case "EN_F"
                Me.Text = gRes.GetString("errVNLasteingF")
        End Select

        ' Restores only when aLastVN has been filled by an earlier OK. The flag stops a later
        ' activation, for example after a message box, from overwriting edits.
        If Not IsNothing(aLastVN(0, 0)) And Not bEingabenGeholt Then
            bEingabenGeholt = True
            Text1.Text = aLastVN(0, 0).ToString
            Text3.Text = aLastVN(0, 2).ToString
            ' CInt of the stored CheckState is 1 for Checked, so any other stored value restores
            ' as unchecked.
            Check51.CheckState = IIf(CInt(aLastVN(1, 0)) = 1, System.Windows.Forms.CheckState.Checked, System.Windows.Forms.CheckState.Unchecked)
            Text51(0).Text = aLastVN(1, 3).ToString
            Text51(2).Text = aLastVN(1, 7).ToString
            Label51(7).Text = aLastVN(1, 8).ToString
            Check52.CheckState = IIf(CInt(aLastVN(2, 0)) = 1, System.Windows.Forms.CheckState.Checked, System.Windows.Forms.CheckState.Unchecked)
            Text52(0).Text = aLastVN(2, 3).ToString
            Text52(2).Text = aLastVN(2, 7).ToString
            Label52(7).Text = aLastVN(2, 8).ToString
            Check62.CheckState = IIf(CInt(aLastVN(5, 0)) = 1, System.Windows.Forms.CheckState.Checked, System.Windows.Forms.CheckState.Unchecked)
            Option62.Checked = IIf(CBool(aLastVN(5, 1)), True, False)
            Check621.CheckState = IIf(CInt(aLastVN(5, 2)) = 1, System.Windows.Forms.CheckState.Checked, System.Windows.Forms.CheckState.Unchecked)
            Text62(0).Text = aLastVN(5, 3).ToString
            Text62(2).Text = aLastVN(5, 7).ToString
            Label62(9).Text = aLastVN(5, 9).ToString
            Check61.CheckState = IIf(CInt(aLastVN(6, 0)) = 1, System.Windows.Forms.CheckState.Checked, System.Windows.Forms.CheckState.Unchecked)
            Option61.Checked = IIf(CBool(aLastVN(6, 1)), True, False)
            Check611.CheckState = IIf(CInt(aLastVN(6, 2)) = 1, System.Windows.Forms.CheckState.Checked, System.Windows.Forms.CheckState.Unchecked)
            Text61(0).Text = aLastVN(6, 3).ToString
            Text61(2).Text = aLastVN(6, 7).ToString
            Label61(9).Text = aLastVN(6, 9).ToString
            Label56(1).Text = aLastVN(7, 7).ToString
            Label63(1).Text = aLastVN(7, 9).ToString

            ' Factors are rebuilt from the current norm and Lastfall rather than taken from
            ' aLastVN, so a changed norm yields fresh factors. Each call ends in Lastrechnung.
            Call Lastfaktor(1)
            Call Lastfaktor(2)
            Call Lastfaktor(5)
            Call Lastfaktor(6)
        End If
		
		vStartupForm = 0
	End Sub
	
	
	''' <summary>
	''' Writes the factor for one group (1, 2, 5 or 6) into its Text(2) box, leaving the box empty
	''' when the group is unchecked, then recomputes the products and sums. Example: SIA,
	''' Tragsicherheit and wind leading give LastfaktorWind(True) = 1.5, shown as "1.50".
	''' </summary>
	Private Sub Lastfaktor(ByRef Einwirkung As Integer)
        ' Writing a factor box raises that group's TextChanged and can cascade through other
        ' handlers. This static flag makes any nested Lastfaktor call return at once, without its
        ' own Lastrechnung.
        Static eiLastfaktor As Boolean
        If eiLastfaktor Then
            Exit Sub
        End If
        eiLastfaktor = True
		Select Case Einwirkung
			Case 1
                If Check51.CheckState = System.Windows.Forms.CheckState.Checked Then
                    Text51(2).Text = FormatNumber(LastfaktorEigenAufLast(Lastfall), 2, TriState.UseDefault, TriState.UseDefault, TriState.True)
                Else
                    Text51(2).Text = Nothing
                End If
				
			Case 2
                If Check52.CheckState = System.Windows.Forms.CheckState.Checked Then
                    Text52(2).Text = FormatNumber(LastfaktorEigenAufLast(Lastfall), 2, TriState.UseDefault, TriState.UseDefault, TriState.True)
                Else
                    Text52(2).Text = Nothing
                End If
				
			Case 5
                If Check62.CheckState = System.Windows.Forms.CheckState.Checked Then
                    ' The radio button decides whether the leading or the accompanying factor
                    ' applies. For EN_D Tragsicherheit, wind gets 1.5 when leading and 0.9 when
                    ' accompanying.
                    If Option62.Checked = True Then
                        Text62(2).Text = FormatNumber(LastfaktorAndere(True, Lastfall), 2, TriState.UseDefault, TriState.UseDefault, TriState.True)
                    Else
                        Text62(2).Text = FormatNumber(LastfaktorAndere(False, Lastfall), 2, TriState.UseDefault, TriState.UseDefault, TriState.True)
                    End If
                Else
                    Text62(2).Text = Nothing
                End If
				
			Case 6
                If Check61.CheckState = System.Windows.Forms.CheckState.Checked Then
                    If Option61.Checked = True Then
                        Text61(2).Text = FormatNumber(LastfaktorWind(True, Lastfall), 2, TriState.UseDefault, TriState.UseDefault, TriState.True)
                    Else
                        Text61(2).Text = FormatNumber(LastfaktorWind(False, Lastfall), 2, TriState.UseDefault, TriState.UseDefault, TriState.True)
                    End If
                Else
                    Text61(2).Text = Nothing
                End If
		End Select
        eiLastfaktor = False
		' Runs after the flag is cleared, so the totals always reflect the factor just written.
		Call Lastrechnung()
	End Sub
	
	''' <summary>
	''' Recomputes each group's product of value box (0) and factor box (2), then the two sums.
	''' Example: 3 × 0.80 = 2.40 for group 51 and 1.00 for group 52 give Label56(1) = 3.40.
	''' </summary>
	Private Sub Lastrechnung()
		
        ' An empty or non-numeric box gives a product of 0.00 instead of an error.
        If IsNumeric(Text51(0).Text) And IsNumeric(Text51(2).Text) Then
            Label51(7).Text = FormatNumber(CDbl(Text51(0).Text) * CDbl(Text51(2).Text), 2, TriState.UseDefault, TriState.UseDefault, TriState.True)
        Else
            Label51(7).Text = FormatNumber(0, 2, TriState.UseDefault, TriState.UseDefault, TriState.True)
        End If
        If IsNumeric(Text52(0).Text) And IsNumeric(Text52(2).Text) Then
            Label52(7).Text = FormatNumber(CDbl(Text52(0).Text) * CDbl(Text52(2).Text), 2, TriState.UseDefault, TriState.UseDefault, TriState.True)
        Else
            Label52(7).Text = FormatNumber(0, 2, TriState.UseDefault, TriState.UseDefault, TriState.True)
        End If
        If IsNumeric(Text61(0).Text) And IsNumeric(Text61(2).Text) Then
            Label61(9).Text = FormatNumber(CDbl(Text61(0).Text) * CDbl(Text61(2).Text), 2, TriState.UseDefault, TriState.UseDefault, TriState.True)
        Else
            Label61(9).Text = FormatNumber(0, 2, TriState.UseDefault, TriState.UseDefault, TriState.True)
        End If
        If IsNumeric(Text62(0).Text) And IsNumeric(Text62(2).Text) Then
            Label62(9).Text = FormatNumber(CDbl(Text62(0).Text) * CDbl(Text62(2).Text), 2, TriState.UseDefault, TriState.UseDefault, TriState.True)
        Else
            Label62(9).Text = FormatNumber(0, 2, TriState.UseDefault, TriState.UseDefault, TriState.True)
        End If
        ' CDbl reads back the formatted label texts, so the labels must always hold numbers, which
        ' the Else branches ensure.
        Label56(1).Text = FormatNumber(CDbl(Label51(7).Text) + CDbl(Label52(7).Text), 2, TriState.UseDefault, TriState.UseDefault, TriState.True)
        Label63(1).Text = FormatNumber(CDbl(Label61(9).Text) + CDbl(Label62(9).Text), 2, TriState.UseDefault, TriState.UseDefault, TriState.True)
	End Sub
	
	''' <summary>
	''' Makes group 62 the leading action, turns wind into accompanying when wind is checked, and
	''' recomputes both factors.
	''' </summary>
	Private Sub Option62_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Option62.CheckedChanged
		If IsInitializing Then Exit Sub
        ' The event also fires on deselection; only a newly selected button acts.
        If CType(eventSender, System.Windows.Forms.RadioButton).Checked Then
            If Option62.Checked = True Then
                Check621.CheckState = System.Windows.Forms.CheckState.Unchecked
                Check621.Visible = False
                If Check61.CheckState = System.Windows.Forms.CheckState.Checked Then
                    Check611.Visible = True
                    Check611.CheckState = System.Windows.Forms.CheckState.Checked
                    Check611.Enabled = False
                    ' Clearing Option61 raises Option61_CheckedChanged, which does nothing because
                    ' its sender is then unchecked.
                    Option61.Checked = False
                End If
                vLeiteinwauswahl = 6
            End If
            ' Both groups are refreshed because their leading and accompanying roles have swapped.
            Call Lastfaktor(5)
            Call Lastfaktor(6)
        End If
	End Sub
	
	''' <summary>
	''' Mirror of Option62_CheckedChanged: wind becomes leading, and group 62 becomes accompanying
	''' when it is checked.
	''' </summary>
	Private Sub Option61_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Option61.CheckedChanged
		If IsInitializing Then Exit Sub
        If CType(eventSender, System.Windows.Forms.RadioButton).Checked Then
            If Option61.Checked = True Then
                Check611.CheckState = System.Windows.Forms.CheckState.Unchecked
                Check611.Visible = False
                If Check62.CheckState = System.Windows.Forms.CheckState.Checked Then
                    Check621.Visible = True
                    Check621.CheckState = System.Windows.Forms.CheckState.Checked
                    Check621.Enabled = False
                    Option62.Checked = False
                End If
                vLeiteinwauswahl = 5
            End If
            Call Lastfaktor(5)
            Call Lastfaktor(6)
        End If
	End Sub
	
	''' <summary>
	''' Returns the factor for groups 51 and 52 by norm, then Lastfall, and for some cases by the
	''' shared Nachweis.
	''' </summary>
	Public Function LastfaktorEigenAufLast(ByRef FaktorLastfall As String) As Double 'Faktoren für die Eigenlasten als Hauptlast
		
        ' Stays -1 when no case matches. For example, EN_D "selten" with a Nachweis other than the
        ' two listed returns -1. Lastfaktor then shows "-1.00", and Command1_Click rejects the
        ' resulting negative product.
        LastfaktorEigenAufLast = -1
        Select Case vNorm
            Case "SIA"
                Select Case FaktorLastfall
                    Case "Tragsicherheit" 'SIA 260, Annex D, Tabelle D.2a
                        LastfaktorEigenAufLast = 0.8
                    Case "selten" 'Die Lasteinwirkungen sind die gleichen (Dimensionierende für die Volumetrische Quellung nach Norm) wie im Fall für die Tragsicherheit
                        LastfaktorEigenAufLast = 0.8
                    Case "häufig" 'Sonderfall: Lastfall gilt nicht für Temperaturdeformationen, Setzungen und dergleichen.
                        Select Case Nachweis
                            Case "duktile Einbauten"
                                LastfaktorEigenAufLast = 0.8
                            Case "keine Einbauten" 'der Lastfaktor ist eigentlich ungültig (-1). Passt aber so für das Programm.
                                LastfaktorEigenAufLast = 0
                            Case "Komfort" 'der Lastfaktor ist eigentlich ungültig (-1). Passt aber so für das Programm.
                                LastfaktorEigenAufLast = 0
                        End Select
                    Case "quasi-ständig" 'Die Lasteinwirkungen sind die gleichen wie für den seltenen Lastfall
                        LastfaktorEigenAufLast = 0.8
                End Select
            Case "EN_D"
                Select Case FaktorLastfall
                    Case "Tragsicherheit" 'EN1991-1-1
                        LastfaktorEigenAufLast = 0.9
                    Case "selten"
                        Select Case Nachweis
                            Case "spröde Einbauten"
                                LastfaktorEigenAufLast = 0.9
                            Case "keine Einbauten" 'der Lastfaktor ist eigentlich ungültig (-1). Passt aber so für das Programm.
                                LastfaktorEigenAufLast = 0
                        End Select
                    Case "häufig"
                        LastfaktorEigenAufLast = 0
                    Case "quasi-ständig"
                        LastfaktorEigenAufLast = 0.9
                End Select
            Case "EN_UK"
                Select Case FaktorLastfall
                    Case "Tragsicherheit" 'EN1991-1-2, NA.2.4.1(P); Hinweis: Die EN1990 sieht ein kG-,j,sup von 1.1 vor und erlaubt eine Reduktion auf 1.0. Die NA erlaubt keine Reduktion.
                        LastfaktorEigenAufLast = 1
                    Case "selten"
                        LastfaktorEigenAufLast = 1
                    Case "häufig" 'der Lastfaktor ist eigentlich ungültig (-1). Passt aber so für das Programm.
                        LastfaktorEigenAufLast = 0
                    Case "quasi-ständig"
                        LastfaktorEigenAufLast = 1
                End Select
            Case "EN_F"
                Select Case FaktorLastfall
                    Case "Tragsicherheit"
                        LastfaktorEigenAufLast = 1
                    Case "selten" 'der Lastfaktor ist eigentlich ungültig (-1). Passt aber so für das Programm.
                        LastfaktorEigenAufLast = 0
                    Case "häufig" 'der Lastfaktor ist eigentlich ungültig (-1). Passt aber so für das Programm.
                        LastfaktorEigenAufLast = 0
                    Case "quasi-ständig"
                        LastfaktorEigenAufLast = 1
                End Select
        End Select
	End Function
	
	''' <summary>
	''' Returns the factor for group 62: 1.5 under Tragsicherheit, otherwise 1. The one exception is
	''' SIA Tragsicherheit, where an accompanying action gets 1 instead of 1.5. The result is boxed
	''' as Object.
	''' </summary>
	Public Function LastfaktorAndere(ByRef Leiteinwirkung As Boolean, ByRef FaktorLastfall As String) As Object 'Faktoren für die Lasten, die nicht in der Kombinationsregel gegenübergestellt sind
		
		
        Select Case vNorm
            Case "SIA"
                If FaktorLastfall = "Tragsicherheit" Then 'Tabelle 5
                    vLeiteinw = 1.5
                    vBegleiteinw = 1
                Else
                    vLeiteinw = 1
                    vBegleiteinw = 1
                End If
            Case "EN_D"
                If FaktorLastfall = "Tragsicherheit" Then
                    vLeiteinw = 1.5
                    vBegleiteinw = 1.5
                Else
                    vLeiteinw = 1
                    vBegleiteinw = 1
                End If
            Case "EN_UK", "EN_F"
                If FaktorLastfall = "Tragsicherheit" Then
                    vLeiteinw = 1.5
                    vBegleiteinw = 1.5
                Else
                    vLeiteinw = 1
                    vBegleiteinw = 1
                End If
        End Select
		
        ' Leiteinwirkung comes from Option62.Checked in Lastfaktor.
        If Leiteinwirkung Then
            LastfaktorAndere = vLeiteinw
        Else
            LastfaktorAndere = vBegleiteinw
        End If
		' The reset means an unmatched norm on the next call returns 0 instead of a stale factor.
		vLeiteinw = 0
		vBegleiteinw = 0
	End Function
	
	''' <summary>
	''' Returns the wind factor for the norm and Lastfall, choosing the leading or accompanying
	''' value. An unmatched Lastfall or norm returns 0, because the shared scratch values were reset
	''' by the previous call.
	''' </summary>
	Function LastfaktorWind(ByRef Leiteinwirkung As Boolean, ByRef FaktorLastfall As String) As Object
		
		Select Case vNorm
			Case "SIA"
				Select Case FaktorLastfall
					Case "Tragsicherheit"
						vLeiteinw = 1.5
                        vBegleiteinw = 0.6
                    Case "selten" 'Tabelle 6
						vLeiteinw = 1
                        vBegleiteinw = 0.6
                    Case "häufig"
                        vLeiteinw = 0.5
                        vBegleiteinw = 0
                    Case "quasi-ständig"
                        vLeiteinw = 0
                        vBegleiteinw = 0
                End Select
			Case "EN_D" 'EN1990 + NA für die Kombinationsregeln Basic, StR und GeoF/CbR
				Select Case FaktorLastfall
					Case "Tragsicherheit"
                        vLeiteinw = 1.5
                        ' Accompanying wind under EN_D Tragsicherheit is 1.5 × 0.6 = 0.9.
                        vBegleiteinw = 1.5 * 0.6
                    Case "selten"
                        vLeiteinw = 1
                        vBegleiteinw = 0.6
                    Case "häufig"
                        vLeiteinw = 0.5
                        vBegleiteinw = 0
                    Case "quasi-ständig"
                        vLeiteinw = 0
                        vBegleiteinw = 0
                End Select
            Case "EN_UK", "EN_F"
                Select Case FaktorLastfall
                    Case "Tragsicherheit"
                        vLeiteinw = 1.5
                        vBegleiteinw = 0.75
                    Case "selten"
                        vLeiteinw = 1
                        vBegleiteinw = 0.5
                    Case "häufig"
                        vLeiteinw = 0.2
                        vBegleiteinw = 0
                    Case "quasi-ständig"
                        vLeiteinw = 0
                        vBegleiteinw = 0
                End Select
		End Select
		
		' Clamps to 0 so a negative factor is never returned.
		If vLeiteinw < 0 Then vLeiteinw = 0
        If vBegleiteinw < 0 Then vBegleiteinw = 0
        If Leiteinwirkung Then
            LastfaktorWind = vLeiteinw
        Else
            LastfaktorWind = vBegleiteinw
        End If
        vLeiteinw = 0
        vBegleiteinw = 0

    End Function
	
	''' <summary>
	''' Accepts only numeric text: a non-numeric entry reverts to the last accepted text, so typing
	''' "2.5x" restores "2.5". An emptied box becomes a selected "0", which the next keystroke
	''' replaces.
	''' </summary>
	Private Sub Text1_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Text1.TextChanged
		Static eiText1 As Boolean
		Static sText1 As String
		'Prüft, ob der eingegebene Text Numeric ist
		If IsInitializing Then Exit Sub
        ' Assigning Text1.Text below raises this event again; the static flag ignores that nested
        ' call.
        If eiText1 Then Exit Sub
        eiText1 = True
        If Len(Text1.Text) = 0 Or IsNumeric(Text1.Text) Then
            sText1 = Text1.Text
        Else
            Text1.Text = sText1
        End If
        If Len(Text1.Text) = 0 Then
            Text1.Text = "0"
            Text1.SelectionStart = 0
            Text1.SelectionLength = 1
        End If
        eiText1 = False
        ' Kept for the next call, so a later non-numeric entry is reset to this text.
        sText1 = Text1.Text
        ' Lastrechnung does not read Text1, so this only refreshes the products and sums.
        If vStartupForm = 0 Then Call Lastrechnung()
	End Sub
	
	''' <summary>
	''' Same numeric guard as Text1_TextChanged, without any recalculation.
	''' </summary>
	Private Sub Text3_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Text3.TextChanged
		Static eiText3 As Boolean
		Static sText3 As String
		'Prüft, ob der eingegebene Text Numeric ist
		If IsInitializing Then Exit Sub
		If eiText3 Then Exit Sub
		eiText3 = True
		If Len(Text3.Text) = 0 Or IsNumeric(Text3.Text) Then
            sText3 = Text3.Text
        Else
            Text3.Text = sText3
        End If
		If Len(Text3.Text) = 0 Then
			Text3.Text = "0"
			Text3.SelectionStart = 0
			Text3.SelectionLength = 1
		End If
		eiText3 = False
		sText3 = Text3.Text
	End Sub
	
	''' <summary>
	''' Numeric guard shared by both boxes of group 51. An edited value recomputes the factor, and
	''' an edited factor only recomputes the product.
	''' </summary>
	Private Sub Text51_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Text51.TextChanged
		Static eiText51 As Boolean
		' Keeps the last accepted text per box, indexed by the control-array index.
		Static sText51(2) As String
		'Prüft, ob der eingegebene Text Numeric ist
		If IsInitializing Then Exit Sub
		' GetIndex picks out which box of the array raised the event, 0 for the value or 2 for the
		' factor.
		Dim Index As Short = Text51.GetIndex(eventSender)
        If eiText51 Then Exit Sub
        eiText51 = True
        If Len(Text51(Index).Text) = 0 Or IsNumeric(Text51(Index).Text) Then
            sText51(Index) = Text51(Index).Text
        Else
            Text51(Index).Text = sText51(Index)
        End If
        If Len(Text51(Index).Text) = 0 Then
            Text51(Index).Text = "0"
            Text51(Index).SelectionStart = 0
            Text51(Index).SelectionLength = 1
        End If
        eiText51 = False
        sText51(Index) = Text51(Index).Text
        If vStartupForm = 0 Then
            ' A factor typed into Text51(2) lasts only until the value in Text51(0) changes,
            ' because this call rewrites the factor. Skipping it for index 2 stops Lastfaktor's
            ' own write from rewriting the factor again.
            If Not Index = 2 Then Call Lastfaktor(1)
            Call Lastrechnung()
        End If
    End Sub
	
	''' <summary>
	''' Same as Text51_TextChanged, for group 52 with Lastfaktor(2).
	''' </summary>
	Private Sub Text52_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Text52.TextChanged
		Static eiText52 As Boolean
		Static sText52(2) As String
		'Prüft, ob der eingegebene Text Numeric ist
		If IsInitializing Then Exit Sub
		Dim Index As Short = Text52.GetIndex(eventSender)
		If eiText52 Then Exit Sub
		eiText52 = True
		If Len(Text52(Index).Text) = 0 Or IsNumeric(Text52(Index).Text) Then
            sText52(Index) = Text52(Index).Text
        Else
            Text52(Index).Text = sText52(Index)
        End If
		If Len(Text52(Index).Text) = 0 Then
			Text52(Index).Text = "0"
			Text52(Index).SelectionStart = 0
			Text52(Index).SelectionLength = 1
		End If
		eiText52 = False
		sText52(Index) = Text52(Index).Text
		If vStartupForm = 0 Then
			If Not Index = 2 Then Call Lastfaktor(2)
			Call Lastrechnung()
		End If
	End Sub
	
	''' <summary>
	''' Same as Text51_TextChanged, for the wind group with Lastfaktor(6).
	''' </summary>
	Private Sub Text61_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Text61.TextChanged
		Static eiText61 As Boolean
		Static sText61(2) As String
		'Prüft, ob der eingegebene Text Numeric ist
		If IsInitializing Then Exit Sub
		Dim Index As Short = Text61.GetIndex(eventSender)
        If eiText61 Then Exit Sub
        eiText61 = True
        If Len(Text61(Index).Text) = 0 Or IsNumeric(Text61(Index).Text) Then
            sText61(Index) = Text61(Index).Text
        Else
            Text61(Index).Text = sText61(Index)
        End If
        If Len(Text61(Index).Text) = 0 Then
            Text61(Index).Text = "0"
            Text61(Index).SelectionStart = 0
            Text61(Index).SelectionLength = 1
        End If
        eiText61 = False
        sText61(Index) = Text61(Index).Text
        If vStartupForm = 0 Then
            If Not Index = 2 Then Call Lastfaktor(6)
            Call Lastrechnung()
        End If
    End Sub
	
	''' <summary>
	''' Same as Text51_TextChanged, for group 62 with Lastfaktor(5).
	''' </summary>
	Private Sub Text62_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Text62.TextChanged
		Static eiText62 As Boolean
		Static sText62(2) As String
		'Prüft, ob der eingegebene Text Numeric ist
		If IsInitializing Then Exit Sub
		Dim Index As Short = Text62.GetIndex(eventSender)
		If eiText62 Then Exit Sub
		eiText62 = True
		If Len(Text62(Index).Text) = 0 Or IsNumeric(Text62(Index).Text) Then
            sText62(Index) = Text62(Index).Text
        Else
            Text62(Index).Text = sText62(Index)
        End If
		If Len(Text62(Index).Text) = 0 Then
			Text62(Index).Text = "0"
			Text62(Index).SelectionStart = 0
			Text62(Index).SelectionLength = 1
		End If
		eiText62 = False
		sText62(Index) = Text62(Index).Text
		If vStartupForm = 0 Then
			If Not Index = 2 Then Call Lastfaktor(5)
			Call Lastrechnung()
		End If
	End Sub
End Class
