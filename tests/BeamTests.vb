Public Class BeamTests

    ''' <summary>The start window after a reset, with every other form of an earlier test closed.</summary>
    Private Shared Function Neu() As Form1
        For Each vForm As Form In Application.OpenForms.OfType(Of Form)().Where(Function(x) Not TypeOf x Is Form1).ToList()
            vForm.Close()
        Next
        Dim f As Form1 = Form1Tests.Start()
        f.Zuruecksetzen()
        Return f
    End Function

    ''' <summary>
    ''' The rafter of the beam path, entered from Form1: two spans of 4 m, spacing 0.8 m, pitch 30°,
    ''' dead load 1.0 and superimposed load 0.5 kN/m², snow at 800 m (EN: zone 2) and a dead point
    ''' load of 10 kN at 2 m in span 1 (Form3); Form5 then calculates.
    ''' </summary>
    Private Shared Function Sparren(ByVal vEN As Boolean) As Form5
        Dim f As Form1 = Neu()
        If vEN Then f.Option5.Checked = True Else f.Option4.Checked = True
        f.Command1.PerformClick()
        Dim s As Form25 = Global.Bemessen.My.MyProject.Forms.Form25
        s.Text1.Text = "2"
        s.Text2(1).Text = "4"
        s.Text2(2).Text = "4"
        s.Text5.Text = CStr(0.8)
        s.Text6.Text = "30"
        s.Command1.PerformClick()
        Dim g As Form5 = Global.Bemessen.My.MyProject.Forms.Form5
        Form1Tests.Aktivieren(g)
        g.Text1.Text = "1"
        g.Text3.Text = CStr(0.5)
        ' EN asks for the altitude first, because the zone alone gives no snow load.
        If vEN Then Meldungen(Sub() g.Combo2.SelectedIndex = 2)
        g.Text23.Text = "800"
        g.Command4.PerformClick()
        Dim d As Form3 = Global.Bemessen.My.MyProject.Forms.Form3
        Assert.Equal("800", d.Text7.Text)
        d.Text1.Text = "10"
        d.Text3.Text = "2"
        d.Command1.PerformClick()
        d.Command4.PerformClick()
        Form1Tests.Aktivieren(g)
        ' Form5 asks whether the factors of the single loads follow the changed snow factor: Yes.
        Meldungen(g.Command1)
        Return g
    End Function

    <Fact>
    Public Sub Sparren_SIA_von_Form1_bis_zu_den_Auflagerkraeften()
        Dim g As Form5 = Sparren(False)
        ' Design values 1.24 + 0.62 + 2.39 kN/m, the point load 10 × 1.35.
        Assert.Equal(New Object() {"1", 1.24, 2.39, 4.25, 13.5}, {aqLast(2, 2, 6), aLGleichEigen(1), aLGleichSchnee(1), LGleichWert(1), LWert1(1, 1)})
        ' Support moment -qL²/8 - P·a·(L²-a²)/(4L²); reactions from the span equilibrium.
        Assert.Equal(-13.5625, M(1, 2), 6)
        Assert.Equal({11.859375, 30.53125, 5.109375}, {Math.Round(AV(1, 1), 6), Math.Round(AV(1, 2), 6), Math.Round(AV(1, 3), 6)})
        Assert.Equal(Mmax(1, 1), Mmaximal(1))
        Assert.Equal(-13.5625, Mminimal(1), 6)
        Assert.True(DEJ(1, 1) > DEJ(1, 2) And DEJmaximal(1) = DEJ(1, 1))

        Dim b As Form4 = Global.Bemessen.My.MyProject.Forms.Form4
        Assert.True(b.Visible)
        b.Option1.Checked = True
        b.Command1.PerformClick()
        ' Moisture class 1; only the dead loads (1.38 of 4.25 kN/m) creep with φ 0.6.
        Assert.Equal(New Object() {1S, 1.0, 1.0}, {Feuchteklasse, EtaWF, EtaWS})
        Assert.Equal(1 + 0.6 * 1.38 / 4.25, vKriechfaktor, 6)
        Dim k As Form16 = Global.Bemessen.My.MyProject.Forms.Form16
        Form1Tests.Aktivieren(k)
        Assert.True(k.Option1.Checked)
        k.Command1.PerformClick()
        Dim r As Form13 = Global.Bemessen.My.MyProject.Forms.Form13
        Form1Tests.Aktivieren(r)
        Assert.Equal({FormatNumber(Mmax(1, 1), 2, , , TriState.True), "-13.56"}, {r.Label17(1).Text, r.Label19(2).Text})
        r.Command2.PerformClick()
        Assert.Equal("30.53", Global.Bemessen.My.MyProject.Forms.Form14.Label7(1).Text)
    End Sub

    <Fact>
    Public Sub Einzellast_einer_erst_danach_angekreuzten_Lastart_zaehlt_beim_Angleichen()
        Sparren(False)
        ' Back from the factors to the loads. A live point load of 4 kN, entered while the live
        ' load is off, is stored with factor 0.
        Global.Bemessen.My.MyProject.Forms.Form4.Command2.PerformClick()
        Dim g As Form5 = Global.Bemessen.My.MyProject.Forms.Form5
        Form1Tests.Aktivieren(g)
        g.Command4.PerformClick()
        Dim d As Form3 = Global.Bemessen.My.MyProject.Forms.Form3
        d.Combo3.SelectedIndex = 2
        d.Text1.Text = "4"
        d.Text3.Text = "1"
        d.Command1.PerformClick()
        d.Command4.PerformClick()
        Assert.Equal({4.0, 0.0}, {LEingWert1(1, 2), LWert1(1, 2)})
        ' Ticking the live load changes its factor box, so the calculation asks to follow it: Yes
        ' gives the point load the accompanying factor 0.7.
        g.Check6.CheckState = CheckState.Checked
        g.Combo1.SelectedIndex = 0
        Assert.Equal({gRes.GetString("errLastfaktoren")}, Meldungen(g.Command1))
        Assert.Equal({13.5, 2.8}, {LWert1(1, 1), Math.Round(LWert1(1, 2), 6)})
    End Sub

    <Fact>
    Public Sub Sparren_EN_nimmt_KLED_der_Lasten_und_kmod_der_Nutzungsklasse()
        Sparren(True)
        ' Snow up to 1000 m is short-term, so Form28 starts on KLED 4.
        Dim b As Form28 = Global.Bemessen.My.MyProject.Forms.Form28
        Assert.True(b.Option4.Checked)
        b.Option7.Checked = True
        b.Command1.PerformClick()
        Assert.Equal(New Object() {4.0, 2S, 0.9, 1.0}, {vKled, Feuchteklasse, vKmod, EtaWS})
        ' kdef 0.8 of service class 2 on the quasi-permanent share: the dead loads, 1.38 kN/m.
        Assert.Equal(1 + 0.8 * 1.38 / LGleichWert(1), vKriechfaktor, 6)
        Form1Tests.Aktivieren(Global.Bemessen.My.MyProject.Forms.Form16)
        Global.Bemessen.My.MyProject.Forms.Form16.Command1.PerformClick()
        Dim r As Form13 = Global.Bemessen.My.MyProject.Forms.Form13
        Form1Tests.Aktivieren(r)
        Assert.Equal(FormatNumber(M(1, 2), 2, , , TriState.True), r.Label19(1).Text)
        r.Command2.PerformClick()
        Assert.Equal(FormatNumber(AV(1, 3), 2, , , TriState.True), Global.Bemessen.My.MyProject.Forms.Form14.Label7(2).Text)
    End Sub

    <Fact>
    Public Sub Zweifeldtraeger_Gleichlast_Resultate_in_Form13_und_Form14()
        Neu()
        AnzF = 2
        L(1) = 4
        L(2) = 4
        S(1) = 1
        S(2) = 1
        LGleichWert(1) = 10
        hauptprogramm()
        ' -qL²/8 over the middle support; reactions 3qL/8, 10qL/8, 3qL/8; 9qL²/128 at 3L/8; EI·w = qL⁴/192.
        Assert.Equal({-20.0, 15.0, 50.0, 15.0, 11.25, 1.5, 13.333}, {Math.Round(M(1, 2), 6), Math.Round(AV(1, 1), 6), Math.Round(AV(1, 2), 6), Math.Round(AV(1, 3), 6), Math.Round(Mmax(1, 1), 6), Math.Round(xMmax(1, 1), 6), Math.Round(DEJ(1, 1), 3)})

        ' Form16 wants a buckling length above 0 before it goes on.
        Dim k As Form16 = Global.Bemessen.My.MyProject.Forms.Form16
        k.Show()
        Form1Tests.Aktivieren(k)
        k.Option2.Checked = True
        k.Text1.Text = "0"
        Assert.Equal({gRes.GetString("errKipplaenge")}, Meldungen(k.Command1))
        Assert.True(k.Visible)
        k.Text1.Text = "2"
        k.Command1.PerformClick()
        Assert.Equal(2.0, Kipphalt)
        Dim r As Form13 = Global.Bemessen.My.MyProject.Forms.Form13
        Form1Tests.Aktivieren(r)
        Assert.Equal({"11.25", "1.50", "-20.00", "13.333", "11.25"}, {r.Label17(1).Text, r.Label18(1).Text, r.Label19(2).Text, r.Label25(2).Text, r.Text11.Text})
        r.Command2.PerformClick()
        Dim a As Form14 = Global.Bemessen.My.MyProject.Forms.Form14
        Assert.Equal({"15.00", "50.00", "-20.00"}, {a.Label7(0).Text, a.Label7(1).Text, a.Label9(1).Text})
    End Sub

    <Fact>
    Public Sub Kragarm_mit_Einzellast_bleibt_bei_jedem_Lauf_und_verschwindet_ohne_Kragarm()
        Neu()
        AnzF = 1
        L(1) = 4
        S(1) = 1
        RR = 2
        LKrag(2) = 2
        ' Point load of 10 kN at the tip of the right cantilever (segment AnzF + 1, 2 m from the support).
        AnzL(1) = 1
        LFeld(1, 1) = 2
        LTyp(1, 1) = 1
        LLage(1, 1) = 2
        LWert1(1, 1) = 10
        hauptprogramm()
        ' -P·a at the support, uplift P·a/L at the left end; tip EI·w = P·a³/3 + P·a·L/3·a.
        Dim vErgebnis() As Double = {M(1, 2), AV(1, 1), AV(1, 2), MminKrag(1, 2), Mminimal(1), DEJKrag(1, 2)}
        Assert.Equal({-20.0, -5.0, 15.0, -20.0, -20.0, 80.0}, vErgebnis.Select(Function(x) Math.Round(x, 6)))
        Assert.Equal(2S, RR)
        hauptprogramm()
        Assert.Equal(vErgebnis, {M(1, 2), AV(1, 1), AV(1, 2), MminKrag(1, 2), Mminimal(1), DEJKrag(1, 2)})

        ' At mid-arm: P·c²·(3a - c)/6 for c = 1 m, plus the support's rotation P·c·L/3 times a.
        LLage(1, 1) = 1
        hauptprogramm()
        Assert.Equal(10 * 5 / 6 + 10 * 4 / 3 * 2, DEJKrag(1, 2), 6)
        ' 1 kN/m over the whole left arm of 2 m instead: q·a⁴/8 plus q·a²/2·L/3 times a.
        RL = 2
        RR = 0
        LKrag(1) = 2
        LKrag(2) = 0
        LFeld(1, 1) = 0
        LTyp(1, 1) = 3
        LLage(1, 1) = 0
        LBreite(1, 1) = 2
        LWert1(1, 1) = 1
        hauptprogramm()
        Assert.Equal(2 + 2 * 4 / 3 * 2, DEJKrag(1, 1), 6)
        LKrag(1) = 0
        RL = 0

        ' Clamped instead of the cantilever: nothing of the cantilever stays.
        RR = 1
        LKrag(2) = 0
        AnzL(1) = 0
        hauptprogramm()
        Assert.Equal({0.0, 0.0, 0.0}, {MminKrag(1, 2), DEJKrag(1, 2), Mminimal(1)})
    End Sub

    <Fact>
    Public Sub Teillast_in_einer_Feldhaelfte_biegt_wie_ihr_Spiegelbild()
        Neu()
        AnzF = 1
        L(1) = 4
        S(1) = 1
        ' 1 kN/m over the last metre bends the middle as over the first: q·L⁴/384·(12·0.25² - 8·0.25⁴).
        AnzL(1) = 1
        LFeld(1, 1) = 1
        LTyp(1, 1) = 3
        LLage(1, 1) = 3
        LBreite(1, 1) = 1
        LWert1(1, 1) = 1
        hauptprogramm()
        Assert.Equal(23 / 48, DEJ(1, 1), 6)
    End Sub

    <Fact>
    Public Sub System_weist_Feldlaenge_0_und_offene_Raender_ab_und_kommt_gefuellt_zurueck()
        Dim f As Form1 = Neu()
        f.Command1.PerformClick()
        Dim y As Form25 = Global.Bemessen.My.MyProject.Forms.Form25
        y.Text1.Text = "9"
        Assert.Equal({gRes.GetString("errAnzahlFelder")}, Meldungen(y.Command1))
        y.Text1.Text = "2"
        y.Text2(1).Text = "4"
        y.Text2(2).Text = "0"
        Assert.Equal({gRes.GetString("errFeldlaenge0")}, Meldungen(y.Command1))
        y.Text2(2).Text = "3"
        y.Option3.Checked = True
        Assert.Equal({gRes.GetString("errLinkeRand")}, Meldungen(y.Command1))
        y.Text3.Text = CStr(1.5)
        y.Option6.Checked = True
        Assert.Equal({gRes.GetString("errRechteRand")}, Meldungen(y.Command1))
        ' The right end is clamped after all; its cantilever length is dropped.
        y.Text4.Text = "2"
        y.Option5.Checked = True
        Assert.Equal({gRes.GetString("errSprungmass0")}, Meldungen(y.Command1))
        y.Text5.Text = CStr(0.8)
        Assert.Empty(Meldungen(y.Command1))
        Assert.Equal(New Object() {2S, 4.0, 3.0, 1.0, 2S, 1S, 1.5, 0.0, 0.8},
                     {AnzF, L(1), L(2), S(2), RL, RR, LKrag(1), LKrag(2), Sprung})

        ' Form5's Back opens the system again, filled from the globals.
        Global.Bemessen.My.MyProject.Forms.Form5.Command2.PerformClick()
        y = Global.Bemessen.My.MyProject.Forms.Form25
        Assert.Equal({"2", "3", "True", CStr(1.5)}, {y.Text1.Text, y.Text2(2).Text, y.Option3.Checked.ToString, y.Text3.Text})
        y.Command2.PerformClick()
        Assert.True(f.Visible)
        Assert.Equal(0S, AnzF)
    End Sub

    <Fact>
    Public Sub Einzellasten_weisen_Lasten_ausserhalb_des_Feldes_ab()
        Neu()
        AnzF = 1
        L(1) = 4
        RR = 2
        LKrag(2) = 2
        ' A slot that Form5 emptied (LArt 0) before a remaining load.
        AnzL(1) = 2
        LArt(1, 2) = 3
        LTyp(1, 2) = 2
        LFeld(1, 2) = 1
        LEingWert1(1, 2) = 2
        Dim d As Form3 = Global.Bemessen.My.MyProject.Forms.Form3
        d.Show()
        Assert.Equal({"Feld 1", "Kragarm rechts"}, d.Combo1.Items.Cast(Of String)())
        Assert.Equal(New Object() {1S, 3S, 1}, {AnzL(1), LArt(1, 1), d.List1.Items.Count})

        d.Combo1.SelectedIndex = 1
        d.Text1.Text = "0"
        d.Text3.Text = "1"
        Assert.Equal({gRes.GetString("errLastF")}, Meldungen(d.Command1))
        d.Text1.Text = "5"
        d.Text3.Text = CStr(2.5)
        Assert.Equal({gRes.GetString("errLastlinks")}, Meldungen(d.Command1))
        ' A partial load from 1 m over 1.5 m ends beyond the cantilever of 2 m.
        d.Combo2.SelectedIndex = 2
        d.Text3.Text = "1"
        d.Text4.Text = CStr(1.5)
        Assert.Equal({gRes.GetString("errLastlinks")}, Meldungen(d.Command1))
        d.Text4.Text = "1"
        d.Combo3.SelectedIndex = 3
        Assert.Equal({gRes.GetString("errMeereshoehe0")}, Meldungen(d.Command1))
        d.Combo3.SelectedIndex = 0
        Assert.Empty(Meldungen(d.Command1))
        Assert.Equal(New Object() {2S, 2S, 3S, 1.0, 1.0, 5.0, 1.0}, {AnzL(1), LFeld(1, 2), LTyp(1, 2), LLage(1, 2), LBreite(1, 2), LEingWert1(1, 2), LKled(1, 2)})
    End Sub

    <Fact>
    Public Sub Beiwerte_SIA_je_Feuchteklasse_und_Wege_nach_Bauteil()
        Dim f As Form1 = Neu()
        Dim b As Form4 = Global.Bemessen.My.MyProject.Forms.Form4
        b.Show()
        b.Option3.Checked = True
        b.Command1.PerformClick()
        Assert.Equal(New Object() {3S, 0.6, 0.8, 3.0}, {Feuchteklasse, EtaWF, EtaWS, vKriechfaktor})
        Assert.True(Global.Bemessen.My.MyProject.Forms.Form16.Visible)

        ' Element V+N: back to the start without a reset, so Form34 finds its entries again.
        Bauteil = "Element V+N"
        aLastVN(0, 0) = "3"
        f.Visible = False
        Global.Bemessen.My.MyProject.Forms.Form4.Show()
        Assert.True(Global.Bemessen.My.MyProject.Forms.Form4.Option3.Checked)
        Global.Bemessen.My.MyProject.Forms.Form4.Command1.PerformClick()
        Assert.True(f.Visible)
        Assert.Equal("3", aLastVN(0, 0))

        ' Wall panel M+N: on to its check, back to its load input.
        Bauteil = "Wandelement M+N"
        Global.Bemessen.My.MyProject.Forms.Form4.Show()
        Global.Bemessen.My.MyProject.Forms.Form4.Command1.PerformClick()
        Assert.True(Global.Bemessen.My.MyProject.Forms.Form33.Visible)
        Global.Bemessen.My.MyProject.Forms.Form4.Show()
        Global.Bemessen.My.MyProject.Forms.Form4.Command2.PerformClick()
        Assert.True(Global.Bemessen.My.MyProject.Forms.Form32.Visible)

        ' Back returns to the load input of the beam.
        Bauteil = "Sparrenlage"
        Global.Bemessen.My.MyProject.Forms.Form4.Show()
        Global.Bemessen.My.MyProject.Forms.Form4.Command2.PerformClick()
        Assert.True(Global.Bemessen.My.MyProject.Forms.Form5.Visible)
        Assert.False(Application.OpenForms.OfType(Of Form4)().Any())
    End Sub

    <Fact>
    Public Sub Beiwerte_EN_weisen_Platte_in_Nutzungsklasse_3_ab()
        Neu()
        vKled = 3
        ' Form5 ticks the short-term class before Form28 opens; Form28 then starts from vKled.
        Global.Bemessen.My.MyProject.Forms.Form28.Option4.Checked = True
        vProdukt = "P"
        Dim b As Form28 = Global.Bemessen.My.MyProject.Forms.Form28
        b.Show()
        Assert.True(b.Option3.Checked)
        b.Option8.Checked = True
        Assert.Equal({gRes.GetString("errKdefunzuteilbar")}, Meldungen(b.Command1))
        Assert.True(b.Visible)
        b.Option6.Checked = True
        b.Command1.PerformClick()
        Assert.Equal(New Object() {3.0, 1S, 0.8, 1.8}, {vKled, Feuchteklasse, vKmod, vKriechfaktor})
        vProdukt = ""
    End Sub
End Class
