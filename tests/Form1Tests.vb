<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

Public Class Form1Tests

    ''' <summary>The start window as the program shows it: the default instance of Form1.</summary>
    Friend Shared Function Start() As Form1
        ' Start uses the default instance rather than a new Form1, because the program's other
        ' forms reach Form1 through that same instance.
        Dim f As Form1 = Global.Bemessen.My.MyProject.Forms.Form1
        f.Show()
        ' Lets queued window messages from Show run before the test reads or clicks anything.
        Application.DoEvents()
        Return f
    End Function

    ''' <summary>
    ''' Raises Activated as the window manager does when a form gets the focus; under Xvfb
    ''' without a window manager nothing else raises it.
    ''' </summary>
    Friend Shared Sub Aktivieren(ByVal f As Form)
        ' Form.OnActivated is protected, so reflection calls it directly, and it raises Activated
        ' with empty arguments.
        GetType(Form).GetMethod("OnActivated", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(f, {EventArgs.Empty})
    End Sub

    <Fact>
    Public Sub Sprache_waehlt_gRes_und_Texte()
        Dim f As Form1 = Start()
        f.Option2.Checked = True
        ' The language option sets vSprache, and it also swaps gRes and the control texts at once.
        Assert.Equal("f", vSprache)
        Assert.Same(ResourceFR.ResourceManager, gRes)
        Assert.Equal("Chevrons", f.Option8.Text)
        f.Option3.Checked = True
        Assert.Same(Global.Bemessen.My.Resources.ResourceEN.ResourceManager, gRes)
        f.Option1.Checked = True
        Assert.Same(Global.Bemessen.My.Resources.ResourceDE.ResourceManager, gRes)
        Assert.Equal("Sparrenlage", f.Option8.Text)
    End Sub

    <Fact>
    Public Sub Norm_Bauteil_und_Nachweis_setzen_die_Globalen()
        Dim f As Form1 = Start()
        f.Option7.Checked = True
        Assert.Equal("EN_F", vNorm)
        f.Option10.Checked = True
        Assert.Equal("Platte (Dachkonstruktion)", Bauteil)
        Assert.Equal("P", vProdukt)
        ' Index 2 under EN_F maps to a deflection check with the rare load case.
        f.Combo1.SelectedIndex = 2
        Assert.Equal("Bauteile generell, Endverformung", Nachweis)
        Assert.Equal("selten", Lastfall)
        ' The check stays when the new norm knows it, else it falls back to Tragwiderstand.
        f.Option4.Checked = True
        Assert.Equal("SIA", vNorm)
        Assert.Equal("Tragwiderstand", Nachweis)
        Assert.Equal("Tragsicherheit", Lastfall)
        ' The same index under SIA names a different check, so the list of checks depends on the
        ' norm.
        f.Combo1.SelectedIndex = 2
        Assert.Equal("duktile Einbauten", Nachweis)
        Assert.Equal("häufig", Lastfall)
        f.Option5.Checked = True
        Assert.Equal("Tragwiderstand", Nachweis)
        ' Switching away from the plate clears vProdukt to an empty string.
        f.Option9.Checked = True
        Assert.Equal("Pfette, Träger", Bauteil)
        Assert.Equal("", vProdukt)
    End Sub

    <Fact>
    Public Sub Zuruecksetzen_loescht_die_gespeicherten_Eingaben()
        Dim f As Form1 = Start()
        ' Every global below is given a value that differs from its reset value, so each assertion
        ' shows that Zuruecksetzen wrote it.
        aLastMN(0, 0) = "3.0"
        aLastVN(0, 0) = "2.5"
        aqLast(2, 2, 0) = 1
        LGleichWert(1) = 4.5
        AnzL(1) = 1
        LFeld(1, 1) = 1
        LWert1(1, 1) = 10
        AnzF = 2
        Kippen = 0.1
        EtaWF = 0.8
        vKmod = 0.9
        vLastfaktoraenderungEinzelfelder = "Aenderung"
        Bauteil = Nothing
        f.Zuruecksetzen()
        Assert.Null(aLastMN(0, 0))
        Assert.Null(aLastVN(0, 0))
        Assert.Null(aqLast(2, 2, 0))
        Assert.Equal(0.0, LGleichWert(1))
        Assert.Equal(0S, AnzL(1))
        Assert.Equal(0.0, LWert1(1, 1))
        Assert.Equal(0S, AnzF)
        ' Kippen resets to 1.0 rather than 0, and Bauteil and Nachweis go back to the Form1
        ' defaults.
        Assert.Equal(1.0, Kippen)
        Assert.Equal(0.0, EtaWF)
        Assert.Equal(0.0, vKmod)
        Assert.Equal("", vLastfaktoraenderungEinzelfelder)
        Assert.Equal("Sparrenlage", Bauteil)
        Assert.Equal("Tragwiderstand", Nachweis)
    End Sub
End Class
