' Runs a load-type input dialog in which six check boxes each switch a row of text fields on or
' off, greying and clearing the row when it is off. For rows 53, 54, 55 and 61, an option button
' marks one row as the leading row, and that row's secondary check box marks the other active
' rows. Each handler returns at once while IsInitializing is set. Most handlers call Lastfaktor
' with their row number only when vStartupForm is 0; when vStartupForm is 1, the option state
' already on the form is kept and only the secondary box's visibility follows it. Command1
' validates geometry and load totals, copies everything into aLastMN, sets vKled for the EN norms
' and opens the next form, while Command2 drops Bauteil and returns to Form1.
Option Strict Off
Option Explicit On
Partial Friend Class Form32
	Inherits System.Windows.Forms.Form
	'Ausbildung der Eingabemaske

	Private WithEvents Line4 As Microsoft.VisualBasic.PowerPacks.LineShape
	Private WithEvents Line3 As Microsoft.VisualBasic.PowerPacks.LineShape
	Private WithEvents Line1 As Microsoft.VisualBasic.PowerPacks.LineShape
	Private WithEvents Line2 As Microsoft.VisualBasic.PowerPacks.LineShape
	Private WithEvents ShapeContainer1 As Microsoft.VisualBasic.PowerPacks.ShapeContainer
	
	'Definition von Modul-Variablen
	
	Private Sub Check51_CheckStateChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Check51.CheckStateChanged
		
        ' Returning while IsInitializing is set keeps check states assigned during setup from
        ' clearing fields or calling Lastfaktor.
        If IsInitializing Then Exit Sub
		
        ' Checked enables the three fields on a white background (QBColor 15). Unchecked clears
        ' their text, disables them on grey (QBColor 7) and resets the row result Label51(3) to
        ' zero with two decimals and digit grouping.
        If Check51.CheckState = System.Windows.Forms.CheckState.Checked Then 'anklicken-Zelle aktivieren
            For i As Short = 0 To 2
                Text51(i).Enabled = True
                Text51(i).BackColor = System.Drawing.ColorTranslator.FromOle(QBColor(15))
            Next i

        Else 'deaktivieren
            For i As Short = 0 To 2
                Text51(i).Text = vbNullString
                Text51(i).Enabled = False
                Text51(i).BackColor = System.Drawing.ColorTranslator.FromOle(QBColor(7))
            Next i
            Label51(3).Text = FormatNumber(0, 2, , , TriState.True)
        End If

        ' Lastfaktor runs with row number 1 only when vStartupForm is 0; for any other value the
        ' row stays as set above.
        If vStartupForm = 0 Then Call Lastfaktor(1)
        
	End Sub
	
    ''' <summary>
    ''' Same pattern as Check51, acting on Text52, Label52(3) and row number 2.
    ''' </summary>
    Private Sub Check52_CheckStateChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Check52.CheckStateChanged
		
        If IsInitializing Then Exit Sub
		
        If Check52.CheckState = System.Windows.Forms.CheckState.Checked Then 'anklicken-Zelle aktivieren
            For i As Short = 0 To 2
                Text52(i).Enabled = True
                Text52(i).BackColor = System.Drawing.ColorTranslator.FromOle(QBColor(15))
            Next i
        Else 'deaktivieren
            For i As Short = 0 To 2
                Text52(i).Text = vbNullString
                Text52(i).Enabled = False
                Text52(i).BackColor = System.Drawing.ColorTranslator.FromOle(QBColor(7))
            Next i
            Label52(3).Text = FormatNumber(0, 2, , , TriState.True)
        End If

        If vStartupForm = 0 Then Call Lastfaktor(2)
        
	End Sub
	
	Private Sub Check53_CheckStateChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Check53.CheckStateChanged
		
        If IsInitializing Then Exit Sub
		
        If Check53.CheckState = System.Windows.Forms.CheckState.Checked Then 'anklicken-Zelle aktivieren
            For i As Short = 0 To 2
                Text53(i).Enabled = True
                Text53(i).BackColor = System.Drawing.ColorTranslator.FromOle(QBColor(15))
            Next i
            Combo53.Enabled = True
            Combo53.BackColor = System.Drawing.ColorTranslator.FromOle(QBColor(15))
            Option53.Enabled = True
            Option53.Visible = True
            ' Check531 is disabled in both branches, so the user never ticks it directly; only
            ' code in these handlers sets its state.
            Check531.Enabled = False

            ' With vStartupForm 1 the current option is kept, and Check531 is shown only when row
            ' 53 is not the leading row.
            If vStartupForm = 1 Then
                If Option53.Checked Then Check531.Visible = False Else Check531.Visible = True
            Else
                ' If rows 54, 55 or 61 are active and one of them holds the option, row 53 joins
                ' as a non-leading row: Option53 is cleared and Check531 is ticked and shown. If
                ' none of those rows is active, row 53 becomes leading. If some are active but
                ' none holds the option, nothing changes. Example: rows 54 and 61 checked with
                ' Option54 set gives Option53 False and Check531 Checked.
                If Check54.CheckState = System.Windows.Forms.CheckState.Checked Or Check55.CheckState = System.Windows.Forms.CheckState.Checked Or Check61.CheckState = System.Windows.Forms.CheckState.Checked Then
                    If Option54.Checked Or Option55.Checked Or Option61.Checked Then
                        Option53.Checked = False
                        Check531.CheckState = System.Windows.Forms.CheckState.Checked : Check531.Visible = True
                    End If
                Else
                    Option53.Checked = True
                    Check531.CheckState = System.Windows.Forms.CheckState.Unchecked
                    Check531.Visible = False
                End If
            End If
        Else 'deaktivieren
            For i As Short = 0 To 2
                Text53(i).Text = vbNullString
                Text53(i).Enabled = False
                Text53(i).BackColor = System.Drawing.ColorTranslator.FromOle(QBColor(7))
            Next i
            Combo53.Enabled = False
            Combo53.BackColor = System.Drawing.ColorTranslator.FromOle(QBColor(7))
            ' The disabled combo shows the resource text errMNKatauswahl instead of a selection.
            Combo53.Text = gRes.GetString("errMNKatauswahl")
            Check531.CheckState = System.Windows.Forms.CheckState.Unchecked
            Check531.Visible = False
            Option53.Enabled = False
            Option53.Visible = False
            ' When row 53 held the option, the option passes to the first remaining row whose
            ' secondary box is ticked, tried in order 61, 54, 55. If none is ticked, no row keeps
            ' the option.
            If Option53.Checked Then
                Option53.Checked = False
                If Check611.CheckState = System.Windows.Forms.CheckState.Checked Then
                    Option61.Checked = True
                Else
                    If Check541.CheckState = System.Windows.Forms.CheckState.Checked Then
                        Option54.Checked = True
                    Else
                        If Check551.CheckState = System.Windows.Forms.CheckState.Checked Then Option55.Checked = True
                    End If
                End If
            End If
            Label53(3).Text = FormatNumber(0, 2, , , TriState.True)
        End If

        If vStartupForm = 0 Then Call Lastfaktor(3)
        
	End Sub
	
	Private Sub Check54_CheckStateChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Check54.CheckStateChanged
		
        If IsInitializing Then Exit Sub
		
        If Check54.CheckState = System.Windows.Forms.CheckState.Checked Then 'anklicken-Zelle aktivieren
            ' Row 54 has four fields; Text54(3) is later stored in column 10 of aLastMN.
            For i As Short = 0 To 3
                Text54(i).Enabled = True
                Text54(i).BackColor = System.Drawing.ColorTranslator.FromOle(QBColor(15))
            Next i
            Option54.Enabled = True
            Option54.Visible = True
            Check541.Enabled = False

            If vStartupForm = 1 Then
                If Option54.Checked Then Check541.Visible = False Else Check541.Visible = True
            Else
                ' Same rule as for row 53, checking rows 53, 55 and 61 instead.
                If Check53.CheckState = System.Windows.Forms.CheckState.Checked Or Check55.CheckState = System.Windows.Forms.CheckState.Checked Or Check61.CheckState = System.Windows.Forms.CheckState.Checked Then
                    If Option53.Checked Or Option55.Checked Or Option61.Checked Then
                        Option54.Checked = False
                        Check541.CheckState = System.Windows.Forms.CheckState.Checked : Check541.Visible = True
                    End If
                Else
                    Option54.Checked = True
                    Check541.CheckState = System.Windows.Forms.CheckState.Unchecked
                    Check541.Visible = False
                End If
            End If
        Else 'deaktivieren
            For i As Short = 0 To 3
                Text54(i).Text = vbNullString
                Text54(i).Enabled = False
                Text54(i).BackColor = System.Drawing.ColorTranslator.FromOle(QBColor(7))
            Next i
            Check541.CheckState = System.Windows.Forms.CheckState.Unchecked
            Check541.Visible = False
            Option54.Enabled = False
            Option54.Visible = False
            ' Handing on the leading option here tries rows 61, 53 and 55 in that order.
            If Option54.Checked Then
                Option54.Checked = False
                If Check611.CheckState = System.Windows.Forms.CheckState.Checked Then
                    Option61.Checked = True
                Else
                    If Check531.CheckState = System.Windows.Forms.CheckState.Checked Then
                        Option53.Checked = True
                    Else
                        If Check551.CheckState = System.Windows.Forms.CheckState.Checked Then Option55.Checked = True
                    End If
                End If
            End If
            Label54(3).Text = FormatNumber(0, 2, , , TriState.True)
        End If
		
	End Sub
	''' <summary>
	''' Re-entry guard for Check541_CheckStateChanged; it is True only while that handler's
	''' Lastfaktor(4) call runs.
	''' </summary>
	Dim ba As Boolean
	
    Private Sub Check541_CheckStateChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Check541.CheckStateChanged
		
        If IsInitializing Then Exit Sub

        ' A CheckStateChanged raised on Check541 during Lastfaktor(4) returns here at once instead
        ' of calling Lastfaktor(4) again. Unlike the other rows, this call happens whatever the
        ' value of vStartupForm.
        If ba Then Exit Sub
        ba = True
        Call Lastfaktor(4)
        ba = False
    End Sub
	
	Private Sub Check55_CheckStateChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Check55.CheckStateChanged
		
        If IsInitializing Then Exit Sub
		
        If Check55.CheckState = System.Windows.Forms.CheckState.Checked Then 'anklicken-Zelle aktivieren
            For i As Short = 0 To 2
                Text55(i).Enabled = True
                Text55(i).BackColor = System.Drawing.ColorTranslator.FromOle(QBColor(15))
            Next i
            Option55.Enabled = True
            Option55.Visible = True
            Check551.Enabled = False

            If vStartupForm = 1 Then
                If Option55.Checked Then Check551.Visible = False Else Check551.Visible = True
            Else
                ' When another row holds the option, only Check551 is ticked and shown; Option55
                ' is left as it is.
                If Check53.CheckState = System.Windows.Forms.CheckState.Checked Or Check54.CheckState = System.Windows.Forms.CheckState.Checked Or Check61.CheckState = System.Windows.Forms.CheckState.Checked Then
                    If Option53.Checked Or Option54.Checked Or Option61.Checked Then
                        Check551.CheckState = System.Windows.Forms.CheckState.Checked : Check551.Visible = True
                    End If
                Else
                    Option55.Checked = True
                    Check551.CheckState = System.Windows.Forms.CheckState.Unchecked
                    Check551.Visible = False
                End If
            End If
        Else 'deaktivieren
            For i As Short = 0 To 2
                Text55(i).Text = vbNullString
                Text55(i).Enabled = False
                Text55(i).BackColor = System.Drawing.ColorTranslator.FromOle(QBColor(7))
            Next i
            Check551.CheckState = System.Windows.Forms.CheckState.Unchecked
            Check551.Visible = False
            Option55.Enabled = False
            Option55.Visible = False
            If Option55.Checked Then
                Option55.Checked = False
                ' Handing on the leading option here tries rows 61, 53 and 54 in that order.
                If Check611.CheckState = System.Windows.Forms.CheckState.Checked Then
                    Option61.Checked = True
                Else
                    If Check531.CheckState = System.Windows.Forms.CheckState.Checked Then
                        Option53.Checked = True
                    Else
                        If Check541.CheckState = System.Windows.Forms.CheckState.Checked Then Option54.Checked = True
                    End If
                End If
            End If
            Label55(3).Text = FormatNumber(0, 2, , , TriState.True)
        End If

        If vStartupForm = 0 Then Call Lastfaktor(5)
        
	End Sub
	
	''' <summary>
	''' Row 61 uses only Text61(0) and Text61(2); Text61(1) is not touched by this handler.
	''' </summary>
	Private Sub Check61_CheckStateChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Check61.CheckStateChanged
		
        If IsInitializing Then Exit Sub
		
        If Check61.CheckState = System.Windows.Forms.CheckState.Checked Then 'anklicken-Zelle aktivieren
            Text61(0).Enabled = True
            Text61(0).BackColor = System.Drawing.ColorTranslator.FromOle(QBColor(15))
            Text61(2).Enabled = True
            Text61(2).BackColor = System.Drawing.ColorTranslator.FromOle(QBColor(15))
            Option61.Enabled = True
            Option61.Visible = True
            Check611.Enabled = False

            If vStartupForm = 1 Then
                If Option61.Checked Then Check611.Visible = False Else Check611.Visible = True
            Else
                ' Outside vStartupForm 1, enabling row 61 always makes it the leading row,
                ' whatever the other rows hold, and hides Check611.
                Option61.Checked = True
                Check611.CheckState = System.Windows.Forms.CheckState.Unchecked
                Check611.Visible = False
            End If

        Else 'deaktivieren
            Text61(0).Text = vbNullString
            Text61(0).Enabled = False
            Text61(0).BackColor = System.Drawing.ColorTranslator.FromOle(QBColor(7))
            Text61(2).Text = vbNullString
            Text61(2).Enabled = False
            Text61(2).BackColor = System.Drawing.ColorTranslator.FromOle(QBColor(7))
            Check611.CheckState = System.Windows.Forms.CheckState.Unchecked
            Check611.Visible = False
            Option61.Enabled = False
            Option61.Visible = False
            ' Handing on the leading option here tries rows 53, 54 and 55 in that order.
            If Option61.Checked Then
                Option61.Checked = False
                If Check531.CheckState = System.Windows.Forms.CheckState.Checked Then
                    Option53.Checked = True
                Else
                    If Check541.CheckState = System.Windows.Forms.CheckState.Checked Then
                        Option54.Checked = True
                    Else
                        If Check551.CheckState = System.Windows.Forms.CheckState.Checked Then Option55.Checked = True
                    End If
                End If
            End If
            Label61(3).Text = FormatNumber(0, 2, , , TriState.True)
        End If

        If vStartupForm = 0 Then Call Lastfaktor(6)
        
	End Sub
	
	Private Sub Command1_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command1.Click
		'Bereitstellen der Eingabedaten-Lasten
        Dim b As String = ""
		' antw starts as "J", and each failed check sets it to "N" without leaving, so every
		' failing check shows its own message and nothing is stored.
		Dim antw As String = "J"
		
        'testen ob Elementhöhe ungleich 0
		b = "N"
        ' The one-line nested If sets b to "J" only for numeric text above 0. Empty, non-numeric,
        ' zero or negative text leaves "N"; for example "0" fails and "2.5" passes.
        If IsNumeric(Text1.Text) Then If CDbl(Text1.Text) > 0 Then b = "J"

		If b <> "J" Then
            MessageBox.Show(gRes.GetString("errVNElementhoehe"), gAppTitle, MessageBoxButtons.OK, MessageBoxIcon.Error)
			antw = "N"
        End If
		
        'testen ob Elementhöhe < 13,7m 
		If IsNumeric(Text1.Text) AndAlso CDbl(Text1.Text) > 13.7 Then
            ' A height above 13.7 is shown as a warning, yet it also sets antw to "N" and moves
            ' focus to Text1, so the input is rejected. For example, 14 fails and 13.7 passes.
            MessageBox.Show(gRes.GetString("errVNElementzuhoch"), gAppTitle, MessageBoxButtons.OK, MessageBoxIcon.Warning)
            antw = "N"
            Text1.Focus()
        End If
        'testen ob Knicklänge ungleich 0
		b = "N"
        If IsNumeric(Text2.Text) Then If CDbl(Text2.Text) > 0 Then b = "J"

		If b <> "J" Then
            MessageBox.Show(gRes.GetString("errMNKnicklg"), gAppTitle, MessageBoxButtons.OK, MessageBoxIcon.Error)
			antw = "N"
        End If
		
        'testen ob Elementbreite ungleich 0
		b = "N"
        If IsNumeric(Text3.Text) Then If CDbl(Text3.Text) > 0 Then b = "J"

		If b <> "J" Then
            MessageBox.Show(gRes.GetString("errVNElementbreite"), gAppTitle, MessageBoxButtons.OK, MessageBoxIcon.Error)
			antw = "N"
        End If
		
        'testen ob Einwirkungsbreite ungleich 0
		b = "N"
        If IsNumeric(Text4.Text) Then If CDbl(Text4.Text) > 0 Then b = "J"

		If b <> "J" Then
            MessageBox.Show(gRes.GetString("errMNEinwirkungsbreite"), gAppTitle, MessageBoxButtons.OK, MessageBoxIcon.Error)
            antw = "N"
        End If
		
        'testen ob Lastwerte ungleich 0
		If Check51.CheckState = System.Windows.Forms.CheckState.Checked And CDbl(Label51(7).Text) <= 0 Then
            MessageBox.Show(gRes.GetString("errEigenlast0"), gAppTitle, MessageBoxButtons.OK, MessageBoxIcon.Error)
            antw = "N"
        End If
		' These checks use And, which does not short-circuit, so CDbl runs on the label text even
		' when the row is unchecked; each checked label must therefore hold numeric text. Rows 51
		' to 55 test Label(7), and wind tests Label61(9).
		If Check52.CheckState = System.Windows.Forms.CheckState.Checked And CDbl(Label52(7).Text) <= 0 Then
            MessageBox.Show(gRes.GetString("errAuflast0"), gAppTitle, MessageBoxButtons.OK, MessageBoxIcon.Error)
            antw = "N"
        End If
		If Check53.CheckState = System.Windows.Forms.CheckState.Checked And CDbl(Label53(7).Text) <= 0 Then
            MessageBox.Show(gRes.GetString("errNutzlast0"), gAppTitle, MessageBoxButtons.OK, MessageBoxIcon.Error)
            antw = "N"
        End If
		If Check54.CheckState = System.Windows.Forms.CheckState.Checked And CDbl(Label54(7).Text) <= 0 Then
            MessageBox.Show(gRes.GetString("errSchnee0"), gAppTitle, MessageBoxButtons.OK, MessageBoxIcon.Error)
            antw = "N"
        End If
		If Check55.CheckState = System.Windows.Forms.CheckState.Checked And CDbl(Label55(7).Text) <= 0 Then
            MessageBox.Show(gRes.GetString("errAndere0"), gAppTitle, MessageBoxButtons.OK, MessageBoxIcon.Error)
            antw = "N"
        End If
		If Check61.CheckState = System.Windows.Forms.CheckState.Checked And CDbl(Label61(9).Text) <= 0 Then
            MessageBox.Show(gRes.GetString("errWind0"), gAppTitle, MessageBoxButtons.OK, MessageBoxIcon.Error)
            antw = "N"
		End If

        ' Values are stored only when all checks passed. Geometry goes to row 0, and each load row
        ' goes to the aLastMN row of the same index.
        If antw = "J" Then

            'Eingabedaten übergeben
            aLastMN(0, 0) = Text1.Text
            aLastMN(0, 1) = Text2.Text
            aLastMN(0, 2) = Text3.Text
            aLastMN(0, 3) = Text4.Text

            ' Rows 1 to 6 share one column layout: 0 row check state, 1 leading option, 2
            ' secondary check state, 3 and 5 both Text(0), 4 Label(3), 6 and 7 Text(1) and
            ' Text(2), 8 Label(7), 9 Label(9) and 10 a row-specific extra. Rows 1 and 2 leave
            ' columns 1, 2 and 10 unset.
            aLastMN(1, 0) = Check51.CheckState
            aLastMN(1, 3) = Text51(0).Text
            aLastMN(1, 4) = Label51(3).Text
            aLastMN(1, 5) = Text51(0).Text
            aLastMN(1, 6) = Text51(1).Text
            aLastMN(1, 7) = Text51(2).Text
            aLastMN(1, 8) = Label51(7).Text
            aLastMN(1, 9) = Label51(9).Text

            aLastMN(2, 0) = Check52.CheckState
            aLastMN(2, 3) = Text52(0).Text
            aLastMN(2, 4) = Label52(3).Text
            aLastMN(2, 5) = Text52(0).Text
            aLastMN(2, 6) = Text52(1).Text
            aLastMN(2, 7) = Text52(2).Text
            aLastMN(2, 8) = Label52(7).Text
            aLastMN(2, 9) = Label52(9).Text

            aLastMN(3, 0) = Check53.CheckState
            aLastMN(3, 1) = Option53.Checked
            aLastMN(3, 2) = Check531.CheckState
            aLastMN(3, 3) = Text53(0).Text
            aLastMN(3, 4) = Label53(3).Text
            aLastMN(3, 5) = Text53(0).Text
            aLastMN(3, 6) = Text53(1).Text
            aLastMN(3, 7) = Text53(2).Text
            aLastMN(3, 8) = Label53(7).Text
            aLastMN(3, 9) = Label53(9).Text
            ' SelectedIndex is -1 when no combo entry is selected.
            aLastMN(3, 10) = Combo53.SelectedIndex

            aLastMN(4, 0) = Check54.CheckState
            aLastMN(4, 1) = Option54.Checked
            aLastMN(4, 2) = Check541.CheckState
            aLastMN(4, 3) = Text54(0).Text
            aLastMN(4, 4) = Label54(3).Text
            aLastMN(4, 5) = Text54(0).Text
            aLastMN(4, 6) = Text54(1).Text
            aLastMN(4, 7) = Text54(2).Text
            aLastMN(4, 8) = Label54(7).Text
            aLastMN(4, 9) = Label54(9).Text
            aLastMN(4, 10) = Text54(3).Text

            aLastMN(5, 0) = Check55.CheckState
            aLastMN(5, 1) = Option55.Checked
            aLastMN(5, 2) = Check551.CheckState
            aLastMN(5, 3) = Text55(0).Text
            aLastMN(5, 4) = Label55(3).Text
            aLastMN(5, 5) = Text55(0).Text
            aLastMN(5, 6) = Text55(1).Text
            aLastMN(5, 7) = Text55(2).Text
            aLastMN(5, 8) = Label55(7).Text
            aLastMN(5, 9) = Label55(9).Text

            ' Row 6 fills only columns 0 to 4, 7 and 9, with Text61(2) placed in column 7
            ' alongside Text(2) of the other rows.
            aLastMN(6, 0) = Check61.CheckState
            aLastMN(6, 1) = Option61.Checked
            aLastMN(6, 2) = Check611.CheckState
            aLastMN(6, 3) = Text61(0).Text
            aLastMN(6, 4) = Label61(3).Text
            aLastMN(6, 7) = Text61(2).Text
            aLastMN(6, 9) = Label61(9).Text

            ' Row 7 holds only two values: Label56(1) in column 7 and Label62(1) in column 9.
            aLastMN(7, 7) = Label56(1).Text
            aLastMN(7, 9) = Label62(1).Text

            'Kombinationsbeiwerte ermitteln und bestimmen
            If vNorm = "EN_D" Or vNorm = "EN_UK" Or vNorm = "EN_F" Then

                ' vKled starts at 1.0 and rises to the largest factor among the checked rows 53,
                ' 54, 55 and 61; factors at or below the current value are ignored. Example: with
                ' rows 53, 54 and 61 checked and factors 0.8, 1.2 and 1.1, the trace is 1.0, then
                ' 1.0, then 1.2, then 1.2. For SIA, vKled is left unchanged.
                vKled = 1.0#
                If vKledNutzlast > vKled And Check53.CheckState = System.Windows.Forms.CheckState.Checked Then vKled = vKledNutzlast
                If vKledSchnee > vKled And Check54.CheckState = System.Windows.Forms.CheckState.Checked Then vKled = vKledSchnee
                If vKledAndere > vKled And Check55.CheckState = System.Windows.Forms.CheckState.Checked Then vKled = vKledAndere
                If vKledWind > vKled And Check61.CheckState = System.Windows.Forms.CheckState.Checked Then vKled = vKledWind
            End If

            'Bemessungswerte ermitteln und bestimmen
            Select Case vNorm
                ' Only SIA and the three EN values open a next form. For any other vNorm nothing
                ' opens, yet the data is stored and the dialog still closes.
                Case "SIA"
                    Form4.Show() 'Makrogeometrie
                Case "EN_D", "EN_UK", "EN_F"
                    Form28.Show() 'Makrogeometrie

            End Select

            ' Close runs after Show, so the next form is already open when this dialog goes away.
            Close()

        End If
	End Sub
	
	''' <summary>
	''' Cancels the dialog. Nothing entered here is written to aLastMN, and the current component is
	''' dropped.
	''' </summary>
	Private Sub Command2_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command2.Click
		
        ' Bauteil-Instanz löschen
        Bauteil = Nothing
        ' Form1 is reset and made visible before this dialog closes, so the application keeps a
        ' visible form.
        Form1.Zuruecksetzen()
        Form1.Visible = True
        Close()
	End Sub
End Class
