' Validates the load input boxes and derives load factors for the load calculation. Each
' TextChanged handler keeps its box numeric by restoring the last accepted text. It turns an empty
' box into a selected "0", then starts the recalculation routines, mostly only when vStartupForm
' is 0. Lastenloeschen clears, after the user confirms, every entry of one load kind from the
' parallel arrays at index GB. The three factor functions read vNorm and a limit-state string,
' plus Combo1, Nachweis or Text23 depending on the load. They use the shared fields vLeiteinw and
' vBegleiteinw as scratch, and the two that return a leading or accompanying factor set both
' fields to 0 before returning.
Option Strict Off
Option Explicit On
Imports VB = Microsoft.VisualBasic
Partial Friend Class Form5
	Inherits System.Windows.Forms.Form
    Private Sub Text16_TextChanged(ByVal eventSender As Object, ByVal eventArgs As EventArgs) Handles Text16.TextChanged
        If IsInitializing Then Return
        ' vSeries guards against re-entry: writing Text16.Text below raises TextChanged again at
        ' once, and that nested call sees vSeries True and exits, so validation and recalculation
        ' run once per edit.
        Static vSeries As Boolean
        Static vLastSelected As String
        If vSeries Then Exit Sub
        vSeries = True
        ' Both an empty box and a numeric text are accepted. For example, typing "12a" after "12"
        ' fails IsNumeric, so the box is set back to "12".
        If Len(Text16.Text) = 0 Or IsNumeric(Text16.Text) Then
            vLastSelected = Text16.Text
        Else
            ' vLastSelected keeps the last valid text between calls, so a non-numeric entry is
            ' restored to that value.
            Text16.Text = vLastSelected
        End If
        ' An empty box becomes "0" with that one character selected, so the next keystroke
        ' replaces it. Clearing "5" shows a highlighted "0", and typing 7 then gives "7".
        If Len(Text16.Text) = 0 Then
            Text16.Text = CStr(0)
            Text16.SelectionStart = 0
            Text16.SelectionLength = 1
        End If
        ' Lastrechnung runs here whatever vStartupForm holds; the other handlers recalculate only
        ' when vStartupForm is 0.
        Lastrechnung()
        If vStartupForm = 0 Then
            Modul1.vLastfaktoraenderungEinzelfelder = "Aenderung"
        End If
        vSeries = False
        ' The stored value is taken after any restore or zero-fill, so an emptied box has "0" as
        ' its restore value from now on.
        vLastSelected = Text16.Text
    End Sub
    Private Sub Text23_TextChanged(ByVal eventSender As Object, ByVal eventArgs As EventArgs) Handles Text23.TextChanged
        If IsInitializing Then Return
        Static vSeries As Boolean
        Static vLastSelected As String
        ' While Check7 is unchecked the handler returns before any check, so the text is neither
        ' validated nor stored as the restore value.
        If vSeries Or Check7.CheckState = System.Windows.Forms.CheckState.Unchecked Then Exit Sub
        vSeries = True
        If Len(Text23.Text) = 0 Or IsNumeric(Text23.Text) Then
            vLastSelected = Text23.Text
        Else
            Text23.Text = vLastSelected
        End If
        If Len(Text23.Text) = 0 Then
            Text23.Text = CStr(0)
            Text23.SelectionStart = 0
            Text23.SelectionLength = 1
        End If
        ' Schneelast runs before Lastfaktor(4), and neither runs while vStartupForm is non-zero,
        ' although the box is still validated then.
        If vStartupForm = 0 Then
            Schneelast()
            Lastfaktor(4)
        End If
        vSeries = False
        vLastSelected = Text23.Text
    End Sub
    Private Sub Text3_TextChanged(ByVal eventSender As Object, ByVal eventArgs As EventArgs) Handles Text3.TextChanged
        If IsInitializing Then Return
        Static vSeries As Boolean
        Static vLastSelected As String
        If vSeries Then Exit Sub
        vSeries = True
        ' Same pattern as the Text16 handler. A rejected entry falls back to the last accepted
        ' text, which is held in this handler's own Static variable.
        If Len(Text3.Text) = 0 Or IsNumeric(Text3.Text) Then
            vLastSelected = Text3.Text
        Else
            Text3.Text = vLastSelected
        End If
        If Len(Text3.Text) = 0 Then
            Text3.Text = CStr(0)
            Text3.SelectionStart = 0
            Text3.SelectionLength = 1
        End If
        ' Linienlast is called before Lastrechnung, and nothing is recalculated while vStartupForm
        ' is non-zero.
        If vStartupForm = 0 Then
            Linienlast()
            Lastrechnung()
        End If
        vSeries = False
        vLastSelected = Text3.Text
    End Sub
    Private Sub Text5_TextChanged(ByVal eventSender As Object, ByVal eventArgs As EventArgs) Handles Text5.TextChanged
        If IsInitializing Then Return
        Static vSeries As Boolean
        Static vLastSelected As String
        ' This check comes before the re-entry guard and the validation. With Check6 checked and
        ' no Combo1 entry selected (index -1), the user is warned and sent to Combo1, and the text
        ' is left unchecked. LastfaktorNutzlast chooses its factors by Combo1.SelectedIndex.
        If Combo1.SelectedIndex = -1 And Check6.CheckState = System.Windows.Forms.CheckState.Checked And vStartupForm = 0 Then
            MessageBox.Show(gRes.GetString("errNutzlastKategorie"), gAppTitle, MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Combo1.Focus()
            Exit Sub
        End If
        If vSeries Then Exit Sub
        vSeries = True
        If Len(Text5.Text) = 0 Or IsNumeric(Text5.Text) Then
            vLastSelected = Text5.Text
        Else
            Text5.Text = vLastSelected
        End If
        If Len(Text5.Text) = 0 Then
            Text5.Text = CStr(0)
            Text5.SelectionStart = 0
            Text5.SelectionLength = 1
        End If
        ' Recalculation follows the same order as in Text3: Linienlast first, then Lastrechnung.
        If vStartupForm = 0 Then
            Linienlast()
            Lastrechnung()
        End If
        vSeries = False
        vLastSelected = Text5.Text
    End Sub
    Private Sub Text7_TextChanged(ByVal eventSender As Object, ByVal eventArgs As EventArgs) Handles Text7.TextChanged
        If IsInitializing Then Return
        Static vSeries As Boolean
        Static vLastSelected As String
        If vSeries Then Exit Sub
        vSeries = True
        ' Same validate, restore and zero-fill steps as Text3, with a separate Static restore
        ' value for Text7.
        If Len(Text7.Text) = 0 Or IsNumeric(Text7.Text) Then
            vLastSelected = Text7.Text
        Else
            Text7.Text = vLastSelected
        End If
        If Len(Text7.Text) = 0 Then
            Text7.Text = CStr(0)
            Text7.SelectionStart = 0
            Text7.SelectionLength = 1
        End If
        If vStartupForm = 0 Then
            Linienlast()
            Lastrechnung()
        End If
        vSeries = False
        vLastSelected = Text7.Text
    End Sub
    Private Sub Text9_TextChanged(ByVal eventSender As Object, ByVal eventArgs As EventArgs) Handles Text9.TextChanged
        If IsInitializing Then Return
        Static vSeries As Boolean
        Static vLastSelected As String
        If vSeries Then Exit Sub
        vSeries = True
        ' Same validate, restore and zero-fill steps as Text3, with a separate Static restore
        ' value for Text9.
        If Len(Text9.Text) = 0 Or IsNumeric(Text9.Text) Then
            vLastSelected = Text9.Text
        Else
            Text9.Text = vLastSelected
        End If
        If Len(Text9.Text) = 0 Then
            Text9.Text = CStr(0)
            Text9.SelectionStart = 0
            Text9.SelectionLength = 1
        End If
        If vStartupForm = 0 Then
            Linienlast()
            Lastrechnung()
        End If
        vSeries = False
        vLastSelected = Text9.Text
    End Sub
    ''' <summary>
    ''' Asks before deleting and acts only when vStartupForm is 0. It scans slots 0 to 50 of LArt at
    ''' index GB, and only if at least one slot holds Lastart does it ask the question for that
    ''' kind. On Yes, every matching slot is zeroed in all ten arrays, and the slots stay in place.
    ''' For example, with LArt(GB, ·) = 1, 3, 1, 0 … and Lastart 1, slots 0 and 2 are cleared and
    ''' slot 1 is kept.
    ''' </summary>
    Private Sub Lastenloeschen(ByRef Lastart As Integer)

        Dim AntwortMeldung As Integer
        Dim vProof2 As String = ""
        Dim vZaehler As Integer

        'ist Lastart auch vorhanden? Wenn Button beboppert wurde...
        If vStartupForm = 0 Then
            ' The rest runs only when the text form of LWert1(GB, 1) is not empty.
            If LWert1(GB, 1).ToString <> String.Empty Then
                vProof2 = "n"
                ' vProof2 becomes "j" when any slot matches, so the question is shown at most
                ' once, however many slots match.
                For vZaehler = 0 To 50
                    If LArt(GB, vZaehler) = Lastart Then
                        vProof2 = "j" 'nur dann wirklich eine Lösch-Meldung anzeigen!
                    End If
                Next
                If vProof2 = "j" Then 'nur dann wirklich anzeigen
                    Select Case Lastart
                        Case 1
                            ' MessageBox.Show returns a DialogResult, stored in an Integer under
                            ' Option Strict Off. DialogResult.Yes and vbYes are both 6, so the
                            ' comparison below holds for a Yes answer.
                            AntwortMeldung = MessageBox.Show(gRes.GetString("errEigenlastloeschen"), gAppTitle, MessageBoxButtons.YesNo, MessageBoxIcon.Warning)
                        Case 2
                            AntwortMeldung = MessageBox.Show(gRes.GetString("errAuflastloeschen"), gAppTitle, MessageBoxButtons.YesNo, MessageBoxIcon.Warning)
                        Case 3
                            AntwortMeldung = MessageBox.Show(gRes.GetString("errNutzlastloeschen"), gAppTitle, MessageBoxButtons.YesNo, MessageBoxIcon.Warning)
                        Case 4
                            AntwortMeldung = MessageBox.Show(gRes.GetString("errSchneelastloeschen"), gAppTitle, MessageBoxButtons.YesNo, MessageBoxIcon.Warning)
                        Case 5
                            AntwortMeldung = MessageBox.Show(gRes.GetString("errAnderelastloeschen"), gAppTitle, MessageBoxButtons.YesNo, MessageBoxIcon.Warning)
                    End Select
                    ' A Lastart outside 1 to 5 shows no message and leaves AntwortMeldung at 0,
                    ' so nothing is deleted.
                    If AntwortMeldung = vbYes Then
                        '---Alle Lasten dieser Art löschen---
                        For vZaehler = 0 To 50
                            ' Clearing sets LArt to 0, so a cleared slot no longer matches any
                            ' Lastart from 1 to 5 on later calls.
                            If LArt(GB, vZaehler) = Lastart Then
                                LFeld(GB, vZaehler) = 0
                                LArt(GB, vZaehler) = 0
                                LTyp(GB, vZaehler) = 0
                                LWert1(GB, vZaehler) = 0
                                LWert2(GB, vZaehler) = 0
                                LLage(GB, vZaehler) = 0
                                LBreite(GB, vZaehler) = 0
                                LEingWert1(GB, vZaehler) = 0
                                LEingWert2(GB, vZaehler) = 0
                                LLastfaktor(GB, vZaehler) = 0
                            End If
                        Next vZaehler
                    End If
                End If
            End If
        End If
    End Sub
    ''' <summary>
    ''' Returns the factor for self-weight and superimposed loads. The choice is by vNorm first and
    ''' FaktorLastfall second. For SIA "häufig" and EN_F "selten" it also depends on Nachweis. A
    ''' combination that no Case lists leaves the Double result at its default 0. For example, EN_F,
    ''' "selten" and "Bauteile generell, Endverformung" give 1, while the matching
    ''' "Anfangsverformung" text gives 0.
    ''' </summary>
    Function LastfaktorEigenAufLast(ByRef FaktorLastfall As String) As Double
        Select Case vNorm
            Case "SIA"
                Select Case FaktorLastfall
                    Case "Tragsicherheit"
                        LastfaktorEigenAufLast = 1.35
                    Case "selten"
                        LastfaktorEigenAufLast = 1
                    Case "häufig"
                        ' The Nachweis text must equal one of these strings exactly. Any other
                        ' text returns 0.
                        Select Case Nachweis
                            Case "duktile Einbauten"
                                LastfaktorEigenAufLast = 1
                            Case "keine Einbauten"
                                LastfaktorEigenAufLast = 0
                            Case "Komfort"
                                LastfaktorEigenAufLast = 0
                        End Select
                    Case "quasi-ständig"
                        LastfaktorEigenAufLast = 1
                End Select
            Case "EN_D"
                Select Case FaktorLastfall
                    Case "Tragsicherheit"
                        LastfaktorEigenAufLast = 1.35
                    Case "selten"
                        LastfaktorEigenAufLast = 1
                    Case "häufig"
                        LastfaktorEigenAufLast = 0
                    Case "quasi-ständig"
                        LastfaktorEigenAufLast = 1
                End Select
            Case "EN_UK"
                Select Case FaktorLastfall
                    Case "Tragsicherheit"
                        LastfaktorEigenAufLast = 1.35
                    Case "selten"
                        LastfaktorEigenAufLast = 1
                    Case "häufig"
                        LastfaktorEigenAufLast = 0
                    Case "quasi-ständig"
                        LastfaktorEigenAufLast = 1
                End Select
            Case "EN_F"
                Select Case FaktorLastfall
                    Case "Tragsicherheit"
                        LastfaktorEigenAufLast = 1.35
                    Case "selten"
                        ' Both Anfangsverformung choices give 0 and both Endverformung choices
                        ' give 1, so only that part of the Nachweis text changes the result.
                        Select Case Nachweis
                            Case "Bauteile generell, Anfangsverformung"
                                LastfaktorEigenAufLast = 0
                            Case "untergeordnete Bauteile, Anfangsverformung"
                                LastfaktorEigenAufLast = 0
                            Case "Bauteile generell, Endverformung"
                                LastfaktorEigenAufLast = 1
                            Case "untergeordnete Bauteile, Endverformung"
                                LastfaktorEigenAufLast = 1
                        End Select
                    Case "häufig"
                        LastfaktorEigenAufLast = 0
                    Case "quasi-ständig"
                        LastfaktorEigenAufLast = 1
                End Select
        End Select
    End Function
    ''' <summary>
    ''' Fills both vLeiteinw and vBegleiteinw for the chosen limit state and norm, returns one of
    ''' them according to Leiteinwirkung, then sets both to 0. Combo1.SelectedIndex picks the
    ''' category, and each norm splits the index range differently. For example, EN_D,
    ''' "Tragsicherheit" and index 3 give 1.5 as leading and 1.5 * 0.7 = 1.05 as accompanying.
    ''' </summary>
    Function LastfaktorNutzlast(ByRef Leiteinwirkung As Boolean, ByRef FaktorLastfall As String) As Double
        ' There are four separate If blocks, and at most one matches a given string. An unknown
        ' FaktorLastfall sets neither field, so the result is whatever the fields held on entry.
        If FaktorLastfall = "Tragsicherheit" Then
            Select Case vNorm
                Case "SIA"
                    vLeiteinw = 1.5
                    ' SIA "Tragsicherheit" sets no accompanying value for an index outside 0 to 9.
                    ' vBegleiteinw then keeps its value from entry, which is 0 after an earlier
                    ' call of this function or LastfaktorSchnee.
                    Select Case Combo1.SelectedIndex
                        Case 0 To 7
                            vBegleiteinw = 0.7
                        Case 8
                            vBegleiteinw = 1
                        Case 9
                            vBegleiteinw = 0
                    End Select
                Case "EN_D"
                    vLeiteinw = 1.5
                    Select Case Combo1.SelectedIndex
                        Case 0 To 14
                            vBegleiteinw = 1.5 * 0.7
                        Case 15 To 17
                            vBegleiteinw = 1.5
                        Case 18
                            vBegleiteinw = 0
                        Case 19 To 22
                            vBegleiteinw = 1.5 * 0.7
                    End Select
                Case "EN_UK"
                    vLeiteinw = 1.5
                    Select Case Combo1.SelectedIndex
                        ' Open-ended "Is <" ranges: every index below 29, -1 included, gets 1.05.
                        ' Indices 29 to 37 get 1.5, and everything else gets 0.
                        Case Is < 29
                            vBegleiteinw = 1.5 * 0.7
                        Case Is < 38
                            vBegleiteinw = 1.5
                        Case Else
                            vBegleiteinw = 0
                    End Select
                Case "EN_F"
                    vLeiteinw = 1.5
                    Select Case Combo1.SelectedIndex
                        ' EN_F uses the same open-ended scheme: below 11 gives 1.05, 11 and 12
                        ' give 1.5, and higher indices give 0.
                        Case Is < 11
                            vBegleiteinw = 1.5 * 0.7
                        Case Is < 13
                            vBegleiteinw = 1.5
                        Case Else
                            vBegleiteinw = 0
                    End Select
            End Select
        End If
        ' Same category split as "Tragsicherheit", but the leading factor is 1 and the
        ' accompanying values carry no 1.5 multiplier. For example, EN_D index 16 gives 1 and 1.
        If FaktorLastfall = "selten" Then
            Select Case vNorm
                Case "SIA"
                    vLeiteinw = 1
                    Select Case Combo1.SelectedIndex
                        Case 0 To 7
                            vBegleiteinw = 0.7
                        Case 8
                            vBegleiteinw = 1
                        Case 9
                            vBegleiteinw = 0
                    End Select
                Case "EN_D"
                    vLeiteinw = 1
                    Select Case Combo1.SelectedIndex
                        Case 0 To 14
                            vBegleiteinw = 0.7
                        Case 15 To 17
                            vBegleiteinw = 1
                        Case 18
                            vBegleiteinw = 0
                        Case 19 To 22
                            vBegleiteinw = 0.7
                    End Select
                Case "EN_UK"
                    vLeiteinw = 1
                    Select Case Combo1.SelectedIndex
                        Case Is < 29
                            vBegleiteinw = 0.7
                        Case Is < 38
                            vBegleiteinw = 1
                        Case Else
                            vBegleiteinw = 0
                    End Select
                Case "EN_F"
                    vLeiteinw = 1
                    Select Case Combo1.SelectedIndex
                        Case Is < 11
                            vBegleiteinw = 0.7
                        Case Is < 13
                            vBegleiteinw = 1
                        Case Else
                            vBegleiteinw = 0
                    End Select
            End Select
        End If
        If FaktorLastfall = "häufig" Then
            ' These defaults are set before the norm is checked. An index that no Case lists, such
            ' as -1, therefore keeps 0.5 and 0.3, and the SIA 0 To 3 case only repeats them. For
            ' example, EN_F index 5 gives 0.7 and 0.6.
            vLeiteinw = 0.5
            vBegleiteinw = 0.3
            Select Case vNorm
                Case "SIA"
                    Select Case Combo1.SelectedIndex
                        Case 0 To 3
                            vLeiteinw = 0.5
                            vBegleiteinw = 0.3
                        Case 4 To 7
                            vLeiteinw = 0.7
                            vBegleiteinw = 0.6
                        Case 8
                            vLeiteinw = 0.9
                            vBegleiteinw = 0.8
                        Case 9
                            vLeiteinw = 0
                            vBegleiteinw = 0
                    End Select
                Case "EN_D"
                    Select Case Combo1.SelectedIndex
                        Case 0 To 5
                            vLeiteinw = 0.5
                            vBegleiteinw = 0.3
                        Case 6 To 14
                            vLeiteinw = 0.7
                            vBegleiteinw = 0.6
                        Case 15 To 17
                            vLeiteinw = 0.9
                            vBegleiteinw = 0.8
                        Case 18
                            vLeiteinw = 0
                            vBegleiteinw = 0
                        Case 19 To 22
                            vLeiteinw = 0.5
                            vBegleiteinw = 0.3
                    End Select
                Case "EN_UK"
                    ' EN_UK here uses closed ranges that end at 38, unlike the "Is <" ranges
                    ' above. Index -1 or any index above 38 keeps the 0.5 and 0.3 defaults.
                    Select Case Combo1.SelectedIndex
                        Case 0 To 8
                            vLeiteinw = 0.5
                            vBegleiteinw = 0.3
                        Case 9 To 28
                            vLeiteinw = 0.7
                            vBegleiteinw = 0.6
                        Case 29 To 37
                            vLeiteinw = 0.9
                            vBegleiteinw = 0.8
                        Case 38
                            vLeiteinw = 0
                            vBegleiteinw = 0
                    End Select
                Case "EN_F"
                    Select Case Combo1.SelectedIndex
                        Case 0 To 3
                            vLeiteinw = 0.5
                            vBegleiteinw = 0.3
                        Case 4 To 10
                            vLeiteinw = 0.7
                            vBegleiteinw = 0.6
                        Case 11 To 12
                            vLeiteinw = 0.9
                            vBegleiteinw = 0.8
                        Case 13
                            vLeiteinw = 0
                            vBegleiteinw = 0
                    End Select
            End Select
        End If
        If FaktorLastfall = "quasi-ständig" Then
            ' Same approach with 0.3 and 0.3 defaults. In this limit state the leading and
            ' accompanying values are equal in every listed case.
            vLeiteinw = 0.3
            vBegleiteinw = 0.3
            Select Case vNorm
                Case "SIA"
                    Select Case Combo1.SelectedIndex
                        Case 0 To 3
                            vLeiteinw = 0.3
                            vBegleiteinw = 0.3
                        Case 4 To 7
                            vLeiteinw = 0.6
                            vBegleiteinw = 0.6
                        Case 8
                            vLeiteinw = 0.8
                            vBegleiteinw = 0.8
                        Case 9
                            vLeiteinw = 0
                            vBegleiteinw = 0
                    End Select
                Case "EN_D"
                    Select Case Combo1.SelectedIndex
                        Case 0 To 5
                            vLeiteinw = 0.3
                            vBegleiteinw = 0.3
                        Case 6 To 14
                            vLeiteinw = 0.6
                            vBegleiteinw = 0.6
                        Case 15 To 17
                            vLeiteinw = 0.8
                            vBegleiteinw = 0.8
                        Case 18
                            vLeiteinw = 0
                            vBegleiteinw = 0
                        Case 19 To 22
                            vLeiteinw = 0.3
                            vBegleiteinw = 0.3
                    End Select
                Case "EN_UK"
                    Select Case Combo1.SelectedIndex
                        Case 0 To 8
                            vLeiteinw = 0.3
                            vBegleiteinw = 0.3
                        Case 9 To 28
                            vLeiteinw = 0.6
                            vBegleiteinw = 0.6
                        Case 29 To 37
                            vLeiteinw = 0.8
                            vBegleiteinw = 0.8
                        Case 38
                            vLeiteinw = 0
                            vBegleiteinw = 0
                    End Select
                Case "EN_F"
                    Select Case Combo1.SelectedIndex
                        Case 0 To 3
                            vLeiteinw = 0.3
                            vBegleiteinw = 0.3
                        Case 4 To 10
                            vLeiteinw = 0.6
                            vBegleiteinw = 0.6
                        Case 11 To 12
                            vLeiteinw = 0.8
                            vBegleiteinw = 0.8
                        Case 13
                            vLeiteinw = 0
                            vBegleiteinw = 0
                    End Select
            End Select
        End If
        ' Only one of the two computed values is returned. The other one is discarded.
        If Leiteinwirkung = True Then
            LastfaktorNutzlast = vLeiteinw
        Else
            LastfaktorNutzlast = vBegleiteinw
        End If
        ' Both shared fields are set to 0 before returning, so a later call that sets only one of
        ' them starts the other from 0.
        vLeiteinw = 0
        vBegleiteinw = 0
    End Function
    ''' <summary>
    ''' Returns the snow factor, worked out from the number in Text23. The SIA rules use it in
    ''' formulas, and the EN norms compare it with a threshold of 1000.
    ''' </summary>
    Function LastfaktorSchnee(ByRef Leiteinwirkung As Boolean, ByRef FaktorLastfall As String) As Double

        ' A non-numeric Text23 is replaced by "0" before CDbl, so CDbl never sees invalid text.
        ' The assignment raises Text23_TextChanged, which returns early while its guard is set or
        ' Check7 is unchecked.
        If Not IsNumeric(Text23.Text) Then Text23.Text = "0"

        ' A value of 0 or less skips every norm rule and gives 0 for both the leading and the
        ' accompanying factor.
        If CDbl(Text23.Text) > 0 Then
            Select Case vNorm
                Case "SIA"
                    Select Case FaktorLastfall
                        Case "Tragsicherheit"
                            vLeiteinw = 1.5
                            ' SIA factors come from 1 minus a constant divided by the Text23
                            ' value. For 200, the accompanying factor is 1 - 60/200 = 0.7, and the
                            ' "häufig" leading factor is 1 - 250/200 = -0.25, which the clamp
                            ' below raises to 0.
                            vBegleiteinw = 1 - (60 / CDbl(Text23.Text))
                        Case "selten"
                            vLeiteinw = 1
                            vBegleiteinw = 1 - (60 / CDbl(Text23.Text))
                        Case "häufig"
                            vLeiteinw = 1 - (250 / CDbl(Text23.Text))
                            vBegleiteinw = 1 - (1000 / CDbl(Text23.Text))
                        Case "quasi-ständig"
                            ' For 1500, "quasi-ständig" gives 1 - 1000/1500 ≈ 0.333 for both
                            ' factors. Any value of 1000 or less gives 0 or a negative number,
                            ' which is then clamped to 0.
                            vLeiteinw = 1 - (1000 / CDbl(Text23.Text))
                            vBegleiteinw = 1 - (1000 / CDbl(Text23.Text))
                    End Select
                ' The three EN norms share one table split at 1000. For example, 800 under
                ' "Tragsicherheit" gives 0.75 as the accompanying factor, and 1200 gives 1.5 * 0.7
                ' = 1.05.
                Case "EN_D", "EN_UK", "EN_F"
                    Select Case FaktorLastfall
                        Case "Tragsicherheit"
                            vLeiteinw = 1.5
                            If CDbl(Text23.Text) <= 1000 Then
                                vBegleiteinw = 0.75
                            Else
                                vBegleiteinw = 1.5 * 0.7
                            End If
                        Case "selten"
                            vLeiteinw = 1
                            If CDbl(Text23.Text) <= 1000 Then
                                vBegleiteinw = 0.5
                            Else
                                vBegleiteinw = 0.7
                            End If
                        Case "häufig"
                            If CDbl(Text23.Text) <= 1000 Then
                                vLeiteinw = 0.2
                                vBegleiteinw = 0
                            Else
                                vLeiteinw = 0.5
                                vBegleiteinw = 0.2
                            End If
                        Case "quasi-ständig"
                            If CDbl(Text23.Text) <= 1000 Then
                                vLeiteinw = 0
                                vBegleiteinw = 0
                            Else
                                vLeiteinw = 0.2
                                vBegleiteinw = 0.2
                            End If
                    End Select
            End Select
        Else
            vLeiteinw = 0
            vBegleiteinw = 0
        End If
        ' Only the SIA formulas can produce negative values. The EN table values are all 0 or
        ' more.
        If vLeiteinw < 0 Then vLeiteinw = 0
        If vBegleiteinw < 0 Then vBegleiteinw = 0
        If Leiteinwirkung = True Then
            LastfaktorSchnee = vLeiteinw
        Else
            LastfaktorSchnee = vBegleiteinw
        End If
        ' Both fields are reset as in LastfaktorNutzlast, so leftover values do not carry into the
        ' next factor call.
        vLeiteinw = 0
        vBegleiteinw = 0
    End Function
End Class
