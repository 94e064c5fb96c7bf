' Handles the load-type part of the form: the check boxes Check4 to Check8 each switch one load
' group on or off, and Schneelast turns a height and a base value into a snow load shown in Text7.
' Turning a group on enables its inputs with a white background, and enables its group box only
' when vProdukt is not "P". Turning it off grays those inputs, clears their text and calls
' Lastenloeschen with the group number 1 to 5. After either change, the same number goes to
' Lastfaktor whenever vStartupForm is 0. The groups tied to Option1, Option2 and Option3 also keep
' those options in step with the marker boxes Check1 to Check3, moving the selection to another
' active group's option when its own group is removed. Every handler returns at once while
' IsInitializing is set, and Schneelast picks its formula from the shared vNorm and the Combo2
' zone index.
Partial Friend Class Form5
	Inherits System.Windows.Forms.Form

	''' <summary>
	''' Zone list for the snow load; its SelectedIndex picks the formula branch in Schneelast for
	''' the EN norms, and -1 means no zone is chosen.
	''' </summary>
	Public WithEvents Combo2 As System.Windows.Forms.ComboBox
	''' <summary>
	''' Category list of the Check6 group; it is reset to no selection with a placeholder text when
	''' that group is switched off.
	''' </summary>
	Public WithEvents Combo1 As System.Windows.Forms.ComboBox
	''' <summary>
	''' Frame2 to Frame6 are the group boxes of the groups switched by Check4 to Check8; each is
	''' enabled with its group only when vProdukt is not "P".
	''' </summary>
	Public WithEvents Frame6 As System.Windows.Forms.GroupBox
	Public WithEvents Frame5 As System.Windows.Forms.GroupBox
	Public WithEvents Frame4 As System.Windows.Forms.GroupBox
	Public WithEvents Frame3 As System.Windows.Forms.GroupBox
	Public WithEvents Frame2 As System.Windows.Forms.GroupBox
	''' <summary>
	''' Check1 to Check3 are marker boxes for Option1 to Option3, set by the group handlers when
	''' another group's option is already chosen.
	''' </summary>
	Public WithEvents Check3 As System.Windows.Forms.CheckBox
	Public WithEvents Check2 As System.Windows.Forms.CheckBox
	Public WithEvents Check1 As System.Windows.Forms.CheckBox
	''' <summary>
	''' Multiplier applied to every snow coefficient in Schneelast; the product is written to Text7.
	''' </summary>
	Public WithEvents Text13 As TextBoxNumeric
	''' <summary>
	''' Height input for the snow formulas; it must be above zero before Schneelast computes
	''' anything, and it is cleared when the snow group is switched off.
	''' </summary>
	Public WithEvents Text23 As TextBoxNumeric

    ' Arbeitsvariable für MyBase.Initialize() und MyBase.Terminate()

#Region "Prozeduren für die Formularelemente"


    ''' <summary>
    ''' Computes Text7 as a coefficient times Text13, where the coefficient depends on vNorm, the
    ''' Combo2 zone and the height in Text23. The text values are converted to numbers implicitly
    ''' inside each expression. Each minimum branch writes the floor times Text13 directly, without
    ''' the two-decimal FormatNumber used in the formula branch.
    ''' </summary>
    Sub Schneelast()

        ' A zone is required only for the EN norms and only while the snow group is on; SIA works
        ' from the height alone.
        If Combo2.SelectedIndex = -1 And Check7.CheckState = 1 And vNorm <> "SIA" Then
            MessageBox.Show(gRes.GetString("errSchneeZone"), gAppTitle, MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Combo2.Focus()
            Exit Sub
        End If

        ' This check runs even when Check7 is off, so a zero or negative height stops the method
        ' with a warning in every case.
        If Text23.Text <= 0 Then
            MessageBox.Show(gRes.GetString("errSchneeHoehe"), gAppTitle, MessageBoxButtons.OK, MessageBoxIcon.Warning)
            ' Selecting the first character lets the user overwrite the value at once after the
            ' warning.
            Text23.SelectionStart = 0
            Text23.SelectionLength = 1
            Text23.Focus()
            Exit Sub
        End If

        ' Nothing is written to Text7 unless the snow group is on; a norm other than the four
        ' cases below also leaves Text7 unchanged.
        If Check7.CheckState = 1 And Text23.Text > 0 Then
            Select Case vNorm
                '''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
                ''''''''''''''''''''''''''''''''''''''''''' SIA ''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
                '''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
            Case Is = "SIA"
                ' The SIA coefficient is 0.4*(1+(h/350)^2) with a floor of 0.9, and the floor wins
                ' up to about h = 391. Example: h = 700 gives 0.4*(1+4) = 2.0, so Text7 =
                ' 2.0*Text13; h = 350 gives 0.8, so 0.9*Text13 is used.
                If (1 + ((Text23.Text / 350) ^ 2)) * 0.4 > 0.9 Then
                    Text7.Text = FormatNumber((1 + ((Text23.Text / 350) ^ 2)) * 0.4 * Text13.Text, 2, ,, TriState.True)
                Else
                    Text7.Text = 0.9 * Text13.Text
                End If

                ''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
                '''''''''''''''''''''''''''''''''''''' EUROCODE Deutschland ''''''''''''''''''''''''''''''''''
                ''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
            Case Is = "EN_D"
                ' vKledSchnee is 3 above a height of 1000 and 4 otherwise; it is set before the
                ' zone formula runs.
                If (Text23.Text > 1000) Then
                    vKledSchnee = 3  'Tabelle 3.2
                Else
                    vKledSchnee = 4  'Tabelle 3.3
                End If
                ' Each zone uses a + b*((h+140)/760)^2 with its own floor, and zones 1a and 2a
                ' take 1.25 times their base zone. Example for zone 1 at h = 620: the square is 1,
                ' so 0.19+0.91 = 1.10 beats the floor 0.65. At h = 0 the formula gives about 0.22,
                ' so the floor 0.65 is used. A zone index above 4 writes nothing.
                Select Case Combo2.SelectedIndex
                    Case Is = 0 'Zone 1
                        ' Text23.Text + 140 adds numerically, because VB converts the String to
                        ' Double when the other operand is a number.
                        If 0.19 + 0.91 * ((Text23.Text + 140) / 760) ^ 2 >= 0.65 Then
                            Text7.Text = FormatNumber((0.19 + 0.91 * ((Text23.Text + 140) / 760) ^ 2) * Text13.Text, 2, ,, TriState.True)
                        Else
                            Text7.Text = 0.65 * Text13.Text
                        End If
                    Case Is = 1 'Zone 1a
                        If 1.25 * (0.19 + 0.91 * ((Text23.Text + 140) / 760) ^ 2) >= 0.81 Then
                            Text7.Text = FormatNumber(1.25 * (0.19 + 0.91 * ((Text23.Text + 140) / 760) ^ 2) * Text13.Text, 2, ,, TriState.True)
                        Else
                            Text7.Text = 0.81 * Text13.Text
                        End If
                    Case Is = 2 'Zone 2
                        If 0.25 + 1.91 * ((Text23.Text + 140) / 760) ^ 2 >= 0.85 Then
                            Text7.Text = FormatNumber((0.25 + 1.91 * ((Text23.Text + 140) / 760) ^ 2) * Text13.Text, 2, ,, TriState.True)
                        Else
                            Text7.Text = 0.85 * Text13.Text
                        End If
                    Case Is = 3 'Zone 2a
                        If 1.25 * (0.25 + 1.91 * ((Text23.Text + 140) / 760) ^ 2) >= 1.06 Then
                            Text7.Text = FormatNumber(1.25 * (0.25 + 1.91 * ((Text23.Text + 140) / 760) ^ 2) * Text13.Text, 2, ,, TriState.True)
                        Else
                            Text7.Text = 1.06 * Text13.Text
                        End If
                    Case Is = 4 'Zone 3
                        If 0.31 + 2.91 * ((Text23.Text + 140) / 760) ^ 2 >= 1.1 Then
                            Text7.Text = FormatNumber((0.31 + 2.91 * ((Text23.Text + 140) / 760) ^ 2) * Text13.Text, 2, ,, TriState.True)
                        Else
                            Text7.Text = 1.1 * Text13.Text
                        End If
                End Select

                ''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
                ''''''''''''''''''''''''''''''''''''''''' EUROCODE UK ''''''''''''''''''''''''''''''''''''''''''
                ''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
            Case Is = "EN_UK"
                ' For EN_UK, vKledSchnee is 4 whatever the height.
                vKledSchnee = 4     'Tabelle 3.2
                ' Every zone uses base + (h-100)/525 with a floor close to its base, so the floor
                ' only takes over below a height of about 100. Zone 1 is the exception: with base
                ' 0.3 and floor 0.25 the two cross at h = 73.75. Example for zone 1 at h = 625:
                ' 0.3 + 525/525 = 1.3, so Text7 = 1.3*Text13. An index above 5 writes nothing.
                Select Case Combo2.SelectedIndex
                    Case Is = 0     'Zone 1
                        If 0.3 + (Text23.Text - 100) / 525 >= 0.25 Then
                            Text7.Text = FormatNumber((0.3 + (Text23.Text - 100) / 525) * Text13.Text, 2, ,, TriState.True)
                        Else
                            Text7.Text = 0.25 * Text13.Text
                        End If
                    Case Is = 1     'Zone 2
                        If 0.39999999999999997 + (Text23.Text - 100) / 525 >= 0.4 Then
                            Text7.Text = FormatNumber((0.39999999999999997 + (Text23.Text - 100) / 525) * Text13.Text, 2, ,, TriState.True)
                        Else
                            Text7.Text = 0.4 * Text13.Text
                        End If
                    Case Is = 2     'Zone 3
                        If 0.5000000000000001 + (Text23.Text - 100) / 525 >= 0.5 Then
                            Text7.Text = FormatNumber((0.5000000000000001 + (Text23.Text - 100) / 525) * Text13.Text, 2, ,, TriState.True)
                        Else
                            Text7.Text = 0.5 * Text13.Text
                        End If
                    Case Is = 3     'Zone 4
                        If 0.6000000000000001 + (Text23.Text - 100) / 525 >= 0.6 Then
                            Text7.Text = FormatNumber((0.6000000000000001 + (Text23.Text - 100) / 525) * Text13.Text, 2, ,, TriState.True)
                        Else
                            Text7.Text = 0.6 * Text13.Text
                        End If
                    Case Is = 4     'Zone 5
                        If 0.7000000000000001 + (Text23.Text - 100) / 525 >= 0.7 Then
                            Text7.Text = FormatNumber((0.7000000000000001 + (Text23.Text - 100) / 525) * Text13.Text, 2, ,, TriState.True)
                        Else
                            Text7.Text = 0.7 * Text13.Text
                        End If
                    Case Is = 5     'Zone 6
                        If 0.8500000000000001 + (Text23.Text - 100) / 525 >= 0.85 Then
                            Text7.Text = FormatNumber((0.8500000000000001 + (Text23.Text - 100) / 525) * Text13.Text, 2, ,, TriState.True)
                        Else
                            Text7.Text = 0.85 * Text13.Text
                        End If
                End Select

                ''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
                ''''''''''''''''''''''''''''''''''''''''' EUROCODE Frankreich''''''''''''''''''''''''''''''''''
                ''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
            Case Is = "EN_F"
                ' The height split for vKledSchnee is the same as in the EN_D case.
                If (Text23.Text > 1000) Then
                    vKledSchnee = 3 'Tabelle 3.2
                Else
                    vKledSchnee = 4 'Tabelle 3.3
                End If

                ' Beiwert starts at 0 and stays 0 for a zone index outside 0 to 7; in that case
                ' the second Select writes nothing to Text7.
                Dim Beiwert As Double
                Select Case Combo2.SelectedIndex
                    ' Zones 0 to 6 share one piecewise-linear height term that is continuous at
                    ' the breakpoints, giving 0.3 at h = 500 and 1.05 at h = 1000. Example: h =
                    ' 800 gives 1.5*0.8-0.45 = 0.75, and any h of 200 or below gives 0.
                    Case 0 To 6 'Zone A1, A2, B1, A1+, A2+, B1+, C1
                        If Text23.Text > 1000 Then
                            Beiwert = 3.5 * Text23.Text / 1000 - 2.45
                        ElseIf Text23.Text > 500 Then
                            Beiwert = 1.5 * Text23.Text / 1000 - 0.45
                        ElseIf Text23.Text > 200 Then
                            Beiwert = Text23.Text / 1000 - 0.2
                        Else
                            Beiwert = 0
                        End If
                    ' Zone 7 uses a steeper curve that is also continuous, giving 0.45 at h = 500
                    ' and 2.2 at h = 1000.
                    Case Is = 7 'Zone A2 oder B 1 Meereshöhe Sulzberg
                        If Text23.Text > 1000 Then
                            Beiwert = 7 * Text23.Text / 1000 - 4.8
                        ElseIf Text23.Text > 500 Then
                            Beiwert = 3.5 * Text23.Text / 1000 - 1.3
                        ElseIf Text23.Text > 200 Then
                            Beiwert = 1.5 * Text23.Text / 1000 - 0.3
                        Else
                            Beiwert = 0
                        End If
                End Select

                '''Formel 1
                Select Case Combo2.SelectedIndex
                    ' The zone's base value is added to Beiwert and the sum is scaled by Text13.
                    ' Example for zone 0 at h = 800: (0.75+0.45)*Text13 = 1.2*Text13. For zone 7
                    ' at h = 1000: 2.2+1.4 = 3.6 times Text13.
                    Case Is = 0, 1              ' A1 und A1+
                        Text7.Text = FormatNumber((Beiwert + 0.45) * Text13.Text, 2, ,, TriState.True)
                    Case Is = 2, 3              ' A2 und A2+
                        Text7.Text = FormatNumber((Beiwert + 0.55) * Text13.Text, 2, ,, TriState.True)
                    Case Is = 4, 5              ' B1 und B1+
                        Text7.Text = FormatNumber((Beiwert + 0.65) * Text13.Text, 2, ,, TriState.True)
                    Case Is = 6               'C1
                        Text7.Text = FormatNumber((Beiwert + 0.9) * Text13.Text, 2, ,, TriState.True)
                    Case Is = 7
                        Text7.Text = FormatNumber((Beiwert + 1.4) * Text13.Text, 2, ,, TriState.True)
                End Select
        End Select
        End If

    End Sub
#End Region


#Region "von arbeitenden Ereignisroutinen aufgerufene Prozeduren"
#End Region


#Region "Ereignisroutinen für Menüelemente"
#End Region


#Region "Ereignisroutinen für Formularelemente"
    ''' <summary>
    ''' Once a group handler checks a marker box, it becomes visible but disabled so the user cannot
    ''' clear it; unchecking hides it. Setting CheckState in code raises this event, which is how
    ''' the group handlers show the marker.
    ''' </summary>
    Private Sub Check1_CheckStateChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Check1.CheckStateChanged
        If IsInitializing Then Exit Sub

        If Check1.CheckState = 1 Then
            Check1.Visible = True
            Check1.Enabled = False
        Else
            Check1.Visible = False
        End If
    End Sub

    ''' <summary>
    ''' Applies the same marker rule as Check1, for the snow group's Option2.
    ''' </summary>
    Private Sub Check2_CheckStateChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Check2.CheckStateChanged
        If IsInitializing Then Exit Sub

        If Check2.CheckState = 1 Then
            Check2.Visible = True
            Check2.Enabled = False
        Else
            Check2.Visible = False
        End If
    End Sub

    ''' <summary>
    ''' Applies the same marker rule as Check1, for the Check8 group's Option3.
    ''' </summary>
    Private Sub Check3_CheckStateChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Check3.CheckStateChanged
        If IsInitializing Then Exit Sub

        If Check3.CheckState = 1 Then
            Check3.Visible = True
            Check3.Enabled = False
        Else
            Check3.Visible = False
        End If
    End Sub


    ''' <summary>
    ''' Turning on load group 1 enables Text1 and Text11 with a white background (QBColor 15).
    ''' Turning it off clears Text1, grays both boxes (QBColor 7) and calls Lastenloeschen(1).
    ''' </summary>
    Private Sub Check4_CheckStateChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Check4.CheckStateChanged
        If IsInitializing Then Exit Sub

        Dim i As Integer

        If Check4.CheckState = 1 Then 'vorhanden bis 2m Breite
            If vProdukt <> "P" Then Frame2.Enabled = True Else Frame2.Enabled = False
            Text11.Enabled = True
            Text1.Enabled = True
            Text1.BackColor = System.Drawing.ColorTranslator.FromOle(QBColor(15))
            Text11.BackColor = System.Drawing.ColorTranslator.FromOle(QBColor(15))
        Else
            Frame2.Enabled = False
            Text11.Enabled = False
            Text1.Text = vbNullString
            Text1.Enabled = False
            Text1.BackColor = System.Drawing.ColorTranslator.FromOle(QBColor(7))
            Text11.BackColor = System.Drawing.ColorTranslator.FromOle(QBColor(7))
            i = 1
            Call Lastenloeschen(i)
        End If
        ' This runs after either branch, so Lastfaktor gets the group number on switch-on and
        ' switch-off alike, but only when vStartupForm is 0.
        If vStartupForm = 0 Then
            i = 1
            Call Lastfaktor(i)
            Exit Sub
        End If
    End Sub

    ''' <summary>
    ''' Load group 2 follows the same pattern as Check4 with Text3, Text12 and Frame3, and passes 2.
    ''' </summary>
    Private Sub Check5_CheckStateChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Check5.CheckStateChanged
        If IsInitializing Then Exit Sub
        Dim i As Integer

        If Check5.CheckState = 1 Then 'vorhanden über 2m Breite
            If vProdukt <> "P" Then
                Frame3.Enabled = True
                Else
                Frame3.Enabled = False
            End If
            Text12.Enabled = True
            Text3.Enabled = True
            Text3.BackColor = System.Drawing.ColorTranslator.FromOle(QBColor(15))
            Text12.BackColor = System.Drawing.ColorTranslator.FromOle(QBColor(15))
        Else
            Frame3.Enabled = False
            Text12.Enabled = False
            Text3.Text = vbNullString
            Text3.Enabled = False
            Text3.BackColor = System.Drawing.ColorTranslator.FromOle(QBColor(7))
            Text12.BackColor = System.Drawing.ColorTranslator.FromOle(QBColor(7))
            i = 2
            Call Lastenloeschen(i)
        End If
        If vStartupForm = 0 Then
            i = 2
            Call Lastfaktor(i)
            Exit Sub
        End If
    End Sub

    ''' <summary>
    ''' Load group 3 owns Option1; besides its own inputs, it keeps Option1 and the marker Check1
    ''' consistent with the groups of Check7 and Check8.
    ''' </summary>
    Private Sub Check6_CheckStateChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Check6.CheckStateChanged
        If IsInitializing Then Exit Sub

        Dim j As Integer

        If Check6.CheckState = 1 Then 'Stellwerk durchgängig
            Text5.Enabled = True
            If vProdukt <> "P" Then
                Frame4.Enabled = True
            Else
                Frame4.Enabled = False
            End If
            Text14.Enabled = True
            Combo1.Enabled = True
            Text5.BackColor = System.Drawing.ColorTranslator.FromOle(QBColor(15))
            Text14.BackColor = System.Drawing.ColorTranslator.FromOle(QBColor(15))
            Combo1.BackColor = System.Drawing.ColorTranslator.FromOle(QBColor(15))
            Option1.Enabled = True
            Option1.Visible = True
            Check1.Enabled = False
            ' When vStartupForm is 2 this block is skipped and the option state is left as it is.
            If vStartupForm <> 2 Then
                If Check7.CheckState = 1 Or Check8.CheckState = 1 Then
                    ' If another group is on and its option is chosen, Option1 stays unselected
                    ' and Check1 is set instead, which the Check1 handler shows disabled. If
                    ' another group is on but none of its options is chosen, nothing changes here.
                    If Option2.Checked Or Option3.Checked Then
                        Option1.Checked = False
                        Check1.CheckState = 1
                        Check1.Visible = True
                    End If
                Else
                    ' With no other group on, this group's option becomes the selection and its
                    ' marker is cleared.
                    Option1.Checked = True
                    Check1.CheckState = 0
                    Check1.Visible = False
                End If
            End If
        Else
            Option1.Enabled = False
            Option1.Visible = False
            Check1.CheckState = 0
            Check1.Visible = False
            ' If the removed group held the selection, it passes to Option2 when Check2 marks it,
            ' otherwise to Option3 when Check3 does; with neither marker set, this code selects no
            ' option.
            If Option1.Checked Then
                Option1.Checked = False
                If Check2.CheckState = 1 Then
                    Option2.Checked = True
                Else
                    If Check3.CheckState = 1 Then Option3.Checked = True
                End If
            End If

            Frame4.Enabled = False
            Text5.Enabled = False
            Text14.Enabled = False
            Combo1.Enabled = False
            ' Index -1 clears the selection before the placeholder text is written, so the combo
            ' shows the prompt instead of the last category.
            Combo1.SelectedIndex = -1
            Combo1.Text = "Kategorie auswählen"
            Text5.Text = vbNullString
            Text5.BackColor = System.Drawing.ColorTranslator.FromOle(QBColor(7))
            Text14.BackColor = System.Drawing.ColorTranslator.FromOle(QBColor(7))
            Combo1.BackColor = System.Drawing.ColorTranslator.FromOle(QBColor(7))
            j = 3
            Call Lastenloeschen(j)
        End If
        If vStartupForm = 0 Then
            j = 3
            Call Lastfaktor(j)
            Exit Sub
        End If
    End Sub

    ''' <summary>
    ''' The snow group owns Option2; under SIA it enables the height box Text23, and under the EN
    ''' norms it enables the zone list Combo2.
    ''' </summary>
    Private Sub Check7_CheckStateChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Check7.CheckStateChanged
        If IsInitializing Then Exit Sub
        Dim j As Integer

        If Check7.CheckState = 1 Then 'Schneelast
            If vProdukt <> "P" Then Frame5.Enabled = True Else Frame5.Enabled = False
            Text7.Enabled = True
            Text13.Enabled = True
            Text15.Enabled = True
            If vNorm = "SIA" Then
                Text23.Enabled = True
                Text23.BackColor = System.Drawing.ColorTranslator.FromOle(QBColor(15))
            Else
                Combo2.Enabled = True
                Combo2.BackColor = System.Drawing.ColorTranslator.FromOle(QBColor(15))
            End If

            Text7.BackColor = System.Drawing.ColorTranslator.FromOle(QBColor(15))
            Text13.BackColor = System.Drawing.ColorTranslator.FromOle(QBColor(15))
            Text15.BackColor = System.Drawing.ColorTranslator.FromOle(QBColor(15))
            Option2.Enabled = True
            Option2.Visible = True
            If vStartupForm <> 2 Then
                ' Uses the same option rule as Check6, with Option1 and Option3 as the other
                ' groups' options and Check2 as the marker.
                If Check6.CheckState = 1 Or Check8.CheckState = 1 Then
                    If Option1.Checked Or Option3.Checked Then
                        Option2.Checked = False
                        Check2.CheckState = 1
                        Check2.Visible = True
                    End If
                Else
                    Option2.Checked = True
                    Check2.CheckState = 0
                    Check2.Visible = False
                End If
            End If

        Else
            Option2.Enabled = False
            Option2.Visible = False
            Check2.CheckState = 0
            Check2.Visible = False
            If Option2.Checked Then
                Option2.Checked = False
                If Check1.CheckState = 1 Then
                    Option1.Checked = True
                Else
                    If Check3.CheckState = 1 Then Option3.Checked = True
                End If
            End If
            Frame5.Enabled = False
            Text7.Enabled = False
            Text13.Enabled = False
            Text15.Enabled = False
            Text23.Enabled = False
            ' Combo2 is reset only outside SIA, the case in which it was enabled; Text23 is
            ' cleared for every norm.
            If vNorm <> "SIA" Then
                Combo2.Enabled = False
                Combo2.SelectedIndex = -1
                Combo2.Text = "wählen"
            End If
            Text7.Text = vbNullString
            Text23.Text = vbNullString
            Text7.BackColor = System.Drawing.ColorTranslator.FromOle(QBColor(7))
            Text13.BackColor = System.Drawing.ColorTranslator.FromOle(QBColor(7))
            Text15.BackColor = System.Drawing.ColorTranslator.FromOle(QBColor(7))
            Text23.BackColor = System.Drawing.ColorTranslator.FromOle(QBColor(7))
            Combo2.BackColor = System.Drawing.ColorTranslator.FromOle(QBColor(7))
            j = 4
            Call Lastenloeschen(j)
        End If
        If vStartupForm = 0 Then
            j = 4
            Call Lastfaktor(j)
            Exit Sub
        End If
    End Sub

    ''' <summary>
    ''' Group 5 owns Option3 and uses Text9, Text16 and Frame6, passing 5 to Lastenloeschen and
    ''' Lastfaktor.
    ''' </summary>
    Private Sub Check8_CheckStateChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Check8.CheckStateChanged
        If IsInitializing Then Exit Sub

        Dim j As Integer

        If Check8.CheckState = 1 Then 'Handlaufbelastung

            If vProdukt <> "P" Then Frame6.Enabled = True Else Frame6.Enabled = False


            Text16.Enabled = True
            Text9.Enabled = True
            Text9.BackColor = System.Drawing.ColorTranslator.FromOle(QBColor(15))
            Text16.BackColor = System.Drawing.ColorTranslator.FromOle(QBColor(15))
            Option3.Enabled = True
            Option3.Visible = True

            If vStartupForm <> 2 Then
                If Check6.CheckState = 1 Or Check7.CheckState = 1 Then
                    If Option1.Checked Or Option2.Checked Then
                        Option3.Checked = False
                        Check3.CheckState = 1
                        Check3.Visible = True
                    End If
                Else
                    Option3.Checked = True
                    Check3.CheckState = 0
                    Check3.Visible = False
                End If
            End If
            ' vKledAndere is set to 2 each time the group is switched on; switching it off leaves
            ' the value unchanged.
            vKledAndere = 2
        Else
            Option3.Enabled = False
            Option3.Visible = False
            Check3.CheckState = 0
            Check3.Visible = False
            ' If this group held the selection, it moves to Option1 when Check1 marks it,
            ' otherwise to Option2 when Check2 does.
            If Option3.Checked Then
                Option3.Checked = False
                If Check1.CheckState = 1 Then
                    Option1.Checked = True
                Else
                    If Check2.CheckState = 1 Then Option2.Checked = True
                End If
            End If

            Frame6.Enabled = False
            Text9.Enabled = False
            Text16.Enabled = False
            Text9.Text = vbNullString
            Text9.BackColor = System.Drawing.ColorTranslator.FromOle(QBColor(7))
            Text16.BackColor = System.Drawing.ColorTranslator.FromOle(QBColor(7))
            j = 5
            Call Lastenloeschen(j)

        End If
        If vStartupForm = 0 Then
            j = 5
            Call Lastfaktor(j)
            Exit Sub
        End If
    End Sub

#End Region

End Class
