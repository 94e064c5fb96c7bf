' Sizes and checks a T-shaped cross-section given by flange width Text1, flange depth Text2, web
' width Text3 and web depth Text4, with the overhang per side kept in Text5 and Text6. The depth
' search in phohe and Form7_Activated raises the total depth until the second moment of area
' reaches Text7, which is copied from Form2 in Form7_Load. Command2 runs psigma and then ptau,
' which compare bending and shear stresses with Form2's strengths times vEtawF. Each dimension
' edit re-enables Command2, and Command1 closes the form only once a check has run since the last
' edit.
Option Strict Off
Option Explicit On

Imports Microsoft.VisualBasic.Compatibility

Friend Class Form7
    Inherits System.Windows.Forms.Form
	
    Dim vBeiwertSigma As Object
    ''' <summary>
    ''' vkm is the bending reduction factor set by psigma. vEtawF scales both strengths and is set
    ''' once in Form7_Load.
    ''' </summary>
    Dim vkm, vEtawF As Double
    ''' <summary>
    ''' Each handler below returns at once while this is True.
    ''' </summary>
    Dim IsInitializing As Boolean
    ''' <summary>
    ''' Set once Activated has computed the starting height in Text4.
    ''' </summary>
    Dim bHoeheGesetzt As Boolean

    ''' <summary>
    ''' Finds the largest shear stress for the governing shear force and shows it in Label7, with
    ''' the allowed stress dbtau times vEtawF in Label11.
    ''' </summary>
    Private Sub ptau()

        Dim dbtau, dUeberstand, dBreiteOben, dFlaecheOben, dMomentFlaecheOben, dZPlast, dtauF, dtauSteg, dMFld, dVzuMFld As Double
        dbtau = CDbl(Form2.Text5.Text) 'Schubfestigkeit des gewählten Baustoffs

        ' Takes the larger magnitude of the two shear values: Vmaximal 12 and Vminimal −15 give
        ' 15, scaled to 15000.
        If Vmaximal(GB) > Vminimal(GB) * -1 Then
            dVzuMFld = Vmaximal(GB) * 1000
        Else
            dVzuMFld = Vminimal(GB) * -1 * 1000
        End If


        ' Total depth h is Text2 + Text4. The section is a b by h rectangle minus two corners,
        ' each the overhang c (Text5) by the web depth t (Text4).
        dUeberstand = CDbl(Text2.Text) + CDbl(Text4.Text)
        dBreiteOben = CDbl(Text1.Text)
        dFlaecheOben = CDbl(Text5.Text)
        dMomentFlaecheOben = CDbl(Text4.Text)

        ' Centroid depth from the top: the rectangle's first moment minus the corners', divided by
        ' the area b·h − 2·c·t. The next line takes the second moment about the top and subtracts
        ' area·z² to move it to the centroid. psigma and phohe use the same formulas.
        dZPlast = (dBreiteOben * dUeberstand ^ 2 / 2 - 2 * dMomentFlaecheOben * dFlaecheOben * dUeberstand + dFlaecheOben * dMomentFlaecheOben ^ 2) / (dBreiteOben * dUeberstand - 2 * dMomentFlaecheOben * dFlaecheOben)
        dMFld = dBreiteOben * dUeberstand ^ 3 / 3 - 2 * dMomentFlaecheOben * dFlaecheOben * (dUeberstand - dMomentFlaecheOben / 2) ^ 2 - dFlaecheOben * dMomentFlaecheOben ^ 3 / 6 - (dBreiteOben * dUeberstand - 2 * dMomentFlaecheOben * dFlaecheOben) * dZPlast ^ 2

        ' When z lies above the flange's lower face at h − t, both the stress at the centroid and
        ' the web stress at the flange junction are computed and the larger is shown. Otherwise
        ' only the centroid value is computed, from the web part below the axis.
        If dUeberstand - dMomentFlaecheOben > dZPlast Then
            dtauF = dVzuMFld * dZPlast ^ 2 / (2 * dMFld)
            dtauSteg = dVzuMFld * dMomentFlaecheOben * (dUeberstand - dZPlast - dMomentFlaecheOben / 2) / dMFld
            If dtauF > dtauSteg Then
                Label7.Text = FormatNumber(dtauF, 2, , , TriState.True)
            Else
                Label7.Text = FormatNumber(dtauSteg, 2, , , TriState.True)
            End If
        Else
            dtauF = dVzuMFld * (dUeberstand - dZPlast) ^ 2 / (2 * dMFld)
            Label7.Text = FormatNumber(dtauF, 2, , , TriState.True)
        End If
        Label11.Text = FormatNumber(dbtau * vEtawF, 2, , , TriState.True)

        ' Compares the two-decimal text in Label7, so the warning matches the displayed value.
        If CDbl(Label7.Text) > dbtau * vEtawF Then
            MessageBox.Show(gRes.GetString("errSchubzuhoch"), gAppTitle, MessageBoxButtons.OK, MessageBoxIcon.Warning)
        End If
    End Sub

	''' <summary>
	''' Command2 is disabled only after a check with no edit since, so the form cannot be closed on
	''' a stale result.
	''' </summary>
	Private Sub Command1_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command1.Click
		If Command2.Enabled Then
            MessageBox.Show(gRes.GetString("errQuerschnittpruefen"), gAppTitle, MessageBoxButtons.OK, MessageBoxIcon.Warning)
		Else
			Me.Close()
		End If
	End Sub
	
	''' <summary>
	''' Both checks only warn, so the buttons switch even when a limit is exceeded. Command4 can
	''' print only after a check.
	''' </summary>
	Private Sub Command2_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command2.Click
		psigma()
		ptau()
		Command2.Enabled = False
		Command4.Enabled = True
	End Sub
	
	
	''' <summary>
	''' Steps the total depth h up by 1 from 2, holding b, c and t from Text1, Text5 and Text4,
	''' until the second moment reaches Text7. Depths where b·h − 2·c·t is not positive are skipped,
	''' and dIy keeps its last value. When Text7 is at most 1 the loop does not run.
	''' </summary>
	Private Sub phohe()
		Dim dMoment, dZquer, dIy, Z, dFlansch, dHeff As Double

		dFlansch = 1
		dZquer = CDbl(Text1.Text)
		dHeff = CDbl(Text5.Text)
		dMoment = CDbl(Text4.Text)
		dIy = 1
		Do While dIy < CDbl(Text7.Text)              ' CBE und dbbrex sind lt. Vorb. konstant!
			dFlansch = dFlansch + 1                  ' für Höhere Genauigkeit dFlansch = dFlansch + 0,1
			If dZquer * dFlansch - 2 * dMoment * dHeff > 0 Then
				Z = (dZquer * dFlansch ^ 2 / 2 - 2 * dMoment * dHeff * dFlansch + dHeff * dMoment ^ 2) / (dZquer * dFlansch - 2 * dMoment * dHeff)
				dIy = (dZquer * dFlansch ^ 3 / 3 - 2 * dMoment * dHeff * (dFlansch - dMoment / 2) ^ 2 - dHeff * dMoment ^ 3 / 6 - (dZquer * dFlansch - 2 * dMoment * dHeff) * Z ^ 2)
			End If
		Loop 
		' Text4 becomes the next multiple of 20 strictly above h, minus the flange depth Text2.
		' For example, h = 347 and h = 340 both give 360 − Text2.
		Label17.Text = Int(dFlansch) + 1
        Text4.Text = (Int(dFlansch / 20) + 1) * 20 - CDbl(Text2.Text)

	End Sub
	''' <summary>
	''' phohe writes Text4, and Text4_TextChanged re-enables Command3. The button is therefore
	''' disabled only after phohe returns.
	''' </summary>
	Private Sub Command3_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command3.Click
		phohe()
		Command3.Enabled = False
	End Sub
	
	
	Private Sub Command4_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command4.Click


		' The buttons are hidden and both backgrounds switched only for the printed image.
		' Afterwards the buttons are shown again and the system button-face colour &H8000000F is
		' restored.
		Command4.Visible = False
		Command3.Visible = False
		Command2.Visible = False
		Command1.Visible = False
		Me.BackColor = System.Drawing.ColorTranslator.FromOle(RGB(256, 256, 256))
		Frame1.BackColor = System.Drawing.ColorTranslator.FromOle(RGB(256, 256, 256))
		Me.PrintForm1.Print(Me, Microsoft.VisualBasic.PowerPacks.Printing.PrintForm.PrintOption.CompatibleModeClientAreaOnly)
		Command4.Visible = True
		Command3.Visible = True
		Command2.Visible = True
		Command1.Visible = True
		Me.BackColor = System.Drawing.ColorTranslator.FromOle(&H8000000F)
		Frame1.BackColor = System.Drawing.ColorTranslator.FromOle(&H8000000F)
	End Sub
	''' <summary>
	''' Text4 is computed from Text7 on the first activation after Load only. It is the same loop
	''' as phohe but rounds up to a multiple of 70: 347 gives 350 minus Text2.
	''' </summary>
	Private Sub Form7_Activated(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Me.Activated
		Dim dMoment, dZquer, dIy, Z, dFlansch, dHeff As Double
		If IsInitializing Then
			Exit Sub
		End If
		If Not bHoeheGesetzt Then
		dFlansch = 1
		dZquer = CDbl(Text1.Text)
		dHeff = CDbl(Text5.Text)
		dMoment = CDbl(Text4.Text)
		dIy = 1
		Do While dIy < CDbl(Text7.Text)              ' CBE und dbbrex sind lt. Vorb. konstant!
			dFlansch = dFlansch + 1                  ' für Höhere Genauigkeit dFlansch = dFlansch + 0,1
			If dZquer * dFlansch - 2 * dMoment * dHeff > 0 Then
				Z = (dZquer * dFlansch ^ 2 / 2 - 2 * dMoment * dHeff * dFlansch + dHeff * dMoment ^ 2) / (dZquer * dFlansch - 2 * dMoment * dHeff)
				dIy = (dZquer * dFlansch ^ 3 / 3 - 2 * dMoment * dHeff * (dFlansch - dMoment / 2) ^ 2 - dHeff * dMoment ^ 3 / 6 - (dZquer * dFlansch - 2 * dMoment * dHeff) * Z ^ 2)
			End If
		Loop 
		Label17.Text = Int(dFlansch) + 1
        Text4.Text = (Int(dFlansch / 70) + 1) * 70 - CDbl(Text2.Text)
		bHoeheGesetzt = True
		End If
		

        ' Shape2 takes a share Text2/(Text2 + Text4) of the 2655-twip drawing height and keeps its
        ' bottom at 4455, with Line14 along its top. For example, Text2 = 50 and Text4 = 300 give
        ' a height of about 379.
        If CDbl(Text2.Text) >= 20 Then
            Shape2.Height = 2655 / (CDbl(Text4.Text) + CDbl(Text2.Text)) * CDbl(Text2.Text)
            Shape2.Top = 1800 + (2655 - Shape2.Height)
            Line14.Y1 = Shape2.Top
            Line14.Y2 = Line14.Y1
        End If
        ' Shape1 is 12.1875 twips per unit, so Text3 = 80 fills the 975-twip span starting at 600.
        ' Narrower webs are centred: Text3 = 40 gives a width of 487.5 and a left edge of 844.
        ' Line18 and Line19 mark its edges.
        If CDbl(Text3.Text) >= 10 Then
            Dim temp As Double
            Shape1.Width = 12.1875 * CDbl(Text3.Text)
            temp = 600 + (975 - Shape1.Width) / 2
            Shape1.Left = CInt(temp)
            Line18.X1 = CInt(temp)
            Line18.X2 = CInt(temp)
            Line19.X1 = CInt(temp + Shape1.Width)
            Line19.X2 = Line19.X1

        End If
        ' Label22 is shown when the total depth Text2 + Text4 exceeds 280.
        If CDbl(Text4.Text) + CDbl(Text2.Text) > 280 Then
            Label22.Visible = True
        Else
            Label22.Visible = False
        End If

		End Sub
	
	''' <summary>
	''' Load runs before the first Activated, so Text7 and vEtawF are set before the depth search
	''' and before any check.
	''' </summary>
	Private Sub Form7_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
        Text7.Text = My.Forms.Form2.Text2.Text 'dbbrex
		bHoeheGesetzt = False
		vEtawF = CDbl(My.Forms.Form2.Text7.Text)
		' Outside SIA, the factor from Form2.Text7 is divided by Form2.Text8. Under SIA it is used
		' unchanged.
		If vNorm <> "SIA" Then vEtawF = vEtawF / CDbl(My.Forms.Form2.Text8.Text) 'EN: kmod / gamma M
	End Sub
	
    Private Sub Text1_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Text1.TextChanged
        If IsInitializing Then
            Exit Sub
        End If
        Static sTemp As String
		' sTemp keeps the last numeric text, so non-numeric input reverts to it. An emptied box
		' gets a selected "0" that the next keystroke replaces.
		If Len(Text1.Text) = 0 Or IsNumeric(Text1.Text) Then
			sTemp = Text1.Text
		Else
			Text1.Text = sTemp
		End If
		If Len(Text1.Text) = 0 Then
			Text1.Text = "0"
			Text1.SelectionStart = 0
			Text1.SelectionLength = 1
		End If
        ' The overhang is (Text1 − Text3)/2, so 200 and 80 give 60. Writing it into Text5 also
        ' fires Text5_TextChanged.
        Text6.Text = CDbl((CDbl(Text1.Text) - CDbl(Text3.Text)) / 2)
        Text5.Text = Text6.Text
        Dim temp As Double
        If CDbl(Text3.Text) >= 10 Then
            Shape1.Width = 12.1875 * CDbl(Text3.Text)
            temp = 600 + (975 - Shape1.Width) / 2
            Shape1.Left = CInt(temp)
            Line18.X1 = CInt(temp)
            Line18.X2 = CInt(temp)
            Line19.X1 = CInt(temp + Shape1.Width)
            Line19.X2 = Line19.X1
        End If

        ' Any width change invalidates both the last check and the last depth search.
        Command2.Enabled = True
        Command3.Enabled = True
	End Sub
	
    'Performes the calculation of the sigmas
	Private Sub psigma()
        Dim iMessage As Integer
        Dim ZVorzeichen As Object
        Dim dBeiwertSigma, dMFld, Z3, A, Zfeld, dMStuetz, dWOben, dWUnten, dSigOben, dSigUnten, dHeff, dMomentFlaecheOben, dBreiteOben, dFlaecheOben As Double
        dBeiwertSigma = CDbl(Form2.Text3.Text) 'Biegefestigkeit des gewählten Baustoffs

        dHeff = CDbl(Text4.Text) + CDbl(Text2.Text)
        dMomentFlaecheOben = CDbl(Text1.Text)
        dBreiteOben = CDbl(Text5.Text)
        dFlaecheOben = CDbl(Text4.Text)
		' Mmaximal supplies the support moment and Mminimal the span moment, each scaled by 10^6.
		dMStuetz = Mmaximal(GB) * 1000000
		dMFld = Mminimal(GB) * 1000000

        Z3 = (dMomentFlaecheOben * dHeff ^ 2 / 2 - 2 * dBreiteOben * dFlaecheOben * dHeff + dBreiteOben * dFlaecheOben ^ 2) / (dMomentFlaecheOben * dHeff - 2 * dBreiteOben * dFlaecheOben)
        A = dMomentFlaecheOben * dHeff ^ 3 / 3 - 2 * dBreiteOben * dFlaecheOben * (dHeff - dFlaecheOben / 2) ^ 2 - dBreiteOben * dFlaecheOben ^ 3 / 6 - (dMomentFlaecheOben * dHeff - 2 * dBreiteOben * dFlaecheOben) * Z3 ^ 2
        ' Section moduli for the bottom fibre (distance h − z) and the top fibre (distance z).
        dWUnten = A / (dHeff - Z3)
        dWOben = A / Z3
        ZVorzeichen = (dMomentFlaecheOben * dHeff - 2 * dFlaecheOben * dBreiteOben) 'ZVorzeich Für Richtungsüberprüfung
        ' Support moment: Label12 shows −M/W_bottom and Label13 shows M/W_top.
        dSigOben = (dMStuetz / dWUnten) * (-1)
        dSigUnten = dMStuetz / dWOben
        Label12.Text = FormatNumber(dSigOben, 2, , , TriState.True)
        Label13.Text = FormatNumber(dSigUnten, 2, , , TriState.True)
        ' The modulus variables are reused to hold span-moment stresses, so this must follow the
        ' support stresses. The next line still reads dWOben as I/z because only dWUnten has
        ' changed.
        dWUnten = dMFld / dWUnten * (-1)
        dWOben = dMFld / dWOben
        Label14.Text = FormatNumber(dWUnten, 2, , , TriState.True)
        Label15.Text = FormatNumber(dWOben, 2, , , TriState.True)
		' Zfeld uses Kipphalt, h and the width b. The three branches meet near 1 at 0.75 and at
		' 0.51 at 1.4, and Zfeld = 1.0 gives vkm = 0.81. Without Kippen = 1, vkm stays 1.
		If Kippen <> 1 Then
			Zfeld = 0.07 * Math.Sqrt(Kipphalt * (dHeff / 1000)) / (dMomentFlaecheOben / 1000)
			If Zfeld <= 0.75 Then
				vkm = 1
			End If 
            If Zfeld > 0.75 And Zfeld <= 1.4 Then
				vkm = 1.56 - 0.75 * Zfeld 
			End If 
			If Zfeld > 1.4 Then
				vkm = 1 / Zfeld ^ 2
			End If
		Else
			vkm = 1 'Kehrwert von klambda
		End If 'Kippen <> 1 Then
		
		
		' Limits are ±strength·vEtawF·vkm. Each stress is tested on one side only, matching the
		' sign given to it above: Label12 and Label15 against −limit, Label13 and Label14 against
		' +limit.
		Label16(0).Text = FormatNumber(dBeiwertSigma * vEtawF * vkm * (-1), 2, , , TriState.True)
		Label16(1).Text = FormatNumber(dBeiwertSigma * vEtawF * vkm * (1), 2, , , TriState.True)
		Label16(2).Text = FormatNumber(dBeiwertSigma * vEtawF * vkm * (1), 2, , , TriState.True)
		Label16(3).Text = FormatNumber(dBeiwertSigma * vEtawF * vkm * (-1), 2, , , TriState.True)
		' Any exceedance clears iMessage, and a single warning covers all four stresses.
		iMessage = 1
		If dSigOben < dBeiwertSigma * vEtawF * vkm * (-1) Then iMessage = 0
		If dSigUnten > dBeiwertSigma * vEtawF * vkm * (1) Then iMessage = 0
		If dWUnten > dBeiwertSigma * vEtawF * vkm * (1) Then iMessage = 0
		If dWOben < dBeiwertSigma * vEtawF * vkm * (-1) Then iMessage = 0
        If iMessage = 0 Then
            MessageBox.Show(gRes.GetString("errSpannunghoch"), gAppTitle, MessageBoxButtons.OK, MessageBoxIcon.Warning)
        End If

    End Sub

    ''' <summary>
    ''' Uses the same revert-to-last-number handling as Text1. It redraws the flange box, updates
    ''' Label22 and requires a new check and a new depth search.
    ''' </summary>
    Private Sub Text2_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Text2.TextChanged
        If IsInitializing Then
            Exit Sub
        End If
        Static sTemp As String
        If Len(Text2.Text) = 0 Or IsNumeric(Text2.Text) Then
            sTemp = Text2.Text
        Else
            Text2.Text = sTemp
        End If
        If Len(Text2.Text) = 0 Then
            Text2.Text = "0"
            Text2.SelectionStart = 0
            Text2.SelectionLength = 1
        End If
		
        If CDbl(Text2.Text) >= 10 Then
            Shape2.Height = 2655 / (CDbl(Text4.Text) + CDbl(Text2.Text)) * CDbl(Text2.Text) 'IF IST NUR FUER NUMERISCHE Werte interessant vergl. Liste1.text
            Shape2.Top = 1800 + (2655 - Shape2.Height)
            Line14.Y1 = Shape2.Top
            Line14.Y2 = Line14.Y1
        End If
        If CDbl(Text4.Text) + CDbl(Text2.Text) > 280 Then
            Label22.Visible = True
        Else
            Label22.Visible = False
        End If

        Command2.Enabled = True
        Command3.Enabled = True

	End Sub

    ''' <summary>
    ''' Same as Text1_TextChanged: recomputes the overhang and redraws the web box.
    ''' </summary>
    Private Sub Text3_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Text3.TextChanged
        If IsInitializing Then
            Exit Sub
        End If
        Static sTemp As String
        If Len(Text3.Text) = 0 Or IsNumeric(Text3.Text) Then
            sTemp = Text3.Text
        Else
            Text3.Text = sTemp
        End If
        If Len(Text3.Text) = 0 Then
            Text3.Text = "0"
            Text3.SelectionStart = 0
            Text3.SelectionLength = 1
        End If
        Text6.Text = CDbl((CDbl(Text1.Text) - CDbl(Text3.Text)) / 2)
        Text5.Text = Text6.Text
        Dim temp As Double
        If CDbl(Text3.Text) >= 10 Then
            Shape1.Width = 12.1875 * CDbl(Text3.Text)
            temp = 600 + (975 - Shape1.Width) / 2
            Shape1.Left = CInt(temp)
            Line18.X1 = CInt(temp)
            Line18.X2 = CInt(temp)
            Line19.X1 = CInt(temp + Shape1.Width)
            Line19.X2 = Line19.X1
        End If

        Command2.Enabled = True
        Command3.Enabled = True
	End Sub
    ''' <summary>
    ''' A web-depth change, including one written by phohe, redraws the flange proportion and
    ''' Label22.
    ''' </summary>
    Private Sub Text4_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Text4.TextChanged
        If IsInitializing Then
            Exit Sub
        End If
        Static sTemp As String
        If Len(Text4.Text) = 0 Or IsNumeric(Text4.Text) Then
            sTemp = Text4.Text
        Else
            Text4.Text = sTemp
        End If
        If Len(Text4.Text) = 0 Then
            Text4.Text = "0"
            Text4.SelectionStart = 0
            Text4.SelectionLength = 1
        End If
        If CDbl(Text2.Text) >= 10 Then
            Shape2.Height = 2655 / (CDbl(Text4.Text) + CDbl(Text2.Text)) * CDbl(Text2.Text)
            Shape2.Top = 1800 + (2655 - Shape2.Height)
            Line14.Y1 = Shape2.Top
            Line14.Y2 = Line14.Y1
        End If

        If CDbl(Text4.Text) + CDbl(Text2.Text) > 280 Then
            Label22.Visible = True
        Else
            Label22.Visible = False
        End If

        Command2.Enabled = True
        Command3.Enabled = True
    End Sub
    ''' <summary>
    ''' Only Command2 is re-enabled here, so edits to Text5 or Text6 alone do not reopen the depth
    ''' search.
    ''' </summary>
    Private Sub Text5_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Text5.TextChanged
        If IsInitializing Then
            Exit Sub
        End If

        Command2.Enabled = True
	End Sub

    Private Sub text6_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Text6.TextChanged
        If IsInitializing Then
            Exit Sub
        End If
        Command2.Enabled = True
	End Sub

    ''' <summary>
    ''' Die Skizze rechnet wie das VB6-Formular in Twips; gezeichnet wird mit 15 Twips je Pixel.
    ''' </summary>
    Private Sub ShapeContainer1_Paint(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.PaintEventArgs) Handles ShapeContainer1.Paint
        eventArgs.Graphics.ScaleTransform(1 / 15, 1 / 15)
    End Sub

    Private Sub Label21_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label21.Click

    End Sub
End Class
