' Sizes a rectangular timber beam for each candidate width of the selected material and shows, per
' width, the required height, the achieved span-to-deflection ratio, stresses and factors in rows
' of labels; it also lets a user check a typed cross-section the same way. A material button runs
' Baustoffwahl, which loads that material's basic values and factors into shared variables, resets
' the display, seeds the allowable stresses through Beiwerte and then calls Bemessung. Bemessung
' alternates with Beiwerte for eight passes, because the height and tipping factors depend on the
' heights they help determine. Changing the creep factor or re-entering tipping data hides the
' results, so they must be computed again.
Option Strict Off
Option Explicit On
Imports Microsoft.VisualBasic.Compatibility
Imports System.Drawing.Printing
Imports System.Math


Partial Friend Class Form2
    Inherits System.Windows.Forms.Form
    ''' <summary>
    ''' Derives the required height per width from deflection, bending and shear, rounds it up to
    ''' whole lamellae, then fills the result columns; it relies on Baustoffwahl having set the
    ''' material number, factors and allowable stress arrays first.
    ''' </summary>
    Sub Bemessung()


        ' Non-numeric inputs become 0 so that the arithmetic below, which converts the box texts
        ' implicitly, does not fail on them.
        If Not IsNumeric(Text3.Text) Then
            Text3.Text = 0
        End If
        If Not IsNumeric(Text4.Text) Then
            Text4.Text = 0
        End If
        If Not IsNumeric(Text5.Text) Then
            Text5.Text = 0
        End If
        If Not IsNumeric(Text7.Text) Then
            Text7.Text = 0
        End If
        If Not IsNumeric(Text8.Text) Then
            Text8.Text = 0
        End If
        If Not IsNumeric(Text9.Text) Then
            Text9.Text = 0
        End If



        'wegen Kervenlamelle
        Dim Gren As Double
        Dim tausoll As Object
        Dim Mmax As Double
        Dim z As Integer

        ' Clears the support-lamella flags that the stress loop further down sets per width.
        For Z = 1 To 10
            vKerve(Z) = False
        Next Z

        'Wegen Kervenlamelle
        If vProdukt = "S" Then
            Kervenlamelle = Text20.Text
        End If

        Dim sigsoll As Double = Text3.Text * vBeiwertSigma
        tausoll = Text5.Text * vBeiwertTau

        vFeldlaenge = 0
        ' For the resistance check no deflection limit applies, so the limit ratio is set to 1 and
        ' the required inertia below is forced to 0.
        If Nachweis <> "Tragwiderstand" Then
            vWgrenz = Text9.Text
        Else
            vWgrenz = 1
        End If

        ' Picks whichever of span and cantilever has the larger deflection per length, or the span
        ' whenever no cantilever is active; the deflection is divided by the cosine of the roof
        ' pitch, multiplied by the creep factor and divided by the stiffness factor.
        If (Math.Abs(DEJmaximal(GB) / vFLmax) > Math.Abs(DEJKragmaximal(GB) / vKragLmax)) Or Kragarm = False Then
            vWeff = DEJmaximal(GB) / Winkel * vKriechfaktor / vEtawS
            If Nachweis = "Komfort" And vNorm = "EN_D" Then
                Gren = Text9.Text
            Else
                ' Allowed deflection is length times 1000 over the limit ratio: a 5 m span with
                ' limit 300 gives 5 / 300 * 1000 = 16.7; under Komfort with EN_D, Text9 is taken
                ' as the allowed deflection itself.
                Gren = vFLmax / vWgrenz * 1000
            End If
            ' vFeldlaenge is kept for the span-ratio column and for Pruefe_Dimension.
            vFeldlaenge = vFLmax
        Else
            vWeff = DEJKragmaximal(GB) / Winkel * vKriechfaktor / vEtawS
            Gren = vKragLmax / vWgrenz * 1000
            vFeldlaenge = vKragLmax
        End If

        Dim Iwert As Double
        If Nachweis <> "Tragwiderstand" Then
            ' Dividing vWeff by E and by the allowed deflection gives the inertia at which vWeff /
            ' (E * I) * 10^12 equals the allowed deflection, the same expression used for aWeff
            ' below.
            Iwert = vWeff / Text4.Text / Gren * 10 ^ 12
        Else
            Iwert = 0
        End If
        Text2.Text = FormatNumber(Iwert, 0, , , TriState.False) 'erforderliches Trägheitsmoment für Form7


        'Mittelfeld
        If Math.Abs(Mmaximal(GB)) > Math.Abs(Mminimal(GB)) Then
            vMmax = Mmaximal(GB) * 1000000
        Else
            vMmax = Mminimal(GB) * -1000000
        End If

        Dim WNWert As Double = vMmax / sigsoll

        'Auflage trägerbreite zwischen den stützen
        vBreite = vGwBmin(vBaustoffNr)
        ' One candidate width per step: vBreite starts at the material minimum and grows by its
        ' step while z runs from 1 and the label rows from z - 1; every later width loop restarts
        ' vBreite the same way. ahJx inverts I = b h^3 / 12, so Iwert 1.2e8 at width 100 gives
        ' (1.44e7)^(1/3) ≈ 243.
        For z = 1 To vGwBAnz(vBaustoffNr)
            ahJx(z) = (Iwert * 12 / vBreite) ^ (1 / 3)
            vBreite += vGwBSprung(vBaustoffNr)
        Next z

        Dim anz As Object


        ' Eight fixed passes: heights are computed from the current allowable stresses, then
        ' Beiwerte recomputes those stresses from the new heights through the height and tipping
        ' factors; there is no convergence test, so the last pass is what gets shown.
        For anz = 1 To 8
            'Auflage trägerbreite zwischen den stützen
            vBreite = vGwBmin(vBaustoffNr)
            For z = 1 To vGwBAnz(vBaustoffNr) 'anzahl in Bemessung aufbereitung

                ' ahWx inverts W = b h^2 / 6: a moment of 20,000,000 at allowable stress 20 needs
                ' W = 1,000,000, which for width 100 gives sqrt(60,000) ≈ 245.
                WNWert = vMmax / aSigmasoll(z)
                ahWx(z) = Sqrt(WNWert * 6 / vBreite)
                vBreite += vGwBSprung(vBaustoffNr)
            Next z

            'Auflage trägerbreite zwischen den stützen
            vBreite = vGwBmin(vBaustoffNr)


            ' The sum decides which shear governs: Vmaximal 12 and Vminimal -15 sum to -3, so
            ' vVmax = 15,000.
            If Vmaximal(GB) + Vminimal(GB) >= 0 Then
                vVmax = Vmaximal(GB) * 1000
            Else
                vVmax = Vminimal(GB) * -1000
            End If

            For z = 1 To vGwBAnz(vBaustoffNr)
                ' Inverts tau = 1.5 V / (kcr b h), with kcr 1 under SIA and 0.67 otherwise, as set
                ' by Baustoffwahl.
                ahTau(z) = 1.5 * vVmax / aTausoll(z) / (vkcr * vBreite)
                vBreite += vGwBSprung(vBaustoffNr)
            Next z

            'Auflage trägerbreite zwischen den stützen

            vBreite = vGwBmin(vBaustoffNr)
            For z = 1 To vGwBAnz(vBaustoffNr) 'anzahl in Bemessung aufbereitung

                Label22(z - 1).Visible = True 'Trägerhöhe

                'Ergebnis Spalte 2 Trägerhöhe
                '*****************************
                If ahJx(z) >= ahWx(z) And ahJx(z) >= ahTau(z) Then
                    ahgew(z) = Fix(ahJx(z) / vGwLam(vBaustoffNr)) * vGwLam(vBaustoffNr)
                    If ahgew(z) < ahJx(z) Then
                        ahgew(z) += vGwLam(vBaustoffNr)
                    End If
                End If


                If ahWx(z) >= ahJx(z) And ahWx(z) >= ahTau(z) Then

                    'Ergebnis Spalte 2 Trägerhöhe
                    '*****************************
                    'Wegen Kervenlamelle
                    If vProdukt = "S" And Stuetzmoment = True Then
                        ahgew(z) = Fix((ahWx(z) + Kervenlamelle) / vGwLam(vBaustoffNr)) * vGwLam(vBaustoffNr)
                        If ahgew(z) < ahWx(z) + Kervenlamelle Then
                            ahgew(z) += vGwLam(vBaustoffNr)
                        End If
                    Else
                        ahgew(z) = Fix(ahWx(z) / vGwLam(vBaustoffNr)) * vGwLam(vBaustoffNr)
                        If ahgew(z) < ahWx(z) Then
                            ahgew(z) += vGwLam(vBaustoffNr)
                        End If
                    End If

                End If

                If ahTau(z) >= ahWx(z) And ahTau(z) >= ahJx(z) Then

                    'Ergebnis Spalte 2 Trägerhöhe
                    '*****************************
                    ahgew(z) = Fix(ahTau(z) / vGwLam(vBaustoffNr)) * vGwLam(vBaustoffNr)
                    If ahgew(z) < ahTau(z) Then
                        ahgew(z) += vGwLam(vBaustoffNr)
                    End If
                End If

                'wegen Kervenlamelle nur wenn keine Druckgurtsicherung
                If vProdukt = "S" And Stuetzmoment = False Then
                    'breite können noch angepasst werden
                    'Ergebnis Spalte 2 Trägerhöhe
                    '*****************************
                    Mmax = vMStuetzmax / ((vBreite * (ahgew(z) - Kervenlamelle) ^ 2) / 6)
                    If Mmax > aSigmasoll(z) Then
                        ahgew(z) = Fix(((6 * vMStuetzmax / (vBreite * aSigmasoll(z))) ^ (0.5) + Kervenlamelle) / vGwLam(vBaustoffNr)) * vGwLam(vBaustoffNr)
                        If ahgew(z) < ((6 * vMStuetzmax / (vBreite * aSigmasoll(z))) ^ (0.5) + Kervenlamelle) Then
                            ahgew(z) += vGwLam(vBaustoffNr)
                        End If
                    End If
                End If

                vBreite += vGwBSprung(vBaustoffNr)
            Next z

            ' Product P recalculates only the first entry, from the raw inputs and without height
            ' or tipping factor: SIA multiplies by Text7, while EN also divides by Text8.
            If vProdukt <> "P" Then
                Beiwerte()

            Else
                If vNorm = "SIA" Then
                    aSigmasoll(1) = Text3.Text * Text7.Text
                    aTausoll(1) = Text5.Text * Text7.Text
                Else
                    aSigmasoll(1) = Text3.Text * Text7.Text / Text8.Text
                    aTausoll(1) = Text5.Text * Text7.Text / Text8.Text
                End If
            End If

        Next anz

        'Auflage trägerbreite zwischen den stützen
        vBreite = vGwBmin(vBaustoffNr)
        For z = 1 To vGwBAnz(vBaustoffNr) 'anzahl in Bemessung aufbereitung

            Label21(z - 1).Visible = True 'Trägerbreite

            ' Allowable stresses are shown only for the resistance check, and the kH and km
            ' columns only when Beiwerte has filled them, that is for products other than P.
            If Nachweis = "Tragwiderstand" Then
                Label28(z - 1).Visible = True
                Label29(z - 1).Visible = True
                If vProdukt <> "P" Then
                    Label26(z - 1).Visible = True
                    Label30(z - 1).Visible = True

                End If

            End If

            ' For material 13 the height is raised to the material minimum and to GFPAufbau(7)
            ' lamellae; these floors come after the eight passes, so the allowable stresses shown
            ' remain those computed for the unraised heights.
            If vBaustoffNr = 13 Then 'Brettschichtträger
                If ahgew(z) < vGwHmin(vBaustoffNr) Then
                    ahgew(z) = vGwHmin(vBaustoffNr)
                End If
                If ahgew(z) < GFPAufbau(7) * vGwLam(vBaustoffNr) Then
                    ahgew(z) = GFPAufbau(7) * vGwLam(vBaustoffNr)
                End If
            End If

            Label21(z - 1).Text = FormatNumber(vBreite, 0, , , TriState.True)
            Label22(z - 1).Text = FormatNumber(ahgew(z), 0, , , TriState.True)
            ' ahdrck keeps the rounded height as formatted text.
            ahdrck(z) = FormatNumber(ahgew(z), 0, , , TriState.True)

            Label28(z - 1).Text = FormatNumber(aSigmasoll(z), 1, , , TriState.True)
            Label29(z - 1).Text = FormatNumber(aTausoll(z), 2, , , TriState.True)
            vBreite += vGwBSprung(vBaustoffNr)

        Next z
        ' For P the width column shows Div. in its first row.
        If vProdukt = "P" Then
            Label21(0).Text = "Div."
        End If
        'Auflage trägerbreite zwischen den stützen Effektive Breiten
        vBreite = vGwBmin(vBaustoffNr)
        For z = 1 To vGwBAnz(vBaustoffNr)
            If Nachweis = "Tragwiderstand" Then
                Label23(z - 1).Visible = False
            Else
                Label23(z - 1).Visible = True 'Effektivbreite
            End If
            '************************************************************************
            '**************  Effektivbreite ******************
            aWeff(z) = vFeldlaenge * 1000 / (vWeff / (Text4.Text * (vBreite * ahgew(z) ^ 3) / 12) * 10 ^ 12)
            Label23(z - 1).Text = FormatNumber(aWeff(z), 0, , , TriState.True)
            vBreite += vGwBSprung(vBaustoffNr)

        Next z

        'Auflage trägerbreite zwischen den stützen
        vBreite = vGwBmin(vBaustoffNr)
        For z = 1 To vGwBAnz(vBaustoffNr) 'anzahl in Bemessung aufbereitung

            Label24(z - 1).Visible = True 'Effektive Spannung
            'Ergebnis Spalte 6 Spannung
            '**************************

            'wegen Kervenlamelle
            If vProdukt = "S" And vMStuetzmax / ((vBreite * (ahgew(z) - Kervenlamelle) ^ 2) / 6) > vMmax / ((vBreite * ahgew(z) ^ 2) / 6) Then
                aSeff(z) = vMStuetzmax / ((vBreite * (ahgew(z) - Kervenlamelle) ^ 2) / 6)
                vKerve(z) = True
            Else
                aSeff(z) = vMmax / ((vBreite * ahgew(z) ^ 2) / 6)
                vKerve(z) = False
            End If

            Label24(z - 1).Text = FormatNumber(aSeff(z), 1, , , TriState.True)
            vBreite += vGwBSprung(vBaustoffNr)
        Next z


        'Auflage trägerbreite zwischen den stützen
        vBreite = vGwBmin(vBaustoffNr)
        For z = 1 To vGwBAnz(vBaustoffNr) 'anzahl in Bemessung aufbereitung

            Label25(z - 1).Visible = True
            'Ergebnis Spalte 7 Schubspannung
            '*******************************
            aTeff(z) = vVmax / (ahgew(z) * vBreite) * 1.5
            Label25(z - 1).Text = FormatNumber(aTeff(z), 2, , , TriState.True)
            vBreite += vGwBSprung(vBaustoffNr)

        Next z

        ' A first-width height over 500 hides every result row and stops, unless vZulassung is
        ' 854; Baustoffwahl repeats this test so that its light and buttons stay off.
        If ahgew(1) > 500 And Not vZulassung = 854 Then
            For z = 0 To 6
                Label21(z).Visible = False
                Label22(z).Visible = False
                Label23(z).Visible = False
                Label24(z).Visible = False
                Label25(z).Visible = False
                Label26(z).Visible = False

                Label28(z).Visible = False
                Label29(z).Visible = False
                Label30(z).Visible = False


            Next z

            MessageBox.Show(gRes.GetString("errTraegerhoehehoch"), gAppTitle, MessageBoxButtons.OK, MessageBoxIcon.Warning)

            Exit Sub
        End If


    End Sub

    ''' <summary>
    ''' Returns the size factor kH for a height: for materials 1 to 3 under EN it is (150 / h)^0.2
    ''' capped at 1.3, so h = 100 gives 1.5^0.2 ≈ 1.08; for 5, 6, 7 and 9 it is (600 / h)^0.1 capped
    ''' at 1.1, so h = 300 gives about 1.07.
    ''' </summary>
    Function Hoehenbeiwert(ByRef hoehe As Double) As Double

        Select Case vBaustoffNr

            Case 1, 2, 3
                Select Case vNorm
                    Case "SIA"
                        Hoehenbeiwert = 1.0
                    Case "EN_D", "EN_UK", "EN_F"
                        Hoehenbeiwert = (150 / (hoehe)) ^ (0.2)
                        If Hoehenbeiwert > 1.3 Then
                            Hoehenbeiwert = 1.3 'neu ist 1.3
                        End If


                End Select


            Case 5, 6, 7, 9  'Brettsperrholz
                Hoehenbeiwert = (600 / (hoehe)) ^ (0.1)

                If Hoehenbeiwert > 1.1 Then
                    Hoehenbeiwert = 1.1
                End If
            Case 4, 8, 10, 11, 12, 13 'BSH und LBH und OSB

                Hoehenbeiwert = 1.0

        End Select

        ' The floor at 1 makes heights above 150 or 600 give exactly 1, and it also lifts the 0
        ' left by an unmatched norm or material number to 1; a zero height divides to infinity and
        ' so lands on the cap.
        If Hoehenbeiwert < 1 Then
            Hoehenbeiwert = 1

        End If

    End Function

    ''' <summary>
    ''' Returns the tipping factor km from a relative slenderness that reads the shared vBreite as
    ''' width, so callers must set vBreite to the matching width first; under EN the slenderness is
    ''' sqrt(fmk / sigma_crit) with sigma_crit = 0.78 b^2 E005 / (1000 * Kipphalt * h).
    ''' </summary>
    Public Function Kippbeiwert(ByRef hoehe As Double) As Double

        Dim Kippbeina As Double


        Select Case vBaustoffNr
            Case 1, 2, 3, 4, 8 'für Nadelholz und Buche und Furnierschichtholz
                Select Case vNorm
                    Case "SIA"
                        Kippbeina = 0.07 * Sqrt(1000 * Kipphalt * hoehe) / vBreite
                    Case "EN_D", "EN_UK", "EN_F"
                        Kippbeina = Sqrt((vGwfmk(vBaustoffNr)) / (0.78 * vBreite ^ 2 * vGwE005(vBaustoffNr) / (1000 * Kipphalt * hoehe)))
                End Select
            Case 5, 6, 7, 9 'für Brettsperrholz
                Select Case vNorm
                    Case "SIA"
                        Kippbeina = 0.06 * Sqrt(1000 * Kipphalt * hoehe) / vBreite
                    Case "EN_D", "EN_UK", "EN_F"
                        Kippbeina = Sqrt((vGwfmk(vBaustoffNr)) / (0.78 * vBreite ^ 2 * vGwE005(vBaustoffNr) / (1000 * Kipphalt * hoehe)))
                End Select
            Case 10, 11, 12, 13 'BSH und OSB
                Kippbeina = 0
        End Select

        ' Three-part curve, continuous at its joints: slenderness 1.0 gives 1.56 - 0.75 = 0.81,
        ' and at 1.4 both 1.56 - 1.05 and 1 / 1.96 give about 0.51; materials 10 to 13, an
        ' unmatched norm or a zero height give slenderness 0 and thus 1.
        If Kippbeina <= 0.75 Then
            Kippbeiwert = 1
        End If

        If Kippbeina > 0.75 And Kippbeina <= 1.4 Then
            Kippbeiwert = 1.56 - 0.75 * Kippbeina
        End If

        If Kippbeina > 1.4 Then
            Kippbeiwert = 1 / Kippbeina ^ 2
        End If


    End Function

    ''' <summary>
    ''' Recomputes, for each width, the allowable bending stress Text3 * km * kH * vBeiwertSigma and
    ''' the shear stress Text5 * vBeiwertTau from the current heights in ahgew, and shows km and kH;
    ''' Bemessung reads these arrays on its next pass.
    ''' </summary>
    Private Sub Beiwerte()
        'Beiwerte kippbeiwert
        '******************

        If Not IsNumeric(Text3.Text) Then
            Text3.Text = 0
        End If
        If Not IsNumeric(Text5.Text) Then
            Text5.Text = 0
        End If

        ' Hides the overstress warnings of the manual check.
        Label1.Visible = False
        Label2.Visible = False


        'Hoehenbeiwerte

        Dim z As Integer
        ' vBreite is stepped alongside z because Kippbeiwert reads it as the width.
        vBreite = vGwBmin(vBaustoffNr)
        For z = 1 To vGwBAnz(vBaustoffNr) 'anzahl in Bemessung aufbereitung

            vkH = Hoehenbeiwert(ahgew(z))


            Label30(z - 1).Text = FormatNumber(vkH, 2, , , TriState.True)

            'Kippbeiwert
            '******************

            If Kippen <> 1 Then
                vkm = Kippbeiwert(ahgew(z))
            Else
                vkm = 1
            End If

            Label26(z - 1).Text = FormatNumber(vkm, 2, , , TriState.True)

            'Neue Sigmasoll werte weil die Beiwerte ändern
            aSigmasoll(z) = Text3.Text * vkm * vkH * vBeiwertSigma
            aTausoll(z) = Text5.Text * vBeiwertTau
            vBreite += vGwBSprung(vBaustoffNr)


        Next z

    End Sub

    ''' <summary>
    ''' Puts buttons and lights into their state before a result: only the manual-check button is
    ''' enabled, and every light is off so that Baustoffwahl can light just the chosen one.
    ''' </summary>
    Private Sub Abschluss_Anzeige()
        Pruefe_Dimension_leeren()

        Command_13.Enabled = False
        Command_33.Enabled = False
        Command_62.Enabled = False
        Command_72.Enabled = False
        Command_03.Enabled = True
        Command_06.Enabled = False
        Command_22.Enabled = False

        Licht_11.Visible = False
        Licht_12.Visible = False
        Licht_13.Visible = False
        Licht_21.Visible = False
        Licht_31.Visible = False
        Licht_32.Visible = False
        Licht_33.Visible = False
        Licht_41.Visible = False
        Licht_51.Visible = False
        Licht_61.Visible = False
        Licht_62.Visible = False
        Licht_71.Visible = False
        Licht_72.Visible = False

    End Sub
    ''' <summary>
    ''' Accepts only empty or numeric text by restoring the last valid value kept in the Static
    ''' TextAlt; an empty box becomes a selected 0 so the next keystroke replaces it. Assigning
    ''' Text15.Text here raises the event again, and that nested pass finds a valid value.
    ''' </summary>
    Private Sub Text15_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Text15.TextChanged
        Static TextAlt As String
        If IsInitializing Then Exit Sub
        'Befehle nur ausführen, wenn Initialisierung vorbei

        'Nur Zahl
        '********

        If Len(Text15.Text) = 0 Or IsNumeric(Text15.Text) Then
            TextAlt = Text15.Text
        Else
            Text15.Text = TextAlt
        End If

        'Alternative/Vorgehen Wenig Text
        '*******************************

        If Len(Text15.Text) = 0 Then
            Text15.Text = "0"
            Text15.SelectionStart = 0
            Text15.SelectionLength = 1
        End If

        ' A new creep factor makes the shown results stale, so they are hidden and the lights
        ' turned off.
        vKriechfaktor = Text15.Text

        Initialisierung_Ausgabe()  'Bei einer Änderung wird auch in Initzustand zurück gekehrt
        Pruefe_Dimension_leeren()
        lichtaus()
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        ' Shows the overall and local eta w factors and the moisture class in three message boxes.
        MsgBox("Beiwert Eta w Steifigkeit (übergeordnet) = " & EtaWS & ", vEtawS (lokal) = " & vEtawS)
        MsgBox("Beiwert Eta w Festigkeit (übergeordnet) = " & EtaWF & ", vEtawF (lokal) = " & vEtawF)
        MsgBox("Feuchteklasse = " & Feuchteklasse)

    End Sub

    Private Sub Text2_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs)

    End Sub

    ''' <summary>
    ''' Liest das System des Trägers und die Beiwerte von Form4 (SIA) bzw. Form28 (EN). Form2 wird
    ''' für jede Berechnung neu geladen (Neue Berechnung schliesst es).
    ''' </summary>
    Private Sub Form2_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
        Dim i As Integer

        ReDim vKerve(10)

        ' vFLmax is raised to the longest span and keeps its prior value if no span exceeds it;
        ' vKragLmax becomes the longer of the two cantilevers.
        For i = 1 To AnzF
            If L(i) > vFLmax Then vFLmax = L(i)
        Next i
        vKragLmax = LKrag(1)
        If LKrag(2) > vKragLmax Then vKragLmax = LKrag(2)
        ' Cosine of the roof pitch in degrees; 30 degrees gives 0.866, so Bemessung scales
        ' deflections up by about 1.155.
        Winkel = Math.Cos((Dachneigung * Pi) / 180.0#)

        Select Case vNorm
            Case "SIA"
                Text7.Text = EtaWF.ToString
                Label36.Visible = False
                Label37.Visible = False
                Label40.Visible = False
                Text8.Visible = False
            Case "EN_D", "EN_UK", "EN_F"
                Label4.Text = "m,k"
                Label16.Text = "v,k"
                Label7.Text = "k"
                Label8.Text = "mod"
                Text7.Text = vKmod.ToString
        End Select
        ' vEtawF follows whatever Text7 now holds: EtaWF under SIA, kmod under EN.
        vEtawF = CDbl(Text7.Text)
        vEtawS = EtaWS
        ' Text15_TextChanged übernimmt den Kriechfaktor und setzt die Ausgabe zurück
        Text15.Text = FormatNumber(vKriechfaktor, 2, , , TriState.True)

    End Sub

    ''' <summary>
    ''' Gemeinsamer Ablauf der Baustoffknöpfe: Grundwerte und Beiwerte setzen, bemessen, Licht an.
    ''' </summary>
    Private Sub Baustoffwahl(ByVal Nr As Integer, ByVal Gew As String, ByVal Licht As PictureBox)

        ' The material number indexes the vGw tables read by Bemessung, Beiwerte and the factor
        ' functions.
        vBaustoffNr = Nr
        vBaustoffGew = Gew
        Baustoff = vGwBez(vBaustoffNr)
        ' Bei den manuellen Baustoffen gelten die eingegebenen Grundwerte
        vManuell = (Nr = 3 Or Nr = 7 Or Nr = 11)
        If Not vManuell Then
            Text4.Text = VGwE(Nr).ToString
            If vNorm = "SIA" Then
                Text3.Text = VGwfmd(Nr).ToString
                Text5.Text = VGwfvd(Nr).ToString
            Else
                Text3.Text = VGwfmk(Nr).ToString
                Text5.Text = VGwfvk(Nr).ToString
                Text8.Text = VGwGammaM(Nr).ToString
            End If
        End If
        If Not IsNumeric(Text7.Text) Then
            Text7.Text = 0
        End If
        If Not IsNumeric(Text8.Text) Then
            Text8.Text = 0
        End If
        ' SIA: Bemessungswerte mal Eta w; EN: charakteristische Werte mal kmod / gamma M
        If vNorm = "SIA" Then
            vBeiwertSigma = CDbl(Text7.Text)
            vkcr = 1
        Else
            vBeiwertSigma = CDbl(Text7.Text) / CDbl(Text8.Text)
            vkcr = 0.67
        End If
        vBeiwertTau = vBeiwertSigma
        ' A cantilever only counts when one of its lengths is positive and Check1 is ticked.
        Kragarm = (LKrag(1) > 0 Or LKrag(2) > 0) And Check1.Checked

        Initialisierung_Ausgabe()
        Abschluss_Anzeige()
        ' Startwerte der zulässigen Spannungen für den ersten Durchgang
        Array.Clear(ahgew, 0, ahgew.Length)
        ' With every height at zero, the height factor takes its cap where one applies and the
        ' tipping factor is 1, so the first pass starts from the highest allowable stresses.
        Beiwerte()
        Bemessung()
        ' The oversized case leaves the lights and result buttons off.
        If ahgew(1) > 500 And Not vZulassung = 854 Then Exit Sub

        Licht.Visible = True
        Command_04.Enabled = True
        Command_06.Enabled = True
        Command_22.Enabled = True
        Command_13.Enabled = True
        Command_33.Enabled = True
        Command_62.Enabled = True
        Command_72.Enabled = True
        ' Höhen für den Vergleich in Form17
        Select Case Nr
            Case 1
                Array.Copy(ahgew, ahVH_C24, 8)
            Case 4
                Array.Copy(ahgew, ahBaSH_C24, 8)
            Case 5
                Array.Copy(ahgew, ahGL_24h, 8)
        End Select

    End Sub

    Private Sub Vollholz_C24(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command_11.Click
        Baustoffwahl(1, "VH_C24", Licht_11)
    End Sub

    Private Sub Vollholz_C16(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command_12.Click
        Baustoffwahl(2, "VH_C16", Licht_12)
    End Sub

    Private Sub Vollholz_manuell(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command_13.Click
        Baustoffwahl(3, "VH_manuell", Licht_13)
    End Sub

    Private Sub Balkenschichtholz_C24(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command_21.Click
        Baustoffwahl(4, "BaSH_C24", Licht_21)
    End Sub

    Private Sub Brettschichtholz_GL24h(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command_31.Click
        Baustoffwahl(5, "GL24h", Licht_31)
    End Sub

    Private Sub Brettschichtholz_GL28h(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command_32.Click
        Baustoffwahl(6, "GL28h", Licht_32)
    End Sub

    Private Sub Brettschichtholz_manuell(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command_33.Click
        Baustoffwahl(7, "BSH_manuell", Licht_33)
    End Sub

    Private Sub KVH_C24(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command_41.Click
        Baustoffwahl(8, "KVH_C24", Licht_41)
    End Sub

    Private Sub Rahmenbaukanteln_GL20h(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command_51.Click
        Baustoffwahl(9, "Rahmenbaukanteln_GL20h", Licht_51)
    End Sub

    Private Sub MHP(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command_61.Click
        Baustoffwahl(10, "MHP", Licht_61)
    End Sub

    Private Sub MHP_manuell(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command_62.Click
        Baustoffwahl(11, "MHP Manuell", Licht_62)
    End Sub

    Private Sub GFP_Standard(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command_71.Click
        Baustoffwahl(12, "GFP Standard", Licht_71)
    End Sub

    Private Sub GFP_individuell(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command_72.Click
        Baustoffwahl(13, "GFP individuell", Licht_72)
    End Sub

    ''' <summary>
    ''' Prüft den eingegebenen Querschnitt Text21 x Text22 mit den Schnittkräften und Beiwerten der
    ''' letzten Bemessung, wie eine Zeile der Tabelle.
    ''' </summary>
    Private Sub Pruefe_Dimension(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command_03.Click
        Dim vHoehe As Double

        ' Val yields 0 for empty text or text without a leading number, so a missing width or
        ' height ends the check here.
        If Val(Text21.Text) * Val(Text22.Text) = 0 Then Exit Sub
        ' Sets the shared vBreite, which Kippbeiwert reads.
        vBreite = CDbl(Text21.Text)
        vHoehe = CDbl(Text22.Text)

        vkH = Hoehenbeiwert(vHoehe)
        If Kippen <> 1 Then
            vkm = Kippbeiwert(vHoehe)
        Else
            vkm = 1
        End If

        ' Same formulas as one table row, using vWeff, vMmax, vVmax and vFeldlaenge from the last
        ' Bemessung.
        Label42.Text = FormatNumber(vFeldlaenge * 1000 / (vWeff / (Text4.Text * (vBreite * vHoehe ^ 3) / 12) * 10 ^ 12), 0, , , TriState.True)
        Label43.Text = FormatNumber(vMmax / ((vBreite * vHoehe ^ 2) / 6), 1, , , TriState.True)
        Label44.Text = FormatNumber(Text3.Text * vkm * vkH * vBeiwertSigma, 1, , , TriState.True)
        Label45.Text = FormatNumber(vVmax / (vHoehe * vBreite) * 1.5, 2, , , TriState.True)
        Label46.Text = FormatNumber(Text5.Text * vBeiwertTau, 2, , , TriState.True)
        Label47.Text = FormatNumber(vkm, 2, , , TriState.True)
        Label48.Text = FormatNumber(vkH, 2, , , TriState.True)

        Label42.Visible = True
        Label43.Visible = True
        Label44.Visible = True
        Label45.Visible = True
        Label46.Visible = True
        Label47.Visible = True
        Label48.Visible = True
        ' Warnung bei Überschreitung
        Label1.Visible = CDbl(Label43.Text) > CDbl(Label44.Text)
        Label2.Visible = CDbl(Label45.Text) > CDbl(Label46.Text)

    End Sub

    ''' <summary>
    ''' Kippen neu eingeben (Form16, weiter über Form13 zurück). Die Resultate gelten dann nicht mehr.
    ''' </summary>
    Private Sub Command_01_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command_01.Click
        ' The results depend on the tipping input, so they are cleared before Form16 opens.
        Initialisierung_Ausgabe()
        Pruefe_Dimension_leeren()
        lichtaus()
        Me.Visible = False
        Form16.Show()
    End Sub

    'Zurück zu den Schnittkräften
    Private Sub Command_02_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command_02.Click
        Me.Visible = False
        Form13.Show()
    End Sub

    'T-Querschnitt
    Private Sub Command_04_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command_04.Click
        Form7.ShowDialog()
    End Sub

    'Neue Berechnung
    Private Sub Command_05_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command_05.Click
        Form1.Zuruecksetzen()
        Form1.Visible = True
        Me.Close()
    End Sub

    'Drucken
    Private Sub Command_06_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command_06.Click
        Me.Visible = False
        Form9.Show()
    End Sub

    'Vergleich der Baustoffe
    Private Sub Command_22_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command_22.Click
        Me.Visible = False
        Form17.Show()
    End Sub

    ''' <summary>
    ''' Blendet die Resultate der Tabelle aus; Gegenstück zu Form19.Initial.
    ''' </summary>
    Private Sub Initialisierung_Ausgabe()
        Dim z As Integer
        ' Rows 0 to 6 cover every result row; Command_03 stays disabled until Abschluss_Anzeige
        ' enables it again.
        For z = 0 To 6
            Label21(z).Visible = False
            Label22(z).Visible = False
            Label23(z).Visible = False
            Label24(z).Visible = False
            Label25(z).Visible = False
            Label26(z).Visible = False
            Label28(z).Visible = False
            Label29(z).Visible = False
            Label30(z).Visible = False
        Next z
        Text2.Text = "0"
        Command_03.Enabled = False
    End Sub

    ''' <summary>
    ''' Leert den manuell eingegebenen Querschnitt und blendet seine Resultate aus.
    ''' </summary>
    Private Sub Pruefe_Dimension_leeren()
        Text21.Text = ""
        Text22.Text = ""
        Label42.Visible = False
        Label43.Visible = False
        Label44.Visible = False
        Label45.Visible = False
        Label46.Visible = False
        Label47.Visible = False
        Label48.Visible = False
        Label1.Visible = False
        Label2.Visible = False
    End Sub

    ''' <summary>
    ''' Alle Lichter aus; T-Querschnitt, Drucken und Vergleich erst wieder nach einer Bemessung (wie
    ''' Form19.lichtaus).
    ''' </summary>
    Private Sub lichtaus()
        Licht_11.Visible = False
        Licht_12.Visible = False
        Licht_13.Visible = False
        Licht_21.Visible = False
        Licht_31.Visible = False
        Licht_32.Visible = False
        Licht_33.Visible = False
        Licht_41.Visible = False
        Licht_51.Visible = False
        Licht_61.Visible = False
        Licht_62.Visible = False
        Licht_71.Visible = False
        Licht_72.Visible = False
        Command_04.Enabled = False
        Command_06.Enabled = False
        Command_22.Enabled = False
    End Sub
End Class
