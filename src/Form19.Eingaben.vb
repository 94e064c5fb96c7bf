' Windows Forms dialog that checks a timber post's cross-section under axial compression,
' following the SIA rules or one of the EN variants held in vNorm. Form19_Load sets captions and
' default factors for the selected standard. Numeric text boxes revert input that is not a number,
' and the material buttons appear only while Text1, Text3 and Text5 all hold non-zero values. A
' material button stores vBaustoffNr and vBeiwertSigma and fills in the strength.
' Pruefe_Querschnitt then reads width and height, computes slenderness in both directions and a
' buckling factor, and shows the acting stress next to the reduced strength. A material must be
' chosen before the check, because the check reads vBaustoffNr and vBeiwertSigma.
Option Strict Off
Option Explicit On
Imports VB = Microsoft.VisualBasic


Partial Friend Class Form19
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Selects material number 6 and loads its strength. Under EN it also loads the partial factor,
    ''' so vBeiwertSigma becomes Text3 divided by that factor, for example 0.8 / 1.25 = 0.64. Under
    ''' SIA vBeiwertSigma is Text3 unchanged.
    ''' </summary>
    Private Sub Brettschichtholz_GL28h(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command_32.Click

        vBaustoffNr = 6

        Baustoff = vGwBez(vBaustoffNr).ToString
        ' Under SIA the design strength goes into Text4 directly. Under EN the characteristic
        ' strength goes in, and the safety factor is applied through vBeiwertSigma.
        Select Case vNorm
            Case "SIA"
                Text4.Text = vGwfc0d(vBaustoffNr).ToString
                vBeiwertSigma = CDbl(Text3.Text)
            Case "EN_D", "EN_UK", "EN_F"
                Text4.Text = vGwfc0k(vBaustoffNr).ToString
                Text2.Text = vGwGammaM(vBaustoffNr).ToString
                ' Text2 must already hold the gamma value written on the line above, otherwise
                ' CDbl would read a stale or empty value.
                vBeiwertSigma = CDbl(Text3.Text) / CDbl(Text2.Text)
        End Select


        If vSprache = "f" Then
            Label14.Text = Baustoff
        Else
            Label14.Text = Baustoff
        End If

        Label14.Visible = True
        ' Changing material throws away the entered cross-section. Outside initialisation, the
        ' TextChanged handlers of Text8 and Text9 then put "0" back into both boxes.
        Text8.Text = Nothing
        Text9.Text = Nothing

        ' Results from an earlier check are hidden, because they belong to the previous material.
        Label31.Visible = False
        Label32.Visible = False
        Label33.Visible = False

        PfoDim()

        ' Exactly one of the Licht indicators is shown, marking which material button is active,
        ' here the button for material 6.
        Licht_11.Visible = False
        Licht_12.Visible = False
        Licht_21.Visible = False
        Licht_31.Visible = False
        Licht_32.Visible = True
        Licht_41.Visible = False
        Licht_51.Visible = False

    End Sub


    ''' <summary>
    ''' Same sequence as the material 6 button, but for material number 8. Material 8 is later
    ''' checked with the BSH flag set to False.
    ''' </summary>
    Private Sub KVH_C24(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command_41.Click

        vBaustoffNr = 8

        Baustoff = vGwBez(vBaustoffNr).ToString
        Select Case vNorm
            Case "SIA"
                Text4.Text = vGwfc0d(vBaustoffNr).ToString
                vBeiwertSigma = CDbl(Text3.Text)
            Case "EN_D", "EN_UK", "EN_F"
                Text4.Text = vGwfc0k(vBaustoffNr).ToString
                Text2.Text = vGwGammaM(vBaustoffNr).ToString
                vBeiwertSigma = CDbl(Text3.Text) / CDbl(Text2.Text)
        End Select

        If vSprache = "f" Then
            Label14.Text = Baustoff
        Else
            Label14.Text = Baustoff
        End If
        Label14.Visible = True
        Text8.Text = Nothing
        Text9.Text = Nothing
        Label31.Visible = False
        Label32.Visible = False
        Label33.Visible = False
        PfoDim()

        Licht_11.Visible = False
        Licht_12.Visible = False
        Licht_21.Visible = False
        Licht_31.Visible = False
        Licht_32.Visible = False
        Licht_41.Visible = True
        Licht_51.Visible = False

    End Sub


    ''' <summary>
    ''' Same sequence for material number 9, which later counts as glued laminated timber (BSH flag
    ''' True) in the buckling calculation.
    ''' </summary>
    Private Sub Rahmenbaukanteln_GL20h(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command_51.Click

        vBaustoffNr = 9
        Baustoff = vGwBez(vBaustoffNr).ToString

        Select Case vNorm
            Case "SIA"
                Text4.Text = vGwfc0d(vBaustoffNr).ToString
                vBeiwertSigma = CDbl(Text3.Text)
            Case "EN_D", "EN_UK", "EN_F"
                Text4.Text = vGwfc0k(vBaustoffNr).ToString
                Text2.Text = vGwGammaM(vBaustoffNr).ToString
                vBeiwertSigma = CDbl(Text3.Text) / CDbl(Text2.Text)
        End Select

        If vSprache = "f" Then
            Label14.Text = Baustoff
        Else
            Label14.Text = Baustoff
        End If

        Label14.Visible = True
        Text8.Text = Nothing
        Text9.Text = Nothing
        Label31.Visible = False
        Label32.Visible = False
        Label33.Visible = False
        PfoDim()


        Licht_11.Visible = False
        Licht_12.Visible = False
        Licht_21.Visible = False
        Licht_31.Visible = False
        Licht_32.Visible = False
        Licht_41.Visible = False
        Licht_51.Visible = True

    End Sub

    ''' <summary>
    ''' Opens the print dialog modally, so this form waits until Form20 closes.
    ''' </summary>
    Private Sub Drucken(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command6.Click

        Form20.ShowDialog()


    End Sub

    ''' <summary>
    ''' Runs the cross-section check from the current inputs. Text8 and Text9 are width and height.
    ''' Text1 and Text5 are scaled by 1000. Text4 is the strength, and Text6 is the divisor for the
    ''' bearing area. Label31 shows the acting stress, Label32 the buckling-reduced strength, and
    ''' Label33 any warning.
    ''' </summary>
    Private Sub Pruefe_Querschnitt(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command7.Click

        Label33.Text = " "
        Dim Melden As Object
        Dim Iy, I, i_y, i_bs, vHoehe, vLength, vLgebHoehe, vLtrtAs, LamRelH, LamRelB As Double

        Dim CRITb, sd As Double
        sd = 0 : CRITb = 0

        ' vBreite is a shared field, not a local, so it stays set after this handler ends.
        vBreite = CDbl(Text8.Text)

        vHoehe = CDbl(Text9.Text)
        vLength = CDbl(Text1.Text) * 1000
        vLgebHoehe = CDbl(Text5.Text) * 1000
        ' vSigdruck is the strength multiplied by the factor stored by the material button.
        ' Without a material click, vBeiwertSigma keeps its earlier value.
        vSigdruck = CDbl(Text4.Text) * vBeiwertSigma

        ' Required bearing area is the load divided by Text6. Example: 60 × 1000 / 2.5 = 24000,
        ' which is more than 100 × 200 = 20000, so the bearing warning appears. With a load of 50
        ' the area is exactly 20000, and there is no warning.
        vLtrtAs = (CDbl(Text5.Text) * 1000) / CDbl(Text6.Text)
        If vLtrtAs > (vBreite * vHoehe) Then Label33.Text = "Auflagerdruck!"
        CRITb = 0

        ' '''''''''''   geometrische Schlankheit in Richtung b '''''''''''''''''''''
        '''''''' träge Querschnittsgrösse  Iy ''''''
        Iy = (vHoehe * (vBreite ^ 3)) / 12
        ''''''' Fläche also ib^2 '''''''
        I = vBreite * vHoehe

        ''''''' Radius der Trägheit i_y '''''''
        i_y = (Iy / I) ^ (0.5)
        ''''''' Schlankheit b in Richtung b'''''''
        vSchlankGeomBeff = vLength / i_y

        ' Limits for the b direction: above 150 up to 200 sets a warning flag, and above 200 sets
        ' sd, which stops the result display. Example: b = 100, L = 3 gives i = 100/√12 ≈ 28.87
        ' and slenderness ≈ 103.9, so neither flag is set.
        If vSchlankGeomBeff > 150 And vSchlankGeomBeff <= 200 Then CRITb = 1
        If vSchlankGeomBeff > 200 Then sd = 1

        ' '''''''''''   geometrische Schlankheit in Richtung h '''''''''''''''''''''
        '''''''' träge Querschnittsgrösse  Iy ''''''
        Iy = (vBreite * (vHoehe ^ 3)) / 12
        ''''''' Fläche also ib^2 '''''''
        I = vBreite * vHoehe

        ''''''' Radius der Trägheit i_bs '''''''
        i_bs = (Iy / I) ^ (0.5)

        ''''''' Schlankheit in Richtung h'''''''

        vSchlankGeomHeff = vLength / i_bs

        ' The h-direction test runs second, so if both directions fall between 150 and 200, CRITb
        ' ends as 2 and the message names H. With h = 200 and L = 3, i ≈ 57.7 and slenderness ≈
        ' 52.
        If (vSchlankGeomHeff > 150 And vSchlankGeomHeff <= 200) Then CRITb = 2
        If vSchlankGeomHeff > 200 Then sd = 1

        ' Material numbers 5, 6 and 9 use the BSH variant of the slenderness and buckling
        ' formulas; numbers 1, 2, 4 and 8 use the other variant.
        Select Case vBaustoffNr
            Case 5, 6, 9
                '''''''''''''    EN_1995_1_1_2005      '''''''''''''''''''

                LamRelH = RelativeSchlankheit(vSchlankGeomHeff, True)
                LamRelB = RelativeSchlankheit(vSchlankGeomBeff, True)
                vkcHeff = Knickbeiwert(LamRelH, True)
                vkcBeff = Knickbeiwert(LamRelB, True)

            Case 1, 2, 4, 8

                LamRelH = RelativeSchlankheit(vSchlankGeomHeff, False)
                LamRelB = RelativeSchlankheit(vSchlankGeomBeff, False)
                vkcHeff = Knickbeiwert(LamRelH, False)
                vkcBeff = Knickbeiwert(LamRelB, False)
        End Select

        ''''''''''------ massgebender Knickbeiwert ist der massgebende ---
        If vkcHeff < vkcBeff Then
            ' The smaller buckling factor governs, since it gives the lower permitted stress.
            vkceff = vkcHeff
        Else
            vkceff = vkcBeff
        End If



        ' Acting stress is the scaled load over the gross area. Example: 50000 / (100 × 200) =
        ' 2.50.
        Label31.Text = FormatNumber((vLgebHoehe / (vBreite * vHoehe)), 2, , , TriState.True)

        ' Permitted stress is the governing buckling factor times vSigdruck. The user compares it
        ' by eye with Label31; the code does not compare the two values.
        Label32.Text = FormatNumber((vkceff * vSigdruck), 2, , , TriState.True)
        ''''''''''''       setzen der Tragwerksparameter für Ausdruck '''''''''''''

        If CRITb = 1 Then Label33.Text = "Schlankheit > 150 (B)!" : Melden = 1
        ' The Schlankheit warning replaces any bearing warning written earlier into Label33,
        ' because both use the same label.
        If CRITb = 2 Then Label33.Text = "Schlankheit > 150 (H)!" : Melden = 1

        ' Above slenderness 200 only the acting stress stays visible, and Command7 stays enabled
        ' so the user can change dimensions and retry. On a successful check Command7 is disabled
        ' until Text8 or Text9 changes.
        If sd = 1 Then
            MessageBox.Show(gRes.GetString("errSchlankheit2"), gAppTitle, MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            Label31.Visible = True
            Label32.Visible = False
            Label33.Visible = False
        Else

            Label31.Visible = True
            Label32.Visible = True
            Label33.Visible = True

            Command7.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Prepares the form for the standard in vNorm: window title from resources, label captions,
    ''' the default factor in Text3, and the Text6 divisor. It then enables one load option per
    ''' available case and labels the material buttons.
    ''' </summary>
    Private Sub Form19_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load

        Select Case vNorm
            Case "SIA"
                Me.Text = gRes.GetString("errPfostenSIA")
            Case "EN_D"
                Me.Text = gRes.GetString("errPfostenD")
            Case "EN_UK"
                Me.Text = gRes.GetString("errPfostenUK")
            Case "EN_F"
                Me.Text = gRes.GetString("errPfostenF")
        End Select

        ' Under SIA the factor field Text3 starts from EtaWF and the gamma field Text2 is hidden.
        ' Under EN it starts from vKmod, and Text2 is shown empty until a material fills it.
        Select Case vNorm
            Case "SIA"
                Label7.Text = "c,0,d"
                Label21.Text = "c,90,d"
                Label5.Text = "h"
                Label4.Text = "w"
                Text3.Text = EtaWF.ToString

                Label17.Visible = False
                Label34.Visible = False
                Text2.Visible = False
                ' Default divisors for the bearing-area check: 1.8 under SIA and 2.5 under EN.
                Text6.Text = FormatNumber(1.8, 2, , , TriState.True)
            Case "EN_D", "EN_UK", "EN_F"
                Label7.Text = "c,0,k"
                Label21.Text = "c,90,k"
                Label5.Text = "k"
                Label4.Text = "mod"
                Text3.Text = vKmod.ToString

                Label17.Visible = True
                Label34.Visible = True
                Text2.Visible = True
                Text2.Text = ""
                Text6.Text = FormatNumber(2.5, 2, , , TriState.True)
        End Select


        ' Option k is enabled only when AnzF is at least k. Option1 and Option2 are not touched
        ' here, so their enabled state comes from the designer.
        If AnzF > 1 Then
            Option3.Enabled = True
        End If

        If AnzF > 2 Then
            Option4.Enabled = True
        End If
        If AnzF > 3 Then
            Option5.Enabled = True
        End If
        If AnzF > 4 Then
            Option6.Enabled = True
        End If
        If AnzF > 5 Then
            Option7.Enabled = True
        End If
        If AnzF > 6 Then
            Option8.Enabled = True
        End If

        If AnzF > 7 Then
            Option9.Enabled = True
        End If

        ' Der Pfosten allein (Form1) hat keine Auflagerkräfte eines Trägers.
        Frame1.Visible = Not vBauteilPfostenWand

        ' Button captions come from the same vGwBez entries that the click handlers index, so each
        ' caption matches the material the button selects.
        Command_11.Text = vGwBez(1).ToString
        Command_12.Text = vGwBez(2).ToString
        Command_21.Text = vGwBez(4).ToString
        Command_31.Text = vGwBez(5).ToString
        Command_32.Text = vGwBez(6).ToString
        Command_41.Text = vGwBez(8).ToString
        Command_51.Text = vGwBez(9).ToString

        lichtaus()


    End Sub

    ''' <summary>
    ''' CheckedChanged fires for both the option being cleared and the one being set, so only the
    ''' checked option writes the load AV(GB, n) into Text5 and its number n into Text7. The Option2
    ''' to Option9 handlers repeat this pattern with their own index.
    ''' </summary>
    Private Sub Option1_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Option1.CheckedChanged
        If IsInitializing Then Return
        If Option1.Checked Then
            ' Writing Text5 fires Text5_TextChanged, which updates the material buttons'
            ' visibility for the new load.
            Text5.Text = FormatNumber(AV(GB, 1), 2, , , TriState.True)
            Text7.Text = 1
        End If
        lichtaus()
    End Sub

    Private Sub Option2_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Option2.CheckedChanged
        If IsInitializing Then Return
        If Option2.Checked Then
            Text5.Text = FormatNumber(AV(GB, 2), 2, , , TriState.True)
            Text7.Text = 2
        End If
        lichtaus()
    End Sub
    Private Sub Option3_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Option3.CheckedChanged
        If IsInitializing Then Return
        If Option3.Checked Then
            Text5.Text = FormatNumber(AV(GB, 3), 2, , , TriState.True)
            Text7.Text = 3
        End If
        lichtaus()
    End Sub
    Private Sub Option4_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Option4.CheckedChanged
        If IsInitializing Then Return
        If Option4.Checked Then
            Text5.Text = FormatNumber(AV(GB, 4), 2, , , TriState.True)
            Text7.Text = 4
        End If
        lichtaus()
    End Sub
    Private Sub Option5_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Option5.CheckedChanged
        If IsInitializing Then Return
        If Option5.Checked Then
            Text5.Text = FormatNumber(AV(GB, 5), 2, , , TriState.True)
            Text7.Text = 5
        End If
        lichtaus()
    End Sub
    Private Sub Option6_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Option6.CheckedChanged
        If IsInitializing Then Return
        If Option6.Checked Then
            Text5.Text = FormatNumber(AV(GB, 6), 2, , , TriState.True)
            Text7.Text = 6
        End If
        lichtaus()
    End Sub
    Private Sub Option7_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Option7.CheckedChanged
        If IsInitializing Then Return
        If Option7.Checked Then
            Text5.Text = FormatNumber(AV(GB, 7), 2, , , TriState.True)
            Text7.Text = 7
        End If
        lichtaus()
    End Sub
    Private Sub Option8_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Option8.CheckedChanged
        If IsInitializing Then Return
        If Option8.Checked Then
            Text5.Text = FormatNumber(AV(GB, 8), 2, , , TriState.True)
            Text7.Text = 8
        End If
        lichtaus()
    End Sub
    Private Sub Option9_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Option9.CheckedChanged
        If IsInitializing Then Return
        If Option9.Checked Then
            Text5.Text = FormatNumber(AV(GB, 9), 2, , , TriState.True)
            Text7.Text = 9
        End If
        lichtaus()
    End Sub

    ''' <summary>
    ''' Span input handler. It also decides whether the material buttons can be used, because they
    ''' need span, factor and load all non-zero.
    ''' </summary>
    Private Sub Text1_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Text1.TextChanged
        If IsInitializing Then Return
        ' The saved "previous text" is kept between calls, so non-numeric input reverts to it.
        Static _Text1_PREVIOUSTEXT As String
        Initial()
        ' The Static variable keeps the last valid text between calls. Input that is not numeric
        ' is replaced by it, and that assignment fires this handler again with valid text.
        If Len(Text1.Text) = 0 Or IsNumeric(Text1.Text) Then
            _Text1_PREVIOUSTEXT = Text1.Text
        Else
            Text1.Text = _Text1_PREVIOUSTEXT
        End If
        ' An empty box becomes "0" with the zero selected, so the next keystroke overwrites it
        ' instead of adding to it.
        If Len(Text1.Text) = 0 Then
            Text1.Text = "0"
            Text1.SelectionStart = 0
            Text1.SelectionLength = 1
        End If
        Text1.Text = VB.IIf(Text1.Text = vbNullString, 0, Text1.Text).ToString
        Text3.Text = VB.IIf(Text3.Text = vbNullString, 0, Text3.Text).ToString
        Text5.Text = VB.IIf(Text5.Text = vbNullString, 0, Text5.Text).ToString

        ' The material buttons appear only if span, factor and load are all non-zero. Example:
        ' load 50, span 3, factor 0.8 gives 120, so they are shown; a span of 0 hides all of them.
        If CDbl(Text5.Text) * CDbl(Text1.Text) * CDbl(Text3.Text) <> 0 Then
            Command_11.Visible = True
            Command_12.Visible = True
            Command_21.Visible = True
            Command_31.Visible = True
            Command_32.Visible = True
            Command_41.Visible = True
            Command_51.Visible = True
        Else
            Command_11.Visible = False
            Command_12.Visible = False
            Command_21.Visible = False
            Command_31.Visible = False
            Command_32.Visible = False
            Command_41.Visible = False
            Command_51.Visible = False
        End If

        lichtaus()

    End Sub

    ''' <summary>
    ''' Gamma field: keeps only numeric text and turns empty into a selected "0". It does not affect
    ''' the buttons' visibility.
    ''' </summary>
    Private Sub Text2_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Text2.TextChanged
        If IsInitializing Then Return
        Static _Text2_PREVIOUSTEXT As String

        If Len(Text2.Text) = 0 Or IsNumeric(Text2.Text) Then
            _Text2_PREVIOUSTEXT = Text2.Text
        Else
            Text2.Text = _Text2_PREVIOUSTEXT
        End If
        If Len(Text2.Text) = 0 Then
            Text2.Text = "0"
            Text2.SelectionStart = 0
            Text2.SelectionLength = 1
        End If
        lichtaus()

    End Sub

    ''' <summary>
    ''' Factor field handler, doing the same numeric check and button-visibility update as the span
    ''' handler.
    ''' </summary>
    Private Sub Text3_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Text3.TextChanged
        If IsInitializing Then Return
        Static _Text3_PREVIOUSTEXT As String

        Initial()

        If Len(Text3.Text) = 0 Or IsNumeric(Text3.Text) Then
            _Text3_PREVIOUSTEXT = Text3.Text
        Else
            Text3.Text = _Text3_PREVIOUSTEXT
        End If
        If Len(Text3.Text) = 0 Then
            Text3.Text = "0"
            Text3.SelectionStart = 0
            Text3.SelectionLength = 1
        End If

        Text1.Text = VB.IIf(Text1.Text = vbNullString, 0, Text1.Text).ToString
        Text3.Text = VB.IIf(Text3.Text = vbNullString, 0, Text3.Text).ToString
        Text5.Text = VB.IIf(Text5.Text = vbNullString, 0, Text5.Text).ToString

        If CDbl(Text5.Text) * CDbl(Text1.Text) * CDbl(Text3.Text) <> 0 Then
            Command_11.Visible = True
            Command_12.Visible = True
            Command_21.Visible = True
            Command_31.Visible = True
            Command_32.Visible = True
            Command_41.Visible = True
            Command_51.Visible = True
        Else
            Command_11.Visible = False
            Command_12.Visible = False
            Command_21.Visible = False
            Command_31.Visible = False
            Command_32.Visible = False
            Command_41.Visible = False
            Command_51.Visible = False
        End If
        lichtaus()

    End Sub

    ''' <summary>
    ''' Attached to Text4's change event, but the checks and the reset to "0" work on Text5.
    ''' </summary>
    Private Sub Text4_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Text4.TextChanged
        If IsInitializing Then Return
        Static _Text5_PREVIOUSTEXT As String
        If Len(Text5.Text) = 0 Or IsNumeric(Text5.Text) Then
            _Text5_PREVIOUSTEXT = Text5.Text
        Else
            Text5.Text = _Text5_PREVIOUSTEXT
        End If
        If Len(Text5.Text) = 0 Then
            Text5.Text = "0"
            Text5.SelectionStart = 0
            Text5.SelectionLength = 1
        End If
        lichtaus()

    End Sub

    ''' <summary>
    ''' Load field handler. Besides numeric checking, it updates the material buttons' visibility,
    ''' because the load is one of the three required non-zero values.
    ''' </summary>
    Private Sub Text5_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Text5.TextChanged

        If IsInitializing Then Return
        Static _Text5_PREVIOUSTEXT As String
        Initial()
        If Len(Text5.Text) = 0 Or IsNumeric(Text5.Text) Then
            _Text5_PREVIOUSTEXT = Text5.Text
        Else
            Text5.Text = _Text5_PREVIOUSTEXT
        End If
        If Len(Text5.Text) = 0 Then
            Text5.Text = "0"
            Text5.SelectionStart = 0
            Text5.SelectionLength = 1
        End If
        Text1.Text = VB.IIf(Text1.Text = vbNullString, 0, Text1.Text).ToString
        Text3.Text = VB.IIf(Text3.Text = vbNullString, 0, Text3.Text).ToString
        Text5.Text = VB.IIf(Text5.Text = vbNullString, 0, Text5.Text).ToString

        If CDbl(Text5.Text) * CDbl(Text1.Text) * CDbl(Text3.Text) <> 0 Then
            Command_11.Visible = True
            Command_12.Visible = True
            Command_21.Visible = True
            Command_31.Visible = True
            Command_32.Visible = True
            Command_41.Visible = True
            Command_51.Visible = True
        Else
            Command_11.Visible = False
            Command_12.Visible = False
            Command_21.Visible = False
            Command_31.Visible = False
            Command_32.Visible = False
            Command_41.Visible = False
            Command_51.Visible = False
        End If

        lichtaus()

    End Sub

    ''' <summary>
    ''' Bearing divisor field: the numeric check and the reset to "0" apply as in the other fields.
    ''' A zero here makes the bearing-area division in Pruefe_Querschnitt produce infinity, which is
    ''' greater than any area, so the bearing warning would appear.
    ''' </summary>
    Private Sub text6_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Text6.TextChanged
        If IsInitializing Then Return
        Static _Text6_PREVIOUSTEXT As String
        Initial()

        If Len(Text6.Text) = 0 Or IsNumeric(Text6.Text) Then
            _Text6_PREVIOUSTEXT = Text6.Text
        Else
            Text6.Text = _Text6_PREVIOUSTEXT
        End If
        If Len(Text6.Text) = 0 Then
            Text6.Text = "0"
            Text6.SelectionStart = 0
            Text6.SelectionLength = 1
        End If

        lichtaus()

    End Sub

    ''' <summary>
    ''' Width field. Each change re-evaluates whether the check button is enabled, which also
    ''' re-enables it after a successful check had disabled it.
    ''' </summary>
    Private Sub Text8_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Text8.TextChanged
        If IsInitializing Then Return
        Static _Text8_PREVIOUSTEXT As String

        If Len(Text8.Text) = 0 Or IsNumeric(Text8.Text) Then
            _Text8_PREVIOUSTEXT = Text8.Text
        Else
            Text8.Text = _Text8_PREVIOUSTEXT
        End If
        If Len(Text8.Text) = 0 Then
            Text8.Text = "0"
            Text8.SelectionStart = 0
            Text8.SelectionLength = 1
        End If

        ' Because empty input is replaced by "0" above, both boxes are normally non-empty here,
        ' and the button is then enabled.
        If Text8.Text <> vbNullString And Text9.Text <> vbNullString Then
            Command7.Enabled = True
        Else
            Command7.Enabled = False
        End If

    End Sub

    ''' <summary>
    ''' Height field, handled the same way as the width field.
    ''' </summary>
    Private Sub Text9_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Text9.TextChanged
        If IsInitializing Then Return
        Static _Text9_PREVIOUSTEXT As String

        If Len(Text9.Text) = 0 Or IsNumeric(Text9.Text) Then
            _Text9_PREVIOUSTEXT = Text9.Text
        Else
            Text9.Text = _Text9_PREVIOUSTEXT
        End If
        If Len(Text9.Text) = 0 Then
            Text9.Text = "0"
            Text9.SelectionStart = 0
            Text9.SelectionLength = 1
        End If

        If Text8.Text <> vbNullString And Text9.Text <> vbNullString Then
            Command7.Enabled = True
        Else : Command7.Enabled = False
        End If

    End Sub

    ''' <summary>
    ''' Converts geometric slenderness into relative slenderness for the current standard. Under EN
    ''' it reads the material's fc0k and E005 at vBaustoffNr, so it assumes a material has been
    ''' selected.
    ''' </summary>
    Public Function RelativeSchlankheit(ByRef GeometrischeSchlankheit As Double, ByRef BSH As Boolean) As Double

        Select Case vNorm
            Case "SIA"
                If BSH Then
                    ' SIA divides by a fixed constant, 60 for BSH and 57 otherwise. Example: 103.9
                    ' / 60 ≈ 1.73.
                    RelativeSchlankheit = GeometrischeSchlankheit / 60
                Else
                    RelativeSchlankheit = GeometrischeSchlankheit / 57

                End If
            Case "EN_D", "EN_UK", "EN_F"
                ' EN formula λ/π × √(fc0k / E005). Division and multiplication run left to right,
                ' so λ is divided by π before being multiplied by the square root. Any other vNorm
                ' value leaves the function returning 0.
                RelativeSchlankheit = GeometrischeSchlankheit / Pi * Math.Sqrt(CDbl(vGwfc0k(vBaustoffNr)) / CDbl(vGwE005(vBaustoffNr)))
        End Select

    End Function


End Class
