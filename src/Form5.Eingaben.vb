' Collects load inputs for a structural calculation: on load it fills two category lists according
' to vNorm (and vSprache for SIA), resets the check boxes and option buttons, and for roof
' components derives a coefficient in Text13 from Dachneigung. Choosing a Combo1 entry turns its
' list index into a load value in Text5 and a class in vKledNutzlast, then calls Lastfaktor.
' Combo2 and Text13 lead to Schneelast, the Text11–Text15 boxes to Lastrechnung, and the unit
' option pairs to Linienlast. vStartupForm is 1 only while Form5_Load runs, and the handlers read
' it to skip recalculation during setup. Each text box keeps its own re-entry flag and last
' accepted text in a pair of fields.
Option Strict Off
Option Explicit On

Imports Microsoft.VisualBasic.Compatibility
Partial Friend Class Form5
	Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' vStartupForm stays 1 for the whole body. Load writes Text13 and may set Combo1.SelectedIndex
    ''' and Option1.Checked, and each of these raises a change event. While the flag is set, the
    ''' Text1 and Text13 handlers skip their recalculation and the Text11–Text15 handlers do not set
    ''' the "Aenderung" marker.
    ''' </summary>
    Private Sub Form5_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
        'Ausblenden von Optionen

        vStartupForm = 1
        ' Frame2 is enabled for every vProdukt except "P".
        If vProdukt = "P" Then
            Frame2.Enabled = False
        Else
            Frame2.Enabled = True
        End If

        ' Combo1_SelectedIndexChanged maps SelectedIndex to load values by position, so
        ' reordering, adding or removing an entry here needs the matching Case changed there too.
        ' For a vNorm not listed here both lists stay empty.
        Select Case vNorm
            Case "SIA"
                ' The French and German SIA lists both have ten entries in the same order, so
                ' indices 0–9 mean the same category in either language.
                If vSprache = "f" Then
                    Combo1.Items.Add("A1 Logement")
                    Combo1.Items.Add("A2 Logement (Balcons)")
                    Combo1.Items.Add("A3 Logement (Escaliers)")
                    Combo1.Items.Add("B Bureaux")
                    Combo1.Items.Add("C1 Locaux")
                    Combo1.Items.Add("C2 Locaux")
                    Combo1.Items.Add("C3 Locaux")
                    Combo1.Items.Add("D Magasin")
                    Combo1.Items.Add("E Parc / Fabrication")
                    Combo1.Items.Add("H Toitures inaccessibles")

                    ' SIA offers Combo2 a single empty entry. Selecting it still enables Text23
                    ' and runs Schneelast.
                    Combo2.Items.Add("")


                Else
                    Combo1.Items.Add("A1 Wohnflächen")
                    Combo1.Items.Add("A2 Wohnflächen (Balkone)")
                    Combo1.Items.Add("A3 Wohnflächen (Treppen)")
                    Combo1.Items.Add("B Büroflächen")
                    Combo1.Items.Add("C1 Versammlungsflächen")
                    Combo1.Items.Add("C2 Versammlungsflächen")
                    Combo1.Items.Add("C3 Versammlungsflächen")
                    Combo1.Items.Add("D Verkaufsflächen")
                    Combo1.Items.Add("E Lager- und Fabrikationsflächen")
                    Combo1.Items.Add("H nicht begehbare Dächer")

                    Combo2.Items.Add("")


                End If
            ' EN_D adds 23 entries, indices 0–22, which match Cases 0–22 of the EN_D branch in
            ' Combo1_SelectedIndexChanged.
            Case "EN_D"
                Combo1.Items.Add("A1 Spitzboden")
                Combo1.Items.Add("A2 Wohnräume")
                Combo1.Items.Add("A3 Wohnräume")
                Combo1.Items.Add("B1 Bürofläche")
                Combo1.Items.Add("B2 Bürofläche")
                Combo1.Items.Add("B3 Bürofläche")
                Combo1.Items.Add("C1 Versammlung")
                Combo1.Items.Add("C2 Versammlung")
                Combo1.Items.Add("C3 Versammlung")
                Combo1.Items.Add("C4 Versammlung")
                Combo1.Items.Add("C5 Versammlung")
                Combo1.Items.Add("C6 Versammlung")
                Combo1.Items.Add("D1 Verkaufsräume bis 50 m^2")
                Combo1.Items.Add("D2 Verkaufsräume")
                Combo1.Items.Add("D3 Verkaufsräume")
                Combo1.Items.Add("E1.1 Fabriken, Werkstätte, Ställe (leicht)")
                Combo1.Items.Add("E1.2 Lager, Bibliotheken")
                Combo1.Items.Add("E2.1 Fabriken, Werkstätte (mittel/schwer)")
                Combo1.Items.Add("H nicht begehbare Dächer")
                Combo1.Items.Add("T1 Treppen")
                Combo1.Items.Add("T2 Treppen")
                Combo1.Items.Add("T3 Treppen")
                Combo1.Items.Add("Z Zugänge")

                ' Selecting any of these entries fires Combo2_SelectedIndexChanged, which calls
                ' Schneelast.
                Combo2.Items.Add("1")
                Combo2.Items.Add("1a")
                Combo2.Items.Add("2")
                Combo2.Items.Add("2a")
                Combo2.Items.Add("3")

            ' EN_UK adds 39 entries: A at 0–6, B at 7–8, C at 9–26, D at 27–28, E at 29–37 and the
            ' roof entry at 38. Load preselects index 38 for roof components, and the handler
            ' computes its value from the pitch.
            Case "EN_UK"
                Combo1.Items.Add("A1 domestic, residential areas")
                Combo1.Items.Add("A2 domestic, residential areas")
                Combo1.Items.Add("A3 domestic, residential areas")
                Combo1.Items.Add("A4 domestic, residential areas")
                Combo1.Items.Add("A5 domestic, residential areas")
                Combo1.Items.Add("A6 domestic, residential areas")
                Combo1.Items.Add("A7 domestic, residential areas")
                Combo1.Items.Add("B1 office areas")
                Combo1.Items.Add("B2 office areas")
                Combo1.Items.Add("C11 congregation areas")
                Combo1.Items.Add("C12 congregation areas")
                Combo1.Items.Add("C13 congregation areas")
                Combo1.Items.Add("C21 congregation areas")
                Combo1.Items.Add("C22 congregation areas")
                Combo1.Items.Add("C31 congregation areas")
                Combo1.Items.Add("C32 congregation areas")
                Combo1.Items.Add("C33 congregation areas")
                Combo1.Items.Add("C34 congregation areas")
                Combo1.Items.Add("C35 congregation areas")
                Combo1.Items.Add("C36 congregation areas")
                Combo1.Items.Add("C37 congregation areas")
                Combo1.Items.Add("C38 congregation areas")
                Combo1.Items.Add("C39 congregation areas")
                Combo1.Items.Add("C41 congregation areas")
                Combo1.Items.Add("C42 congregation areas")
                Combo1.Items.Add("C51 congregation areas")
                Combo1.Items.Add("C52 congregation areas")
                Combo1.Items.Add("D1 shopping areas")
                Combo1.Items.Add("D2 shopping areas")
                Combo1.Items.Add("E11 storage areas")
                Combo1.Items.Add("E12 storage areas")
                Combo1.Items.Add("E13 storage areas")
                Combo1.Items.Add("E14 storage areas")
                Combo1.Items.Add("E15 storage areas")
                Combo1.Items.Add("E16 storage areas")
                Combo1.Items.Add("E17 storage areas")
                Combo1.Items.Add("E18 storage areas")
                Combo1.Items.Add("E19 storage areas")
                Combo1.Items.Add("H roofs maintenance")

                Combo2.Items.Add("1")
                Combo2.Items.Add("2")
                Combo2.Items.Add("3")
                Combo2.Items.Add("4")
                Combo2.Items.Add("5")
                Combo2.Items.Add("6.5")

            ' EN_F adds 14 entries, indices 0–13, with the roof entry last at 13.
            Case "EN_F"
                Combo1.Items.Add("A Logement (Plancher)")
                Combo1.Items.Add("A Logement (Escalier)")
                Combo1.Items.Add("A Logement (Balcon)")
                Combo1.Items.Add("B Bureaux")
                Combo1.Items.Add("C1 Locaux avec tables")
                Combo1.Items.Add("C2 Locaux avec sièges")
                Combo1.Items.Add("C3 Locaux sans obstacles à la circulation")
                Combo1.Items.Add("C4 Locaux pour activités physiques")
                Combo1.Items.Add("C5 Locaux susceptibles d'être surpeuplés")
                Combo1.Items.Add("D1 Commerce de détail courants")
                Combo1.Items.Add("D2 Grands magasins")
                Combo1.Items.Add("E1 Surface de stockage")
                Combo1.Items.Add("E2 Usage Industriel")
                Combo1.Items.Add("H Toitures inaccessibles")

                Combo2.Items.Add("A1")
                Combo2.Items.Add("A2")
                Combo2.Items.Add("B1")
                Combo2.Items.Add("B2")
                Combo2.Items.Add("C1")
                Combo2.Items.Add("C2")
                Combo2.Items.Add("D")
                Combo2.Items.Add("E")


        End Select


        ' Check boxes and options start from a known state: 1–3 hidden, 6–8 shown, all unchecked.
        ' The LGleichWert branch below checks or shows only the ones it needs.
        Check1.CheckState = System.Windows.Forms.CheckState.Unchecked
        Check1.Visible = False
        Check2.CheckState = System.Windows.Forms.CheckState.Unchecked
        Check2.Visible = False
        Check3.CheckState = System.Windows.Forms.CheckState.Unchecked
        Check3.Visible = False
        Check4.CheckState = System.Windows.Forms.CheckState.Unchecked
        Check5.CheckState = System.Windows.Forms.CheckState.Unchecked
        Check6.CheckState = System.Windows.Forms.CheckState.Unchecked
        Check6.Visible = True
        Check7.CheckState = System.Windows.Forms.CheckState.Unchecked
        Check7.Visible = True
        Check8.CheckState = System.Windows.Forms.CheckState.Unchecked
        Check8.Visible = True

        ' Options 1–3 stay hidden unless the roof branch below shows one of them for the current
        ' norm.
        Option1.Visible = False
        Option2.Visible = False
        Option3.Visible = False


        ' The default checks and the coefficient are applied only when LGleichWert(1) is 0. For
        ' any other value the form keeps the reset state above, and Text13 is not touched.
        If LGleichWert(1) = 0 Then
            Check4.CheckState = System.Windows.Forms.CheckState.Checked
            Check5.CheckState = System.Windows.Forms.CheckState.Checked


            ' These three Bauteil values count as roof components. For them the coefficient is
            ' derived only while Text13 is empty, so a value already present is kept.
            If Bauteil = "Sparrenlage" Or Bauteil = "Pfette, Träger" Or Bauteil = "Platte (Dachkonstruktion)" Then

                If Text13.Text = vbNullString Then


                    ' For SIA, EN_D and EN_F the coefficient is 0.8 up to 30°, then falls linearly
                    ' to 0 at 60°. It is 0 above 60° and for negative pitch. For example,
                    ' Dachneigung 45 gives 0.8*(60-45)/30 = 0.40.
                    Select Case vNorm

                        Case "SIA", "EN_D", "EN_F"
                            Check7.CheckState = System.Windows.Forms.CheckState.Checked
                            Check7.Visible = True
                            Option2.Visible = True
                            Option2.Checked = True
                            If Dachneigung >= 0 And Dachneigung <= 30 Then
                                ' Under Option Strict Off the Double is turned into text with the
                                ' current culture's decimal separator and no fixed decimals. The
                                ' other branches use FormatNumber with two places.
                                Text13.Text = 0.8
                            Else
                                If Dachneigung > 30 And Dachneigung <= 60 Then
                                    Text13.Text = FormatNumber(0.8 * (60 - Dachneigung) / 30, 2, , , TriState.True)
                                Else
                                    Text13.Text = FormatNumber(0, 2, , , TriState.True)
                                End If
                            End If

                        ' Setting SelectedIndex to 38 raises Combo1_SelectedIndexChanged, which
                        ' fills Text5 with the pitch-dependent roof load. Checking Option1 raises
                        ' Option1_CheckedChanged, which runs the three Lastfaktor calls. Both
                        ' happen unless IsInitializing is set.
                        Case "EN_UK"
                            Option1.Visible = True
                            Option1.Checked = True
                            Combo1.SelectedIndex = 38
                            Check6.CheckState = System.Windows.Forms.CheckState.Checked
                            Check6.Visible = True
                            Check7.CheckState = System.Windows.Forms.CheckState.Checked
                            Check7.Visible = True
                            Option1.Visible = True
                            Option1.Checked = True

                            ' For EN_UK the coefficient is 0.8 up to 15°, rises linearly to 1.2 at
                            ' 30°, then falls linearly to 0 at 60°. For example, 20° gives
                            ' 0.8+0.4*5/15 = 0.93, and 45° gives 1.2*15/30 = 0.60.
                            If Dachneigung >= 0 And Dachneigung <= 15 Then
                                Text13.Text = 0.8
                            Else
                                If Dachneigung > 15 And Dachneigung <= 30 Then
                                    Text13.Text = FormatNumber(0.8 + 0.4 * (Dachneigung - 15) / 15, 2, , , TriState.True)
                                Else
                                    If Dachneigung > 30 And Dachneigung <= 60 Then
                                        Text13.Text = FormatNumber(1.2 * (60 - Dachneigung) / 30, 2, , , TriState.True)
                                    Else
                                        Text13.Text = FormatNumber(0, 2, , , TriState.True)
                                    End If
                                End If
                            End If


                    End Select

                End If
                ' The two labels are shown for every roof component, even when Text13 already had
                ' a value and no coefficient was computed.
                Label17.Visible = True
                Label20.Visible = True

            Else
                ' For components that are not roofs, Text13 is always overwritten with 0.80. This
                ' differs from the roof branch, which keeps existing text.
                Check6.CheckState = System.Windows.Forms.CheckState.Checked
                Check6.Visible = True
                Label17.Visible = False
                Label20.Visible = False
                Text13.Text = FormatNumber(0.8, 2, , , TriState.True)


            End If

        End If

        ' These are starting classes. Combo1_SelectedIndexChanged resets vKledNutzlast to 3 for
        ' the EN norms and then overrides it per category. For SIA it leaves the value as set
        ' here.
        vKledNutzlast = 3
        vKledSchnee = 3
        vKledAndere = 2

        vKled = 1

        ' From here on, text edits trigger recalculation and mark field changes.
        vStartupForm = 0


    End Sub

    ''' <summary>
    ''' The load value starts at 0 and stays 0 in three cases: for an index without a Case
    ''' (including -1 when nothing is selected), for a vNorm not handled, or for categories mapped
    ''' to 0. Text5 then shows "0.00". Whatever the result, Lastfaktor(3) runs afterwards.
    ''' </summary>
    Private Sub Combo1_SelectedIndexChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Combo1.SelectedIndexChanged
		If IsInitializing Then Return
		Dim vNutzlastwert As Object
		vNutzlastwert = 0
		
		'Nutzlasten

		Select Case vNorm
			Case "SIA"

                ' The indices follow the SIA list built in Form5_Load, which has the same order in
                ' both languages.
                Select Case Combo1.SelectedIndex
                    Case 0 'A1
                        vNutzlastwert = 2
                    Case 1 'A2
                        vNutzlastwert = 3
                    Case 2 'A3
                        vNutzlastwert = 4
                    Case 3 'B
                        vNutzlastwert = 3
                    Case 4 'C1
                        vNutzlastwert = 3
                    Case 5 'C2
                        vNutzlastwert = 4
                    Case 6 'C3
                        vNutzlastwert = 5
                    Case 7 'D
                        vNutzlastwert = 5
                    Case 8 'E
                        vNutzlastwert = 0
                    Case 9 'H
                        vNutzlastwert = 0.4

                End Select
			Case "EN_D"
                ' Resetting the class to 3 first keeps a previously chosen category's class from
                ' carrying over. The C, H, T and Z entries raise it to 4, and the E entries lower
                ' it to 2.
                vKledNutzlast = 3

                Select Case Combo1.SelectedIndex
                    Case 0 'A1
                        vNutzlastwert = 1
                    Case 1 'A2
                        vNutzlastwert = 1.5
                    Case 2 'A3
                        vNutzlastwert = 2
                    Case 3 'B1
                        vNutzlastwert = 2
                    Case 4 'B2
                        vNutzlastwert = 3
                    Case 5 'B3
                        vNutzlastwert = 5
                    Case 6 'C1
                        vNutzlastwert = 3
                        vKledNutzlast = 4
                    Case 7 'C2
                        vNutzlastwert = 4
                        vKledNutzlast = 4
                    Case 8 'C3
                        vNutzlastwert = 5
                        vKledNutzlast = 4
                    Case 9 'C4
                        vNutzlastwert = 5
                        vKledNutzlast = 4
                    Case 10 'C5
                        vNutzlastwert = 5
                        vKledNutzlast = 4
                    Case 11 'C6
                        vNutzlastwert = 7.5
                        vKledNutzlast = 4
                    Case 12 'D1
                        vNutzlastwert = 2
                    Case 13 'D2
                        vNutzlastwert = 5
                    Case 14 'D3
                        vNutzlastwert = 5
                    Case 15 'E1.1
                        vNutzlastwert = 5
                        vKledNutzlast = 2
                    Case 16 'E1.2
                        vNutzlastwert = 6
                        vKledNutzlast = 2
                    Case 17 'E2.1
                        vNutzlastwert = 7.5
                        vKledNutzlast = 2
                    Case 18 'H
                        vNutzlastwert = 0
                        vKledNutzlast = 4
                    Case 19 'T1
                        vNutzlastwert = 3
                        vKledNutzlast = 4
                    Case 20 'T2
                        vNutzlastwert = 5
                        vKledNutzlast = 4
                    Case 21 'T3
                        vNutzlastwert = 7.5
                        vKledNutzlast = 4
                        ' Choosing T3 also checks Option4 on Form28, which changes state outside
                        ' this form.
                        Form28.Option4.Checked = True
                    Case 22 'Z
                        vNutzlastwert = 4
                        vKledNutzlast = 4
                End Select

			' The Case labels' numbers do not match the list texts. The positions follow
			' Form5_Load: 0–6 A, 7–8 B, 9–26 C, 27–28 D, 29–37 E with class 2, and 38 roof with
			' class 4.
			Case "EN_UK"
                vKledNutzlast = 3
                Select Case Combo1.SelectedIndex
                    Case 0 ' 1
                        vNutzlastwert = 1.5
                    Case 1 ' 2
                        vNutzlastwert = 1.5
                    Case 2 ' 3
                        vNutzlastwert = 2
                    Case 3 ' 4
                        vNutzlastwert = 2
                    Case 4 ' 5
                        vNutzlastwert = 2.5
                    Case 5 ' 6
                        vNutzlastwert = 3
                    Case 6 ' 7
                        vNutzlastwert = 4
                    Case 7 ' 8
                        vNutzlastwert = 2.5
                    Case 8 ' 9
                        vNutzlastwert = 3
                    Case 9 ' 11
                        vNutzlastwert = 2
                    Case 10 ' 12
                        vNutzlastwert = 2.5
                    Case 11 ' 13
                        vNutzlastwert = 3
                    Case 12 ' 14
                        vNutzlastwert = 4
                    Case 13 ' 15
                        vNutzlastwert = 3
                    Case 14 ' 16
                        vNutzlastwert = 3
                    Case 15 '17
                        vNutzlastwert = 3
                    Case 16 '18
                        vNutzlastwert = 4
                    Case 17 '19
                        vNutzlastwert = 5
                    Case 18 '21
                        vNutzlastwert = 4
                    Case 19 '22
                        vNutzlastwert = 3
                    Case 20 '23
                        vNutzlastwert = 5
                    Case 21 '24
                        vNutzlastwert = 7.5
                    Case 22 '25
                        vNutzlastwert = 4
                    Case 23 '26
                        vNutzlastwert = 5
                    Case 24 '27
                        vNutzlastwert = 5
                    Case 25 '28
                        vNutzlastwert = 5
                    Case 26 '29
                        vNutzlastwert = 7.5
                    Case 27 '31
                        vNutzlastwert = 4
                    Case 28 '32
                        vNutzlastwert = 4
                    Case 29 'E1
                        vNutzlastwert = 2
                        vKledNutzlast = 2
                    Case 30 'E2
                        vNutzlastwert = 4
                        vKledNutzlast = 2
                    Case 31 'E3
                        vNutzlastwert = 0
                        vKledNutzlast = 2
                    Case 32 'E4
                        vNutzlastwert = 5
                        vKledNutzlast = 2
                    Case 33 'E5
                        vNutzlastwert = 0
                        vKledNutzlast = 2
                    Case 34 'E6
                        vNutzlastwert = 0
                        vKledNutzlast = 2
                    Case 35 'E7
                        vNutzlastwert = 0
                        vKledNutzlast = 2
                    Case 36 'E8
                        vNutzlastwert = 0
                        vKledNutzlast = 2
                    Case 37 'E9
                        vNutzlastwert = 0
                        vKledNutzlast = 2
                    ' The roof load is 0.6 below 30°, falls linearly to 0 at 60°, and is 0 from
                    ' 60° up. A negative pitch matches no condition and leaves 0. For example, 40°
                    ' gives 0.6*(60-40)/30 = 0.40.
                    Case 38
                        If Dachneigung >= 0 And Dachneigung < 30 Then vNutzlastwert = 0.6
                        If Dachneigung >= 30 And Dachneigung < 60 Then vNutzlastwert = 0.6 * (60 - Dachneigung) / 30
                        If Dachneigung >= 60 Then vNutzlastwert = 0

                        vKledNutzlast = 4
                End Select
			' The EN_F indices 0–13 follow the list built in Form5_Load. E entries use class 2,
			' the roof entry class 4, and all others keep 3.
			Case "EN_F"

                vKledNutzlast = 3
                Select Case Combo1.SelectedIndex
                    Case 0 'A (Plancher)
                        vNutzlastwert = 2
                    Case 1 'A (Escalier)
                        vNutzlastwert = 2
                    Case 2 'A (Balcon)
                        vNutzlastwert = 2.5
                    Case 3 'B
                        vNutzlastwert = 3
                    Case 4 'C1
                        vNutzlastwert = 3
                    Case 5 'C2
                        vNutzlastwert = 4
                    Case 6 'C3
                        vNutzlastwert = 5
                    Case 7 'C4
                        vNutzlastwert = 5
                    Case 8 'C5
                        vNutzlastwert = 5
                    Case 9 'D1
                        vNutzlastwert = 4
                    Case 10 'D2
                        vNutzlastwert = 5
                    Case 11 'E1
                        vNutzlastwert = 7.5
                        vKledNutzlast = 2
                    Case 12 'E2
                        vNutzlastwert = 0
                        vKledNutzlast = 2
                    Case 13 'H
                        vNutzlastwert = 0.6
                        vKledNutzlast = 4
                End Select

		End Select

		' The value always appears with two decimals and a leading digit, for example 7.5 shows as
		' "7.50".
		Text5.Text = FormatNumber(vNutzlastwert, 2, , , TriState.True)

        vNutzlastwert = Nothing

        ' Lastfaktor runs only after Text5 and vKledNutzlast are updated.
        Lastfaktor(3)

        ' Focus moves to Text5 only when Check6 is checked, so the value can be edited directly.
        If Check6.CheckState = System.Windows.Forms.CheckState.Checked Then Text5.Focus()

    End Sub

    ''' <summary>
    ''' Any Combo2 selection enables Text23, shows it on a white background, and reruns Schneelast.
    ''' </summary>
    Private Sub Combo2_SelectedIndexChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Combo2.SelectedIndexChanged
        If IsInitializing Then Return


        Text23.Enabled = True
        Text23.BackColor = System.Drawing.ColorTranslator.FromOle(QBColor(15))
        ' When Check7 is checked, focus moves to Text7 before Schneelast runs.
        If Check7.CheckState = System.Windows.Forms.CheckState.Checked Then Text7.Focus()
        Call Schneelast()
    End Sub

    ''' <summary>
    ''' Options 1–3 form one group. The chosen option clears its own check box, which is hidden for
    ''' Option1. A sibling's box is checked only when Check6, Check7 or Check8 marks that sibling as
    ''' active. vLeiteinwauswahl records the choice as 1, 2 or 3.
    ''' </summary>
    Private Sub Option1_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Option1.CheckedChanged
        If IsInitializing Then Return
        ' CheckedChanged fires both for the button being checked and for the one being cleared.
        ' This test limits the work to the newly checked button.
        If CType(eventSender, System.Windows.Forms.RadioButton).Checked Then

            If Option1.Checked = True Then
                Check1.CheckState = System.Windows.Forms.CheckState.Unchecked
                Check1.Visible = False
                If Check7.CheckState = System.Windows.Forms.CheckState.Checked Then
                    Check2.CheckState = System.Windows.Forms.CheckState.Checked
                    ' Clearing Option2 raises its CheckedChanged with Checked False, which that
                    ' handler's sender test ignores.
                    Option2.Checked = False
                End If
                If Check8.CheckState = System.Windows.Forms.CheckState.Checked Then
                    Check3.CheckState = System.Windows.Forms.CheckState.Checked
                    Option3.Checked = False
                End If
                vLeiteinwauswahl = 1
            End If

            ' All three factors are recomputed in the order 3, 4, 5 after every change of the
            ' selected option.
            Lastfaktor(3)
            Lastfaktor(4)
            Lastfaktor(5)
        End If


    End Sub

    ''' <summary>
    ''' Options 10 and 11 choose between the "kN/m2 D" and "kN/m1 D" units for Label25. Linienlast
    ''' runs before the label text changes.
    ''' </summary>
    Private Sub Option10_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Option10.CheckedChanged
        If IsInitializing Then Return
        If CType(eventSender, System.Windows.Forms.RadioButton).Checked Then
            Linienlast()
            If Option10.Checked = True Then Label25.Text = "kN/m2 D"
        End If
    End Sub

    Private Sub Option11_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Option11.CheckedChanged
        If IsInitializing Then Return
        If CType(eventSender, System.Windows.Forms.RadioButton).Checked Then
            Linienlast()
            If Option11.Checked = True Then Label25.Text = "kN/m1 D"
        End If
    End Sub

    ''' <summary>
    ''' Options 12 and 13 set the unit text on Label8. The pattern is the same as options 10 and 11:
    ''' recalculate first, then relabel.
    ''' </summary>
    Private Sub Option12_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Option12.CheckedChanged
        If IsInitializing Then Return
        If CType(eventSender, System.Windows.Forms.RadioButton).Checked Then
            Linienlast()
            If Option12.Checked = True Then Label8.Text = "kN/m2 D"
        End If
    End Sub

    Private Sub Option13_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Option13.CheckedChanged
        If IsInitializing Then Return
        If CType(eventSender, System.Windows.Forms.RadioButton).Checked Then
            Linienlast()
            If Option13.Checked = True Then Label8.Text = "kN/m1 D"
        End If
    End Sub

    ''' <summary>
    ''' This mirrors Option1. Option2 clears Check2, re-checks Check1 and Check3 when Check6 or
    ''' Check8 are set, and stores 2.
    ''' </summary>
    Private Sub Option2_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Option2.CheckedChanged
        If IsInitializing Then Return
        If CType(eventSender, System.Windows.Forms.RadioButton).Checked Then
            If Option2.Checked = True Then
                Check2.CheckState = System.Windows.Forms.CheckState.Unchecked
                If Check6.CheckState = System.Windows.Forms.CheckState.Checked Then
                    Check1.CheckState = System.Windows.Forms.CheckState.Checked
                    Option1.Checked = False
                End If
                If Check8.CheckState = System.Windows.Forms.CheckState.Checked Then
                    Check3.CheckState = System.Windows.Forms.CheckState.Checked
                    Option3.Checked = False
                End If
                vLeiteinwauswahl = 2
            End If

            Lastfaktor(3)
            Lastfaktor(4)
            Lastfaktor(5)
        End If

    End Sub

    ''' <summary>
    ''' Option3 clears Check3, re-checks Check1 and Check2 when Check6 or Check7 are set, and stores
    ''' 3.
    ''' </summary>
    Private Sub Option3_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Option3.CheckedChanged
        If IsInitializing Then Return
        If CType(eventSender, System.Windows.Forms.RadioButton).Checked Then
            If Option3.Checked = True Then
                Check3.CheckState = System.Windows.Forms.CheckState.Unchecked
                If Check6.CheckState = System.Windows.Forms.CheckState.Checked Then
                    Check1.CheckState = System.Windows.Forms.CheckState.Checked
                    Option1.Checked = False
                End If
                If Check7.CheckState = System.Windows.Forms.CheckState.Checked Then
                    Check2.CheckState = System.Windows.Forms.CheckState.Checked
                    Option2.Checked = False
                End If
                vLeiteinwauswahl = 3
            End If
            Lastfaktor(3)
            Lastfaktor(4)
            Lastfaktor(5)
        End If

    End Sub

    ''' <summary>
    ''' Options 4 and 5 set the unit text on Label22, options 6 and 7 on Label23, and options 8 and
    ''' 9 on Label24.
    ''' </summary>
    Private Sub Option4_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Option4.CheckedChanged
        If IsInitializing Then Return
        If CType(eventSender, System.Windows.Forms.RadioButton).Checked Then
            Linienlast()
            If Option4.Checked = True Then Label22.Text = "kN/m2 D"
        End If
    End Sub

    Private Sub Option5_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Option5.CheckedChanged
        If IsInitializing Then Return
        If CType(eventSender, System.Windows.Forms.RadioButton).Checked Then
            Linienlast()
            If Option5.Checked = True Then Label22.Text = "kN/m1 D"
        End If
    End Sub

    Private Sub Option6_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Option6.CheckedChanged
        If IsInitializing Then Return
        If CType(eventSender, System.Windows.Forms.RadioButton).Checked Then
            Linienlast()
            If Option6.Checked = True Then Label23.Text = "kN/m2 D"
        End If
    End Sub

    Private Sub Option7_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Option7.CheckedChanged
        If IsInitializing Then Return
        If CType(eventSender, System.Windows.Forms.RadioButton).Checked Then
            Linienlast()
            If Option7.Checked = True Then Label23.Text = "kN/m1 D"
        End If
    End Sub

    Private Sub Option8_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Option8.CheckedChanged
        If IsInitializing Then Return
        If CType(eventSender, System.Windows.Forms.RadioButton).Checked Then
            Linienlast()
            If Option8.Checked = True Then Label24.Text = "kN/m2 D"
        End If
    End Sub

    Private Sub Option9_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Option9.CheckedChanged
        If IsInitializing Then Return
        If CType(eventSender, System.Windows.Forms.RadioButton).Checked Then
            Linienlast()
            If Option9.Checked = True Then Label24.Text = "kN/m1 D"
        End If
    End Sub

    ''' <summary>
    ''' Writing Text1.Text inside this handler raises TextChanged again. The ew flag makes the
    ''' nested call return at once, and ex holds the last accepted text. For example, typing "1a"
    ''' after "1" fails IsNumeric and the box returns to "1".
    ''' </summary>
    Private Sub Text1_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Text1.TextChanged
        If IsInitializing Then Return
        If ew Then Exit Sub
        ew = True
        If Len(Text1.Text) = 0 Or IsNumeric(Text1.Text) Then
            ' The saved text keeps the box's text from the end of the last call, and a
            ' non-numeric entry falls back to it.
            ex = Text1.Text
        Else
            Text1.Text = ex
        End If
        ' An emptied box becomes "0" with that zero selected, so the next keystroke replaces it
        ' instead of producing something like "05".
        If Len(Text1.Text) = 0 Then
            Text1.Text = "0"
            Text1.SelectionStart = 0
            Text1.SelectionLength = 1
        End If
        ' During load the value is only validated. Linienlast and Lastrechnung run only after
        ' Form5_Load has cleared vStartupForm.
        If vStartupForm = 0 Then
            Linienlast()
            Lastrechnung()
        End If
        ew = False
        ' The text is saved again after any rewrite above, so "0" becomes the new fallback when
        ' the box was emptied.
        ex = Text1.Text
    End Sub

    ''' <summary>
    ''' This uses the Text1 pattern with the ey and ez fields. Unlike Text1, Lastrechnung runs even
    ''' during load, and only the change marker waits for vStartupForm to be 0.
    ''' </summary>
    Private Sub Text11_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Text11.TextChanged
        If IsInitializing Then Return
        If ey Then Exit Sub
        ey = True
        If Len(Text11.Text) = 0 Or IsNumeric(Text11.Text) Then
            ez = Text11.Text
        Else
            Text11.Text = ez
        End If
        If Len(Text11.Text) = 0 Then
            Text11.Text = "0"
            Text11.SelectionStart = 0
            Text11.SelectionLength = 1
        End If
        Call Lastrechnung()
        ' The "Aenderung" marker is set only for edits made after load.
        If vStartupForm = 0 Then vLastfaktoraenderungEinzelfelder = "Aenderung"
        ey = False
        ez = Text11.Text
    End Sub

    ''' <summary>
    ''' This follows the Text11 pattern with the fa and fb fields: it validates, falls back to "0",
    ''' calls Lastrechnung, and marks the change after load.
    ''' </summary>
    Private Sub Text12_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Text12.TextChanged
        If IsInitializing Then Return
        If fa Then Exit Sub
        fa = True
        If Len(Text12.Text) = 0 Or IsNumeric(Text12.Text) Then
            fb = Text12.Text
        Else
            Text12.Text = fb
        End If
        If Len(Text12.Text) = 0 Then
            Text12.Text = "0"
            Text12.SelectionStart = 0
            Text12.SelectionLength = 1
        End If
        Call Lastrechnung()
        If vStartupForm = 0 Then vLastfaktoraenderungEinzelfelder = "Aenderung"
        fa = False
        fb = Text12.Text
    End Sub

    ''' <summary>
    ''' This uses the same guard pattern with the fc and fd fields, but it runs Schneelast instead
    ''' of Lastrechnung. The coefficient that Form5_Load writes here therefore does not trigger
    ''' Schneelast.
    ''' </summary>
    Private Sub Text13_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Text13.TextChanged
        If IsInitializing Then Return
        If fc Then Exit Sub
        fc = True
        If Len(Text13.Text) = 0 Or IsNumeric(Text13.Text) Then
            fd = Text13.Text
        Else
            Text13.Text = fd
        End If

        If Len(Text13.Text) = 0 Then
            Text13.Text = "0"
            Text13.SelectionStart = 0
            Text13.SelectionLength = 1
        End If

        ' A lone "." or "," is skipped, so Schneelast is not called for it.
        If Not Text13.Text = "." And Not Text13.Text = "," Then
            If vStartupForm = 0 Then Schneelast()
        End If
        fc = False
        fd = Text13.Text
    End Sub

    ''' <summary>
    ''' This follows the Text11 pattern with the fe and ff fields: it keeps the last numeric text,
    ''' calls Lastrechnung, and sets the marker after load.
    ''' </summary>
    Private Sub Text14_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Text14.TextChanged
        If IsInitializing Then Return
        If fe Then Exit Sub
        fe = True
        If Len(Text14.Text) = 0 Or IsNumeric(Text14.Text) Then
            ff = Text14.Text
        Else
            Text14.Text = ff
        End If
        If Len(Text14.Text) = 0 Then
            Text14.Text = "0"
            Text14.SelectionStart = 0
            Text14.SelectionLength = 1
        End If
        Call Lastrechnung()
        If vStartupForm = 0 Then vLastfaktoraenderungEinzelfelder = "Aenderung"
        fe = False
        ff = Text14.Text
    End Sub

    ''' <summary>
    ''' This follows the Text11 pattern with the fg and fh fields. Lastrechnung runs on every
    ''' accepted or restored value.
    ''' </summary>
    Private Sub Text15_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Text15.TextChanged
        If IsInitializing Then Return
        If fg Then Exit Sub
        fg = True
        If Len(Text15.Text) = 0 Or IsNumeric(Text15.Text) Then
            fh = Text15.Text
        Else
            Text15.Text = fh
        End If
        If Len(Text15.Text) = 0 Then
            Text15.Text = "0"
            Text15.SelectionStart = 0
            Text15.SelectionLength = 1
        End If
        Call Lastrechnung()
        If vStartupForm = 0 Then vLastfaktoraenderungEinzelfelder = "Aenderung"
        fg = False
        fh = Text15.Text
    End Sub

End Class
