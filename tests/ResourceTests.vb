Imports System.Reflection
Imports System.Resources

Public Class ResourceTests

    <Fact>
    Public Sub Meldungen_folgen_der_Sprache_von_Form1()
        Dim f As Form1 = Form1Tests.Start()
        f.Option2.Checked = True
        ' StartsWith is used because only the beginning of the French text is fixed here.
        Assert.StartsWith("Voulez-vous quitter le programme", gRes.GetString("errBeenden"))
        f.Option3.Checked = True
        Assert.Equal("Do you want to quit the program?", gRes.GetString("errBeenden"))
        f.Option1.Checked = True
        Assert.Equal("Möchten Sie das Programm beenden?", gRes.GetString("errBeenden"))
        ' Control texts switch back with the language as well, not only gRes.
        Assert.Equal("Tragfähigkeit / Gebrauchstauglichkeit", f.Frame4.Text)
    End Sub

    <Fact>
    Public Sub Jeder_Schluessel_hat_in_jeder_Sprache_einen_Text()
        For Each vKlasse As Type In {GetType(Global.Bemessen.My.Resources.ResourceDE), GetType(Global.Bemessen.My.Resources.ResourceEN), GetType(ResourceFR)}
            ' The generated resource classes expose their keys as shared properties that are not
            ' public, hence the NonPublic flag.
            Dim vSchluessel = vKlasse.GetProperties(BindingFlags.Static Or BindingFlags.NonPublic Or BindingFlags.Public).Where(Function(p) p.PropertyType Is GetType(String)).ToList()
            ' Every language must hold the same number of string keys, 137, so a key added to one
            ' file only makes this fail.
            Assert.Equal(137, vSchluessel.Count)
            For Each p As PropertyInfo In vSchluessel
                ' The message names class and key, so a failure points at the empty entry.
                Assert.False(String.IsNullOrWhiteSpace(CStr(p.GetValue(Nothing))), vKlasse.Name & "." & p.Name)
            Next
        Next
        Assert.NotNull(Global.Bemessen.My.Resources.Resources.flag_ch)
    End Sub
End Class
