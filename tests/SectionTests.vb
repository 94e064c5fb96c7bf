''' <summary>
''' Querschnittsbemessung (Form2) mit T-Querschnitt (Form7) und Baustoffvergleich (Form17), für
''' einen Einfeldträger L = 5 m mit q = 6 kN/m: M = 18.75 kNm, V = 15 kN, EI·w = 5qL⁴/384.
''' </summary>
Public Class SectionTests

    ''' <summary>Öffnet Form2 neu, wie Form13s Knopf es tut, mit den Resultaten des Trägers.</summary>
    Private Shared Function Oeffnen(ByVal vN As String, ByVal vNachweis As String) As Form2
        Form1Tests.Start()
        ' Form2 reads these globals directly, so they are set in place of running a beam analysis.
        ' With L = 5 m and q = 6 kN/m, M = 6 × 25 / 8 = 18.75 and V = 6 × 5 / 2 = 15.
        vNorm = vN
        Nachweis = vNachweis
        GB = 1 : AnzF = 1 : L(1) = 5 : LKrag(1) = 0 : LKrag(2) = 0 : Dachneigung = 0 : Kippen = 1
        Mmaximal(1) = 18.75 : Mminimal(1) = 0 : Vmaximal(1) = 15 : Vminimal(1) = -15
        ' 5 × 6 × 625 / 384 ≈ 48.83, the EI·w value of the simple span.
        DEJmaximal(1) = 5 * 6 * 5 ^ 4 / 384 : DEJKragmaximal(1) = 0
        EtaWF = 1 : EtaWS = 1 : vKmod = 0.8 : vKriechfaktor = 1.6
        ' Assigning Nothing to a My.Forms default instance disposes it, so Form13's click builds a
        ' fresh Form2 with no state from an earlier test.
        Global.Bemessen.My.MyProject.Forms.Form2 = Nothing
        Dim f13 As Form13 = Global.Bemessen.My.MyProject.Forms.Form13
        f13.Show()
        f13.Command1.PerformClick()
        Return Global.Bemessen.My.MyProject.Forms.Form2
    End Function

    <Fact>
    Public Sub Baustoffknopf_gibt_Hoehe_je_Breite_und_Licht()
        Dim f As Form2 = Oeffnen("SIA", "Tragwiderstand")
        f.Command_11.PerformClick()
        ' Biegung massgebend: h = (6 M / (b fm,d ηw))^0.5, auf ganze Lamellen aufgerundet
        Dim h As Double = Math.Sqrt(6 * 18750000.0 / (vGwBmin(1) * VGwfmd(1) * EtaWF))
        ' Rounding up to a multiple of vGwLam(1) means the height is never below h.
        Assert.Equal(Math.Ceiling(h / vGwLam(1)) * vGwLam(1), ahgew(1))
        Assert.Equal(FormatNumber(ahgew(1), 0, , , TriState.True), f.Label22(0).Text)
        ' The chosen height is also stored in the per-material array.
        Assert.Equal(ahgew(1), ahVH_C24(1))
        Assert.Equal("VH_C24", vBaustoffGew)
        Assert.True(f.Licht_11.Visible)
        Assert.True(f.Command_06.Enabled)
        f.Command_31.PerformClick()
        Assert.False(f.Licht_11.Visible)
        Assert.True(f.Licht_31.Visible)
    End Sub

    <Fact>
    Public Sub Manueller_Querschnitt_meldet_Spannung_und_Ueberschreitung()
        Dim f As Form2 = Oeffnen("SIA", "Tragwiderstand")
        f.Command_11.PerformClick()
        f.Text21.Text = "100"
        f.Text22.Text = "300"
        ' For 100 × 300, W = 100 × 300² / 6 = 1 500 000 mm³, so σ = 18 750 000 / 1 500 000 = 12.5
        ' N/mm².
        f.Command_03.PerformClick()
        ' σ = M / (b h² / 6) = 12.5 gegen fm,d ηw
        Assert.Equal(FormatNumber(12.5, 1, , , TriState.True), f.Label43.Text)
        Assert.Equal(FormatNumber(VGwfmd(1) * EtaWF, 1, , , TriState.True), f.Label44.Text)
        Assert.False(f.Label1.Visible)
        f.Text22.Text = "200"
        ' With h = 200, W ≈ 666 667 mm³ and σ ≈ 28.1, which is above the allowance, so Label1
        ' appears.
        f.Command_03.PerformClick()
        Assert.Equal(FormatNumber(28.1, 1, , , TriState.True), f.Label43.Text)
        Assert.True(f.Label1.Visible)
    End Sub

    <Fact>
    Public Sub Kippen_mindert_die_zulaessige_Spannung_unter_EN_F_wie_unter_EN_D()
        Dim vKm As New List(Of String)
        For Each vN As String In {"EN_D", "EN_F"}
            Dim f As Form2 = Oeffnen(vN, "Tragwiderstand")
            ' Set after opening but before the click, so the sizing reads them.
            Kippen = 0.1
            Kipphalt = 5
            f.Command_11.PerformClick()
            vKm.Add(f.Label26(0).Text)
            Assert.True(CDbl(f.Label26(0).Text) < 1)
            ' The allowed stress is fm,k · kmod / γM reduced by the factor shown in Label30.
            Assert.True(aSigmasoll(1) < VGwfmk(1) * vKmod / VGwGammaM(1) * CDbl(f.Label30(0).Text))
        Next
        Assert.Equal(vKm(0), vKm(1))
        ' These are shared globals, so they are restored for the tests that run afterwards.
        Kippen = 1
        Kipphalt = 0
    End Sub

    <Fact>
    Public Sub Vergleich_waehlt_je_Breite_den_guenstigsten_Baustoff()
        Dim f As Form2 = Oeffnen("SIA", "Tragwiderstand")
        f.Command_11.PerformClick()
        f.Command_31.PerformClick()
        f.Command_22.PerformClick()
        Dim v As Form17 = Global.Bemessen.My.MyProject.Forms.Form17
        Assert.Equal(vGwBez(5), v.Check1.Text)
        v.Check1.CheckState = CheckState.Checked
        v.Check4.CheckState = CheckState.Checked
        v.Text1.Text = "1"
        v.Text4.Text = "1"
        v.Command1.PerformClick()
        ' Gleich teure Querschnitte behalten den zuerst geprüften Baustoff (GL24h)
        For i As Integer = 1 To 7
            ' For each width, the material with the lower height is expected.
            Dim vVH As Boolean = ahVH_C24(i) < ahGL_24h(i)
            Assert.Equal(If(vVH, vGwBez(1), vGwBez(5)), v.Label4(i).Text)
            Assert.Equal(If(vVH, ahVH_C24(i), ahGL_24h(i)).ToString, v.Label3(i).Text)
        Next
        ' Without a material ticked, a new click shows no result of the first one.
        v.Check1.CheckState = CheckState.Unchecked
        v.Check4.CheckState = CheckState.Unchecked
        v.Command1.PerformClick()
        Assert.False(v.Label3(1).Visible Or v.Label4(7).Visible)
        v.Command2.PerformClick()
        Assert.True(f.Visible)
    End Sub

    <Fact>
    Public Sub T_Querschnitt_erhaelt_das_erforderliche_I_und_kehrt_zurueck()
        ' Under this check Form2 fills Text2 with the required second moment of area.
        Dim f As Form2 = Oeffnen("SIA", "keine Einbauten")
        f.Command_11.PerformClick()
        ' I = EI·w · Kriechfaktor / (E · l/300) in mm⁴
        Dim vI As Double = 5 * 6 * 5 ^ 4 / 384 * 1.6 / VGwE(1) / (5000 / 300) * 1.0E+12
        Assert.Equal(FormatNumber(vI, 0, , , TriState.False), f.Text2.Text)
        Dim vText7 As String = "", vZul As String = "", vZulTau As String = ""
        ' Command_04 shows Form7 modally, so the click does not return until Form7 closes. The
        ' tick runs inside that modal loop, reads Form7, computes with Command2 and closes it with
        ' Command1.
        Dim t As New Timer With {.Interval = 100}
        AddHandler t.Tick, Sub()
                               t.Stop()
                               Dim g As Form7 = Global.Bemessen.My.MyProject.Forms.Form7
                               vText7 = g.Text7.Text
                               g.Command2.PerformClick()
                               vZul = g.Label16(1).Text
                               vZulTau = g.Label11.Text
                               g.Command1.PerformClick()
                           End Sub
        t.Start()
        f.Command_04.PerformClick()
        Assert.Equal(f.Text2.Text, vText7)
        Assert.Equal(FormatNumber(VGwfmd(1) * EtaWF, 2, , , TriState.True), vZul)
        Assert.Equal(FormatNumber(VGwfvd(1) * EtaWF, 2, , , TriState.True), vZulTau)
        ' Ein neuer Kriechfaktor verwirft die Resultate
        f.Text15.Text = "2"
        Assert.Equal(2.0, vKriechfaktor)
        Assert.False(f.Licht_11.Visible)
        Assert.False(f.Command_06.Enabled)
    End Sub
End Class
