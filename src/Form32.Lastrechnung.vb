' Recalculates the load table on this form and keeps its option and checkbox controls in step.
' Lastrechnung reads rows 51 to 55, row 61 and Text1, writes one product and one scaled result per
' row, then totals both columns into Label56(1) and Label62(1). The four option handlers make one
' of rows 53, 54, 55 and 61 the chosen row, record it in vLeiteinwauswahl and rerun Lastfaktor for
' indices 3 to 6. Combo53 sets vKledNutzlast from vNorm and the combo index before rerunning
' Lastfaktor(3). LastfaktorEigenAufLast maps vNorm, a case name and Nachweis to a factor. All
' handlers return at once while IsInitializing is set.
Option Strict Off
Option Explicit On
Imports Microsoft.VisualBasic.Compatibility
Partial Friend Class Form32
	Inherits System.Windows.Forms.Form
	
	''' <summary>
	''' Each row's result uses the product just written for that row, so the two blocks of a row
	''' must stay in this order, and the totals at the end must come after every row. Non-numeric
	''' input writes a formatted zero instead of throwing, so the totals can always be parsed.
	''' </summary>
	Private Sub Lastrechnung()
		' Label(7) is Label(3) times Text(2), rounded to 2 decimals; for example 2.5 and 4 give
		' 10.00.
		If IsNumeric(Label51(3).Text) And IsNumeric(Text51(2).Text) Then
			Label51(7).Text = FormatNumber(CDbl(Label51(3).Text) * CDbl(Text51(2).Text), 2, , , TriState.True)
		Else
			Label51(7).Text = FormatNumber(0, 2, , , TriState.True)
		End If
		' The result is read back from the already formatted Label(7), so it uses the 2-decimal
		' rounded value. Label(7) is parsed without its own check because it was just written as a
		' number. Continuing the example with Text51(1) = 6 gives 6 * 4 * 10 / 1000 = 0.240.
		If IsNumeric(Text51(1).Text) And IsNumeric(Text51(2).Text) Then
			Label51(9).Text = FormatNumber(CDbl(Text51(1).Text) * CDbl(Text51(2).Text) * CDbl(Label51(7).Text) / 1000#, 3, , , TriState.True)
		Else
			Label51(9).Text = FormatNumber(0, 3, , , TriState.True)
		End If
		If IsNumeric(Label52(3).Text) And IsNumeric(Text52(2).Text) Then
			Label52(7).Text = FormatNumber(CDbl(Label52(3).Text) * CDbl(Text52(2).Text), 2, , , TriState.True)
		Else
			Label52(7).Text = FormatNumber(0, 2, , , TriState.True)
		End If
		If IsNumeric(Text52(1).Text) And IsNumeric(Text52(2).Text) Then
			Label52(9).Text = FormatNumber(CDbl(Text52(1).Text) * CDbl(Text52(2).Text) * CDbl(Label52(7).Text) / 1000#, 3, , , TriState.True)
		Else
			Label52(9).Text = FormatNumber(0, 3, , , TriState.True)
		End If
		If IsNumeric(Label53(3).Text) And IsNumeric(Text53(2).Text) Then
			Label53(7).Text = FormatNumber(CDbl(Label53(3).Text) * CDbl(Text53(2).Text), 2, , , TriState.True)
		Else
			Label53(7).Text = FormatNumber(0, 2, , , TriState.True)
		End If
		If IsNumeric(Text53(1).Text) And IsNumeric(Text53(2).Text) Then
			Label53(9).Text = FormatNumber(CDbl(Text53(1).Text) * CDbl(Text53(2).Text) * CDbl(Label53(7).Text) / 1000#, 3, , , TriState.True)
		Else
			Label53(9).Text = FormatNumber(0, 3, , , TriState.True)
		End If
		If IsNumeric(Label54(3).Text) And IsNumeric(Text54(2).Text) Then
			Label54(7).Text = FormatNumber(CDbl(Label54(3).Text) * CDbl(Text54(2).Text), 2, , , TriState.True)
		Else
			Label54(7).Text = FormatNumber(0, 2, , , TriState.True)
		End If
		If IsNumeric(Text54(1).Text) And IsNumeric(Text54(2).Text) Then
			Label54(9).Text = FormatNumber(CDbl(Text54(1).Text) * CDbl(Text54(2).Text) * CDbl(Label54(7).Text) / 1000#, 3, , , TriState.True)
		Else
			Label54(9).Text = FormatNumber(0, 3, , , TriState.True)
		End If
		If IsNumeric(Label55(3).Text) And IsNumeric(Text55(2).Text) Then
			Label55(7).Text = FormatNumber(CDbl(Label55(3).Text) * CDbl(Text55(2).Text), 2, , , TriState.True)
		Else
			Label55(7).Text = FormatNumber(0, 2, , , TriState.True)
		End If
		If IsNumeric(Text55(1).Text) And IsNumeric(Text55(2).Text) Then
			Label55(9).Text = FormatNumber(CDbl(Text55(1).Text) * CDbl(Text55(2).Text) * CDbl(Label55(7).Text) / 1000#, 3, , , TriState.True)
		Else
			Label55(9).Text = FormatNumber(0, 3, , , TriState.True)
		End If
		' Row 61 has no column-7 product and also needs Text1. Text1 enters squared: Label61(3) =
		' 2, Text61(2) = 3 and Text1 = 5 give 2 * 3 * 25 / 8 = 18.750.
		If IsNumeric(Label61(3).Text) And IsNumeric(Text61(2).Text) And IsNumeric(Text1.Text) Then
			Label61(9).Text = FormatNumber(CDbl(Label61(3).Text) * CDbl(Text61(2).Text) * CDbl(Text1.Text) * CDbl(Text1.Text) / 8#, 3, , , TriState.True)
		Else
			Label61(9).Text = FormatNumber(0, 3, , , TriState.True)
		End If
		' The column-7 total covers only rows 51 to 55, because row 61 has no such value.
		Label56(1).Text = FormatNumber(CDbl(Label51(7).Text) + CDbl(Label52(7).Text) + CDbl(Label53(7).Text) + CDbl(Label54(7).Text) + CDbl(Label55(7).Text), 2, , , TriState.True)
		' The column-9 total adds row 61 to the five row results, again parsed back from their
		' formatted texts.
		Label62(1).Text = FormatNumber(CDbl(Label51(9).Text) + CDbl(Label52(9).Text) + CDbl(Label53(9).Text) + CDbl(Label54(9).Text) + CDbl(Label55(9).Text) + CDbl(Label61(9).Text), 3, , , TriState.True)
	End Sub
	
    ''' <summary>
    ''' Chooses vKledNutzlast from the norm and the selected index, then reruns Lastfaktor(3) so row
    ''' 53 picks up the new value.
    ''' </summary>
    Private Sub Combo53_SelectedIndexChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Combo53.SelectedIndexChanged
        If IsInitializing Then Exit Sub

        Select Case vNorm
            ' For SIA, and for any other vNorm, vKledNutzlast keeps its current value.
            Case "SIA"
            ' Each EN variant starts from 3 and only the listed indexes change it; for example
            ' EN_D with index 16 gives 2, and index 7 gives 4.
            Case "EN_D"
                vKledNutzlast = 3
                Select Case Combo53.SelectedIndex
                    Case 6, 7, 8, 9, 10, 11, 18, 19, 20, 21, 22
                        vKledNutzlast = 4
                    Case 15, 16, 17
                        vKledNutzlast = 2
                End Select
            Case "EN_UK"
                vKledNutzlast = 3
                Select Case Combo53.SelectedIndex
                    Case 29, 30, 31, 32, 33, 34, 35, 36, 37
                        vKledNutzlast = 2
                    Case 38
                        vKledNutzlast = 4
                End Select
            Case "EN_F"
                vKledNutzlast = 3
                Select Case Combo53.SelectedIndex
                    Case 11, 12
                        vKledNutzlast = 2
                    Case 13
                        vKledNutzlast = 4
                End Select
        End Select

        ' Focus moves back to the first input of row 53 after the recalculation.
        Lastfaktor(3)
        Text53(0).Focus()
    End Sub

    ''' <summary>
    ''' Makes row 53 the chosen row among 53, 54, 55 and 61, so its own companion checkbox is hidden
    ''' and cleared.
    ''' </summary>
    Private Sub Option53_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Option53.CheckedChanged
        If IsInitializing Then Exit Sub

        ' Clearing another option below raises that option's handler too, but its sender is then
        ' unchecked, so only the newly checked option does the work and the Lastfaktor calls run
        ' once per change.
        If CType(eventSender, System.Windows.Forms.RadioButton).Checked Then
            If Option53.Checked Then
                Check531.CheckState = System.Windows.Forms.CheckState.Unchecked
                Check531.Visible = False
                ' CheckState 1 is Checked. Each other row that is ticked gets its companion
                ' checkbox shown and ticked, and its option cleared.
                If Check54.CheckState = 1 Then
                    Check541.Visible = True
                    Check541.CheckState = 1
                    Option54.Checked = False
                End If
                If Check55.CheckState = 1 Then
                    Check551.Visible = True
                    Check551.CheckState = 1
                    Option55.Checked = False
                End If
                If Check61.CheckState = 1 Then
                    Check611.Visible = True
                    Check611.CheckState = 1
                    Option61.Checked = False
                End If
                ' vLeiteinwauswahl records the chosen row: 1 for 53, 2 for 54, 3 for 55, 4 for 61.
                vLeiteinwauswahl = 1
            End If
            ' All four rows are recalculated, since the change affects the chosen row and the rows
            ' it released.
            Lastfaktor(3)
            Lastfaktor(4)
            Lastfaktor(5)
            Lastfaktor(6)
        End If
    End Sub

    ''' <summary>
    ''' Same steps as Option53 with row 54 as the chosen row; vLeiteinwauswahl becomes 2.
    ''' </summary>
    Private Sub Option54_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Option54.CheckedChanged
        If IsInitializing Then Exit Sub

        If CType(eventSender, System.Windows.Forms.RadioButton).Checked Then
            If Option54.Checked Then
                Check541.CheckState = System.Windows.Forms.CheckState.Unchecked
                Check541.Visible = False
                If Check53.CheckState = 1 Then
                    Check531.Visible = True
                    Check531.CheckState = 1
                    Option53.Checked = False
                End If
                If Check55.CheckState = 1 Then
                    Check551.Visible = True
                    Check551.CheckState = 1
                    Option55.Checked = False
                End If
                If Check61.CheckState = 1 Then
                    Check611.Visible = True
                    Check611.CheckState = 1
                    Option61.Checked = False
                End If
                vLeiteinwauswahl = 2
            End If
            Lastfaktor(3)
            Lastfaktor(4)
            Lastfaktor(5)
            Lastfaktor(6)
        End If
    End Sub

    ''' <summary>
    ''' Same steps as Option53 with row 55 as the chosen row; vLeiteinwauswahl becomes 3.
    ''' </summary>
    Private Sub Option55_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Option55.CheckedChanged
        If IsInitializing Then Exit Sub

        If CType(eventSender, System.Windows.Forms.RadioButton).Checked Then
            If Option55.Checked Then
                Check551.CheckState = System.Windows.Forms.CheckState.Unchecked
                Check551.Visible = False
                If Check53.CheckState = 1 Then
                    Check531.Visible = True
                    Check531.CheckState = 1
                    Option53.Checked = False
                End If
                If Check54.CheckState = 1 Then
                    Check541.Visible = True
                    Check541.CheckState = 1
                    Option54.Checked = False
                End If
                If Check61.CheckState = 1 Then
                    Check611.Visible = True
                    Check611.CheckState = 1
                    Option61.Checked = False
                End If
                vLeiteinwauswahl = 3
            End If
            Lastfaktor(3)
            Lastfaktor(4)
            Lastfaktor(5)
            Lastfaktor(6)
        End If
    End Sub

    ''' <summary>
    ''' Same steps as Option53 with row 61 as the chosen row; vLeiteinwauswahl becomes 4.
    ''' </summary>
    Private Sub Option61_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Option61.CheckedChanged
        If IsInitializing Then Exit Sub

        If CType(eventSender, System.Windows.Forms.RadioButton).Checked Then
            If Option61.Checked Then
                Check611.CheckState = System.Windows.Forms.CheckState.Unchecked
                Check611.Visible = False
                If Check53.CheckState = 1 Then
                    Check531.Visible = True
                    Check531.CheckState = 1
                    Option53.Checked = False
                End If
                If Check54.CheckState = 1 Then
                    Check541.Visible = True
                    Check541.CheckState = 1
                    Option54.Checked = False
                End If
                If Check55.CheckState = 1 Then
                    Check551.Visible = True
                    Check551.CheckState = 1
                    Option55.Checked = False
                End If
                vLeiteinwauswahl = 4
            End If
            Lastfaktor(3)
            Lastfaktor(4)
            Lastfaktor(5)
            Lastfaktor(6)
        End If
    End Sub
	
	''' <summary>
	''' Returns the factor for the given case under the current vNorm. Tragsicherheit is 1.35 under
	''' all four norms. FaktorLastfall is only read, although it is passed ByRef.
	''' </summary>
	Public Overloads Function LastfaktorEigenAufLast(ByRef FaktorLastfall As String) As Double
		'Lastfaktor setzen
        Dim Faktor As Double = -1
		' An unknown norm or case name leaves the starting value of -1, so callers get -1 when
		' nothing matches.
		Select Case vNorm
			Case "SIA"
				Select Case FaktorLastfall
					Case "Tragsicherheit"
						Faktor = 1.35
						
					Case "selten"
						Faktor = 1
						
					Case "häufig"
						' Under SIA, häufig depends on Nachweis as well; a Nachweis other than the
						' three listed values returns -1.
						Select Case Nachweis
							Case "duktile Einbauten"
								Faktor = 1
							Case "keine Einbauten"
								Faktor = 0
							Case "Komfort"
								Faktor = 0
						End Select
						
					Case "quasi-ständig"
						Faktor = 1
				End Select
			Case "EN_D"
				Select Case FaktorLastfall
					Case "Tragsicherheit"
						Faktor = 1.35
						
					Case "selten"
                        ' Under EN_D, selten is 1 for spröde Einbauten and 0 for keine Einbauten;
                        ' any other Nachweis returns -1.
                        Select Case Nachweis
                            Case "spröde Einbauten"
                                Faktor = 1
                            Case "keine Einbauten"
                                Faktor = 0
                        End Select

                    Case "häufig"
                        Faktor = 0

                    Case "quasi-ständig"
                        Faktor = 1

                End Select
			Case "EN_UK"
				Select Case FaktorLastfall
					Case "Tragsicherheit"
						Faktor = 1.35
						
					Case "selten"
						Faktor = 1
						
					Case "häufig"
						Faktor = 0
						
					Case "quasi-ständig"
						Faktor = 1
				End Select
			Case "EN_F"
				Select Case FaktorLastfall
					Case "Tragsicherheit"
						Faktor = 1.35
					Case "selten"
						Faktor = 0
					Case "häufig"
						Faktor = 0
					Case "quasi-ständig"
						Faktor = 1
				End Select
		End Select
		' The result is set once, after all the selections, so every path that finds no match ends
		' with -1.
		LastfaktorEigenAufLast = Faktor
	End Function
	
End Class
