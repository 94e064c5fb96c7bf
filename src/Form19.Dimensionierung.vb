' Sizes a compression member for a chosen material by searching, for up to seven candidate widths,
' the smallest depth whose buckling capacity about both axes exceeds the entered load, and shows
' the results in indexed label rows. Each material button handler stores the material index and
' the stress factor in shared module-level variables, fills the strength box and then calls
' PfoDim, which reads those shared values and the text boxes, so the factor must be set before
' PfoDim runs. Initial and lichtaus reset labels and indicators, and PfoDim re-enables Command6
' only when it finishes without aborting.
Option Strict Off
Option Explicit On
Imports VB = Microsoft.VisualBasic
Imports Microsoft.VisualBasic.Compatibility
Partial Friend Class Form19
	Inherits System.Windows.Forms.Form
#Region "Windows Form Designer generated code "
	Public WithEvents Frame6 As System.Windows.Forms.GroupBox
	Public WithEvents Command_12 As System.Windows.Forms.Button
	''' <summary>
	''' The Licht_ picture boxes mark the selected material, and each material handler makes its own
	''' indicator visible and hides the others.
	''' </summary>
	Public WithEvents Licht_12 As System.Windows.Forms.PictureBox
	Public WithEvents Label50 As System.Windows.Forms.Label
	Public WithEvents Command_51 As System.Windows.Forms.Button
	Public WithEvents Command_32 As System.Windows.Forms.Button
	Public WithEvents Licht_51 As System.Windows.Forms.PictureBox
	Public WithEvents Licht_32 As System.Windows.Forms.PictureBox
	Public WithEvents Label35 As System.Windows.Forms.Label
	Public WithEvents Label36 As System.Windows.Forms.Label
	Public WithEvents Label37 As System.Windows.Forms.Label
	Public WithEvents Label38 As System.Windows.Forms.Label
	Public WithEvents Command_11 As System.Windows.Forms.Button
	Public WithEvents Command_21 As System.Windows.Forms.Button
	Public WithEvents Command_41 As System.Windows.Forms.Button
	Public WithEvents Command_31 As System.Windows.Forms.Button
	Public WithEvents Licht_11 As System.Windows.Forms.PictureBox
	Public WithEvents Licht_21 As System.Windows.Forms.PictureBox
	Public WithEvents Licht_41 As System.Windows.Forms.PictureBox
	Public WithEvents Licht_31 As System.Windows.Forms.PictureBox
#End Region 
	
	''' <summary>
	''' Hides every result label in the seven rows plus the summary labels and disables Command7, so
	''' no stale results are shown.
	''' </summary>
	Private Sub Initial()
		
		For i As Short = 0 To 6
            Label9(i).Visible = False
            Label6(i).Visible = False
            Label13(i).Visible = False
            Label16(i).Visible = False
            Label18(i).Visible = False
            Label12(i).Visible = False
            Label15(i).Visible = False
        Next
        Label31.Visible = False
		Label32.Visible = False
		Label33.Visible = False
		Label22.Visible = False
		Command7.Enabled = False
		
	End Sub
	
	''' <summary>
	''' Command6 stays disabled until PfoDim reaches its last line.
	''' </summary>
	Private Sub lichtaus()
		
		
        Command6.Enabled = False
        Licht_11.Visible = False
		Licht_12.Visible = False
		Licht_21.Visible = False
		Licht_31.Visible = False
		Licht_32.Visible = False
		Licht_41.Visible = False
		Licht_51.Visible = False
		
	End Sub
	
	''' <summary>
	''' Works one row per candidate width and writes the buckling depth, bearing depth, rounded
	''' depth, stresses and warnings into the label arrays at index Seite.
	''' </summary>
	Private Sub PfoDim()
		
		Dim i As Double
		Dim dr As Double
        Dim sb As Double
        Dim ho As Double
		Dim lb As Double
		Dim sh As Double
		Dim Af As Double
		Dim sp As Double
		Dim kH As Double
		Dim kB As Double
		Dim NH As Double
		Dim NB As Double
        Dim s7 As Boolean
        Dim br As Double
        Dim Kontrolle As Double
        Dim Seite As Short
        Dim Ende As Integer
        Dim BeiBreite As Double
        Dim Lamellen As Double
		
		' Rows beyond the current material's width count are not written again, so all rows are
		' hidden first.
		For Seite = 0 To 6
            Label9(Seite).Visible = False
            Label6(Seite).Visible = False
            Label13(Seite).Visible = False
            Label16(Seite).Visible = False
            Label18(Seite).Visible = False
            Label12(Seite).Visible = False
            Label15(Seite).Visible = False
        Next Seite
		Label22.Visible = False
		
		' Non-numeric inputs become 0 so the CDbl conversions below do not throw.
		If Not IsNumeric(Text1.Text) Then Text1.Text = 0
        If Not IsNumeric(Text4.Text) Then Text4.Text = 0
        If Not IsNumeric(Text5.Text) Then Text5.Text = 0
        If Not IsNumeric(Text6.Text) Then Text6.Text = 0
		
		vBreite = vGwBmin(vBaustoffNr)
        ' Length and load are scaled by 1000, and both stresses are the entered values times
        ' vBeiwertSigma, which only the material handlers set.
        br = CDbl(Text1.Text) * 1000
		lb = CDbl(Text5.Text) * 1000
		vSigdruck = CDbl(Text4.Text) * vBeiwertSigma
        vSigdruckQuer = CDbl(Text6.Text) * vBeiwertSigma
        Kontrolle = 0
		
		' Capped at 6 because the label arrays hold rows 0 to 6.
		Ende = vGwBAnz(vBaustoffNr) - 1
		If Ende > 6 Then Ende = 6
		For Seite = 0 To Ende 'Optimierung Breite
			' 0.289 is about 1/√12, the radius of gyration of a rectangle per unit side, so this
			' requires slenderness across the width below 200; a width of 100 gives 5780, so br
			' must be below that.
			If vBreite * 0.289 * 200 > br Then
				' Depth i starts at 5 and grows by 1 until both capacities exceed the load or i
				' passes 2000.
				i = 5
				Do 
					
					' ho and sb are second moments about the two axes; sh and sp are radii of
					' gyration sqrt(I/A), and br divided by them gives the geometric slenderness.
					ho = vBreite * CDbl(i) ^ 3 / 12
					sb = i * CDbl(vBreite) ^ 3 / 12
					Af = vBreite * CDbl(i)
					
					sh = (ho / Af) ^ 0.5
					sp = (sb / Af) ^ 0.5
					
					vSchlankGeomH = br / sh
					vSchlankGeomB = br / sp
					
					' A slenderness of 200 or more sets both factors to 0, so capacity is zero and
					' the loop keeps increasing the depth.
					If (vSchlankGeomH < 200 And vSchlankGeomB < 200) Then 
						' Material indices 5 and 6 take the True variant; the slenderness is
						' rounded with CInt before the call here.
						If vBaustoffNr = 5 Or vBaustoffNr = 6 Then 'GL24 oder GL28
							vSchlankRelH = RelativeSchlankheit(CInt(vSchlankGeomH), True)
							vSchlankRelB = RelativeSchlankheit(CInt(vSchlankGeomB), True)
							vkcH = Knickbeiwert(vSchlankRelH, True)
							vkcB = Knickbeiwert(vSchlankRelB, True)
						Else 'Keine GL24
							vSchlankRelH = RelativeSchlankheit(CInt(vSchlankGeomH), False)
							vSchlankRelB = RelativeSchlankheit(CInt(vSchlankGeomB), False)
							vkcH = Knickbeiwert(vSchlankRelH, False)
							vkcB = Knickbeiwert(vSchlankRelB, False)
						End If
					Else
						vkcH = 0
						vkcB = 0
					End If
					
					kH = vkcH * vSigdruck 'Knickproblem
					kB = vkcB * vSigdruck
					
					NH = Af * kH
					NB = Af * kB
					If NB > lb And NH > lb Then Exit Do
					i = i + 1
				Loop While i <= 2000
				
				
				' sb is reused for the width required by bearing; divided by the current width and
				' truncated, dr is the depth needed for bearing.
				sb = CDbl(Text5.Text) * 1000 / vSigdruckQuer 'erf. Breite
				dr = VB.Int(sb / vBreite)
				Label16(Seite).Text = FormatNumber(dr, 0, TriState.UseDefault, TriState.UseDefault, TriState.True)
				Label13(Seite).Text = i.ToString()
				s7 = False
				
				' The larger of buckling depth and bearing depth governs, and s7 marks that
				' bearing governed so its value is shown bold red with Label22.
				If dr > i Then
					i = dr
					s7 = True
				End If
				
                ' Rounds up to a multiple of vGwLam and always adds a full step: with a step of
                ' 40, i = 83 gives (2+1)*40 = 120, and i = 80 also gives 120.
                BeiBreite = (VB.Int(i / vGwLam(vBaustoffNr)) + 1) * vGwLam(vBaustoffNr)
				
                Label9(Seite).Text = BeiBreite.ToString
				If s7 Then
					Label16(Seite).Font = VB6.FontChangeBold(Label16(Seite).Font, True)
					Label22.Visible = True
					Label16(Seite).ForeColor = System.Drawing.ColorTranslator.FromOle(&HFF)
				Else
					Label16(Seite).Font = VB6.FontChangeBold(Label16(Seite).Font, False)
					Label16(Seite).ForeColor = System.Drawing.ColorTranslator.FromOle(&H808080)
				End If
				
                Lamellen = 0
				
				' Rechecks slenderness with the rounded depth, first with the radius based on
				' vBreite (B) and then on BeiBreite (H); between 150 and 200 sets a warning, above
				' 200 aborts the whole method, leaving later rows unfilled and Command6 disabled.
				ho = BeiBreite * vBreite ^ 3 / 12
				Af = vBreite * BeiBreite
				sh = (ho / Af) ^ 0.5
				vSchlankGeomBeff = br / sh
				
				If vSchlankGeomBeff > 150 And vSchlankGeomBeff <= 200 Then Lamellen = 1
				If vSchlankGeomBeff > 200 Then
					MessageBox.Show(gRes.GetString("errLambdaK"), gAppTitle, MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
					Exit Sub
				End If
				
                ho = vBreite * BeiBreite ^ 3 / 12
                Af = vBreite * BeiBreite
				sh = (ho / Af) ^ 0.5
				vSchlankGeomHeff = br / sh
				
				' Overwrites Lamellen, so when both directions exceed 150 only the H warning is
				' shown.
				If vSchlankGeomHeff > 150 And vSchlankGeomHeff <= 200 Then Lamellen = 2
				If vSchlankGeomHeff > 200 Then
					MessageBox.Show(gRes.GetString("errLambdaK"), gAppTitle, MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
					Exit Sub
				End If
				
				If vBaustoffNr = 5 Or vBaustoffNr = 6 Then
					vSchlankRelH = RelativeSchlankheit(vSchlankGeomHeff, True)
					vSchlankRelB = RelativeSchlankheit(vSchlankGeomBeff, True)
					vkcHeff = Knickbeiwert(vSchlankRelH, True)
					vkcBeff = Knickbeiwert(vSchlankRelB, True)
				Else
					vSchlankRelH = RelativeSchlankheit(vSchlankGeomHeff, False)
					vSchlankRelB = RelativeSchlankheit(vSchlankGeomBeff, False)
					vkcHeff = Knickbeiwert(vSchlankRelH, False)
					vkcBeff = Knickbeiwert(vSchlankRelB, False)
				End If
				
				' The smaller factor governs the permissible stress.
				If vkcHeff < vkcBeff Then
					vkceff = vkcHeff
				Else
					vkceff = vkcBeff
				End If
				
				' Label12 gets the acting stress load/area and Label15 the permissible stress kc
				' times the compressive stress, for comparison.
				Label12(Seite).Text = FormatNumber(lb / (vBreite * BeiBreite), 2, TriState.UseDefault, TriState.UseDefault, TriState.True)
				Label15(Seite).Text = FormatNumber(vkceff * vSigdruck, 2, TriState.UseDefault, TriState.UseDefault, TriState.True)
				
				
                ' A warning also sets Kontrolle, so a single summary message appears after the
                ' loop instead of one per row.
                Label18(Seite).Text = " "
                If Lamellen = 1 Then
                    If vSprache <> "f" Then
                        Label18(Seite).Text = "Schlankheit > 150 (B)!"
                    Else
                        Label18(Seite).Text = "Elancement > 150 (B)!"
                    End If
                    Kontrolle = 1
                End If

                If Lamellen = 2 Then
                    If vSprache <> "f" Then
                        Label18(Seite).Text = "Schlankheit > 150 (H)!"
                    Else
                        Label18(Seite).Text = "Elancement > 150 (H)!"
                    End If
                    Kontrolle = 1
                End If

                Label6(Seite).Visible = True
                Label18(Seite).Visible = True
                Label9(Seite).Visible = True
                Label13(Seite).Visible = True
                Label12(Seite).Visible = True
                Label15(Seite).Visible = True
                Label16(Seite).Visible = True

                ' When the depth passed 2000, from the search or from bearing, the row keeps only
                ' its width and a "too small" text.
                If i > 2000 Or vBreite * 0.289 * 200 < br Then
                    If vSprache <> "f" Then
                        Label18(Seite).Text = "Breite zu klein"
                    Else
                        Label18(Seite).Text = "Largeur trop petit"
                    End If
                    Label9(Seite).Visible = False
                    Label13(Seite).Visible = False
                    Label12(Seite).Visible = False
                    Label15(Seite).Visible = False
                    Label16(Seite).Visible = False
                End If
            End If
            ' Written for every row, even skipped ones; vBreite then advances by the material's
            ' step, so row n shows vGwBmin plus n steps.
            Label6(Seite).Text = FormatNumber(vBreite, 0, TriState.UseDefault, TriState.UseDefault, TriState.True)
			vBreite = vBreite + CDbl(vGwBSprung(vBaustoffNr))
		Next 
		
		If Kontrolle = 1 Then MessageBox.Show(gRes.GetString("errSchlankheit"), gAppTitle, MessageBoxButtons.OK, MessageBoxIcon.Exclamation) 'Hinweis
		
		' Reached only when no row aborted on slenderness.
		Command6.Enabled = True
		
		
	End Sub
	
	''' <summary>
	''' Returns to Form1 after resetting it, or to Form14, depending on vBauteilPfostenWand, then
	''' closes this form.
	''' </summary>
	Private Sub Command1_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command1.Click
		If vBauteilPfostenWand Then
			Form1.Zuruecksetzen()
			Form1.Visible = True
		Else
			Form14.Visible = True
		End If
		Me.Close()
	End Sub
	
	''' <summary>
	''' Under SIA the design strength is shown and Text3 is used directly as the factor; under the
	''' EN options the characteristic strength is shown, the partial factor goes into Text2 and the
	''' factor is Text3 divided by it. Any other vNorm leaves Text4 and the factor unchanged.
	''' </summary>
	Private Sub Vollholz_C24(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command_11.Click
		vBaustoffNr = 1
		Baustoff = vGwBez(vBaustoffNr).ToString()
		Select Case vNorm
			Case "SIA" 'SIA
				Text4.Text = vGwfc0d(vBaustoffNr).ToString()
                vBeiwertSigma = CDbl(Text3.Text)
            Case "EN_D", "EN_UK", "EN_F" 'EN
				Text4.Text = vGwfc0k(vBaustoffNr).ToString()
				Text2.Text = vGwGammaM(vBaustoffNr).ToString()
                vBeiwertSigma = CDbl(Text3.Text) / CDbl(Text2.Text)
        End Select
		If vSprache <> "f" Then
			Label14.Text = Baustoff
		Else
			Label14.Text = Baustoff
		End If
		Label14.Visible = True
		' Clears Text8, Text9 and Labels 31 to 33 so values belonging to the previous material do
		' not remain.
		Text8.Text = Nothing
		Text9.Text = Nothing
		Label31.Visible = False
		Label32.Visible = False
		Label33.Visible = False
		' Runs after the factor is set, because PfoDim multiplies Text4 by vBeiwertSigma.
		PfoDim()
		' Set after PfoDim, so the indicator appears even when PfoDim aborted on slenderness.
		Licht_11.Visible = True
		Licht_12.Visible = False
		Licht_21.Visible = False
		Licht_31.Visible = False
		Licht_32.Visible = False
		Licht_41.Visible = False
		Licht_51.Visible = False
		
	End Sub
	
	''' <summary>
	''' Same steps as Vollholz_C24 with material index 2.
	''' </summary>
	Private Sub Vollholz_C16(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command_12.Click
		vBaustoffNr = 2
		Baustoff = vGwBez(vBaustoffNr).ToString()
		Select Case vNorm
			Case "SIA" 'SIA
				Text4.Text = vGwfc0d(vBaustoffNr).ToString()
                vBeiwertSigma = CDbl(Text3.Text)
            Case "EN_D", "EN_UK", "EN_F" 'EN
				Text4.Text = vGwfc0k(vBaustoffNr).ToString()
				Text2.Text = vGwGammaM(vBaustoffNr).ToString()
                vBeiwertSigma = CDbl(Text3.Text) / CDbl(Text2.Text)
        End Select
		If vSprache <> "f" Then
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
		Licht_12.Visible = True
		Licht_21.Visible = False
		Licht_31.Visible = False
		Licht_32.Visible = False
		Licht_41.Visible = False
		Licht_51.Visible = False
		
	End Sub
	
	''' <summary>
	''' Same steps as Vollholz_C24 with material index 4.
	''' </summary>
	Private Sub Balkenschichtholz_C24(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command_21.Click
		vBaustoffNr = 4
		Baustoff = vGwBez(vBaustoffNr).ToString()
		Select Case vNorm
			Case "SIA" 'SIA
				Text4.Text = vGwfc0d(vBaustoffNr).ToString()
                vBeiwertSigma = CDbl(Text3.Text)
            Case "EN_D", "EN_UK", "EN_F" 'EN
				Text4.Text = vGwfc0k(vBaustoffNr).ToString()
				Text2.Text = vGwGammaM(vBaustoffNr).ToString()
                vBeiwertSigma = CDbl(Text3.Text) / CDbl(Text2.Text)
        End Select
		If vSprache <> "f" Then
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
		Licht_21.Visible = True
		Licht_31.Visible = False
		Licht_32.Visible = False
		Licht_41.Visible = False
		Licht_51.Visible = False
		
	End Sub
	
	''' <summary>
	''' Same steps as Vollholz_C24 with material index 5, which makes PfoDim call
	''' RelativeSchlankheit and Knickbeiwert with True.
	''' </summary>
	Private Sub Brettschichtholz_GL24h(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command_31.Click
		vBaustoffNr = 5
		Baustoff = vGwBez(vBaustoffNr).ToString()
		Select Case vNorm
			Case "SIA" 'SIA
				Text4.Text = vGwfc0d(vBaustoffNr).ToString()
                vBeiwertSigma = CDbl(Text3.Text)
            Case "EN_D", "EN_UK", "EN_F" 'EN
				Text4.Text = vGwfc0k(vBaustoffNr).ToString()
				Text2.Text = vGwGammaM(vBaustoffNr).ToString()
                vBeiwertSigma = CDbl(Text3.Text) / CDbl(Text2.Text)
        End Select
		If vSprache <> "f" Then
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
		Licht_31.Visible = True
		Licht_32.Visible = False
		Licht_41.Visible = False
		Licht_51.Visible = False
		
	End Sub
End Class
