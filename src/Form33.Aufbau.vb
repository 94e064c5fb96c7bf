Partial Friend Class Form33
    Inherits System.Windows.Forms.Form

    Sub SDicke()
        '   Diese Subroutine berechnet die Dicke der Sperrholzplatte abhängig von den Dicken der
        '   Lagen und gibt diese aus.

        If vIsPrintingNow Then Exit Sub
        Dim i As Short
        Dim DickeISp As Double

        DickeISp = 0
        For i = 0 To vAnzahlLagen - 1
            ' A non-numeric thickness is replaced by 0 so that the sum and SRechne can convert it.
            If Not IsNumeric(Text2(i).Text) Then Text2(i).Text = 0
            DickeISp = DickeISp + CDbl(Text2(i).Text)
            Text2(i).Visible = True
            Label2(i).Visible = True
            Label9(i).Visible = True

            ' With vDecklage = 0 the even layers (the outer ones) run lengthwise and the odd
            ' layers run across. Otherwise the roles swap. SRechne relies on this through GFPLagen
            ' and Label9.
            If vDecklage = 0 Then
                Label25.Text = gRes.GetString("errDLvertikal") '"Decklage vertikal?"

                Select Case i
                    Case 0, 2, 4, 6
                        GFPLagen(i) = vFaserverlaufLaengs
                        Picture1(i).Visible = True
                        Picture2(i).Visible = False
                        Label9(i).Text = Text3.Text
                    Case 1, 3, 5
                        GFPLagen(i) = vFaserverlaufQuer
                        Picture2(i).Visible = True
                        Picture1(i).Visible = False
                        Label9(i).Text = Text4.Text
                End Select
            Else
                Label25.Text = gRes.GetString("errDLhorizontal") '"Decklage horizontal?"

                Select Case i
                    Case 1, 3, 5
                        GFPLagen(i) = vFaserverlaufLaengs
                        Picture1(i).Visible = True
                        Picture2(i).Visible = False
                        Label9(i).Text = Text3.Text
                    Case 0, 2, 4, 6
                        GFPLagen(i) = vFaserverlaufQuer
                        Picture2(i).Visible = True
                        Picture1(i).Visible = False
                        Label9(i).Text = Text4.Text
                End Select
            End If
        Next i

        Label8(0).Text = FormatNumber(DickeISp, 1, , , TriState.True)

        DickeISp = 0

        'Nicht benötigte Textfelder ausblenden und auf Null setzen
        For i = vAnzahlLagen To 6
            Text2(i).Text = 0
            GFPLagen(i) = "0"

            Text2(i).Visible = False
            Label2(i).Visible = False
            Label9(i).Visible = False
            Picture1(i).Visible = False
            Picture2(i).Visible = False
        Next i

        If vAnzahlLagen = 3 Or vAnzahlLagen = 5 Then
            Label5.Visible = True
        Else
            Label5.Visible = False
        End If

    End Sub

    Sub SRechne(ByRef PrüfeNachweis As Boolean, ByRef Anzeigen As Boolean)
        '   Diese Subroutine berechnet die mittragende Breite und die Spannungsverteilung, sowie die Nachweise wenn
        '   die benötigten Daten vorliegen. Die Resultate werden angezeigt.

        Dim SumAEff As Double
        Dim WyS As Double
        Dim SumA As Double      'Fläche des Sandwichsystems
        Dim SumADachs As Double 'Statisches Moment des Gesamtsystems
        Dim Sigy As Double      'massgebender Randfaserwert

        If vIsPrintingNow Then Exit Sub

        If Not IsNumeric(Text3.Text) Then Text3.Text = 0
        If Not IsNumeric(Text6.Text) Then Text6.Text = 0

        Dim i As Integer '     Zählvariable aussen
        Dim j As Integer '     Zählvariable innen
        Dim c As Boolean '     Kombiform vorhanden

        Dim WxB As Double       'Dicke des Plattensystems
        Dim WySchlank As Double    'wirksames Flächenträgheitsmoment
        Dim SchlankBeiwert As Double    'Knickbeiwert
        Dim WxS As Double    'Flächenträgheitsmoment brutto

        Dim MxGes As Double   'Bruttoquerschnittsfläche

        Dim FlWert As Double  'Plattenbreite in mm

        ' Width is entered in metres and rounded to whole millimetres. Example: 1.2 gives 1200.
        FlWert = FormatNumber(Text103.Text * 1000, 0, , , TriState.True)

        WxB = 0
        SumA = 0
        WySchlank = 0
        WyS = 0 'Schwerachse des Sperrholzsystemes
        Sigy = 0
        SumAEff = 0

        'Schleife für alle Lagen durchlaufen
        For i = 1 To vAnzahlLagen
            ' Gamma is reset to 1 on every run, so the non-composite path and the outer fibre
            ' search below use full composite action.
            vGammaFaktor(i) = 1
            b(i) = FlWert
            ' T and the other layer arrays start at 1, while the text boxes start at 0.
            T(i) = Text2(i - 1).Text           '  Querschnittshöhe zuweisen

            WxB = WxB + T(i)    'Dicke des Plattensystems

            'Schwerachse bestimmen
            If i = 1 Then
                z(i) = T(i) / 2
            Else
                ' z is the distance of each layer centroid from the top face. Example: layers
                ' 20/10/20 give z = 10, 25, 40.
                z(i) = z(i - 1) + 1 / 2 * (T(i - 1) + T(i))
            End If

            ' Lengthwise layers show Text3 in Label9, so their ratio is 1. Layers running across
            ' get Text4 / Text3.
            EiEv(i) = CDbl(Label9(i - 1).Text) / Text3.Text
            ' Transformed area of the layer. Example: width 1000 mm, thickness 20 mm, ratio 1
            ' gives 20000 mm².
            Ateil(i) = EiEv(i) * b(i) * T(i)       'Gesamtfläche der Lagen getrennt für jede Lage

            Jteil(i) = EiEv(i) * b(i) * T(i) ^ 3 / 12       'dto. Trägheitsmoment

            SumADachs = SumADachs + z(i) * Ateil(i)        'Statisches Moment des Gesamtsystems
            SumA = SumA + Ateil(i)     'Fläche des Sandwichsystems
        Next i

        'Schwerachse des Plattensystems Sperrholzsandwich bestimmen, unabhängig davon, ob die Decklage
        ' vertikal oder horizontal liegt
        WyS = SumADachs / SumA

        For i = 1 To vAnzahlLagen
            ' aLage is negative for layers above the panel centroid and positive for layers below.
            aLage(i) = z(i) - WyS
        Next i

        WxS = FlWert * WxB ^ 3 / 12

        MxGes = FlWert * WxB

        'Für das Trägheitsmoment der Brettsperrholzlatte wird nur die Steifigkeit derjenigen Lagen
        'berücksichtigt, welche parallel zu Haupttragrichtung verlaufen.
        'Nun werden die Lagen welche Quer zur Haupttrag-Richtung verlaufen unberücksichtigt.

        'Anwendung in der Praxis: Lagen welche quer zur Haupttragrichtung verlaufen, sind wenn möglich nur zur Aussteifung des
        'Systems vorgesehen. So entsteht aus diesem Grund kein Sicherheitsrisiko.

        'setze c auf wahr, wenn Kombiform vorhanden
        If Check13.CheckState = CheckState.Unchecked Or (vAnzahlLagen = 1 Or ((vAnzahlLagen = 3 And GFPLagen(0).ToString = vFaserverlaufQuer))) Then
            c = False
        Else : c = True
        End If

        Select Case c
            Case False
                'Aufsummieren des Flächenträgheitsmomentes der Sperrholzplatte im Lastfall Biegung
                For i = 1 To vAnzahlLagen
                    If GFPLagen(i - 1).ToString = vFaserverlaufLaengs Then
                        WySchlank = WySchlank + Jteil(i) + ((aLage(i)) ^ 2) * Ateil(i)
                    End If
                Next i

            Case True

                'Verfeinerung: Schubflussquotient in jeder Schicht verlangt je eine Auslegerlage.
                For i = 1 To vAnzahlLagen
                    CFuge(i) = 0
                    For j = 1 To vAnzahlLagen + 1
                        v(i, j) = 0 'Matrix nullen
                    Next j
                Next i

                For i = 1 To vAnzahlLagen - 1
                    'wenn Lage i längsrichtig ist, hat der Klebstoff nur Schub zu übertragen.
                    If GFPLagen(i - 1).ToString = vFaserverlaufLaengs Then
                        CFuge(i) = 0
                    Else
                        'Wenn nicht längsrichtig, so addiert sich der Querzug-Querdruckbeiwert vom CFuge.
                        CFuge(i) = Text12.Text / (T(i) / 2) * b(i)
                    End If

                    'Wenn Lage i+1 längsrichtig ist, hat der Klebstoff nur Schub zu übertragen.
                    If GFPLagen(i).ToString = vFaserverlaufLaengs Then
                        CFuge(i) = CFuge(i) + 0
                    Else
                        'Wenn Lage i+1 nicht längsrichtig, so addiert sich der Querzug-Querdruckbeiwert
                        'vom CFuge
                        CFuge(i) = CFuge(i) + Text12.Text / (T(i + 1) / 2) * b(i + 1)

                    End If
                Next i
                ' j ist die Zeilenposition

                'Erste Koeffizientenzeile auffüllen
                v(1, 1) = (CFuge(1) + ((Pi / (Text13.Text * 1000)) ^ 2) * Text3.Text * Ateil(1)) * aLage(1)
                v(1, 2) = (-1) * (CFuge(1) * aLage(2))
                v(1, vAnzahlLagen + 1) = CFuge(1) * (aLage(2) - aLage(1))

                'Mittlere Koeffizientenzeilen Füllen
                For j = 2 To vAnzahlLagen - 1
                    v(j, j - 1) = (-1) * (CFuge(j - 1) * aLage(j - 1))   'in die Zeile j kommen drei Einträge
                    v(j, j) = (CFuge(j - 1) + CFuge(j) + ((Pi / (Text13.Text * 1000)) ^ 2) * Text3.Text * Ateil(j)) * aLage(j)
                    v(j, j + 1) = (-1) * (CFuge(j) * aLage(j + 1))
                    v(j, vAnzahlLagen + 1) = CFuge(j) * (aLage(j + 1) - aLage(j)) - CFuge(j - 1) * (aLage(j) - aLage(j - 1))
                Next j

                'letzte Koeffizientenzeile auffüllen
                v(vAnzahlLagen, (vAnzahlLagen - 1)) = (-1) * (CFuge(vAnzahlLagen - 1) * aLage(vAnzahlLagen - 1))
                v(vAnzahlLagen, vAnzahlLagen) = (CFuge(vAnzahlLagen - 1) + ((Pi / (Text13.Text * 1000)) ^ 2) * Text3.Text * Ateil(vAnzahlLagen)) * aLage(vAnzahlLagen)
                v(vAnzahlLagen, vAnzahlLagen + 1) = (-1) * (CFuge(vAnzahlLagen - 1) * (aLage(vAnzahlLagen) - aLage(vAnzahlLagen - 1)))

                For j = 1 To vAnzahlLagen
                    ' A layer whose centroid lies on the panel centroid has aLage = 0, and every
                    ' diagonal term is multiplied by aLage, so the middle layer of a symmetric odd
                    ' stack gives a zero pivot. A small value of 0.001 × thickness replaces it so
                    ' the elimination does not divide by zero.
                    If v(j, j) = 0 Then v(j, j) = 0.001 * T(j)
                Next j


                Call Gauss(vAnzahlLagen, v)

                ' Die gammas beim Kräftegleichgewicht.
                WySchlank = 0
                For j = 1 To vAnzahlLagen
                    ' Layers with a zero stiffness ratio get gamma 0. Other layers take the
                    ' absolute value, so a negative result cannot reduce the effective moment of
                    ' inertia.
                    If EiEv(j) = 0.0 Then vGammaFaktor(j) = 0.0 Else vGammaFaktor(j) = Math.Abs(vGammaFaktor(j))
                    WySchlank = WySchlank + Jteil(j) + vGammaFaktor(j) * (aLage(j) ^ 2) * Ateil(j)
                Next j
        End Select
        'Bestimmung des Bemessungsquerschnittes aus dem Lagenaufbau
        For j = vAnzahlLagen To 1 Step -1
            ' Sigy is the largest stiffness-weighted distance of a layer's outer face from the
            ' centroid. This loop checks one face and the next loop checks the opposite face.
            ' Example: layers 20/10/20 mm with gamma 1 give aLage = −15, 0, 15, so Sigy = (15 +
            ' 10) × 1 = 25.
            If Sigy < (vGammaFaktor(j) * aLage(j) + T(j) / 2) * EiEv(j) Then
                ' (vgl. RSH, Bemessung und Konstruktion von Holzbauteilen bis 11.9)

                Sigy = (vGammaFaktor(j) * aLage(j) + T(j) / 2) * EiEv(j)
            End If
        Next j
        For j = 1 To vAnzahlLagen
            If Sigy < (-1 * vGammaFaktor(j) * aLage(j) + T(j) / 2) * EiEv(j) Then Sigy = ((-1 * vGammaFaktor(j)) * aLage(j) + T(j) / 2) * EiEv(j)
        Next j

        Label8(0).Text = FormatNumber(WxB, 1, , , TriState.True)

        ' The ratio of effective to gross moment of inertia, applied to the modulus from Text3.
        Label27.Text = FormatNumber(WySchlank / WxS * Text3.Text, 0, , , TriState.True)  '     Spannung des Plattensystems
        ' WySchlank / Sigy is the effective section modulus and WxS × 2 / WxB is the gross one.
        ' Their ratio scales the value from Text6. A solid section of uniform layers gives a ratio
        ' of 1.
        Label28.Text = FormatNumber(WySchlank / Sigy / (WxS * 2 / WxB) * Text6.Text, 1, , , TriState.True)

        'Spannung in der x-Richtung
        Select Case vNorm
            Case "SIA"
                ' Ratio of transformed to gross area times the strength for the chosen code. Any
                ' other vNorm leaves Label29 unchanged.
                Label29.Text = FormatNumber(SumA / MxGes * Text10.Text, 1, , , TriState.True)
            Case "EN_D", "EN_UK", "EN_F"
                Label29.Text = FormatNumber(SumA / MxGes * Text11.Text, 1, , , TriState.True)
        End Select

        If Not PrüfeNachweis Then
            ' Text400 and Text401 parse the label texts written just above, so Label28 and Label29
            ' must be formatted first.
            Text400.Text = FormatNumber(Text300.Text * Label29.Text / Text301.Text, 1, , , TriState.True)
            Text401.Text = FormatNumber(Text300.Text * Label28.Text / Text301.Text, 1, , , TriState.True)
        End If

        'Werte in die Matrix für die Liste der Spannungsnachweise eintragen
        Label140(0).Text = FormatNumber(FlWert, 0, , , TriState.True)
        Label140(1).Text = FormatNumber(WxB, 0, , , TriState.True)
        Label140(2).Text = FormatNumber(1000 * CDbl(Label200(2).Text) / MxGes, 2, , , TriState.True)
        'Schlankheitsgrad
        WySchlank = Text100.Text * 1000 / Math.Sqrt(WySchlank / SumA)

        'Schlankheitsgrad und Knickbeiwert
        vSchlankGeomH = WySchlank
        ' WySchlank now holds the length from Text100 in mm divided by the radius of gyration
        ' sqrt(I_eff / SumA). It is no longer a moment of inertia. Example: a solid 60 mm panel
        ' has i ≈ 17.3 mm, so 3 m gives about 173.
        SchlankBeiwert = Knickbeiwert(RelativeSchlankheit(vSchlankGeomH, True), True)

        Label140(3).Text = FormatNumber(SchlankBeiwert * Text400.Text, 2, , , TriState.True)

        ' 6 / (b·t²) is the inverse of the gross section modulus b·t²/6 over the full thickness.
        Label140(4).Text = FormatNumber(6000000.0# * Label201(2).Text / (FlWert * (WxB ^ 2)), 1, , , TriState.True)

        Label140(5).Text = FormatNumber(CDbl(Text401.Text), 1, , , TriState.True)
        ' Utilisation in percent is the linear sum of compression stress over reduced resistance
        ' plus bending stress over bending resistance. Example: 0.5 + 0.3 gives 80.
        Label140(6).Text = FormatNumber(100 * (Label140(2).Text / Label140(3).Text + Label140(4).Text / Label140(5).Text), 0, , , TriState.True)
        'Ausnutzung in Prozent

        If Anzeigen Then

            'max. Schlankheit prüfen
            If vSchlankGeomH > 200 Then
                Label22.Text = gRes.GetString("errMNgemomSchl") & " " & FormatNumber(vSchlankGeomH, 0, , , TriState.True)
                Label22.Visible = True
                MessageBox.Show(gRes.GetString("errMNgeomSchlzugross") & vbLf & vbCr & gRes.GetString("errMNDickevergr"), gAppTitle, MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                ' This exit skips hiding Label22 and disabling Command4 at the end, so the
                ' slenderness warning stays on screen.
                Exit Sub
            End If

            'für Resultat-Doku nur sichtbare Textfelder aktivieren
            If Not vIsPrintingNow Then
                If Not vWahlCommand4 Then
                    Label27.Visible = True
                    Label28.Visible = True
                    Label29.Visible = True
                Else
                    Label27.Visible = False
                    Label28.Visible = False
                    Label29.Visible = False
                End If

                For i = 0 To 6
                    Label140(i).Visible = True
                Next i
            End If

            'nur die Zeile mit den Ausnutzungsgraden eventuell auch umfärben
            If Label140(6).Text < 100.5 Then
                ' The limit is 100.5 rather than 100, so a utilisation that displays as "100"
                ' stays black.
                Label140(6).ForeColor = ColorTranslator.FromOle(&H0)    'Schwarz, je nach Ausnutzunggrad
                Image1(4).Visible = True
            Else
                Label140(6).ForeColor = ColorTranslator.FromOle(&HFF)   'Rot, je nach Ausnutzunggrad
                Image1(4).Visible = False
            End If
        End If

        Label22.Visible = False 'Anzeige der Geom.Schlankheit ausblenden
        Command4.Enabled = False   'Anzeigebutton nicht mehr Klickbar

    End Sub

    Private Sub Combo1_SelectedIndexChanged(ByVal eventSender As Object, ByVal eventArgs As EventArgs) Handles Combo1.SelectedIndexChanged
        If IsInitializing Then Return
        'Diese Subroutine dient zur Anzeige der Text-Bezeichnunge für die jeweilige Lage
        If vLoadForm Then Exit Sub
        If Not vIsPrintingNow Then
            Label27.Text = vbNullString
            Label28.Text = vbNullString
            Label29.Text = vbNullString

            Dim i As Short
            For i = 0 To 6
                Label140(i).Visible = False
            Next i
        End If
        vWahlCombo1 = False    'Initialisierung default
        'Zustellung der Variablen vAnzahlLagen
        Select Case Combo1.SelectedIndex
            Case 0 'Monolage
                ' vWahlCombo1 is set only when the layer count is reduced. Seven layers is the
                ' maximum and never sets it.
                If vAnzahlLagen > 1 Then vWahlCombo1 = True
                vAnzahlLagen = 1
                ' A single layer is forced to vDecklage 0, so layer 0 is treated as lengthwise.
                vDecklage = 0.0#
            Case 1 'Dreilage
                If vAnzahlLagen > 3 Then vWahlCombo1 = True
                vAnzahlLagen = 3
            Case 2 'Fünflage
                If vAnzahlLagen > 5 Then vWahlCombo1 = True
                vAnzahlLagen = 5
            Case 3 'Siebenlage
                vAnzahlLagen = 7
        End Select

        'Rückstellung der Combo-Wahl für Plattenhersteller
        Combo2.Text = gRes.GetString("errVNAuswahlPL") '"Auswahl Plattenhersteller"
        vWahlCombo2 = False
        'neu Rechnen bei Lagenänderung => Die Prozedur SDicke bestimmt die Lagendicken
        SDicke()
        'neu Dimensionierung der Form je nach Anzahl Lagen
        If vStartupForm = 0 Then VorDimWand()

    End Sub

    Private Sub Text10_TextChanged(ByVal eventSender As Object, ByVal eventArgs As EventArgs) Handles Text10.TextChanged
        Static TextEntryIsReentered As Boolean
        Static TextEntryPreviousText As String
        'Änderung am Textfeld führt zu Wegfall der Plausibilisierung
        'Diese Subroutine testet Text10.Text auf Zahleneingabe
        If IsInitializing Then Return
        If TextEntryIsReentered Or vStartupForm = 1 Then Exit Sub
        ' Writing Text from inside this handler raises TextChanged again, and the static flag
        ' makes that nested call return at once.
        TextEntryIsReentered = True
        ' Empty input is allowed while typing; it is replaced by a selected "0" below so the next
        ' keystroke overwrites it.
        If Len(Text10.Text) = 0 Or IsNumeric(Text10.Text) Then
            TextEntryPreviousText = Text10.Text
        Else
            Text10.Text = TextEntryPreviousText
        End If
        If Len(Text10.Text) = 0 Then
            Text10.Text = "0"
            Text10.SelectionStart = 0
            Text10.SelectionLength = 1
        End If

        'Teste, ob aus dem Drucklayout für die Druckvorschau eine Änderung erfolgt ist
        If Not vIsPrintingNow Then
            Label27.Visible = False
            Label28.Visible = False
            Label29.Visible = False
            'Die Nachweise beziehen sich nach Änderung nicht mehr auf die gleichen Daten
            'wie in der letzten Anzeige. Zurücksetzen:
            Dim i As Short
            For i = 0 To 6
                Label140(i).Visible = False
            Next i
        End If

        Text400.Visible = False '"Stempel Plausibilisierungswert"
        Text300.Visible = True '"Plausibilisierungswert Spannungseing"

        If vNorm <> "SIA" Then 'Stelle bei SIA ausblenden
            Text301.Visible = True
        End If

        'Nachweise ausblenden
        Image1(4).Visible = False
        TextEntryIsReentered = False
        ' The saved text keeps the box's text, so a rejected entry falls back to it.
        TextEntryPreviousText = Text10.Text
    End Sub

    Private Sub Text100_TextChanged(ByVal eventSender As Object, ByVal eventArgs As EventArgs) Handles Text100.TextChanged
        Static TextEntryIsReentered As Boolean
        Static TextEntryPreviousText As String
        'führt bei Änderung des Wertes im Textfeld zur Aufhebung der Anzeigefunktion
        'Diese Subroutine testet Text100.Text auf Zahleneingabe
        If IsInitializing Then Return
        If TextEntryIsReentered Or vStartupForm = 1 Then Exit Sub
        TextEntryIsReentered = True
        If Len(Text100.Text) = 0 Or IsNumeric(Text100.Text) Then
            TextEntryPreviousText = Text100.Text
        Else
            Text100.Text = TextEntryPreviousText
        End If
        If Len(Text100.Text) = 0 Then
            Text100.Text = "0"
            Text100.SelectionStart = 0
            Text100.SelectionLength = 1
        End If

        'Teste, ob aus dem Drucklayout für die Druckvorschau eine Änderung erfolgt ist
        If Not vIsPrintingNow Then
            'Die Nachweise beziehen sich nach Änderung nicht mehr auf die gleichen Daten
            'wie in der letzten Anzeige. Zurücksetzen:
            Dim i As Short
            For i = 0 To 6
                Label140(i).Visible = False
            Next i
        End If

        Command4.Enabled = True   'Anzeigebutton wieder Klickbar nach der Textänderung

        'Nachweise ausblenden
        Image1(4).Visible = False
        TextEntryIsReentered = False
        TextEntryPreviousText = Text100.Text

    End Sub

    Private Sub Text103_TextChanged(ByVal eventSender As Object, ByVal eventArgs As EventArgs) Handles Text103.TextChanged
        Static TextEntryIsReentered As Boolean
        Static TextEntryPreviousText As String
        'führt bei Änderung des Wertes im Textfeld zur Aufhebung der Anzeigefunktion
        'Diese Subroutine testet Text103.Text auf Zahleneingabe
        If IsInitializing Then Return
        If TextEntryIsReentered Or vStartupForm = 1 Then Exit Sub
        TextEntryIsReentered = True
        If Len(Text103.Text) = 0 Or IsNumeric(Text103.Text) Then
            TextEntryPreviousText = Text103.Text
        Else
            Text103.Text = TextEntryPreviousText
        End If
        If Len(Text103.Text) = 0 Then
            Text103.Text = "0"
            Text103.SelectionStart = 0
            Text103.SelectionLength = 1
        End If

        'Teste, ob aus dem Drucklayout für die Druckvorschau eine Änderung erfolgt ist
        If Not vIsPrintingNow Then
            'Die Nachweise beziehen sich nach Änderung nicht mehr auf die gleichen Daten
            'wie in der letzten Anzeige. Zurücksetzen:
            Dim i As Short
            For i = 0 To 6
                Label140(i).Visible = False
            Next i
        End If

        Label140(0).Text = FormatNumber(CDbl(Text103.Text) * 1000, 0, , , TriState.True) 'Rundung auf null Stellen
        'Plattenbreite in mm in die Ergebnisse übertragen

        Command4.Enabled = True   'Anzeigebutton wieder Klickbar nach der Textänderung

        'Nachweise ausblenden
        Image1(4).Visible = False
        TextEntryIsReentered = False
        TextEntryPreviousText = Text103.Text
    End Sub

    Private Sub Text11_TextChanged(ByVal eventSender As Object, ByVal eventArgs As EventArgs) Handles Text11.TextChanged
        Static TextEntryIsReentered As Boolean
        Static TextEntryPreviousText As String
        'Änderung am Textfeld führt zu Wegfall der Plausibilisierung
        'Diese Subroutine testet Text11.Text auf Zahleneingabe
        If IsInitializing Then Return
        If TextEntryIsReentered Or vStartupForm = 1 Then Exit Sub
        TextEntryIsReentered = True
        If Len(Text11.Text) = 0 Or IsNumeric(Text11.Text) Then
            TextEntryPreviousText = Text11.Text
        Else
            Text11.Text = TextEntryPreviousText
        End If
        If Len(Text11.Text) = 0 Then
            Text11.Text = "0"
            Text11.SelectionStart = 0
            Text11.SelectionLength = 1
        End If

        'Teste, ob aus dem Drucklayout für die Druckvorschau eine Änderung erfolgt ist
        If Not vIsPrintingNow Then
            Label27.Visible = False
            Label28.Visible = False
            Label29.Visible = False
            'Die Nachweise beziehen sich nach Änderung nicht mehr auf die gleichen Daten
            'wie in der letzten Anzeige. Zurücksetzen:
            Dim i As Short
            For i = 0 To 6
                Label140(i).Visible = False
            Next i
        End If

        Text400.Visible = False '"Stempel Plausibilisierungswert"
        Text300.Visible = True '"Plausibilisierungswert Spannungseing"

        If vNorm <> "SIA" Then 'Stelle bei SIA ausblenden
            Text301.Visible = True
        End If

        'Nachweise ausblenden
        Image1(4).Visible = False
        TextEntryIsReentered = False
        TextEntryPreviousText = Text11.Text
    End Sub

    Private Sub Text12_TextChanged(ByVal eventSender As Object, ByVal eventArgs As EventArgs) Handles Text12.TextChanged
        Static TextEntryIsReentered As Boolean
        Static TextEntryPreviousText As String
        'Änderung am Textfeld führt zu Wegfall der Plausibilisierung
        'Diese Subroutine testet Text12.Text auf Zahleneingabe
        If IsInitializing Then Return
        If TextEntryIsReentered Or vStartupForm = 1 Then Exit Sub
        TextEntryIsReentered = True
        If Len(Text12.Text) = 0 Or IsNumeric(Text12.Text) Then
            TextEntryPreviousText = Text12.Text
        Else
            Text12.Text = TextEntryPreviousText
        End If
        If Len(Text12.Text) = 0 Then
            Text12.Text = "0"
            Text12.SelectionStart = 0
            Text12.SelectionLength = 1
        End If

        'Teste, ob aus dem Drucklayout für die Druckvorschau eine Änderung erfolgt ist
        If Not vIsPrintingNow Then
            Label27.Visible = False
            Label28.Visible = False
            Label29.Visible = False
            'Die Nachweise beziehen sich nach Änderung nicht mehr auf die gleichen Daten
            'wie in der letzten Anzeige. Zurücksetzen:
            Dim i As Short
            For i = 0 To 6
                Label140(i).Visible = False
            Next i
        End If

        Image1(4).Visible = False
        TextEntryIsReentered = False
        TextEntryPreviousText = Text12.Text
    End Sub

    Private Sub Text13_TextChanged(ByVal eventSender As Object, ByVal eventArgs As EventArgs) Handles Text13.TextChanged
        Static TextEntryIsReentered As Boolean
        Static TextEntryPreviousText As String
        'Diese Subroutine testet Text13.Text auf Zahleneingabe
        If IsInitializing Then Return
        If TextEntryIsReentered Or vStartupForm = 1 Then Exit Sub
        TextEntryIsReentered = True
        If Len(Text13.Text) = 0 Or IsNumeric(Text13.Text) Then
            TextEntryPreviousText = Text13.Text
        Else
            Text13.Text = TextEntryPreviousText
        End If
        If Len(Text13.Text) = 0 Then
            Text13.Text = "0"
            Text13.SelectionStart = 0
            Text13.SelectionLength = 1
        End If

        TextEntryIsReentered = False
        TextEntryPreviousText = Text13.Text
        'Teste, ob aus dem Drucklayout für die Druckvorschau eine Änderung erfolgt ist
        If Not vIsPrintingNow Then
            Label27.Visible = False
            Label28.Visible = False
            Label29.Visible = False
            'Die Nachweise beziehen sich nach Änderung nicht mehr auf die gleichen Daten
            'wie in der letzten Anzeige. Zurücksetzen:
            Dim i As Short
            For i = 0 To 6
                Label140(i).Visible = False
            Next i
        End If

        ' Unlike the width and height fields, a change here disables Command4.
        Command4.Enabled = False   'Anzeigebutton deaktivieren

        'Nachweise ausblenden
        Image1(4).Visible = False
    End Sub

    Private Sub Text2_TextChanged(ByVal eventSender As Object, ByVal eventArgs As EventArgs) Handles Text2.TextChanged
        ' The static guard is shared by all Text2 elements because they have one handler, so the
        ' mirrored writes below raise TextChanged again but return at once instead of cascading.
        Static TextEntryIsReentered As Boolean
        Static TextEntryPreviousText(6) As String
        '  Neuberechnung, wenn ein Wert geändert wurde. Spiegelverkehrt sind die Dicken
        '    ebenfalls zu ändern.
        If IsInitializing Then Return
        If vIsPrintingNow Then Exit Sub
        ' Index selects the element of the Text2 control array that raised the event.
        Dim Index As Short = Text2.GetIndex(DirectCast(eventSender, TextBox))
        Dim A As Short
        Dim SummeDicken As Double  '  Summe der Dicken für PlausiPrüfg.

        If TextEntryIsReentered Then Exit Sub
        TextEntryIsReentered = True

        'Teste, ob aus dem Drucklayout für die Druckvorschau eine Änderung erfolgt ist
        If Not vIsPrintingNow Then
            Label27.Visible = False
            Label28.Visible = False
            Label29.Visible = False
            'Die Nachweise beziehen sich nach Änderung nicht mehr auf die gleichen Daten
            'wie in der letzten Anzeige. Zurücksetzen:
            Dim i As Short
            For i = 0 To 6
                Label140(i).Visible = False
            Next i
        End If
        'Nachweise ausblenden
        Image1(4).Visible = False
        If vManuellWerte Then
            If Len(Text2(Index).Text) = 0 Or IsNumeric(Text2(Index).Text) Then
                TextEntryPreviousText(Index) = Text2(Index).Text
            Else
                Text2(Index).Text = TextEntryPreviousText(Index)
            End If
            If Len(Text2(Index).Text) = 0 Then
                Text2(Index).Text = "0"
                Text2(Index).SelectionStart = 0
                Text2(Index).SelectionLength = 1
            End If

            ' Mirror pairs around the middle layer: with 7 layers 0↔6, 1↔5, 2↔4; with 5 layers
            ' 0↔4, 1↔3; with 3 layers 0↔2. The middle layer has no partner.
            Select Case Index
                Case 6
                    Text2(0).Text = Text2(6).Text

                Case 5
                    Text2(1).Text = Text2(5).Text

                Case 4
                    If vAnzahlLagen = 7 Then Text2(2).Text = Text2(4).Text Else Text2(0).Text = Text2(4).Text

                Case 3
                    If vAnzahlLagen = 5 Then Text2(1).Text = Text2(3).Text

                Case 2
                    If vAnzahlLagen = 7 Then Text2(4).Text = Text2(2).Text
                    If vAnzahlLagen = 3 Then Text2(0).Text = Text2(2).Text

                Case 1
                    If vAnzahlLagen = 7 Then Text2(5).Text = Text2(1).Text
                    If vAnzahlLagen = 5 Then Text2(3).Text = Text2(1).Text

                Case 0
                    If vAnzahlLagen = 7 Then
                        Text2(6).Text = Text2(0).Text
                    ElseIf vAnzahlLagen = 5 Then
                        Text2(4).Text = Text2(0).Text
                    Else
                        Text2(2).Text = Text2(0).Text
                    End If

            End Select

            'Aufsummieren der Dicken
            SummeDicken = 0
            For A = 0 To vAnzahlLagen - 1
                SummeDicken = SummeDicken + Text2(A).Text
            Next A

            'Gesamtdicke in Label8(0).Text schreiben
            Label8(0).Text = FormatNumber(SummeDicken, 1, , , TriState.True)

            SummeDicken = 0
            'Rückstellung der Combo-Wahl für Plattenhersteller
            Combo2.Text = gRes.GetString("errVNAuswahlPL") '"Auswahl Plattenhersteller"
            vWahlCombo2 = False 'Kein Text angeklickt (Merker)
        End If
        TextEntryIsReentered = False
        TextEntryPreviousText(Index) = Text2(Index).Text
        ' Mirroring and validation only happen while vManuellWerte is set, and it is cleared after
        ' every change, so it must be set again before each edit that should be mirrored.
        vManuellWerte = False
    End Sub
End Class
