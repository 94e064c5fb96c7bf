' Works out the load factors for live load, snow, wind and other actions from the chosen standard
' in vNorm, the load-case string and whether the action is leading or accompanying, and it also
' checks the form's numeric input boxes. The four factor functions share the form-level fields
' vLeiteinw and vBegleiteinw: each one fills them, returns one of them based on Leiteinwirkung,
' and then sets both back to zero. The TextChanged handlers put back the last numeric text when
' the entry is not a number, and they replace an empty box with "0". When vStartupForm is 0 they
' then recalculate through Linienlast, sometimes Lastfaktor, and finally Lastrechnung.
Option Strict Off
Option Explicit On
Partial Friend Class Form32
	Inherits System.Windows.Forms.Form
	
	''' <summary>
	''' Combo53.SelectedIndex picks the live-load category, and each standard maps its own index
	''' ranges onto the factors. If a load case or standard matches no branch, the function returns
	''' whatever the shared fields held on entry. Because the function has no declared type and
	''' Option Strict is Off, it returns Object.
	''' </summary>
	Public Function LastfaktorNutzlast(ByRef Leiteinwirkung As Boolean, ByRef FaktorLastfall As String) 'Kombinationsbeiwert Nutzlast für denselben Lastfall
		
		' For the ultimate limit state the leading factor is 1.5. For the EN standards the
		' accompanying factor already includes that 1.5, so 1.5 * 0.7 gives 1.05, while SIA keeps
		' the bare 0.7.
		If FaktorLastfall = "Tragsicherheit" Then
			Select Case vNorm
				Case "SIA"
					vLeiteinw = 1.5
					' An index outside the listed cases leaves vBegleiteinw unchanged, and that
					' includes -1 when no category is selected.
					Select Case Combo53.SelectedIndex
						Case 0 To 7
							vBegleiteinw = 0.7
						Case 8
							vBegleiteinw = 1
						Case 9
							vBegleiteinw = 0
					End Select
				Case "EN_D"
					vLeiteinw = 1.5
					Select Case Combo53.SelectedIndex
						Case 0 To 14, 19 To 22
							vBegleiteinw = 1.5 * 0.7
						Case 15 To 17
							vBegleiteinw = 1.5
						Case 18
							vBegleiteinw = 0
					End Select
				Case "EN_UK"
					vLeiteinw = 1.5
					' The If/ElseIf thresholds cover every index. Index 30 falls in 29–37 and gets
					' 1.5, index 38 or higher gets 0, and -1 falls into the first branch and gets
					' 1.05.
					If Combo53.SelectedIndex < 29 Then
						vBegleiteinw = 1.5 * 0.7
					ElseIf Combo53.SelectedIndex < 38 Then
						vBegleiteinw = 1.5
					Else
						vBegleiteinw = 0
					End If
				Case "EN_F"
					vLeiteinw = 1.5
					' EN_F uses the same threshold pattern: below 11 gives 1.05, 11–12 gives 1.5,
					' and 13 or higher gives 0.
					If Combo53.SelectedIndex < 11 Then
						vBegleiteinw = 1.5 * 0.7
					ElseIf Combo53.SelectedIndex < 13 Then
						vBegleiteinw = 1.5
					Else
						vBegleiteinw = 0
					End If
			End Select
		End If
		
		' The rare case follows the ultimate-limit-state table without the 1.5 multiplier, so the
		' leading factor becomes 1 and the accompanying factors become 0.7, 1 or 0.
		If FaktorLastfall = "selten" Then
			Select Case vNorm
				Case "SIA"
					vLeiteinw = 1
					Select Case Combo53.SelectedIndex
						Case 0 To 7
							vBegleiteinw = 0.7
						Case 8
							vBegleiteinw = 1
						Case 9
							vBegleiteinw = 0
					End Select
				Case "EN_D"
					vLeiteinw = 1
					Select Case Combo53.SelectedIndex
						Case 0 To 14, 19 To 22
							vBegleiteinw = 0.7
						Case 15 To 17
							vBegleiteinw = 1
						Case 18
							vBegleiteinw = 0
					End Select
				Case "EN_UK"
					vLeiteinw = 1
					If Combo53.SelectedIndex < 29 Then
						vBegleiteinw = 0.7
					ElseIf Combo53.SelectedIndex < 38 Then
						vBegleiteinw = 1
					Else
						vBegleiteinw = 0
					End If
				Case "EN_F"
					vLeiteinw = 1
					If Combo53.SelectedIndex < 11 Then
						vBegleiteinw = 0.7
					ElseIf Combo53.SelectedIndex < 13 Then
						vBegleiteinw = 1
					Else
						vBegleiteinw = 0
					End If
			End Select
		End If
		
		If FaktorLastfall = "häufig" Then
			' These values are set before the standard lookup, so an unknown standard or an
			' unlisted category index still returns 0.5 or 0.3.
			vLeiteinw = 0.5
			vBegleiteinw = 0.3
			Select Case vNorm
				Case "SIA"
					Select Case Combo53.SelectedIndex
						Case 0 To 3
							vLeiteinw = 0.5
							vBegleiteinw = 0.3
						Case 4 To 7
							vLeiteinw = 0.7
							vBegleiteinw = 0.6
						Case 8
							vLeiteinw = 0.9
							vBegleiteinw = 0.8
						Case 9
							vLeiteinw = 0
							vBegleiteinw = 0
					End Select
				Case "EN_D"
					Select Case Combo53.SelectedIndex
						Case 0 To 5, 19 To 22
							vLeiteinw = 0.5
							vBegleiteinw = 0.3
						Case 6 To 14
							vLeiteinw = 0.7
							vBegleiteinw = 0.6
						Case 15 To 17
							vLeiteinw = 0.9
							vBegleiteinw = 0.8
						Case 18
							vLeiteinw = 0
							vBegleiteinw = 0
					End Select
				Case "EN_UK"
					Select Case Combo53.SelectedIndex
						Case 0 To 8
							vLeiteinw = 0.5
							vBegleiteinw = 0.3
						Case 9 To 28
							vLeiteinw = 0.7
							vBegleiteinw = 0.6
						Case 29 To 37
							vLeiteinw = 0.9
							vBegleiteinw = 0.8
						Case 38
							vLeiteinw = 0
							vBegleiteinw = 0
					End Select
				Case "EN_F"
					Select Case Combo53.SelectedIndex
						Case 0 To 3
							vLeiteinw = 0.5
							vBegleiteinw = 0.3
						Case 4 To 10
							vLeiteinw = 0.7
							vBegleiteinw = 0.6
						Case 11, 12
							vLeiteinw = 0.9
							vBegleiteinw = 0.8
						Case 13
							vLeiteinw = 0
							vBegleiteinw = 0
					End Select
			End Select
		End If
		
		If FaktorLastfall = "quasi-ständig" Then
			' This load case also starts from preset values. In every listed case the leading and
			' accompanying factors are the same value.
			vLeiteinw = 0.3
			vBegleiteinw = 0.3
			Select Case vNorm
				Case "SIA"
					Select Case Combo53.SelectedIndex
						Case 0 To 3
							vLeiteinw = 0.3
							vBegleiteinw = 0.3
						Case 4 To 7
							vLeiteinw = 0.6
							vBegleiteinw = 0.6
						Case 8
							vLeiteinw = 0.8
							vBegleiteinw = 0.8
						Case 9
							vLeiteinw = 0
							vBegleiteinw = 0
					End Select
				Case "EN_D"
					Select Case Combo53.SelectedIndex
						Case 0 To 5, 19 To 22
							vLeiteinw = 0.3
							vBegleiteinw = 0.3
						Case 6 To 14
							vLeiteinw = 0.6
							vBegleiteinw = 0.6
						Case 15 To 17
							vLeiteinw = 0.8
							vBegleiteinw = 0.8
						Case 18
							vLeiteinw = 0
							vBegleiteinw = 0
					End Select
				Case "EN_UK"
					Select Case Combo53.SelectedIndex
						Case 0 To 8
							vLeiteinw = 0.3
							vBegleiteinw = 0.3
						Case 9 To 28
							vLeiteinw = 0.6
							vBegleiteinw = 0.6
						Case 29 To 37
							vLeiteinw = 0.8
							vBegleiteinw = 0.8
						Case 38
							vLeiteinw = 0
							vBegleiteinw = 0
					End Select
				Case "EN_F"
					Select Case Combo53.SelectedIndex
						Case 0 To 3
							vLeiteinw = 0.3
							vBegleiteinw = 0.3
						Case 4 To 10
							vLeiteinw = 0.6
							vBegleiteinw = 0.6
						Case 11, 12
							vLeiteinw = 0.8
							vBegleiteinw = 0.8
						Case 13
							vLeiteinw = 0
							vBegleiteinw = 0
					End Select
			End Select
		End If
		
		' Leiteinwirkung chooses which of the two values comes back, so a caller needs two calls
		' to get both factors.
		If Leiteinwirkung = True Then
			LastfaktorNutzlast = vLeiteinw
		Else
			LastfaktorNutzlast = vBegleiteinw
		End If
		
		' Both fields are reset so the next factor function does not carry these values over in a
		' branch it leaves unset.
		vLeiteinw = 0
		vBegleiteinw = 0
		
	End Function
	''' <summary>
	''' The snow factors depend on the number in Text54(3). If that box is not numeric, its text is
	''' overwritten with "0" here, which changes the visible input.
	''' </summary>
	Public Function LastfaktorSchnee(ByRef Leiteinwirkung As Boolean, ByRef FaktorLastfall As String) 'Lastfaktor für Schnee
		If Not IsNumeric((Text54(3).Text)) Then
			Text54(3).Text = CStr(0)
		End If
		
		' A value of zero or less sets both factors to 0 and skips the SIA formulas below, which
		' divide by this value.
		If CDbl(Text54(3).Text) > 0 Then
			Select Case vNorm
				Case "SIA"
					Select Case FaktorLastfall
						Case "Tragsicherheit"
							vLeiteinw = 1.5
							' For SIA the accompanying factor is 1 - 60/value, so 600 gives 0.9. A
							' value of 50 gives -0.2, which the clamp further down turns into 0.
							vBegleiteinw = 1 - 60 / CDbl(Text54(3).Text)
						Case "selten"
							vLeiteinw = 1
							vBegleiteinw = 1 - 60 / CDbl(Text54(3).Text)
						Case "häufig"
							' At 1000 the frequent case gives a leading factor of 1 - 250/1000 =
							' 0.75 and an accompanying factor of 0. At 250 the leading factor
							' comes out as 0.
							vLeiteinw = 1 - 250 / CDbl(Text54(3).Text)
							vBegleiteinw = 1 - 1000 / CDbl(Text54(3).Text)
						Case "quasi-ständig"
							vLeiteinw = 1 - 1000 / CDbl(Text54(3).Text)
							vBegleiteinw = 1 - 1000 / CDbl(Text54(3).Text)
					End Select
				Case "EN_D"
					Select Case FaktorLastfall
						Case "Tragsicherheit"
							vLeiteinw = 1.5
							' The EN rules switch at 1000: values up to and including 1000 take
							' the lower factors, for example 0.75 instead of 1.05.
							If CDbl(Text54(3).Text) <= 1000 Then
								vBegleiteinw = 0.75
							Else
								vBegleiteinw = 1.5 * 0.7
							End If
						Case "selten"
							vLeiteinw = 1
							If CDbl(Text54(3).Text) <= 1000 Then
								vBegleiteinw = 0.5
							Else
								vBegleiteinw = 0.7
							End If
						Case "häufig"
							If CDbl(Text54(3).Text) <= 1000 Then
								vLeiteinw = 0.2
								vBegleiteinw = 0
							Else
								vLeiteinw = 0.5
								vBegleiteinw = 0.2
							End If
						Case "quasi-ständig"
							If CDbl(Text54(3).Text) <= 1000 Then
								vLeiteinw = 0
								vBegleiteinw = 0
							Else
								vLeiteinw = 0.2
								vBegleiteinw = 0.2
							End If
					End Select
				' EN_UK and EN_F use exactly the same snow table as EN_D.
				Case "EN_UK", "EN_F"
					Select Case FaktorLastfall
						Case "Tragsicherheit"
							vLeiteinw = 1.5
							If CDbl(Text54(3).Text) <= 1000 Then
								vBegleiteinw = 0.75
							Else
								vBegleiteinw = 1.5 * 0.7
							End If
						Case "selten"
							vLeiteinw = 1
							If CDbl(Text54(3).Text) <= 1000 Then
								vBegleiteinw = 0.5
							Else
								vBegleiteinw = 0.7
							End If
						Case "häufig"
							If CDbl(Text54(3).Text) <= 1000 Then
								vLeiteinw = 0.2
								vBegleiteinw = 0
							Else
								vLeiteinw = 0.5
								vBegleiteinw = 0.2
							End If
						Case "quasi-ständig"
							If CDbl(Text54(3).Text) <= 1000 Then
								vLeiteinw = 0
								vBegleiteinw = 0
							Else
								vLeiteinw = 0.2
								vBegleiteinw = 0.2
							End If
					End Select
			End Select
		Else
			vLeiteinw = 0
			vBegleiteinw = 0
		End If
		
		' Negative results from the SIA formulas are raised to 0 before one of them is returned.
		If vLeiteinw < 0 Then
			vLeiteinw = 0
		End If
		
		If vBegleiteinw < 0 Then
			vBegleiteinw = 0
		End If
		
		If Leiteinwirkung = True Then
			LastfaktorSchnee = vLeiteinw
		Else
			LastfaktorSchnee = vBegleiteinw
		End If
		
		vLeiteinw = 0
		vBegleiteinw = 0
		
	End Function
	
	''' <summary>
	''' Other actions ignore the category and the snow value. Any load case except "Tragsicherheit"
	''' gives 1 for both factors. In the ultimate limit state SIA gives an accompanying factor of 1,
	''' whereas the EN standards give 1.5.
	''' </summary>
	Public Function LastfaktorAndere(ByRef Leiteinwirkung As Boolean, ByRef FaktorLastfall As String) 'Lastfaktoren von anderen Einwirkungen
		
		Select Case vNorm
			Case "SIA"
				If FaktorLastfall = "Tragsicherheit" Then
					vLeiteinw = 1.5
					vBegleiteinw = 1
				Else
					vLeiteinw = 1
					vBegleiteinw = 1
				End If
			Case "EN_D", "EN_UK", "EN_F"
				If FaktorLastfall = "Tragsicherheit" Then
					vLeiteinw = 1.5
					vBegleiteinw = 1.5
				Else
					vLeiteinw = 1
					vBegleiteinw = 1
				End If
		End Select
		
		If Leiteinwirkung = True Then
			LastfaktorAndere = vLeiteinw
		Else
			LastfaktorAndere = vBegleiteinw
		End If
		
		vLeiteinw = 0
		vBegleiteinw = 0
	End Function
	
	''' <summary>
	''' Wind factors are fixed for each standard and load case. EN_D and EN_F share one table, in
	''' which 1.5 * 0.6 gives 0.9, and EN_UK uses 0.75 and 0.5 instead.
	''' </summary>
	Public Function LastfaktorWind(ByRef Leiteinwirkung As Boolean, ByRef FaktorLastfall As String) 'Lastfaktor für Wind
	
		Select Case vNorm
			Case "SIA"
				Select Case FaktorLastfall
					Case "Tragsicherheit"
						vLeiteinw = 1.5
						vBegleiteinw = 0.6
					Case "selten"
						vLeiteinw = 1
						vBegleiteinw = 0.6
					Case "häufig"
						vLeiteinw = 0.5
						vBegleiteinw = 0
					Case "quasi-ständig"
						vLeiteinw = 0
						vBegleiteinw = 0
				End Select
			Case "EN_D", "EN_F"
				Select Case FaktorLastfall
					Case "Tragsicherheit"
						vLeiteinw = 1.5
						vBegleiteinw = 1.5 * 0.6
					Case "selten"
						vLeiteinw = 1
						vBegleiteinw = 0.6
					Case "häufig"
						vLeiteinw = 0.2
						vBegleiteinw = 0
					Case "quasi-ständig"
						vLeiteinw = 0
						vBegleiteinw = 0
				End Select
			Case "EN_UK"
				Select Case FaktorLastfall
					Case "Tragsicherheit"
						vLeiteinw = 1.5
						vBegleiteinw = 0.75
					Case "selten"
						vLeiteinw = 1
						vBegleiteinw = 0.5
					Case "häufig"
						vLeiteinw = 0.2
						vBegleiteinw = 0
					Case "quasi-ständig"
						vLeiteinw = 0
						vBegleiteinw = 0
				End Select
		End Select
		
		If vLeiteinw < 0 Then
			vLeiteinw = 0
		End If
		
		If vBegleiteinw < 0 Then
			vBegleiteinw = 0
		End If
		
		If Leiteinwirkung = True Then
			LastfaktorWind = vLeiteinw
		Else
			LastfaktorWind = vBegleiteinw
		End If
		
		vLeiteinw = 0
		vBegleiteinw = 0
		
	End Function
	
	Private Sub Text1_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Text1.TextChanged
		If IsInitializing Then Exit Sub
		' The handler writes to Text1.Text, which fires TextChanged again. This static flag makes
		' that nested call return at once, so the check runs only once per edit.
		Static bc As Boolean
		If bc Then Exit Sub
		bc = True
		' This holds the last numeric text so a non-numeric entry can be reverted. It keeps the
		' box's text at the end of each pass, so a reverted entry gets back the previous number.
		Static bd As String
		If Len(Text1.Text) = 0 Or IsNumeric(Text1.Text) Then
			bd = Text1.Text
		Else
			Text1.Text = bd
		End If
		' An empty box becomes "0" with that character selected, so the next key the user types
		' replaces it.
		If Len(Text1.Text) = 0 Then
			Text1.Text = "0"
			Text1.SelectionStart = 0
			Text1.SelectionLength = 1
		End If
		bc = False
		bd = Text1.Text
		' The recalculation is skipped while vStartupForm is not 0.
		If vStartupForm = 0 Then
			Linienlast()
			Lastrechnung()
		End If
	End Sub
	
	''' <summary>
	''' Text2 is checked the same way as Text1, but it triggers no recalculation.
	''' </summary>
	Private Sub Text2_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Text2.TextChanged
		If IsInitializing Then Exit Sub
		Static be As Boolean
		If be Then Exit Sub
		be = True
		Static bf As String
		If Len(Text2.Text) = 0 Or IsNumeric(Text2.Text) Then
			bf = Text2.Text
		Else
			Text2.Text = bf
		End If
		If Len(Text2.Text) = 0 Then
			Text2.Text = "0"
			Text2.SelectionStart = 0
			Text2.SelectionLength = 1
		End If
		be = False
		bf = Text2.Text
	End Sub
	
	''' <summary>
	''' Text3 is checked the same way, and it also triggers no recalculation.
	''' </summary>
	Private Sub Text3_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Text3.TextChanged
		If IsInitializing Then Exit Sub
		Static bg As Boolean
		If bg Then Exit Sub
		bg = True
		Static bh As String
		If Len(Text3.Text) = 0 Or IsNumeric(Text3.Text) Then
			bh = Text3.Text
		Else
			Text3.Text = bh
		End If
		If Len(Text3.Text) = 0 Then
			Text3.Text = "0"
			Text3.SelectionStart = 0
			Text3.SelectionLength = 1
		End If
		bg = False
		bh = Text3.Text
	End Sub
	
	''' <summary>
	''' Text4 is checked the same way as Text1 and triggers the same recalculation.
	''' </summary>
	Private Sub Text4_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Text4.TextChanged
		If IsInitializing Then Exit Sub
		Static bi As Boolean
		If bi Then Exit Sub
		bi = True
		Static bj As String
		If Len(Text4.Text) = 0 Or IsNumeric(Text4.Text) Then
			bj = Text4.Text
		Else
			Text4.Text = bj
		End If
		If Len(Text4.Text) = 0 Then
			Text4.Text = "0"
			Text4.SelectionStart = 0
			Text4.SelectionLength = 1
		End If
		bi = False
		bj = Text4.Text
		If vStartupForm = 0 Then
			Linienlast()
			Lastrechnung()
		End If
	End Sub
	
	Private Sub Text51_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Text51.TextChanged
		If IsInitializing Then Exit Sub
		' Index picks which box of the control array raised the event. It also selects that box's
		' slot in the saved-text array, whose bounds 0 to 2 match the three boxes.
		Dim Index As Short = Text51.GetIndex(eventSender)
		' The guard flag is shared by every box in the Text51 array; the saved text is kept per box.
		Static bk As Boolean
		If bk Then Exit Sub
		bk = True
		Static bl(2) As String
		If Len(Text51(Index).Text) = 0 Or IsNumeric(Text51(Index).Text) Then
			bl(Index) = Text51(Index).Text
		Else
			Text51(Index).Text = bl(Index)
		End If
		If Len(Text51(Index).Text) = 0 Then
			Text51(Index).Text = "0"
			Text51(Index).SelectionStart = 0
			Text51(Index).SelectionLength = 1
		End If
		bk = False
		bl(Index) = Text51(Index).Text
		If vStartupForm = 0 Then
			Linienlast()
			' Only boxes 0 and 1 refresh the factors. Text51 passes 1, Text52 passes 2 and Text53
			' passes 3 to Lastfaktor, and box 2 goes straight to Lastrechnung.
			If Index <> 2 Then
				Lastfaktor(1)
			End If
			Lastrechnung()
		End If
	End Sub
	
	''' <summary>
	''' Text52 works like Text51, with its own guard flag and its own saved text for each box.
	''' </summary>
	Private Sub Text52_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Text52.TextChanged
		If IsInitializing Then Exit Sub
		Dim Index As Short = Text52.GetIndex(eventSender)
		Static bm As Boolean
		If bm Then Exit Sub
		bm = True
		Static bn(2) As String
		If Len(Text52(Index).Text) = 0 Or IsNumeric(Text52(Index).Text) Then
			bn(Index) = Text52(Index).Text
		Else
			Text52(Index).Text = bn(Index)
		End If
		If Len(Text52(Index).Text) = 0 Then
			Text52(Index).Text = "0"
			Text52(Index).SelectionStart = 0
			Text52(Index).SelectionLength = 1
		End If
		bm = False
		bn(Index) = Text52(Index).Text
		If vStartupForm = 0 Then
			Linienlast()
			If Index <> 2 Then
				Lastfaktor(2)
			End If
			Lastrechnung()
		End If
	End Sub
	
	Private Sub Text53_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Text53.TextChanged
		If IsInitializing Then Exit Sub
		Dim Index As Short = Text53.GetIndex(eventSender)
		' When Check53 is checked but no live-load category is chosen, the user gets a warning and
		' focus moves to Combo53. The handler then leaves before checking or recalculating
		' anything, because LastfaktorNutzlast needs a selected category.
		If Combo53.SelectedIndex = -1 And Check53.CheckState = CheckState.Checked And vStartupForm = 0 Then
			MessageBox.Show(gRes.GetString("errNutzlastKategorie"), gAppTitle, MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
			Combo53.Focus()
			Exit Sub
		End If
		Static bo As Boolean
		If bo Then Exit Sub
		bo = True
		' As in the other arrays, each of the three Text53 boxes keeps its own last valid text.
		Static bp(2) As String
		If Len(Text53(Index).Text) = 0 Or IsNumeric(Text53(Index).Text) Then
			bp(Index) = Text53(Index).Text
		Else
			Text53(Index).Text = bp(Index)
		End If
		If Len(Text53(Index).Text) = 0 Then
			Text53(Index).Text = "0"
			Text53(Index).SelectionStart = 0
			Text53(Index).SelectionLength = 1
		End If
		bo = False
		bp(Index) = Text53(Index).Text
		If vStartupForm = 0 Then
			Linienlast()
			If Index <> 2 Then
				Lastfaktor(3)
			End If
			Lastrechnung()
		End If
	End Sub
	
End Class
