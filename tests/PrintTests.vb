''' <summary>
''' Druckmenü (Form9), von Form2 aus geöffnet, für einen Zweifeldträger 2 × 4 m mit q = 10 kN/m:
''' Stützmoment -20 kNm, Auflagerkräfte 15 / 50 / 15 kN, Mmax 11.25 kNm bei 1.50 m. Jeder Druck geht
''' über seinen Druckdialog auf den PDF-Drucker (~/PDF) und wird mit pdftotext zurückgelesen.
''' </summary>
Public Class PrintTests

    ''' <summary>
    ''' Rechnet den Träger mit hauptprogramm, bemisst ihn in Form2 mit Vollholz C24 (geöffnet wie von
    ''' Form13) und öffnet mit Form2s Druckknopf das Druckmenü in der Sprache vS unter der Norm vN und
    ''' dem Nachweis Nr. vNachweis von Form1.
    ''' </summary>
    Private Shared Function Oeffnen(ByVal vS As String, ByVal vN As String, Optional ByVal vNachweis As Integer = 0) As Form9
        Dim f1 As Form1 = Form1Tests.Start()
        f1.Zuruecksetzen()
        Select Case vS
            Case "f" : f1.Option2.Checked = True
            Case "e" : f1.Option3.Checked = True
            Case Else : f1.Option1.Checked = True
        End Select
        If vN = "SIA" Then f1.Option4.Checked = True Else f1.Option5.Checked = True
        f1.Option9.Checked = True
        f1.Combo1.SelectedIndex = vNachweis
        AnzF = 2 : L(1) = 4 : L(2) = 4 : S(1) = 1 : S(2) = 1
        LGleichWert(1) = 10
        aqLast(2, 2, 0) = 2
        hauptprogramm()
        EtaWF = 1 : EtaWS = 1 : vKmod = 0.8 : vKriechfaktor = 1.6
        Dim r As Form13 = Global.Bemessen.My.MyProject.Forms.Form13
        r.Show()
        r.Command1.PerformClick()
        Dim f2 As Form2 = Global.Bemessen.My.MyProject.Forms.Form2
        f2.Command_11.PerformClick()
        f2.Command_06.PerformClick()
        Dim f9 As Form9 = Global.Bemessen.My.MyProject.Forms.Form9
        Form1Tests.Aktivieren(f9)
        Return f9
    End Function

    ''' <summary>
    ''' Führt die Aktion aus, bestätigt Meldungen und Druckdialog, die sie öffnet, und gibt den Text
    ''' des neuen PDF zurück; Nothing, wenn kein Druckdialog kam (ausser vOhneDialog).
    ''' </summary>
    Private Shared Function Drucken(ByVal vAktion As Action, Optional ByVal vOhneDialog As Boolean = False) As String
        Dim vVorher As String() = PdfDateien()
        If Not Meldungen(vAktion).Contains("DialogForm") And Not vOhneDialog Then Return Nothing
        Return PdfText(vVorher)
    End Function

    Private Shared Function Drucken(ByVal b As Button) As String
        Return Drucken(Sub() b.PerformClick())
    End Function

    <Fact>
    Public Sub Hauptdokument_je_Sprache_und_Norm_mit_Traeger_und_Hoehen()
        For Each vFall As String() In {({"d", "SIA", "Pfette, Träger aus Vollholz C24", "Leiteinwirkung: Schnee"}),
                                       ({"d", "EN_UK", "Pfette, Träger aus Vollholz C24", "Leiteinwirkung: Schnee"}),
                                       ({"f", "SIA", "Panne, poutre de Bois massif C24", "Charge prédominante: Neige"}),
                                       ({"f", "EN_F", "Panne, poutre de Bois massif C24", "Charge prédominante: Neige"}),
                                       ({"e", "SIA", "Purlin, beam Timber C24", "Main influence: Snow"}),
                                       ({"e", "EN_D", "Purlin, beam Timber C24", "Main influence: Snow"})}
            Dim f9 As Form9 = Oeffnen(vFall(0), vFall(1))
            Dim vKnopf As Button = {f9.Command2, f9.Command6, f9.Button1}.Single(Function(b) b.Visible)
            Dim vText As String = Drucken(vKnopf).Replace("ﬂ", "fl")
            Assert.Contains(vFall(2), vText)
            Assert.Contains(vFall(3), vText)
            ' Skizze mit den Auflagerkräften, Tabelle der Höhen je Breite, Bemessungswerte unten
            Assert.Matches("15.00 +50.00", vText)
            Assert.Matches("(?m)^100 +" & ahdrck(1) & " ", vText)
            Assert.Matches("(?m)^180 +" & ahdrck(5) & " ", vText)
            Assert.Matches("Mmax: +11.25 kNm", vText)
        Next
        Dim f2 As Form2 = Global.Bemessen.My.MyProject.Forms.Form2
        Global.Bemessen.My.MyProject.Forms.Form9.Command1.PerformClick()
        Assert.True(f2.Visible)
    End Sub

    <Fact>
    Public Sub Schnittkraefte_deutsch_mit_Feldern_und_Auflagern()
        Dim vText As String = Drucken(Oeffnen("d", "SIA").Command4).Replace("ﬂ", "fl")
        Assert.Contains("Schnittkräfte und Auflagerkräfte", vText)
        Assert.Contains("Leiteinwirkung: Schnee", vText)
        Assert.Matches("Mmax \[kNm\] +11.25 +11.25", vText)
        Assert.Matches("Lage \[m\] +1.50 +2.50", vText)
        Assert.Matches("Mmin \[kNm\] +-20.00 +-20.00", vText)
        Assert.Matches("Reaktion \[kN\] +15.00 +50.00 +15.00", vText)
    End Sub

    <Fact>
    Public Sub Schnittkraefte_franzoesisch_und_englisch_nennen_die_Leiteinwirkung()
        ' Das englische Blatt las die Einwirkungen aus aqLast(1, ...), wo Form5 nichts ablegt.
        For Each vFall As String() In {({"f", "Prépondérant: Neige", "Moment max. \[kNm\] +11.25"}), ({"e", "Main influence: Snow", "Max. Moment \[kNm\] +11.25"})}
            Dim f9 As Form9 = Oeffnen(vFall(0), "SIA")
            Dim vText As String = Drucken(If(vFall(0) = "f", f9.Command9, f9.Button2)).Replace("ﬂ", "fl")
            Assert.Contains(vFall(1), vText)
            Assert.Matches(vFall(2), vText)
        Next
    End Sub

    <Fact>
    Public Sub Titelblatt_mit_Objekt_und_Norm()
        Dim f9 As Form9 = Oeffnen("d", "SIA")
        f9.Text1.Text = "Halle Nord"
        Dim vText As String = Drucken(f9.Command10)
        Assert.Contains("Statische Berechnungen", vText)
        Assert.Matches("Objekt: +Halle Nord", vText)
        Assert.Contains("- SIA 265:2021", vText)
    End Sub

    <Fact>
    Public Sub Grafik_mit_Auflagerkraeften_und_Momenten()
        Dim vText As String = Drucken(Oeffnen("d", "SIA").Command3)
        Assert.Contains("Grafische Anzeige für Pfette, Träger", vText)
        Assert.Matches("15.00 +50.00", vText)
        Assert.Matches("-20.0 4.00 +-20.0 0.00", vText)
        Assert.Matches("11.3 1.50 +11.3 2.50", vText)
    End Sub

    <Fact>
    Public Sub Freeware_verweigert_jeden_Druck()
        Dim f9 As Form9 = Oeffnen("d", "SIA")
        vFreeware = True
        Try
            For Each b As Button In {f9.Command10, f9.Command2, f9.Command3, f9.Command4}
                Assert.Equal({gRes.GetString("errIstFreeware")}, Meldungen(b))
            Next
        Finally
            vFreeware = False
        End Try
    End Sub

    <Fact>
    Public Sub Produktinformation_aus_dem_Druckmenue_und_zurueck()
        Dim f9 As Form9 = Oeffnen("f", "SIA")
        f9.Command5.PerformClick()
        Dim p As Form12 = Global.Bemessen.My.MyProject.Forms.Form12
        Assert.True(p.Visible)
        Assert.Equal("Retour", p.Command1.Text)
        Assert.False(f9.Visible)
        p.Command1.PerformClick()
        Assert.True(f9.Visible)
    End Sub

    <Fact>
    Public Sub T_Querschnitt_druckt_sein_Formular()
        ' Gebrauchstauglichkeit, damit Form2 das erforderliche I für Form7 liefert
        Oeffnen("d", "SIA", 2).Command1.PerformClick()
        Dim t As New Timer With {.Interval = 100}
        AddHandler t.Tick, Sub()
                               t.Stop()
                               Dim g As Form7 = Global.Bemessen.My.MyProject.Forms.Form7
                               g.Command2.PerformClick()
                               g.Command4.PerformClick()
                               g.Command1.PerformClick()
                           End Sub
        t.Start()
        ' Das PDF hält nur das Bild des Formulars, also keinen Text.
        Assert.NotNull(Drucken(Sub() Global.Bemessen.My.MyProject.Forms.Form2.Command_04.PerformClick(), True))
    End Sub
End Class
