' Lets the user pick between two settings of the shared values Kippen and Kipphalt. Option1 sets
' Kippen to 1 and Kipphalt to 0, while Option2 sets Kippen to 0.1 and shows Text1, whose text
' handler keeps Kipphalt in step. Activated restores the radio choice from those shared values.
' Command1 checks them before opening Form13 and closing this form.
Option Strict Off
Option Explicit On

Imports VB = Microsoft.VisualBasic
Friend Class Form16
	
	Dim IsInitializing As Boolean
	
	Private Sub Command1_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command1.Click
		Dim Meldung As Integer
		Dim Fenster As String
		
		' Wenn Kippausschluss, dann Erfragen ob Kippen=Nein
		Fenster = "J" 'anderenfalls liegt Auflagerbedingung vor
		
		' Example: with LKrag(1)=1.5 and LKrag(2)=2, a Yes answer sets Kipphalt to 4.
		If LKrag(1) + LKrag(2) > 0 And Kippen = 1 Then
			Meldung = MessageBox.Show(gRes.GetString("errAuskragendenTraegern"), gAppTitle, MessageBoxButtons.YesNo, MessageBoxIcon.Asterisk)
			If Meldung = vbYes Then
				If LKrag(1) > LKrag(2) Then
					Kipphalt = 2 * LKrag(1)
				Else
					Kipphalt = 2 * LKrag(2)
				End If
				' Setting the text fires Text1_TextChanged, which writes the same number back into
				' Kipphalt.
				Text1.Text = Kipphalt.ToString
				Kippen = 0.1
				' Checking Option2 runs its handler, which sets Kippen to 0.1 again and shows
				' Text1.
				Option2.Checked = True
				Fenster = "N"
			End If
		End If
		
		'    Fehlstellen bereinigen
		If Not IsNumeric(Text1.Text) Then Text1.Text = CStr(0)
		
		'Kipplänge ungleich Null ?
		If Kippen = 0.1 And CDbl(Text1.Text) <= 0 Then
			' Form13 is not opened when Kippen is 0.1 and the length is zero or less.
			MessageBox.Show(gRes.GetString("errKipplaenge"), gAppTitle, MessageBoxButtons.OK, MessageBoxIcon.Hand)
			Fenster = "N"
		End If
		
		If Fenster = "J" Then
			Form13.Show()
			Me.Close()
		End If
	End Sub
	
	Private Sub Form16_Activated(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Activated
		If IsInitializing Then Exit Sub
		If Kippen.ToString = String.Empty Then Kippen = 1
		If Kippen = 1 Then
			Option1.Checked = True
		Else
			Option2.Checked = True
			Text1.Text = Kipphalt.ToString
		End If
	End Sub
	
	Private Sub Option1_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Option1.CheckedChanged
		If IsInitializing Then Exit Sub
		If CType(eventSender, System.Windows.Forms.RadioButton).Checked Then
			If Option1.Checked = True Then
				Kippen = 1
				Kipphalt = 0
				' Text1 is hidden, but its handler still runs and keeps Kipphalt at 0.
				Text1.Text = Kipphalt.ToString
				Text1.Visible = False
			End If
		End If
	End Sub
	
	Private Sub Option2_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Option2.CheckedChanged
		If IsInitializing Then Exit Sub
		If CType(eventSender, System.Windows.Forms.RadioButton).Checked Then
			If Option2.Checked = True Then
				Kippen = 0.1
				Text1.Visible = True
			End If
		End If
	End Sub
	
	Private Sub Text1_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Text1.TextChanged
		If IsInitializing Then Exit Sub
		Dim OldText As String = ""
		
		' Werteingabe <=> Inhalt String Zahl
		If VB.Len(Text1.Text) = 0 Or IsNumeric(Text1.Text) Then
			' Worbereitung
			OldText = Text1.Text
		Else
			' reset
			Text1.Text = OldText
		End If
		
		' Fehlstellen bereinigen
		If VB.Len(Text1.Text) = 0 Then
			Text1.Text = "0"
			' Selecting the "0" lets the next keystroke replace it.
			Text1.SelectionStart = 0
			Text1.SelectionLength = 1
		End If
		If Not IsNumeric(Text1.Text) Then Text1.Text = CStr(0)
		Kipphalt = CDbl(Text1.Text)
	End Sub
	
	Private Sub Form16_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

	End Sub
End Class
