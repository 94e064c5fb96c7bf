Option Strict On
Option Explicit On

Imports System


'''<summary>
'''  Eine stark typisierte Ressourcenklasse zum Suchen von lokalisierten Zeichenfolgen usw.
'''</summary>
<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Resources.Tools.StronglyTypedResourceBuilder", "16.0.0.0"),  _
 Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
Friend Class ResourceFR
    
    Private Shared resourceMan As Global.System.Resources.ResourceManager
    
    Private Shared resourceCulture As Global.System.Globalization.CultureInfo
    
    <Global.System.Diagnostics.CodeAnalysis.SuppressMessageAttribute("Microsoft.Performance", "CA1811:AvoidUncalledPrivateCode")>  _
    Friend Sub New()
        MyBase.New
    End Sub
    
    '''<summary>
    '''  Gibt die zwischengespeicherte ResourceManager-Instanz zurück, die von dieser Klasse verwendet wird.
    '''</summary>
    <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Friend Shared ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
        Get
            If Object.ReferenceEquals(resourceMan, Nothing) Then
                Dim temp As Global.System.Resources.ResourceManager = New Global.System.Resources.ResourceManager("Bemessen.ResourceFR", GetType(ResourceFR).Assembly)
                resourceMan = temp
            End If
            Return resourceMan
        End Get
    End Property
    
    '''<summary>
    '''  Überschreibt die CurrentUICulture-Eigenschaft des aktuellen Threads für alle
    '''  Ressourcenzuordnungen, die diese stark typisierte Ressourcenklasse verwenden.
    '''</summary>
    <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Friend Shared Property Culture() As Global.System.Globalization.CultureInfo
        Get
            Return resourceCulture
        End Get
        Set
            resourceCulture = value
        End Set
    End Property
    
    Friend Shared ReadOnly Property errAlteLizenz() As String
        Get
            Return ResourceManager.GetString("errAlteLizenz", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property errAndere0() As String
        Get
            Return ResourceManager.GetString("errAndere0", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property errAnderelastloeschen() As String
        Get
            Return ResourceManager.GetString("errAnderelastloeschen", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property errAnzahlFelder() As String
        Get
            Return ResourceManager.GetString("errAnzahlFelder", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property errAnzahlLastfaelle() As String
        Get
            Return ResourceManager.GetString("errAnzahlLastfaelle", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property errAuflast0() As String
        Get
            Return ResourceManager.GetString("errAuflast0", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property errAuflastloeschen() As String
        Get
            Return ResourceManager.GetString("errAuflastloeschen", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property errAuskragendenTraegern() As String
        Get
            Return ResourceManager.GetString("errAuskragendenTraegern", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property errBeenden() As String
        Get
            Return ResourceManager.GetString("errBeenden", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property errBeiwerte0() As String
        Get
            Return ResourceManager.GetString("errBeiwerte0", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property errBitteElementhoehe() As String
        Get
            Return ResourceManager.GetString("errBitteElementhoehe", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property errBSENUK() As String
        Get
            Return ResourceManager.GetString("errBSENUK", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property errBSPTitelD() As String
        Get
            Return ResourceManager.GetString("errBSPTitelD", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property errBSPTitelF() As String
        Get
            Return ResourceManager.GetString("errBSPTitelF", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property errBSPTitelSIA() As String
        Get
            Return ResourceManager.GetString("errBSPTitelSIA", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property errBSPTitelUK() As String
        Get
            Return ResourceManager.GetString("errBSPTitelUK", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property errBSPWerteberechn() As String
        Get
            Return ResourceManager.GetString("errBSPWerteberechn", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property errCfgFile() As String
        Get
            Return ResourceManager.GetString("errCfgFile", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property errCfgSave() As String
        Get
            Return ResourceManager.GetString("errCfgSave", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property errDatenbankaktuell() As String
        Get
            Return ResourceManager.GetString("errDatenbankaktuell", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property errDLhorizontal() As String
        Get
            Return ResourceManager.GetString("errDLhorizontal", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property errDLlaengs() As String
        Get
            Return ResourceManager.GetString("errDLlaengs", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property errDLquer() As String
        Get
            Return ResourceManager.GetString("errDLquer", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property errDLvertikal() As String
        Get
            Return ResourceManager.GetString("errDLvertikal", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property errEigenlast0() As String
        Get
            Return ResourceManager.GetString("errEigenlast0", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property errEigenlastloeschen() As String
        Get
            Return ResourceManager.GetString("errEigenlastloeschen", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property errEingabenichtgespeichert() As String
        Get
            Return ResourceManager.GetString("errEingabenichtgespeichert", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property errEingabeungueltig() As String
        Get
            Return ResourceManager.GetString("errEingabeungueltig", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property errEN_D() As String
        Get
            Return ResourceManager.GetString("errEN_D", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property errFelderausgefuellt() As String
        Get
            Return ResourceManager.GetString("errFelderausgefuellt", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property errFeldlaenge0() As String
        Get
            Return ResourceManager.GetString("errFeldlaenge0", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property errFileFehlt() As String
        Get
            Return ResourceManager.GetString("errFileFehlt", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property errFileGFPStandFehlt() As String
        Get
            Return ResourceManager.GetString("errFileGFPStandFehlt", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property errGleich0() As String
        Get
            Return ResourceManager.GetString("errGleich0", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property errGleichlastenD() As String
        Get
            Return ResourceManager.GetString("errGleichlastenD", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property errGleichlastenDlFeld() As String
        Get
            Return ResourceManager.GetString("errGleichlastenDlFeld", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property errGleichlastenF() As String
        Get
            Return ResourceManager.GetString("errGleichlastenF", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property errGleichlastenSIA() As String
        Get
            Return ResourceManager.GetString("errGleichlastenSIA", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property errGleichlastenUK() As String
        Get
            Return ResourceManager.GetString("errGleichlastenUK", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property errGrundwerte0() As String
        Get
            Return ResourceManager.GetString("errGrundwerte0", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property errInternetverbindung() As String
        Get
            Return ResourceManager.GetString("errInternetverbindung", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property errIstFreeware() As String
        Get
            Return ResourceManager.GetString("errIstFreeware", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property errKdefunzuteilbar() As String
        Get
            Return ResourceManager.GetString("errKdefunzuteilbar", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property errKeineLizenz() As String
        Get
            Return ResourceManager.GetString("errKeineLizenz", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property errKipplaenge() As String
        Get
            Return ResourceManager.GetString("errKipplaenge", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property errKrieAnpGFP() As String
        Get
            Return ResourceManager.GetString("errKrieAnpGFP", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property errKrieAnpMHP() As String
        Get
            Return ResourceManager.GetString("errKrieAnpMHP", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property errLambdaK() As String
        Get
            Return ResourceManager.GetString("errLambdaK", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property errLastenD() As String
        Get
            Return ResourceManager.GetString("errLastenD", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property errLastenF() As String
        Get
            Return ResourceManager.GetString("errLastenF", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property errLastenSIA() As String
        Get
            Return ResourceManager.GetString("errLastenSIA", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property errLastenUK() As String
        Get
            Return ResourceManager.GetString("errLastenUK", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property errLastF() As String
        Get
            Return ResourceManager.GetString("errLastF", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property errLastfaktoren() As String
        Get
            Return ResourceManager.GetString("errLastfaktoren", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property errLastlinks() As String
        Get
            Return ResourceManager.GetString("errLastlinks", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property errLastq() As String
        Get
            Return ResourceManager.GetString("errLastq", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property errLinkeRand() As String
        Get
            Return ResourceManager.GetString("errLinkeRand", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property errManEingabeLastfaktor() As String
        Get
            Return ResourceManager.GetString("errManEingabeLastfaktor", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property errMeereshoehe0() As String
        Get
            Return ResourceManager.GetString("errMeereshoehe0", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property errMNDickevergr() As String
        Get
            Return ResourceManager.GetString("errMNDickevergr", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property errMNEinwirkungsbreite() As String
        Get
            Return ResourceManager.GetString("errMNEinwirkungsbreite", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property errMNgemomSchl() As String
        Get
            Return ResourceManager.GetString("errMNgemomSchl", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property errMNgeomSchlzugross() As String
        Get
            Return ResourceManager.GetString("errMNgeomSchlzugross", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property errMNGModuleing() As String
        Get
            Return ResourceManager.GetString("errMNGModuleing", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property errMNInteraktD() As String
        Get
            Return ResourceManager.GetString("errMNInteraktD", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property errMNInteraktF() As String
        Get
            Return ResourceManager.GetString("errMNInteraktF", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property errMNInteraktSIA() As String
        Get
            Return ResourceManager.GetString("errMNInteraktSIA", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property errMNInteraktUK() As String
        Get
            Return ResourceManager.GetString("errMNInteraktUK", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property errMNKatauswahl() As String
        Get
            Return ResourceManager.GetString("errMNKatauswahl", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property errMNKnicklg() As String
        Get
            Return ResourceManager.GetString("errMNKnicklg", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property errMNLasteingabeD() As String
        Get
            Return ResourceManager.GetString("errMNLasteingabeD", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property errMNLasteingabeF() As String
        Get
            Return ResourceManager.GetString("errMNLasteingabeF", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property errMNLasteingabeSIA() As String
        Get
            Return ResourceManager.GetString("errMNLasteingabeSIA", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property errMNLasteingabeUK() As String
        Get
            Return ResourceManager.GetString("errMNLasteingabeUK", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property errMNStuetzweite() As String
        Get
            Return ResourceManager.GetString("errMNStuetzweite", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property errNAF() As String
        Get
            Return ResourceManager.GetString("errNAF", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property errNormWechsel() As String
        Get
            Return ResourceManager.GetString("errNormWechsel", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property errNumeingabe() As String
        Get
            Return ResourceManager.GetString("errNumeingabe", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property errNutzlast0() As String
        Get
            Return ResourceManager.GetString("errNutzlast0", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property errNutzlastKategorie() As String
        Get
            Return ResourceManager.GetString("errNutzlastKategorie", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property errNutzlastloeschen() As String
        Get
            Return ResourceManager.GetString("errNutzlastloeschen", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property errPfostenD() As String
        Get
            Return ResourceManager.GetString("errPfostenD", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property errPfostenF() As String
        Get
            Return ResourceManager.GetString("errPfostenF", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property errPfostenSIA() As String
        Get
            Return ResourceManager.GetString("errPfostenSIA", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property errPfostenUK() As String
        Get
            Return ResourceManager.GetString("errPfostenUK", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property errProdukteKnopf() As String
        Get
            Return ResourceManager.GetString("errProdukteKnopf", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property errQuerschnittpruefen() As String
        Get
            Return ResourceManager.GetString("errQuerschnittpruefen", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property errRechteRand() As String
        Get
            Return ResourceManager.GetString("errRechteRand", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property errRESBSHhoehe() As String
        Get
            Return ResourceManager.GetString("errRESBSHhoehe", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property errRESKVHhoehe() As String
        Get
            Return ResourceManager.GetString("errRESKVHhoehe", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property errRESLHhoehe() As String
        Get
            Return ResourceManager.GetString("errRESLHhoehe", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property errRESmoeglich() As String
        Get
            Return ResourceManager.GetString("errRESmoeglich", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property errRESRBKhoehe() As String
        Get
            Return ResourceManager.GetString("errRESRBKhoehe", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property errResulLagenstrke() As String
        Get
            Return ResourceManager.GetString("errResulLagenstrke", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property errResultateD() As String
        Get
            Return ResourceManager.GetString("errResultateD", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property errResultateF() As String
        Get
            Return ResourceManager.GetString("errResultateF", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property errResultateSIA() As String
        Get
            Return ResourceManager.GetString("errResultateSIA", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property errResultateUK() As String
        Get
            Return ResourceManager.GetString("errResultateUK", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property errRESVHhoehe() As String
        Get
            Return ResourceManager.GetString("errRESVHhoehe", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property errSchlankheit() As String
        Get
            Return ResourceManager.GetString("errSchlankheit", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property errSchlankheit2() As String
        Get
            Return ResourceManager.GetString("errSchlankheit2", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property errSchnee0() As String
        Get
            Return ResourceManager.GetString("errSchnee0", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property errSchneeHoehe() As String
        Get
            Return ResourceManager.GetString("errSchneeHoehe", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property errSchneelastloeschen() As String
        Get
            Return ResourceManager.GetString("errSchneelastloeschen", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property errSchneelastnichtNull() As String
        Get
            Return ResourceManager.GetString("errSchneelastnichtNull", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property errSchneeZone() As String
        Get
            Return ResourceManager.GetString("errSchneeZone", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property errSchubzuhoch() As String
        Get
            Return ResourceManager.GetString("errSchubzuhoch", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property errSIA265() As String
        Get
            Return ResourceManager.GetString("errSIA265", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property errSigma0() As String
        Get
            Return ResourceManager.GetString("errSigma0", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property errSpannunghoch() As String
        Get
            Return ResourceManager.GetString("errSpannunghoch", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property errSprungmass0() As String
        Get
            Return ResourceManager.GetString("errSprungmass0", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property errStdGFPuebernehmen() As String
        Get
            Return ResourceManager.GetString("errStdGFPuebernehmen", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property errThks() As String
        Get
            Return ResourceManager.GetString("errThks", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property errTraegerhoehehoch() As String
        Get
            Return ResourceManager.GetString("errTraegerhoehehoch", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property errTragfaehigkeitGebrauchstauglichkeit() As String
        Get
            Return ResourceManager.GetString("errTragfaehigkeitGebrauchstauglichkeit", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property errUpdAdmin() As String
        Get
            Return ResourceManager.GetString("errUpdAdmin", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property errVNAuswahlPL() As String
        Get
            Return ResourceManager.GetString("errVNAuswahlPL", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property errVNDTitel() As String
        Get
            Return ResourceManager.GetString("errVNDTitel", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property errVNElementbreite() As String
        Get
            Return ResourceManager.GetString("errVNElementbreite", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property errVNElementhoehe() As String
        Get
            Return ResourceManager.GetString("errVNElementhoehe", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property errVNElementzuhoch() As String
        Get
            Return ResourceManager.GetString("errVNElementzuhoch", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property errVNFTitel() As String
        Get
            Return ResourceManager.GetString("errVNFTitel", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property errVNGrundwertaenderungen() As String
        Get
            Return ResourceManager.GetString("errVNGrundwertaenderungen", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property errVNGrundwertRohmat() As String
        Get
            Return ResourceManager.GetString("errVNGrundwertRohmat", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property errVNLage() As String
        Get
            Return ResourceManager.GetString("errVNLage", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property errVNLasteingD() As String
        Get
            Return ResourceManager.GetString("errVNLasteingD", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property errVNLasteingF() As String
        Get
            Return ResourceManager.GetString("errVNLasteingF", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property errVNLasteingSIA() As String
        Get
            Return ResourceManager.GetString("errVNLasteingSIA", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property errVNLasteingUK() As String
        Get
            Return ResourceManager.GetString("errVNLasteingUK", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property errVNmaxDi50() As String
        Get
            Return ResourceManager.GetString("errVNmaxDi50", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property errVNmaxDi500() As String
        Get
            Return ResourceManager.GetString("errVNmaxDi500", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property errVNMindestdicke() As String
        Get
            Return ResourceManager.GetString("errVNMindestdicke", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property errVNSIATitel() As String
        Get
            Return ResourceManager.GetString("errVNSIATitel", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property errVNTorsion() As String
        Get
            Return ResourceManager.GetString("errVNTorsion", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property errVNUKTitel() As String
        Get
            Return ResourceManager.GetString("errVNUKTitel", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property errWind0() As String
        Get
            Return ResourceManager.GetString("errWind0", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property errZurueckgesetzt() As String
        Get
            Return ResourceManager.GetString("errZurueckgesetzt", resourceCulture)
        End Get
    End Property
End Class
