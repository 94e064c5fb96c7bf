''' <summary>
''' Each test drives the forms through their default instances and button clicks, then reads the
''' shared globals such as aLastVN and vKled to check what a form stored. A refused input must leave
''' those globals untouched. An accepted one must open the next form, which the test closes again so
''' that the following test starts from Form1. The first test depends on order: it first stores
''' values under SIA, then reopens the form under EN_D and expects the same entries back with the
''' new factors.
''' </summary>
Public Class ElementTests

    <Fact>
    Public Sub Element_VN_speichert_Lasten_und_stellt_sie_beim_naechsten_Besuch_wieder_her()
        Dim f As Form1 = Form1Tests.Start()
        f.Zuruecksetzen()
        f.Option4.Checked = True
        f.Command4.PerformClick()
        ' The form is fetched only after Command4 has shown it, so the test works on the same
        ' default instance the program opened.
        Dim e As Form34 = Global.Bemessen.My.MyProject.Forms.Form34
        e.Text1.Text = "3"
        e.Text3.Text = "2"
        e.Check51.Checked = True
        e.Text51(0).Text = "5"
        e.Check62.Checked = True
        e.Text62(0).Text = "2"
        e.Text61(0).Text = "4"
        ' The expected numbers follow from the inputs: 5 × 0.8 = 4.0, 2 × 1.0 = 2.0 and 4 × 1.5 =
        ' 6.0. The row-7 value in column 9 is the sum of the column-9 rows 5 and 6 (2 + 6 = 8).
        e.Command1.PerformClick()
        ' SIA: dead load favourable 0.8, wind leading 1.5, other load accompanying 1.0.
        Assert.Equal(New Object() {"3", "2", 4.0, 2.0, 6.0, 4.0, 8.0},
                     {aLastVN(0, 0), aLastVN(0, 2), CDbl(aLastVN(1, 8)), CDbl(aLastVN(5, 9)), CDbl(aLastVN(6, 9)), CDbl(aLastVN(7, 7)), CDbl(aLastVN(7, 9))})
        Assert.True(Application.OpenForms.OfType(Of Form4)().Any())
        Global.Bemessen.My.MyProject.Forms.Form4.Close()

        ' Next visit under EN_D: the entries come back and take the EN_D factors.
        f = Form1Tests.Start()
        f.Option5.Checked = True
        f.Command4.PerformClick()
        e = Global.Bemessen.My.MyProject.Forms.Form34
        ' Under Xvfb Activated is never raised by itself, so the form's reload of the stored
        ' entries is triggered here.
        Form1Tests.Aktivieren(e)
        Assert.Equal("3", e.Text1.Text)
        ' An edit stays when the form is activated again after a refusal.
        e.Text1.Text = "14"
        Assert.Equal({gRes.GetString("errVNElementzuhoch")}, Meldungen(e.Command1))
        Form1Tests.Aktivieren(e)
        Assert.Equal("14", e.Text1.Text)
        e.Text1.Text = "3"
        e.Command1.PerformClick()
        ' EN_D: dead load 0.9, wind leading 1.5, other load accompanying 1.5; wind gives KLED 4.
        Assert.Equal(New Object() {4.5, 3.0, 6.0, 4.5, 9.0, 4.0},
                     {CDbl(aLastVN(1, 8)), CDbl(aLastVN(5, 9)), CDbl(aLastVN(6, 9)), CDbl(aLastVN(7, 7)), CDbl(aLastVN(7, 9)), vKled})
        Assert.True(Application.OpenForms.OfType(Of Form28)().Any())
        Global.Bemessen.My.MyProject.Forms.Form28.Close()
    End Sub

    <Fact>
    Public Sub Element_VN_weist_zu_hohes_Element_und_Wind_ohne_Wert_ab()
        Dim f As Form1 = Form1Tests.Start()
        f.Zuruecksetzen()
        ' After the reset no norm option is set by the test, so this runs under whatever norm
        ' Zuruecksetzen leaves.
        f.Command4.PerformClick()
        Dim e As Form34 = Global.Bemessen.My.MyProject.Forms.Form34
        ' CStr uses the current culture, so the decimal separator matches what the form parses.
        e.Text1.Text = CStr(13.71)
        e.Text3.Text = "2"
        e.Text61(0).Text = "4"
        Assert.Equal({gRes.GetString("errVNElementzuhoch")}, Meldungen(e.Command1))
        ' 13.7 m passes; an active wind row with nothing entered is refused.
        e.Text1.Text = CStr(13.7)
        e.Text61(0).Text = ""
        Assert.Equal({gRes.GetString("errWind0")}, Meldungen(e.Command1))
        ' Both refusals leave aLastVN as the reset left it.
        Assert.Null(aLastVN(0, 0))
        e.Command2.PerformClick()
        Assert.True(f.Visible)
    End Sub

    <Fact>
    Public Sub Produktinfo_Zurueck_zeigt_das_Druckmenue_wieder()
        ' Form9 is first shown and then hidden, so only Form12's Back button can make it visible
        ' again.
        Dim d As Form9 = Global.Bemessen.My.MyProject.Forms.Form9
        d.Show()
        d.Visible = False
        Global.Bemessen.My.MyProject.Forms.Form12.Show()
        Global.Bemessen.My.MyProject.Forms.Form12.Command1.PerformClick()
        Assert.True(d.Visible)
        d.Close()
    End Sub
End Class
