Public Class PostTests

    ''' <summary>kc of SIA 265 / EN 1995-1-1 for the relative slenderness; beta c 0.1 glued, 0.2 solid.</summary>
    Private Shared Function Kc(ByVal LamRel As Double, ByVal BetaC As Double) As Double
        LamRel = Math.Max(LamRel, 0.3)
        Dim k As Double = 0.5 * (1 + BetaC * (LamRel - 0.3) + LamRel ^ 2)
        Return Math.Min(1, 1 / (k + Math.Sqrt(k ^ 2 - LamRel ^ 2)))
    End Function

    ''' <summary>The start window after a reset, with the forms of an earlier test closed.</summary>
    Private Shared Function Neu() As Form1
        For Each vForm As Form In Application.OpenForms.OfType(Of Form)().Where(Function(x) Not TypeOf x Is Form1).ToList()
            vForm.Close()
        Next
        Dim f As Form1 = Form1Tests.Start()
        f.Zuruecksetzen()
        Return f
    End Function

    ''' <summary>The post on its own from Form1 under SIA with buckling length, load and eta w typed in.</summary>
    Private Shared Function Pfosten(ByVal vLaenge As String, ByVal vLast As String) As Form19
        Dim f1 As Form1 = Neu()
        f1.Option1.Checked = True
        f1.Option4.Checked = True
        f1.Command2.PerformClick()
        Dim f As Form19 = Global.Bemessen.My.MyProject.Forms.Form19
        f.Text1.Text = vLaenge
        f.Text5.Text = vLast
        f.Text3.Text = "1"
        Return f
    End Function

    <Fact>
    Public Sub Pfosten_allein_bemisst_jede_Breite_und_kehrt_zu_Form1_zurueck()
        Dim f As Form19 = Pfosten("2.5", "5")
        Assert.False(f.Frame1.Visible)
        Assert.Equal("1", f.Text3.Text)
        f.Command_31.PerformClick()
        Assert.Equal("GL24h", f.Label14.Text)
        Assert.True(f.Command6.Enabled)
        ' Light load: the height comes from the strong-axis limit lambda < 200 (44 mm), rounded up
        ' to the lamella (40) as 80 mm; kc is that of the chosen 80 mm, weak axis or strong axis.
        For i As Short = 0 To 6
            Dim b As Double = 100 + 20 * i
            Assert.Equal(CStr(b), f.Label6(i).Text)
            Assert.Equal("44", f.Label13(i).Text)
            Assert.Equal("80", f.Label9(i).Text)
            Assert.Equal(FormatNumber(5000 / (b * 80), 2), f.Label12(i).Text)
            Dim k As Double = Math.Min(Kc(2500 * Math.Sqrt(12) / b / 60, 0.1), Kc(2500 * Math.Sqrt(12) / 80 / 60, 0.1))
            Assert.Equal(FormatNumber(k * 16, 2), f.Label15(i).Text)
        Next
        f.Command1.PerformClick()
        Assert.True(f.IsDisposed)
        Assert.True(Global.Bemessen.My.MyProject.Forms.Form1.Visible)
    End Sub

    <Fact>
    Public Sub Pfosten_aus_Form14_nimmt_die_Auflagerkraft_und_rechnet_nach_EN()
        Dim f1 As Form1 = Neu()
        f1.Option1.Checked = True
        f1.Option5.Checked = True
        f1.Option9.Checked = True
        f1.Combo1.SelectedIndex = 0
        ' Two spans as hauptprogramm leaves them, and kmod as Form28 sets it.
        AnzF = 2
        AV(1, 1) = 12.5 : AV(1, 2) = 42.5 : AV(1, 3) = 12.5
        vKmod = 0.8
        Dim t As Form14 = Global.Bemessen.My.MyProject.Forms.Form14
        t.Show()
        t.Command2.PerformClick()
        Dim f As Form19 = Global.Bemessen.My.MyProject.Forms.Form19
        Assert.False(t.Visible)
        Assert.True(f.Frame1.Visible)
        Assert.True(f.Option3.Enabled)
        Assert.False(f.Option4.Enabled)
        Assert.Equal("0.8", f.Text3.Text)
        f.Option2.Checked = True
        Assert.Equal("42.50", f.Text5.Text)
        Assert.Equal("2", f.Text7.Text)
        f.Text1.Text = "3"
        f.Command_32.PerformClick()
        Assert.Equal("1.25", f.Text2.Text)
        Assert.Equal("28", f.Text4.Text)
        ' GL28h buckles as glulam (beta c 0.1); bearing 42500 / (2.5 * 0.8 / 1.25) / 100 = 265 mm governs.
        Assert.Equal("265", f.Label16(0).Text)
        Assert.Equal("280", f.Label9(0).Text)
        Dim k As Double = Kc(3000 * Math.Sqrt(12) / 100 / Math.PI * Math.Sqrt(28 / 10500), 0.1)
        Assert.Equal(FormatNumber(k * 28 * 0.8 / 1.25, 2), f.Label15(0).Text)
        f.Command1.PerformClick()
        Assert.True(t.Visible)
    End Sub

    <Fact>
    Public Sub Eigener_Querschnitt_zu_klein_wird_abgelehnt()
        Dim f As Form19 = Pfosten("2.5", "50")
        f.Command_11.PerformClick()
        ' 100 x 100: sigma 5.00 above kc fc,0,d, and 50 kN need 27778 mm² on fc,90 = 1.8.
        f.Text8.Text = "100"
        f.Text9.Text = "100"
        f.Command7.PerformClick()
        Assert.Equal("5.00", f.Label31.Text)
        Assert.Equal(FormatNumber(Kc(2500 * Math.Sqrt(12) / 100 / 57, 0.2) * 12, 2), f.Label32.Text)
        Assert.Equal("Auflagerdruck!", f.Label33.Text)
        Assert.False(f.Command7.Enabled)
        ' 40 x 40 is more slender than 200: only sigma is shown.
        f.Text8.Text = "40"
        f.Text9.Text = "40"
        Assert.Equal({gRes.GetString("errSchlankheit2")}, Meldungen(f.Command7))
        Assert.True(f.Label31.Visible)
        Assert.False(f.Label32.Visible)
        f.Command1.PerformClick()
    End Sub

    <Fact>
    Public Sub Form20_druckt_Last_und_Querschnitte_als_PDF()
        Dim f As Form19 = Pfosten("2.5", "37.5")
        f.Command_31.PerformClick()
        Dim Vorher As String() = PdfDateien()
        Dim d As Form20 = Global.Bemessen.My.MyProject.Forms.Form20
        ' The freeware refuses, then the print goes through the PrintDialog, then Back.
        Dim vMeldungen As List(Of String) = Meldungen(Sub() f.Command6.PerformClick(),
                   Sub()
                       d.Text1.Text = "Pfosten Halle 7"
                       vFreeware = True
                       d.Command1.PerformClick()
                       vFreeware = False
                   End Sub,
                   Sub() d.Command1.PerformClick(),
                   Sub() d.Command2.PerformClick())
        Assert.Equal({gRes.GetString("errIstFreeware"), "DialogForm"}, vMeldungen)
        Assert.Equal("Pfosten Halle 7", Objekt1)

        Dim Text As String = PdfText(Vorher)
        Assert.Contains("Halle 7", Text)
        Assert.Contains("37.5", Text)
        ' b = 100: bearing 37500 / 1.8 / 100 = 208, chosen 240 mm.
        Assert.Matches("100 +\d+ +208 +240 +1\.56", Text)
        f.Command1.PerformClick()
    End Sub
End Class
