' Fills a read-only table of per-entry material values each time the form is activated, and
' returns to Form1 when Command1 is clicked. The Activated handler first writes the column
' headers, chosen by the vSprache language code and by whether vNorm is "SIA". It then copies
' entries 1, 2, 4, 5, 6 and 8 of the VGw arrays into rows 1 to 6 of the Label2–Label15 control
' arrays. Entries 9, 10, 12 and 13 go into individually named labels. Headers and data must follow
' the same norm branch, because the SIA layout puts different arrays in the same columns and moves
' the minimum height out of the grid into the extra three-label block.
Option Strict Off
Option Explicit On
Partial Friend Class Form30
	Inherits System.Windows.Forms.Form

	''' <summary>
	''' Control arrays, one per table column. Index 0 is the header cell, written per language and
	''' norm, and indices 1 to 6 hold the rows filled by the loops in Form30_Activated. Which array
	''' lands in a column depends on vNorm: for example, Label12 shows VGwBmin under SIA but VGwG90
	''' otherwise.
	''' </summary>
	Public WithEvents Label10 As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
	Public WithEvents Label11 As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
	Public WithEvents Label12 As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
	Public WithEvents Label13 As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
	Public WithEvents Label14 As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
	Public WithEvents Label15 As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
	Public WithEvents Label2 As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
	Public WithEvents Label3 As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
	Public WithEvents Label4 As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
	Public WithEvents Label5 As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
	Public WithEvents Label6 As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
	Public WithEvents Label7 As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
	Public WithEvents Label8 As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
	Public WithEvents Label9 As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
	''' <summary>
	''' Single labels for the four rows outside the control arrays. Label17 to Label30 show entry 9
	''' from left to right. Entries 10, 12 and 13 use Label44 down to Label31, Label58 down to
	''' Label45 and Label72 down to Label59, so the lowest-numbered label of each of those blocks is
	''' the last column.
	''' </summary>
	Public WithEvents Label17 As System.Windows.Forms.Label
	Public WithEvents Label18 As System.Windows.Forms.Label
	Public WithEvents Label19 As System.Windows.Forms.Label
	Public WithEvents Label20 As System.Windows.Forms.Label
	Public WithEvents Label21 As System.Windows.Forms.Label
	Public WithEvents Label22 As System.Windows.Forms.Label
	Public WithEvents Label23 As System.Windows.Forms.Label
	Public WithEvents Label24 As System.Windows.Forms.Label
	Public WithEvents Label25 As System.Windows.Forms.Label
	Public WithEvents Label26 As System.Windows.Forms.Label
	Public WithEvents Label27 As System.Windows.Forms.Label
	Public WithEvents Label28 As System.Windows.Forms.Label
	Public WithEvents Label29 As System.Windows.Forms.Label
	Public WithEvents Label30 As System.Windows.Forms.Label
	Public WithEvents Label31 As System.Windows.Forms.Label
	Public WithEvents Label32 As System.Windows.Forms.Label
	Public WithEvents Label33 As System.Windows.Forms.Label
	Public WithEvents Label34 As System.Windows.Forms.Label
	Public WithEvents Label35 As System.Windows.Forms.Label
	Public WithEvents Label36 As System.Windows.Forms.Label
	Public WithEvents Label37 As System.Windows.Forms.Label
	Public WithEvents Label38 As System.Windows.Forms.Label
	Public WithEvents Label39 As System.Windows.Forms.Label
	Public WithEvents Label40 As System.Windows.Forms.Label
	Public WithEvents Label41 As System.Windows.Forms.Label
	Public WithEvents Label42 As System.Windows.Forms.Label
	Public WithEvents Label43 As System.Windows.Forms.Label
	Public WithEvents Label44 As System.Windows.Forms.Label
	Public WithEvents Label45 As System.Windows.Forms.Label
	Public WithEvents Label46 As System.Windows.Forms.Label
	Public WithEvents Label47 As System.Windows.Forms.Label
	Public WithEvents Label48 As System.Windows.Forms.Label
	Public WithEvents Label49 As System.Windows.Forms.Label
	Public WithEvents Label50 As System.Windows.Forms.Label
	Public WithEvents Label51 As System.Windows.Forms.Label
	Public WithEvents Label52 As System.Windows.Forms.Label
	Public WithEvents Label53 As System.Windows.Forms.Label
	Public WithEvents Label54 As System.Windows.Forms.Label
	Public WithEvents Label55 As System.Windows.Forms.Label
	Public WithEvents Label56 As System.Windows.Forms.Label
	Public WithEvents Label57 As System.Windows.Forms.Label
	Public WithEvents Label58 As System.Windows.Forms.Label
	Public WithEvents Label59 As System.Windows.Forms.Label
	Public WithEvents Label60 As System.Windows.Forms.Label
	Public WithEvents Label61 As System.Windows.Forms.Label
	Public WithEvents Label62 As System.Windows.Forms.Label
	Public WithEvents Label63 As System.Windows.Forms.Label
	Public WithEvents Label64 As System.Windows.Forms.Label
	Public WithEvents Label65 As System.Windows.Forms.Label
	Public WithEvents Label66 As System.Windows.Forms.Label
	Public WithEvents Label67 As System.Windows.Forms.Label
	Public WithEvents Label68 As System.Windows.Forms.Label
	Public WithEvents Label69 As System.Windows.Forms.Label
	Public WithEvents Label70 As System.Windows.Forms.Label
	Public WithEvents Label71 As System.Windows.Forms.Label
	Public WithEvents Label72 As System.Windows.Forms.Label
	
	''' <summary>
	''' Makes Form1 visible again before closing this form, so control goes back to Form1 rather
	''' than leaving no form shown.
	''' </summary>
	Private Sub Command1_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command1.Click
		Form1.Visible = True
		Me.Close()
	End Sub
	
	''' <summary>
	''' Runs on every activation, not only the first show, so all headers and values are rewritten
	''' whenever the form regains focus and always reflect the current vSprache, vNorm and VGw
	''' contents.
	''' </summary>
	Private Sub Form30_Activated(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Me.Activated
		' i indexes the VGw arrays, while x counts displayed grid rows and advances only for
		' entries that are actually shown.
		Dim i As Short
		Dim x As Short
		
		' Language code "e" selects English headings and "f" selects French; any other value falls
		' through to the German texts in Case Else.
		Select Case vSprache 
			Case "e"
				' Under SIA the columns hold design values (the ",d" headers), and Label12 to
				' Label15 carry the width and height limits. Lamella thickness and maximum height
				' go in Label80 and Label81, and Label82 is blanked with a space. The other norms
				' put GammaM first, shift the limits one column to the right and fill all three
				' extra headers.
				If vNorm = "SIA" Then
					Label3(0).Text = "f m,d"
					Label4(0).Text = "f v,d"
					Label5(0).Text = "f v,h,k,d"
					Label6(0).Text = "f c,0,d"
					Label7(0).Text = "f c,0,k"
					Label8(0).Text = "E 0"
					Label9(0).Text = "E 90"
					Label10(0).Text = "G 005"
					Label11(0).Text = "G 90"
					' Under SIA the minimum-width header is drawn in grey, matching the grey data
					' cells set for that column further down.
					Label12(0).ForeColor = System.Drawing.ColorTranslator.FromOle(&H808080)
					Label12(0).Text = "minimal width"
					Label13(0).Text = "width difference"
					Label14(0).Text = "nbr widths"
					Label15(0).Text = "minimal height"
					
					Label80.Text = "thickness lamella"
					Label81.Text = "max height"
					Label82.Text = " "
					
				Else
					Label3(0).Text = "GammaM"
					Label4(0).Text = "f m,k"
					Label5(0).Text = "f v,k"
					Label6(0).Text = "f v,h,k"
					Label7(0).Text = "f c,0,k"
					Label8(0).Text = "E"
					Label9(0).Text = "E 90"
					Label10(0).Text = "E 005"
					Label11(0).Text = "G 005"
					Label12(0).Text = "G 90" 
					Label13(0).Text = "minimal width"
					Label14(0).Text = "width difference"
					Label15(0).Text = "nbr widths"

					
					Label80.Text = "minimal height"
					Label81.Text = "thickness lamella"
					Label82.Text = "max height"
					
				End If
				
			Case "f"
				If vNorm = "SIA" Then
					Label3(0).Text = "f m,d"
					Label4(0).Text = "f v,d"
					Label5(0).Text = "f v,h,k,d"
					Label6(0).Text = "f c,0,d"
					Label7(0).Text = "f c,0,k"
					Label8(0).Text = "E 0"
					Label9(0).Text = "E 90"
					Label10(0).Text = "G 005"
					Label11(0).Text = "G 90"
					Label12(0).ForeColor = System.Drawing.ColorTranslator.FromOle(&H808080)
					Label12(0).Text = "Largeur mini"
					Label13(0).Text = "Entraxe"
					Label14(0).Text = "nbrs largeurs"
					Label15(0).Text = "Hauteur mini poutre"
					
					
					Label80.Text = "Epaisseur de la lamelle"
					Label81.Text = "Hauteur maxi poutre"
					Label82.Text = " "
					
				Else
					Label3(0).Text = "GammaM"
					Label4(0).Text = "f m,k"
					Label5(0).Text = "f v,k"
					Label6(0).Text = "f v,h,k"
					Label7(0).Text = "f c,0,k"
					Label8(0).Text = "E"
					Label9(0).Text = "E 90"
					Label10(0).Text = "E 005"
					Label11(0).Text = "G 005"
					Label12(0).Text = "G 90" 
					Label13(0).Text = "Largeur min"
					Label14(0).Text = "Entraxe"
					Label15(0).Text = "Nbrs largeurs"

					Label80.Text = "Hauteur mini poutre"
					Label81.Text = "Epaisseur de la lamelle"
					Label82.Text = "Hauteur maxi poutre"
					
				End If
				
			' German headings; unlike the English and French texts, the minimum-width header here
			' carries the unit "mm".
			Case Else
				If vNorm = "SIA" Then
					Label3(0).Text = "f m,d"
					Label4(0).Text = "f v,d"
					Label5(0).Text = "f v,h,k,d"
					Label6(0).Text = "f c,0,d"
					Label7(0).Text = "f c,0,k"
					Label8(0).Text = "E 0"
					Label9(0).Text = "E 90"
					Label10(0).Text = "G 005"
					Label11(0).Text = "G 90"
					Label12(0).ForeColor = System.Drawing.ColorTranslator.FromOle(&H808080)
					Label12(0).Text = "Minimalbreite mm"
					Label13(0).Text = "Breitensprung"
					Label14(0).Text = "Anzahl Breiten"
					Label15(0).Text = "Minimalhöhe"
					
					Label80.Text = "Lamellenstärke"
					Label81.Text = "Maximalhöhe"
					Label82.Text = " "
					
				Else
					Label3(0).Text = "GammaM"
					Label4(0).Text = "f m,k"
					Label5(0).Text = "f v,k"
					Label6(0).Text = "f v,h,k"
					Label7(0).Text = "f c,0,k"
					Label8(0).Text = "E"
					Label9(0).Text = "E 90"
					Label10(0).Text = "E 005"
					Label11(0).Text = "G 005"
					Label12(0).Text = "G 90" 
					Label13(0).Text = "Minimalbreite mm"
					Label14(0).Text = "Breitensprung"
					Label15(0).Text = "Anzahl Breiten"
					
					Label80.Text = "Minimalhöhe"
					Label81.Text = "Lamellenstärke"
					Label82.Text = "Maximalhöhe"
					
				End If
				
		End Select 
		
		' SIA layout: Label12 to Label15 show VGwBmin, VGwBSprung, VGwBAnz and VGwHmin. The extra
		' block of each row shows lamella thickness and maximum height, and its third label is
		' hidden.
		If vNorm = "SIA" Then
			x = 1
			
			' Walks entries 1 to 8 but skips 3 and 7, so exactly six rows are filled: entries 1,
			' 2, 4, 5, 6 and 8 go to x = 1, 2, 3, 4, 5 and 6. The control arrays therefore need
			' indices 1 to 6 in addition to the header at 0.
			For i = 1 To 8
				If (i <> 3) And (i <> 7) Then
					Label2(x).Text = vGwBez(i).ToString
					Label3(x).Text = VGwfmd(i).ToString
					Label4(x).Text = VGwfvd(i).ToString
					Label5(x).Text = VGwfvhkd(i).ToString
					Label6(x).Text = VGwfc0d(i).ToString
					Label7(x).Text = VGwfc0k(i).ToString
					Label8(x).Text = VGwE(i).ToString
					Label9(x).Text = VGwE90(i).ToString
					Label10(x).Text = VGwG005(i).ToString
					Label11(x).Text = VGwG90(i).ToString
					Label12(x).ForeColor = System.Drawing.ColorTranslator.FromOle(&H808080)
					Label12(x).Text = VGwBmin(i).ToString
					Label13(x).Text = VGwBSprung(i).ToString
					Label14(x).Text = VGwBAnz(i).ToString
					Label15(x).Text = VGwHmin(i).ToString
					x = x + 1
				End If
			Next 
			
			' Extra block of three labels per grid row, counting up from Label83, indexed by the
			' same entries the loop kept (1, 2, 4, 5, 6, 8). Under SIA only two values are shown,
			' so the third label of each triple is hidden rather than given text.
			Label83.Text = VGwLam(1).ToString
			Label84.Text = VGwHmax(1).ToString()
			Label85.Visible = False
			
			Label86.Text = VGwLam(2).ToString
			Label87.Text = VGwHmax(2).ToString()
			Label88.Visible = False
			
			Label89.Text = VGwLam(4).ToString
			Label90.Text = VGwHmax(4).ToString()
			Label91.Visible = False
			
			Label92.Text = VGwLam(5).ToString
			Label93.Text = VGwHmax(5).ToString()
			Label94.Visible = False
			
			Label95.Text = VGwLam(6).ToString
			Label96.Text = VGwHmax(6).ToString()
			Label97.Visible = False
			
			Label98.Text = VGwLam(8).ToString
			Label99.Text = VGwHmax(8).ToString()
			Label100.Visible = False
			
			' Entries 9, 10, 12 and 13 are written one by one to fixed labels, reusing i as the
			' index; entry 11 is never read by this form.
			i = 9
			
			Label17.Text = vGwBez(i).ToString
			Label18.Text = VGwfmd(i).ToString
			Label19.Text = VGwfvd(i).ToString
			Label20.Text = VGwfvhkd(i).ToString
			Label21.Text = VGwfc0d(i).ToString
			Label22.Text = VGwfc0k(i).ToString
			Label23.Text = VGwE(i).ToString
			Label24.Text = VGwE90(i).ToString
			Label25.Text = VGwG005(i).ToString
			Label26.Text = VGwG90(i).ToString
			Label27.ForeColor = System.Drawing.ColorTranslator.FromOle(&H808080)
			Label27.Text = VGwBmin(i).ToString
			Label28.Text = VGwBSprung(i).ToString
			Label29.Text = VGwBAnz(i).ToString
			Label30.Text = VGwHmin(i).ToString
			
			Label101.Text = VGwLam(i).ToString
			Label102.Text = VGwHmax(i).ToString()
			Label103.Visible = False
			
			' Entry 10 fills its row in descending label numbers: Label44 is the name column and
			' Label31 is the minimum height.
			i = 10
			
			Label44.Text = vGwBez(i).ToString
			Label43.Text = VGwfmd(i).ToString
			Label42.Text = VGwfvd(i).ToString
			Label41.Text = VGwfvhkd(i).ToString
			Label40.Text = VGwfc0d(i).ToString
			Label39.Text = VGwfc0k(i).ToString
			Label38.Text = VGwE(i).ToString
			Label37.Text = VGwE90(i).ToString
			Label36.Text = VGwG005(i).ToString
			Label35.Text = VGwG90(i).ToString
			Label34.ForeColor = System.Drawing.ColorTranslator.FromOle(&H808080)
			Label34.Text = VGwBmin(i).ToString
			Label33.Text = VGwBSprung(i).ToString
			Label32.Text = VGwBAnz(i).ToString
			Label31.Text = VGwHmin(i).ToString
			
			Label104.Text = VGwLam(i).ToString
			Label105.Text = VGwHmax(i).ToString()
			Label106.Visible = False
			
			i = 12
			
			Label58.Text = vGwBez(i).ToString
			Label57.Text = VGwfmd(i).ToString
			Label56.Text = VGwfvd(i).ToString
			Label55.Text = VGwfvhkd(i).ToString
			Label54.Text = VGwfc0d(i).ToString
			Label53.Text = VGwfc0k(i).ToString
			Label52.Text = VGwE(i).ToString
			Label51.Text = VGwE90(i).ToString
			Label50.Text = VGwG005(i).ToString
			Label49.Text = VGwG90(i).ToString
			Label48.ForeColor = System.Drawing.ColorTranslator.FromOle(&H808080)
			Label48.Text = VGwBmin(i).ToString
			Label47.Text = VGwBSprung(i).ToString
			Label46.Text = VGwBAnz(i).ToString
			Label45.Text = VGwHmin(i).ToString
			
			Label107.Text = VGwLam(i).ToString
			Label108.Text = VGwHmax(i).ToString()
			Label109.Visible = False
			
			i = 13
			
			Label72.Text = vGwBez(i).ToString
			Label71.Text = VGwfmd(i).ToString
			Label70.Text = VGwfvd(i).ToString
			Label69.Text = VGwfvhkd(i).ToString
			Label68.Text = VGwfc0d(i).ToString
			Label67.Text = VGwfc0k(i).ToString
			Label66.Text = VGwE(i).ToString
			Label65.Text = VGwE90(i).ToString
			Label64.Text = VGwG005(i).ToString
			Label63.Text = VGwG90(i).ToString
			Label62.ForeColor = System.Drawing.ColorTranslator.FromOle(&H808080)
			Label62.Text = VGwBmin(i).ToString
			Label61.Text = VGwBSprung(i).ToString
			Label60.Text = VGwBAnz(i).ToString
			Label59.Text = VGwHmin(i).ToString
			
			Label110.Text = VGwLam(i).ToString
			Label111.Text = VGwHmax(i).ToString()
			Label112.Visible = False
			
		Else
			' Non-SIA layout: the columns start with GammaM and characteristic values (the ",k"
			' headers), include VGwE005, and end with VGwBAnz in Label15. The minimum height moves
			' into the first label of each extra triple, which then shows VGwHmin, VGwLam and
			' VGwHmax, so all three labels get text.
			x = 1
			
			' Uses the same row mapping as the SIA loop (for example, entry 6 goes to x = 5), so
			' headers and rows line up whichever norm is active.
			For i = 1 To 8
				If (i <> 3) And (i <> 7) Then
					Label2(x).Text = vGwBez(i).ToString
					Label3(x).Text = VGwGammaM(i).ToString
					Label4(x).Text = VGwfmk(i).ToString
					Label5(x).Text = VGwfvk(i).ToString
					Label6(x).Text = VGwfvhkk(i).ToString
					Label7(x).Text = VGwfc0k(i).ToString
					Label8(x).Text = VGwE(i).ToString
					Label9(x).Text = VGwE90(i).ToString
					Label10(x).Text = VGwE005(i).ToString
					Label11(x).Text = VGwG005(i).ToString
					Label12(x).Text = VGwG90(i).ToString
					Label13(x).Text = VGwBmin(i).ToString
					Label14(x).Text = VGwBSprung(i).ToString
					Label15(x).Text = VGwBAnz(i).ToString
					x = x + 1
				End If
			Next 
			
			Label83.Text = VGwHmin(1).ToString()
			Label84.Text = VGwLam(1).ToString
			Label85.Text = VGwHmax(1).ToString()
			
			Label86.Text = VGwHmin(2).ToString()
			Label87.Text = VGwLam(2).ToString
			Label88.Text = VGwHmax(2).ToString()
			
			Label89.Text = VGwHmin(4).ToString()
			Label90.Text = VGwLam(4).ToString
			Label91.Text = VGwHmax(4).ToString()
			
			Label92.Text = VGwHmin(5).ToString()
			Label93.Text = VGwLam(5).ToString
			Label94.Text = VGwHmax(5).ToString()

			Label95.Text = VGwHmin(6).ToString()
			Label96.Text = VGwLam(6).ToString
			Label97.Text = VGwHmax(6).ToString()
			
			Label98.Text = VGwHmin(8).ToString()
			Label99.Text = VGwLam(8).ToString
			Label100.Text = VGwHmax(8).ToString()
			
			' The single rows follow the same column order as the grid, so Label30 now holds
			' VGwBAnz instead of VGwHmin.
			i = 9
			
			Label17.Text = vGwBez(i).ToString
			Label18.Text = VGwGammaM(i).ToString
			Label19.Text = VGwfmk(i).ToString
			Label20.Text = VGwfvk(i).ToString
			Label21.Text = VGwfvhkk(i).ToString
			Label22.Text = VGwfc0k(i).ToString
			Label23.Text = VGwE(i).ToString
			Label24.Text = VGwE90(i).ToString
			Label25.Text = VGwE005(i).ToString
			Label26.Text = VGwG005(i).ToString
			Label27.Text = VGwG90(i).ToString
			Label28.Text = VGwBmin(i).ToString
			Label29.Text = VGwBSprung(i).ToString
			Label30.Text = VGwBAnz(i).ToString
			
			Label101.Text = VGwHmin(i).ToString()
			Label102.Text = VGwLam(i).ToString
			Label103.Text = VGwHmax(i).ToString()
			
			i = 10
			
			Label44.Text = vGwBez(i).ToString
			Label43.Text = VGwGammaM(i).ToString
			Label42.Text = VGwfmk(i).ToString
			Label41.Text = VGwfvk(i).ToString
			Label40.Text = VGwfvhkk(i).ToString
			Label39.Text = VGwfc0k(i).ToString
			Label38.Text = VGwE(i).ToString
			Label37.Text = VGwE90(i).ToString
			Label36.Text = VGwE005(i).ToString
			Label35.Text = VGwG005(i).ToString
			Label34.Text = VGwG90(i).ToString
			Label33.Text = VGwBmin(i).ToString
			Label32.Text = VGwBSprung(i).ToString
			Label31.Text = VGwBAnz(i).ToString
			
			Label104.Text = VGwHmin(i).ToString()
			Label105.Text = VGwLam(i).ToString
			Label106.Text = VGwHmax(i).ToString()
			
			i = 12
			
			Label58.Text = vGwBez(i).ToString
			Label57.Text = VGwGammaM(i).ToString
			Label56.Text = VGwfmk(i).ToString
			Label55.Text = VGwfvk(i).ToString
			Label54.Text = VGwfvhkk(i).ToString
			Label53.Text = VGwfc0k(i).ToString
			Label52.Text = VGwE(i).ToString
			Label51.Text = VGwE90(i).ToString
			Label50.Text = VGwE005(i).ToString
			Label49.Text = VGwG005(i).ToString
			Label48.Text = VGwG90(i).ToString
			Label47.Text = VGwBmin(i).ToString
			Label46.Text = VGwBSprung(i).ToString
			Label45.Text = VGwBAnz(i).ToString
			
			Label107.Text = VGwHmin(i).ToString()
			Label108.Text = VGwLam(i).ToString
			Label109.Text = VGwHmax(i).ToString()
			
			i = 13
			
			Label72.Text = vGwBez(i).ToString
			Label71.Text = VGwGammaM(i).ToString
			Label70.Text = VGwfmk(i).ToString
			Label69.Text = VGwfvk(i).ToString
			Label68.Text = VGwfvhkk(i).ToString
			Label67.Text = VGwfc0k(i).ToString
			Label66.Text = VGwE(i).ToString
			Label65.Text = VGwE90(i).ToString
			Label64.Text = VGwE005(i).ToString
			Label63.Text = VGwG005(i).ToString
			Label62.Text = VGwG90(i).ToString
			Label61.Text = VGwBmin(i).ToString
			Label60.Text = VGwBSprung(i).ToString
			Label59.Text = VGwBAnz(i).ToString
			
			Label110.Text = VGwHmin(i).ToString()
			Label111.Text = VGwLam(i).ToString
			Label112.Text = VGwHmax(i).ToString()
			
		End If

		' Shows the norm's display name. A vNorm value other than these four matches no case and
		' leaves Label16 with whatever text it already had.
		Select Case vNorm
			Case "SIA"
				Label16.Text = "SIA"
			Case "EN_D"
				Label16.Text = "EN NA D"
			Case "EN_UK"
				Label16.Text = "EN NA UK"
			Case "EN_F"
				Label16.Text = "EN NA F"
		End Select
		
	End Sub

	''' <summary>
	''' All table filling happens in Form30_Activated; the load event does no work.
	''' </summary>
	Private Sub Form30_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

	End Sub
	
End Class
