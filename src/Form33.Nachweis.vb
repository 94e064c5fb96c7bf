' Checks a layered wall element built from plate material. The user picks a plate and a layer
' count, edits the base material values and the layer thicknesses, and the form validates them,
' calculates, and stores the build-up in GFPAufbau. Load fills defaults and the first Activated
' copies the load values from aLastMN, then VorDimWand searches for a passing equal layer
' thickness and ends in Command3_Click. Each TextChanged handler accepts only numeric text, hides
' the result labels and Image1(4), and so forces a fresh result before Command1 can move on. While
' vStartupForm is 1, those handlers do nothing, so the form can fill its own boxes quietly.
#Region "Imports"
Imports Microsoft.VisualBasic.PowerPacks.Printing
Imports Microsoft.VisualBasic.PowerPacks.Printing.Compatibility.VB6
Imports System.Drawing.Printing
#End Region

Partial Friend Class Form33
    Inherits System.Windows.Forms.Form

#Region "Windows-Form-Designer"
    ''' <summary>
    ''' Label27, Label28 and Label29 form a result group with Label140(0) to Label140(6). Every
    ''' input handler here hides that group unless a print is running. Label28 and Label29 also act
    ''' as multipliers for Text401 and Text400 in the Text300 and Text301 handlers.
    ''' </summary>
    Public WithEvents Label27 As System.Windows.Forms.Label
#End Region

    Private Sub Command1_Click(ByVal eventSender As System.Object,
                                ByVal eventArgs As System.EventArgs) Handles Command1.Click

        ' Image1(4) acts as the gate to Form32. Every handler in this file that touches it hides
        ' it, so any edit after a result blocks Command1 until a new result shows it again.
        If Image1(4).Visible Then
            Form32.Visible = True
            Me.Close()
        Else
            MessageBox.Show(gRes.GetString("errVNGrundwertaenderungen"), gAppTitle, MessageBoxButtons.OK, MessageBoxIcon.Warning)
        End If
    End Sub

    Private Sub Command2_Click(ByVal eventSender As System.Object,
                                ByVal eventArgs As System.EventArgs) Handles Command2.Click

        ' Dropping Bauteil and calling Form1.Zuruecksetzen abandons the current element and starts
        ' over on Form1.
        Bauteil = Nothing
        Form1.Visible = True
        Form1.Zuruecksetzen()
        Me.Close()

    End Sub

    Private Sub Command3_Click(ByVal eventSender As System.Object,
                                ByVal eventArgs As System.EventArgs) Handles Command3.Click

        Dim i As Short
        Dim j As Integer
        Dim Fehler As String

        ' Fehler is "J" while all blocking checks pass; any blocking failure sets "N". The 50 mm
        ' per-layer and 500 mm total checks below only warn and never set "N".
        Fehler = "J"

        ' Compares each layer thickness against the minimum lamella thickness vGwLam of the chosen
        ' material. With vGwLam = 20 and a layer of 18, the user sees a warning naming that layer,
        ' and the build-up is not stored.
        For i = 0 To vAnzahlLagen - 1
            If CDbl(Text2(i).Text) < vGwLam(vBaustoffNr) Then
                MessageBox.Show(gRes.GetString("errVNLage") & " " & FormatNumber((i + 1), 0, , , True) & gRes.GetString("errVNMindestdicke") & " " & FormatNumber(vGwLam(vBaustoffNr), 1, , , True) & "mm!", gAppTitle, MessageBoxButtons.OK, MessageBoxIcon.Warning)
                Fehler = "N"
            End If
        Next i

        For i = 0 To vAnzahlLagen - 1
            If CDbl(Text2(i).Text) > 50 Then
                MessageBox.Show(gRes.GetString("errVNLage") & " " & FormatNumber((i + 1), 0, , , True) & gRes.GetString("errVNmaxDi50"), gAppTitle, MessageBoxButtons.OK, MessageBoxIcon.Warning)
            End If
        Next

        If CDbl(Label8(0).Text) > 500 Then
            MessageBox.Show(gRes.GetString("errVNmaxDi500"), gAppTitle, MessageBoxButtons.OK, MessageBoxIcon.Warning)
        End If

        ' Text13 and Text12 are required to be positive only when Check13 is ticked. When it is
        ' unticked, a zero in either box passes.
        If Check13.CheckState = CheckState.Checked And CDbl(Text13.Text) <= 0 Then
            MessageBox.Show(gRes.GetString("errMNStuetzweite"), gAppTitle, MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Fehler = "N"
        End If

        If Check13.CheckState = CheckState.Checked And CDbl(Text12.Text) <= 0 Then
            MessageBox.Show(gRes.GetString("errMNGModuleing"), gAppTitle, MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Fehler = "N"
        End If

        ' SIA checks Text10 and EN checks Text11, matching which of the two boxes Form33_Load
        ' makes visible for the norm.
        Select Case vNorm
            Case "SIA"
                If CDbl(Text3.Text) <= 0 Or CDbl(Text6.Text) <= 0 Or CDbl(Text10.Text) <= 0 Then
                    MessageBox.Show(gRes.GetString("errVNGrundwertRohmat"), gAppTitle, MessageBoxButtons.OK, MessageBoxIcon.Warning)
                    Fehler = "N"
                End If
            Case Else
                If CDbl(Text3.Text) <= 0 Or CDbl(Text6.Text) <= 0 Or CDbl(Text11.Text) <= 0 Then
                    MessageBox.Show(gRes.GetString("errVNGrundwertRohmat"), gAppTitle, MessageBoxButtons.OK, MessageBoxIcon.Warning)
                    Fehler = "N"
                End If
        End Select
        If Fehler = "J" Then
            SRechne(False, True)
            ' GFPAufbau holds the layer thicknesses in slots 0 to vAnzahlLagen-1, the layer count
            ' in slot 7 and the total from Label8(0) in slot 8. Seven layers at most fill slots 0
            ' to 6, so these never overlap.
            GFPAufbau(7) = vAnzahlLagen
            For j = 0 To vAnzahlLagen - 1
                GFPAufbau(j) = CDbl(Text2(j).Text)
            Next
            GFPAufbau(8) = CDbl(Label8(0).Text)
            Text300.Visible = True
            ' Text301 stays hidden under SIA because Combo2 sets it to 1 there, which makes the
            ' divisor in the Text400 and Text401 formulas neutral.
            If Not vNorm = "SIA" Then
                Text301.Visible = True
            End If

            Text400.Visible = True
            Text401.Visible = True
            ' Printing via Command11 becomes possible only after a validated, stored build-up.
            Command11.Enabled = True
        End If
    End Sub

    Private Sub Picture1_Click(ByVal eventSender As System.Object,
                                ByVal eventArgs As System.EventArgs) Handles Picture1.Click

        ' Picture1 is a control array; GetIndex finds which element raised the click.
        Dim Index As Short = Picture1.GetIndex(eventSender)
        Dim i As Short
        ' A single layer at 0° cannot be turned. If it already stands at 90°, the toggle below
        ' still lets it return to 0.
        If vAnzahlLagen = 1 And vDecklage = 0 Then
            Exit Sub
        End If
        If Picture1(Index).Visible Then
            If vIsPrintingNow = False Then
                Label27.Visible = False
                Label28.Visible = False
                Label29.Visible = False
                For i = 0 To 6
                    Label140(i).Visible = False
                Next i
            End If
            Image1(4).Visible = False
            ' vDecklage flips between 0 and 90. SDicke then recomputes the thicknesses, and
            ' outside start-up VorDimWand searches for a thickness again and revalidates.
            If vDecklage = 0 Then
                vDecklage = 90
            Else
                vDecklage = 0
            End If
            SDicke()
            If vStartupForm = 0 Then
                VorDimWand()
            End If
        End If

    End Sub

    Private Sub Picture2_Click(ByVal eventSender As System.Object,
                                ByVal eventArgs As System.EventArgs) Handles Picture2.Click

        ' Does the same as Picture1_Click, so both picture arrays toggle the cover layer direction
        ' in the same way.
        Dim Index As Short = Picture2.GetIndex(eventSender)
        Dim i As Short

        If vAnzahlLagen = 1 And vDecklage = 0 Then
            Exit Sub
        End If

        If Picture2(Index).Visible Then
            If vIsPrintingNow = False Then
                Label27.Visible = False
                Label28.Visible = False
                Label29.Visible = False
                For i = 0 To 6
                    Label140(i).Visible = False
                Next i
            End If
            Image1(4).Visible = False
            If vDecklage = 0 Then
                vDecklage = 90
            Else
                vDecklage = 0
            End If
            SDicke()
            If vStartupForm = 0 Then
                VorDimWand()
            End If
        End If

    End Sub

    Public Function RelativeSchlankheit(ByRef GeometrischeSchlankheit As Double, ByRef BSH As Boolean) As Double

        ' The SIA branch divides the geometric slenderness by a fixed constant, 62.8318530718 for
        ' BSH and 56.54866776462 otherwise. For example, 100 with BSH gives about 1.59. The EN
        ' branch computes λ/π·√(Text11 / (0.85·Text3)), reading the strength and modulus straight
        ' from the text boxes. Any other vNorm reaches End Function without Return, so the result
        ' is 0.
        Select Case vNorm
            Case "SIA"
                If BSH Then
                    Return GeometrischeSchlankheit / 62.8318530718
                Else
                    Return GeometrischeSchlankheit / 56.54866776462
                End If
            Case "EN_D", "EN_UK", "EN_F"
                Return GeometrischeSchlankheit / Pi * Math.Sqrt(CDbl(Text11.Text) / (0.85 * CDbl(Text3.Text)))
            Case Else
        End Select

    End Function

    Public Function Knickbeiwert(ByRef vSchlankRel As Double, ByRef BSH As Boolean) As Double

        Dim ki As Double
        Dim beta As Double
        Dim vKBeiwert As Double

        ' Starting at 1 means that any vNorm other than SIA or EN leaves the factor at 1, so it
        ' has no reducing effect.
        vKBeiwert = 1

        If BSH Then
            beta = 0.1
        Else
            beta = 0.2
        End If

        ' vSchlankRel is ByRef, so clamping it to 0.3 also changes the caller's variable. At 0.3,
        ' ki is 0.545 and the factor works out to exactly 1.
        If vSchlankRel < 0.3 Then
            vSchlankRel = 0.3
        End If

        Select Case vNorm
            Case "SIA"
                ' The SIA and EN branches use the same formula. Worked example with beta 0.2 and
                ' λrel 1.0: ki = 0.5·(1 + 0.14 + 1) = 1.07, √(1.1449 − 1) ≈ 0.381, and the factor
                ' is 1/1.451 ≈ 0.689.
                ki = 0.5 * (1 + beta * (vSchlankRel - 0.3) + vSchlankRel ^ 2)
                vKBeiwert = 1 / (ki + (ki ^ 2 - vSchlankRel ^ 2) ^ 0.5)
            Case "EN_D", "EN_UK", "EN_F"
                ki = 0.5 * (1 + beta * (vSchlankRel - 0.3) + vSchlankRel ^ 2)
                vKBeiwert = 1 / (ki + (ki ^ 2 - vSchlankRel ^ 2) ^ 0.5)
            Case Else
        End Select

        ' The result is kept within 0.01 to 1, so a later division by it cannot blow up and it can
        ' never raise a resistance.
        If vKBeiwert > 1 Then
            vKBeiwert = 1
        End If
        If vKBeiwert < 0.01 Then
            vKBeiwert = 0.01
        End If

        Return vKBeiwert

    End Function

    Private Sub Text3_TextChanged(ByVal eventSender As System.Object,
                                    ByVal eventArgs As System.EventArgs) Handles Text3.TextChanged

        If (IsInitializing) Then
            Return
        End If
        Dim i As Short
        Dim j As Integer
        ' PreviousData and sInReset are Static, so each handler keeps its own copy across calls.
        ' sInReset stops the handler from running again when it assigns its own box's Text.
        Static PreviousData As String
        Static sInReset As Boolean
        If sInReset Or (vStartupForm = 1) Then
            Return
        End If
        sInReset = True
        ' Non-numeric input is reverted to PreviousData, which keeps the text left by the last
        ' pass.
        If (Len(Text3.Text) = 0) Or IsNumeric(Text3.Text) Then
            PreviousData = Text3.Text
        Else
            Text3.Text = PreviousData
        End If
        ' An emptied box becomes "0" with the zero selected, so CDbl on it elsewhere does not fail
        ' and the next keystroke replaces the zero.
        If Len(Text3.Text) = 0 Then
            Text3.Text = "0"
            Text3.SelectionStart = 0
            Text3.SelectionLength = 1
        End If
        For j = 0 To vAnzahlLagen - 1
            ' Copies the value into the Label9 entry of every layer whose GFPLagen direction
            ' equals vFaserverlaufLaengs. Text4_TextChanged does the same for layers running
            ' across.
            If GFPLagen(j).ToString = vFaserverlaufLaengs Then
                Label9(j).Text = Text3.Text
            End If
        Next j
        If vIsPrintingNow = False Then
            Label27.Visible = False
            Label28.Visible = False
            Label29.Visible = False
            For i = 0 To 6
                Label140(i).Visible = False
            Next i
        End If
        Image1(4).Visible = False
        sInReset = False
        PreviousData = Text3.Text

    End Sub

    Private Sub Text300_TextChanged(ByVal eventSender As System.Object,
                                    ByVal eventArgs As System.EventArgs) Handles Text300.TextChanged

        If (IsInitializing) Then
            Return
        End If
        Dim i As Short
        Static PreviousData As String
        Static sInReset As Boolean
        If sInReset Or (vStartupForm = 1) Then
            Return
        End If
        sInReset = True
        If (Len(Text300.Text) = 0) Or IsNumeric(Text300.Text) Then
            PreviousData = Text300.Text
        Else
            Text300.Text = PreviousData
        End If
        If Len(Text300.Text) = 0 Then
            Text300.Text = "0"
            Text300.SelectionStart = 0
            Text300.SelectionLength = 1
        End If
        If vIsPrintingNow = False Then
            For i = 0 To 6
                Label140(i).Visible = False
            Next i
        End If
        ' Text400 = Text300·Label29 / Text301 and Text401 = Text300·Label28 / Text301. For
        ' example, 0.8·20 / 1.25 gives 12.8. These assignments fire the Text400 and Text401
        ' handlers, which have their own re-entry flags.
        Text400.Text = FormatNumber(CDbl(Text300.Text) * CDbl(Label29.Text) / CDbl(Text301.Text), 1, , , True)
        Text401.Text = FormatNumber(CDbl(Text300.Text) * CDbl(Label28.Text) / CDbl(Text301.Text), 1, , , True)
        Command4.Enabled = True
        Image1(4).Visible = False
        sInReset = False
        PreviousData = Text300.Text

    End Sub

    Private Sub Text301_TextChanged(ByVal eventSender As System.Object,
                                    ByVal eventArgs As System.EventArgs) Handles Text301.TextChanged

        If (IsInitializing) Then
            Return
        End If
        Dim i As Short
        Static PreviousData As String
        Static sInReset As Boolean
        If sInReset Or (vStartupForm = 1) Then
            Return
        End If
        sInReset = True
        If (Len(Text301.Text) = 0) Or IsNumeric(Text301.Text) Then
            PreviousData = Text301.Text
        Else
            Text301.Text = PreviousData
        End If
        If Len(Text301.Text) = 0 Then
            Text301.Text = "0"
            Text301.SelectionStart = 0
            Text301.SelectionLength = 1
        End If
        If vIsPrintingNow = False Then
            For i = 0 To 6
                Label140(i).Visible = False
            Next i
        End If
        ' Repeats the Text300 computation, so a change to either factor refreshes both derived
        ' boxes.
        Text400.Text = FormatNumber(CDbl(Text300.Text) * CDbl(Label29.Text) / CDbl(Text301.Text), 1, , , True)
        Text401.Text = FormatNumber(CDbl(Text300.Text) * CDbl(Label28.Text) / CDbl(Text301.Text), 1, , , True)
        Command4.Enabled = True
        Image1(4).Visible = False
        sInReset = False
        PreviousData = Text301.Text

    End Sub

    Private Sub Text4_TextChanged(ByVal eventSender As System.Object,
                                    ByVal eventArgs As System.EventArgs) Handles Text4.TextChanged

        If (IsInitializing) Then
            Return
        End If
        Dim i As Short
        Dim j As Integer
        Static PreviousData As String
        Static sInReset As Boolean
        If sInReset Or (vStartupForm = 1) Then
            Return
        End If
        sInReset = True
        If (Len(Text4.Text) = 0) Or IsNumeric(Text4.Text) Then
            PreviousData = Text4.Text
        Else
            Text4.Text = PreviousData
        End If
        If Len(Text4.Text) = 0 Then
            Text4.Text = "0"
            Text4.SelectionStart = 0
            Text4.SelectionLength = 1
        End If
        For j = 0 To vAnzahlLagen - 1
            ' Mirrors Text4 into the Label9 entries of layers with vFaserverlaufQuer.
            If GFPLagen(j).ToString = vFaserverlaufQuer Then
                Label9(j).Text = Text4.Text
            End If
        Next j
        If vIsPrintingNow = False Then
            Label27.Visible = False
            Label28.Visible = False
            Label29.Visible = False
            For i = 0 To 6
                Label140(i).Visible = False
            Next i
        End If
        Image1(4).Visible = False
        sInReset = False
        PreviousData = Text4.Text

    End Sub

    Private Sub Text400_TextChanged(ByVal eventSender As System.Object,
                                    ByVal eventArgs As System.EventArgs) Handles Text400.TextChanged

        If (IsInitializing) Then
            Return
        End If
        Dim i As Short
        Static PreviousData As String
        Static sInReset As Boolean
        If sInReset Or (vStartupForm = 1) Then
            Return
        End If
        sInReset = True
        If (Len(Text400.Text) = 0) Or IsNumeric(Text400.Text) Then
            PreviousData = Text400.Text
        Else
            Text400.Text = PreviousData
        End If
        If Len(Text400.Text) = 0 Then
            Text400.Text = "0"
            Text400.SelectionStart = 0
            Text400.SelectionLength = 1
        End If
        If vIsPrintingNow = False Then
            For i = 0 To 6
                Label140(i).Visible = False
            Next i
            Label27.Visible = False
            Label28.Visible = False
            Label29.Visible = False
        End If
        ' vManuellWerte is set by the KeyPress handler. When the user types into this box, Text300
        ' and Text301 are hidden because the value no longer derives from them. When the Text300
        ' or Text301 handler writes the value, the flag is normally false, so those boxes stay
        ' visible.
        If vManuellWerte Then
            Text300.Visible = False
            Text301.Visible = False
        End If
        ' Clearing the flag means only one change counts as manual per keystroke.
        vManuellWerte = False
        Command4.Enabled = True
        Image1(4).Visible = False
        sInReset = False
        PreviousData = Text400.Text

    End Sub

    Private Sub Text401_TextChanged(ByVal eventSender As System.Object,
                                    ByVal eventArgs As System.EventArgs) Handles Text401.TextChanged

        If (IsInitializing) Then
            Return
        End If
        Dim i As Short
        Static PreviousData As String
        Static sInReset As Boolean
        If sInReset Or (vStartupForm = 1) Then
            Return
        End If
        sInReset = True
        If (Len(Text401.Text) = 0) Or IsNumeric(Text401.Text) Then
            PreviousData = Text401.Text
        Else
            Text401.Text = PreviousData
        End If
        If Len(Text401.Text) = 0 Then
            Text401.Text = "0"
            Text401.SelectionStart = 0
            Text401.SelectionLength = 1
        End If
        If vIsPrintingNow = False Then
            For i = 0 To 6
                Label140(i).Visible = False
            Next i
            Label27.Visible = False
            Label28.Visible = False
            Label29.Visible = False
        End If
        If vManuellWerte Then
            Text300.Visible = False
            Text301.Visible = False
        End If
        vManuellWerte = False
        Command4.Enabled = True
        Image1(4).Visible = False
        sInReset = False
        PreviousData = Text401.Text

    End Sub

    ''' <summary>
    ''' One shared handler covers the seven layer thickness boxes and the two resistance boxes.
    ''' </summary>
    Private Sub Text2_KeyPress(ByVal eventSender As System.Object,
                               ByVal eventArgs As KeyPressEventArgs) Handles _Text2_0.KeyPress, _Text2_1.KeyPress, _Text2_2.KeyPress, _Text2_3.KeyPress, _Text2_4.KeyPress, _Text2_5.KeyPress, _Text2_6.KeyPress, Text400.KeyPress, Text401.KeyPress

        ' A key that reaches the box marks the next change as the user's own, so that it is
        ' checked, mirrored and totalled.
        If Not eventArgs.Handled Then vManuellWerte = True
    End Sub

    Private Sub text6_TextChanged(ByVal eventSender As System.Object,
                                    ByVal eventArgs As System.EventArgs) Handles Text6.TextChanged

        If (IsInitializing) Then
            Return
        End If
        Dim i As Short
        Static PreviousData As String
        Static sInReset As Boolean
        If sInReset Or (vStartupForm = 1) Then
            Return
        End If
        sInReset = True
        If (Len(Text6.Text) = 0) Or IsNumeric(Text6.Text) Then
            PreviousData = Text6.Text
        Else
            Text6.Text = PreviousData
        End If
        If Len(Text6.Text) = 0 Then
            Text6.Text = "0"
            Text6.SelectionStart = 0
            Text6.SelectionLength = 1
        End If
        If vIsPrintingNow = False Then
            Label27.Visible = False
            Label28.Visible = False
            Label29.Visible = False
            For i = 0 To 6
                Label140(i).Visible = False
            Next i
        End If
        ' A new strength value hides Text401 and shows Text300, and also Text301 outside SIA, so
        ' the derived resistances are shown through the factor inputs again.
        Text401.Visible = False
        Text300.Visible = True
        If Not vNorm = "SIA" Then
            Text301.Visible = True
        End If
        Image1(4).Visible = False
        sInReset = False
        PreviousData = Text6.Text

    End Sub

    Private Sub Command11_Click(ByVal sender As Object,
                                ByVal e As EventArgs) Handles Command11.Click

        Dim dlgSetup As New PageSetupDialog()
        Dim prtDoc As New PrintDocument()

        ' The freeware build stops here, before any form state is changed.
        If vFreeware Then
            MessageBox.Show(gRes.GetString("errIstFreeware"), gAppTitle, MessageBoxButtons.OK, MessageBoxIcon.Information)
            Exit Sub
        End If

        vIsPrintingNow = True

        ' Associate the PageSetupDialog with the 
        ' PrintDocument.
        dlgSetup.Document = prtDoc

        ' The buttons are hidden and a timestamp is shown so the printed client area shows no
        ' controls. vIsPrintingNow keeps the input handlers from hiding result labels while the
        ' print runs.
        Command11.Visible = False
        Command4.Visible = False
        Command3.Visible = False
        Command2.Visible = False
        Command1.Visible = False
        Label24.Visible = True
        Label24.Text = Now.ToShortDateString & " " & Now.ToShortTimeString

        ' Determine whether the user clicked the OK button
        ' in the PageSetupDialog.
        If dlgSetup.ShowDialog() = DialogResult.OK Then
            ' Set the PrintForm printer settings.
            PrintForm2.PrinterSettings = dlgSetup.PrinterSettings

            ' Force output to landscape mode. 
            PrintForm2.PrinterSettings.DefaultPageSettings.Landscape = True

            ' Print the form if the PrinterSettings are valid.
            If PrintForm2.PrinterSettings.IsValid Then _
               PrintForm2.Print(Me, PrintForm.PrintOption.ClientAreaOnly)
        End If

        ' This restore runs whether the dialog was confirmed or cancelled. After that, the form
        ' closes and Form1 is reset either way, as in Command2_Click.
        Label24.Visible = False
        Label26.Visible = False
        Command11.Visible = True
        Command4.Visible = True
        Command3.Visible = True
        Command2.Visible = True
        Command1.Visible = True
        vIsPrintingNow = False

        Bauteil = Nothing
        Me.Close()
        Form1.Visible = True
        Form1.Zuruecksetzen()

    End Sub

    ''' <summary>
    ''' Left empty; clicking the label does nothing.
    ''' </summary>
    Private Sub _Label200_1_Click(ByVal sender As Object,
                                    ByVal e As System.EventArgs) Handles _Label200_1.Click

    End Sub

    ''' <summary>
    ''' Left empty; focus changes trigger no action.
    ''' </summary>
    Private Sub Form33_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.GotFocus

    End Sub

    Private Sub Form33_Load(ByVal eventSender As System.Object,
                                ByVal eventArgs As System.EventArgs) Handles MyBase.Load

        ' vLoadForm bleibt bis zum ersten Activated gesetzt, vStartupForm = 1 sperrt die Textfelder.
        vLoadForm = True
        ' vStartupForm = 1 makes every input TextChanged handler return at once, so the defaults
        ' set below neither trigger validation nor start VorDimWand.
        vStartupForm = 1
        Select Case vNorm
            Case "SIA"
                Me.Text = gRes.GetString("errMNInteraktSIA")
            Case "EN_D"
                Me.Text = gRes.GetString("errMNInteraktD")
            Case "EN_UK"
                Me.Text = gRes.GetString("errMNInteraktUK")
            Case "EN_F"
                Me.Text = gRes.GetString("errMNInteraktF")
        End Select
        'Druckfestigkeit: Bemessungswert nach SIA (Text10), charakteristischer Wert nach EN (Text11)
        Text10.Visible = (vNorm = "SIA")
        ' Exactly one of Text10 and Text11 is visible, matching the box that Command3_Click checks
        ' for the norm.
        Text11.Visible = Not Text10.Visible
        If vNorm <> "SIA" Then Text301.Visible = True

        'Anzahl Lagen in der Reihenfolge von Combo1_SelectedIndexChanged, Start mit Dreilage
        Combo1.Items.AddRange(New Object() {"Monolage", "Dreilage", "Fünflage", "Siebenlage"})
        ' Index 1 pairs with the three layers set in vAnzahlLagen on the next line.
        Combo1.SelectedIndex = 1
        vAnzahlLagen = 3
        vDecklage = 0

        'Platten der Materialtabelle (Baustoff 10 bis 13), Start mit GFP individuell
        Dim i As Short
        ' Combo2 lists materials 10 to 13 in order, so a combo index plus 10 gives vBaustoffNr.
        ' Index 3 selects material 13.
        For i = 10 To 13
            Combo2.Items.Add(vGwBez(i))
        Next i
        ' Setting the index fires Combo2_SelectedIndexChanged, which loads that material's base
        ' values. Because vStartupForm is still 1, it skips VorDimWand.
        Combo2.SelectedIndex = 3
    End Sub

    Private Sub Form33_Activated(ByVal eventSender As System.Object,
                                ByVal eventArgs As System.EventArgs) Handles Me.Activated

        ' Nur beim ersten Aktivieren: Bemessungswerte aus der Lasteingabe (Form32) und
        ' Festigkeitsbeiwert aus Form4 (SIA) oder Form28 (EN), dann vordimensionieren.
        If Not vLoadForm Then Exit Sub
        ' vStartupForm is still 1 here, so these assignments, including Text300, do not recompute
        ' Text400 or Text401.
        Text100.Text = aLastMN(0, 1).ToString   'Knicklänge
        Text103.Text = aLastMN(0, 2).ToString   'Elementbreite
        Text13.Text = aLastMN(0, 0).ToString    'Stützweite = Elementhöhe
        Label200(2).Text = aLastMN(7, 7).ToString
        Label201(2).Text = aLastMN(7, 9).ToString
        If vNorm = "SIA" Then
            Text300.Text = EtaWF
        Else
            Text300.Text = vKmod
        End If
        vLoadForm = False
        ' Only after vStartupForm is 0 do edits become live. VorDimWand then gives the first
        ' result.
        vStartupForm = 0
        VorDimWand()
    End Sub

    Private Sub Check13_CheckStateChanged(ByVal eventSender As System.Object,
                                ByVal eventArgs As System.EventArgs) Handles Check13.CheckStateChanged

        If IsInitializing Then Return
        Dim i As Short
        'Mit oder ohne nachgiebigen Verbund ändern sich die Steifigkeiten: Nachweise ausblenden
        If vIsPrintingNow = False Then
            Label27.Visible = False
            Label28.Visible = False
            Label29.Visible = False
            For i = 0 To 6
                Label140(i).Visible = False
            Next i
        End If
        ' Command4 is disabled until a new resistance entry in Text300, Text301, Text400 or
        ' Text401 enables it again.
        Command4.Enabled = False   'Anzeigebutton deaktivieren
        Image1(4).Visible = False
    End Sub

    Private Sub Combo2_SelectedIndexChanged(ByVal eventSender As System.Object,
                                ByVal eventArgs As System.EventArgs) Handles Combo2.SelectedIndexChanged

        If IsInitializing Then Return
        'Rückstellung auf "Auswahl Plattenhersteller" wählt keine Platte
        If Combo2.SelectedIndex < 0 Then Exit Sub
        ' For example, index 0 gives material 10, the first item added in Form33_Load.
        vBaustoffNr = Combo2.SelectedIndex + 10
        vWahlCombo2 = True
        'Grundwerte des Rohmaterials aus der Materialtabelle
        Text3.Text = VGwE(vBaustoffNr)
        Text4.Text = VGwE90(vBaustoffNr)
        Text10.Text = VGwfc0d(vBaustoffNr)
        Text11.Text = VGwfc0k(vBaustoffNr)
        Text12.Text = VGwG90(vBaustoffNr)
        ' SIA takes the design bending strength and a divisor of 1. EN takes the characteristic
        ' value and the material's partial factor as the Text301 divisor.
        If vNorm = "SIA" Then
            Text6.Text = VGwfmd(vBaustoffNr)
            Text301.Text = 1
        Else
            Text6.Text = VGwfmk(vBaustoffNr)
            Text301.Text = VGwGammaM(vBaustoffNr)
        End If
        ' Outside start-up, a new material triggers a new thickness search, because vGwLam and the
        ' strengths have changed.
        SDicke()
        If vStartupForm = 0 Then VorDimWand()
    End Sub

    Private Sub Command4_Click(ByVal eventSender As System.Object,
                                ByVal eventArgs As System.EventArgs) Handles Command4.Click

        'Anzeige mit den Widerständen in Text400/Text401, wie sie stehen
        vWahlCommand4 = True
        SRechne(True, True)
        vWahlCommand4 = False
    End Sub

    ''' <summary>
    ''' Vordimensionierung Wand: alle Lagen gleich dick, von der Mindestdicke vGwLam an in
    ''' mm-Schritten bis 50 mm, bis die Schlankheit höchstens 200 und die Ausnutzung unter 100.5 %
    ''' ist. Passt keine Dicke, bleiben 50 mm stehen. Dann wird wie mit Command3 gerechnet.
    ''' </summary>
    Private Sub VorDimWand()
        Dim i As Short
        Dim Dicke As Double
        ' The For variable runs in 1 mm steps from vGwLam up to 50. With vGwLam = 20, it tries 20,
        ' 21, 22 and so on, and every layer gets the same value.
        For Dicke = vGwLam(vBaustoffNr) To 50
            For i = 0 To vAnzahlLagen - 1
                Text2(i).Text = Dicke
            Next i
            SDicke()
            SRechne(False, False)
            ' Label140(6).Text is compared numerically against 100.5. Exit For keeps the first
            ' thickness that passes.
            If vSchlankGeomH <= 200 And Label140(6).Text < 100.5 Then Exit For
        Next Dicke
        ' Command3_Click then validates the chosen thicknesses and, if they pass, stores them in
        ' GFPAufbau and enables printing.
        Command3_Click(Command3, New System.EventArgs())
    End Sub
End Class
