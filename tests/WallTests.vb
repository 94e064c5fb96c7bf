Imports System.Reflection

Public Class WallTests

    ''' <summary>The factors as Form4 (SIA) and Form28 (EN) set them.</summary>
    Private Shared Sub Beiwerte()
        EtaWF = 1
        vKmod = 0.9
    End Sub

    ''' <summary>A key typed into the box, then the text that it leaves there.</summary>
    Private Shared Sub Tippen(ByVal vBox As TextBox, ByVal vTaste As Char, ByVal vText As String)
        GetType(Control).GetMethod("OnKeyPress", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(vBox, {New KeyPressEventArgs(vTaste)})
        vBox.Text = vText
    End Sub

    Private Shared Function Wand() As Form33
        Dim f As Form33 = Global.Bemessen.My.MyProject.Forms.Form33
        f.Show()
        Form1Tests.Aktivieren(f)
        Application.DoEvents()
        Return f
    End Function

    <Fact>
    Public Sub Wand_von_Form1_ueber_Form32_nach_Form33()
        Dim f1 As Form1 = Form1Tests.Start()
        f1.Option4.Checked = True
        f1.Command3.PerformClick()
        Dim f32 As Form32 = Global.Bemessen.My.MyProject.Forms.Form32
        Assert.True(f32.Visible)
        Assert.Equal("Wandelement M+N", Bauteil)
        f32.Text1.Text = "3"
        f32.Text2.Text = "3"
        f32.Text3.Text = "1"
        f32.Text4.Text = "1"
        f32.Text51(0).Text = "40"
        f32.Text61(0).Text = "0.8"
        ' The imposed load (0 kN/m) as leading action, then the wind again, on the first visit.
        Assert.Equal({gRes.GetString("errNutzlastKategorie")}, Meldungen(Sub() f32.Check53.CheckState = CheckState.Checked))
        f32.Combo53.SelectedIndex = 3
        f32.Option53.Checked = True
        Assert.True(f32.Check611.Visible)
        f32.Option61.Checked = True
        Assert.True(f32.Check531.Visible)
        f32.Check53.CheckState = CheckState.Unchecked
        ' Eigenlast 40 kN · 1.35 = 54 kN; Wind 0.8 kN/m · 1.5 · 3² / 8 = 1.35 kNm.
        f32.Command1.PerformClick()
        Assert.Equal(54.0, CDbl(aLastMN(7, 7)))
        Assert.Equal(1.35, CDbl(aLastMN(7, 9)))
        Assert.False(f32.Visible)
        Assert.True(Global.Bemessen.My.MyProject.Forms.Form4.Visible)
        Global.Bemessen.My.MyProject.Forms.Form4.Close()

        ' A second visit brings the entries back once; an edit stays when the form is activated again.
        f32 = Global.Bemessen.My.MyProject.Forms.Form32
        f32.Show()
        Form1Tests.Aktivieren(f32)
        Assert.Equal("3", f32.Text1.Text)
        f32.Text1.Text = "14"
        Form1Tests.Aktivieren(f32)
        Assert.Equal("14", f32.Text1.Text)
        f32.Close()

        ' Factors as Form4 sets them, then Form33 as Form4 opens it, with material 13 (GFP individuell).
        Beiwerte()
        Dim f As Form33 = Wand()
        Assert.Equal(gRes.GetString("errMNInteraktSIA"), f.Text)
        Assert.Equal(54.0, CDbl(f.Label200(2).Text))
        Assert.Equal(3.0, CDbl(f.Text100.Text))
        Assert.True(f.Image1(4).Visible)

        ' Layer 1 emptied with BackSpace shows 0 and its partner, layer 3, follows; "Berechnen" warns.
        Tippen(f.Text2(0), ChrW(8), "")
        Assert.Equal("0", f.Text2(0).Text)
        Assert.Equal("0", f.Text2(2).Text)
        Assert.Equal(CDbl(f.Text2(1).Text), CDbl(f.Label8(0).Text))
        Dim Warnungen As List(Of String) = Meldungen(f.Command3)
        Assert.StartsWith(gRes.GetString("errVNLage") & " 1" & gRes.GetString("errVNMindestdicke"), Warnungen(0))
        Assert.True(f.Visible)

        ' By hand, layers 30/20/30 mm with vertical face layers and no composite action:
        ' I = 2·(1000·30³/12 + 1000·30·25²) = 42.0e6 mm⁴, A* = 1000·(30 + 20·370/11000 + 30) = 60673 mm²,
        ' i = 26.31 mm, λ = 3000 / 26.31 = 114.0, λrel = 114.0 / 62.83 = 1.815, kc = 0.285 (βc = 0.1);
        ' fc,0,d,eff = 12·60673/80000 = 9.10, fm,d,eff = 14·42.0/42.67 = 13.78 N/mm²;
        ' σc = 54000/80000 = 0.675, σm = 6·1.35e6/(1000·80²) = 1.266 N/mm²;
        ' 0.675/(0.285·9.10) + 1.266/13.78 = 0.260 + 0.092 = 35 %.
        f.Check13.CheckState = CheckState.Unchecked
        Assert.False(f.Label140(6).Visible)
        f.Text2(0).Text = "30"
        f.Text2(1).Text = "20"
        f.Text2(2).Text = "30"
        f.Command3.PerformClick()
        Assert.Equal(80.0, CDbl(f.Label140(1).Text))
        Assert.Equal(9.1, CDbl(f.Text400.Text))
        Assert.InRange(CDbl(f.Label140(3).Text), 2.58, 2.62)
        Assert.InRange(CDbl(f.Label140(6).Text), 34, 36)
        Assert.Equal(New Double() {30, 20, 30, 0, 0, 0, 0, 3, 80}, GFPAufbau)
        Assert.True(f.Command11.Enabled)

        ' Anzeige with a resistance changed by hand: kc · 4.75 = 1.36, 0.68 / 1.36 + 1.3 / 13.8 = 59 %.
        Tippen(f.Text400, "5"c, "4.75")
        Assert.False(f.Text300.Visible)
        f.Command4.PerformClick()
        Assert.Equal(1.36, CDbl(f.Label140(3).Text))
        Assert.Equal(59.0, CDbl(f.Label140(6).Text))
        Assert.False(f.Label27.Visible)
        Assert.True(f.Label140(6).Visible)
        f.Close()
        f1.Zuruecksetzen()
    End Sub

    ''' <summary>Saved entries of Form32 for a wall 3 m high and 1 m wide.</summary>
    Private Shared Sub Lasten(ByVal N As Double, ByVal M As Double)
        aLastMN(0, 0) = "3"
        aLastMN(0, 1) = "3"
        aLastMN(0, 2) = "1"
        aLastMN(7, 7) = N
        aLastMN(7, 9) = M
    End Sub

    <Fact>
    Public Sub Lagenzahl_und_Decklage_dimensionieren_neu()
        Dim f1 As Form1 = Form1Tests.Start()
        f1.Option5.Checked = True
        Beiwerte()
        Lasten(500, 8)
        Dim f As Form33 = Wand()
        Assert.Equal(gRes.GetString("errMNInteraktD"), f.Text)
        Assert.True(f.Text301.Visible)
        Assert.Equal(1.25, CDbl(f.Text301.Text))
        Assert.True(f.Text11.Visible)
        Assert.False(f.Text10.Visible)
        Dim Dicke3 As Double = CDbl(f.Text2(0).Text)

        f.Combo1.SelectedIndex = 2
        Dim Dicke5 As Double = CDbl(f.Text2(0).Text)
        Assert.InRange(Dicke5, vGwLam(13) + 1, Dicke3 - 1)
        For i As Integer = 0 To 4
            Assert.Equal(Dicke5, CDbl(f.Text2(i).Text))
            Assert.True(f.Text2(i).Visible)
        Next
        Assert.False(f.Text2(5).Visible)
        Assert.Equal("LQLQL", String.Concat(GFPLagen.Take(5)))
        Assert.True(f.Image1(4).Visible)
        ' One millimetre less no longer carries the loads.
        For i As Integer = 0 To 4
            f.Text2(i).Text = Dicke5 - 1
        Next
        f.Command3.PerformClick()
        Assert.InRange(CDbl(f.Label140(6).Text), 101, 200)
        Assert.False(f.Image1(4).Visible)

        ' Horizontal face layers: the outer layers run across and the layers get thicker.
        GetType(Control).GetMethod("OnClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(f.Picture1(0), {EventArgs.Empty})
        Assert.Equal("QLQLQ", String.Concat(GFPLagen.Take(5)))
        Assert.True(CDbl(f.Text2(0).Text) > Dicke5)
        Assert.True(f.Image1(4).Visible)
        f.Close()
        f1.Zuruecksetzen()
    End Sub

    <Fact>
    Public Sub Vordimensionierung_ohne_passende_Dicke_bleibt_bei_50_mm()
        Dim f1 As Form1 = Form1Tests.Start()
        f1.Option4.Checked = True
        Beiwerte()
        Lasten(5000, 0)
        Dim f As Form33 = Nothing
        Assert.Empty(Meldungen(Sub() f = Wand()))
        Assert.Equal(50.0, CDbl(f.Text2(2).Text))
        Assert.True(CDbl(f.Label140(6).Text) > 100)
        Assert.False(f.Image1(4).Visible)
        f.Close()
        f1.Zuruecksetzen()
    End Sub

    <Fact>
    Public Sub Form32_verlangt_die_Elementhoehe()
        Dim f1 As Form1 = Form1Tests.Start()
        f1.Command3.PerformClick()
        Dim f32 As Form32 = Global.Bemessen.My.MyProject.Forms.Form32
        f32.Text2.Text = "3"
        f32.Text3.Text = "1"
        f32.Text4.Text = "1"
        f32.Text51(0).Text = "40"
        f32.Check61.CheckState = CheckState.Unchecked
        Assert.Equal({gRes.GetString("errVNElementhoehe")}, Meldungen(f32.Command1))
        Assert.Null(aLastMN(0, 0))
        Assert.True(f32.Visible)
        ' The height given, an empty load width fails the same way, even with no load to refuse.
        f32.Text1.Text = "3"
        f32.Text4.Text = ""
        f32.Check51.CheckState = CheckState.Unchecked
        Assert.Equal({gRes.GetString("errMNEinwirkungsbreite")}, Meldungen(f32.Command1))
        Assert.Null(aLastMN(0, 0))
        Assert.True(f32.Visible)
        f32.Command2.PerformClick()
        Assert.True(f1.Visible)
    End Sub

    <Fact>
    Public Sub Druck_auf_den_Drucker_und_zurueck_zu_Form1()
        Dim f1 As Form1 = Form1Tests.Start()
        f1.Option4.Checked = True
        Beiwerte()
        Lasten(54, 1.35)
        Dim f As Form33 = Wand()
        ' The freeware refuses to print.
        vFreeware = True
        Assert.Equal({gRes.GetString("errIstFreeware")}, Meldungen(f.Command11))
        vFreeware = False
        Assert.True(f.Visible)

        Dim Vorher As String() = PdfDateien()
        Meldungen(f.Command11)
        Assert.NotNull(PdfText(Vorher))
        Assert.True(f.IsDisposed)
        Assert.True(f1.Visible)
        Assert.Null(aLastMN(7, 7))
    End Sub
End Class
