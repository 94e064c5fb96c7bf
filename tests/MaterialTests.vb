''' <summary>
''' Opening Form30 from Form1 hides Form1, and the table's labels take the norm and the language
''' chosen on Form1. Command1 shows Form1 again. The last steps restore SIA and German for later
''' tests.
''' </summary>
Public Class MaterialTests

    <Fact>
    Public Sub Form30_zeigt_die_Materialtabelle_der_Norm()
        Dim f As Form1 = Form1Tests.Start()
        f.Option2.Checked = True
        f.Option4.Checked = True
        f.Command5.PerformClick()
        Dim t As Form30 = Global.Bemessen.My.MyProject.Forms.Form30
        ' The table is filled on Activated, so it is raised by hand before the labels are read.
        Form1Tests.Aktivieren(t)
        Assert.False(f.Visible)
        Assert.Equal("SIA", t.Label16.Text)
        Assert.Equal("Largeur mini", t.Label12(0).Text)
        Assert.Equal("GL24h", t.Label2(4).Text)
        Assert.Equal("16", t.Label3(4).Text)
        Assert.Equal("GFP individuell", t.Label72.Text)
        Assert.False(t.Label112.Visible)
        t.Command1.PerformClick()
        Assert.True(f.Visible)

        f.Option5.Checked = True
        f.Command5.PerformClick()
        t = Global.Bemessen.My.MyProject.Forms.Form30
        Form1Tests.Aktivieren(t)
        Assert.Equal("EN NA D", t.Label16.Text)
        Assert.Equal("24", t.Label4(4).Text)
        Assert.Equal("9600", t.Label10(4).Text)
        Assert.Equal("1200", t.Label94.Text)
        t.Command1.PerformClick()
        ' Resets language and norm, because the default instances and globals outlive this test.
        f.Option4.Checked = True
        f.Option1.Checked = True
    End Sub
End Class
