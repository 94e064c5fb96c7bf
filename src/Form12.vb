' Shows one of five Swiss-wood product descriptions at a time. Each of Command2 to Command6 puts
' its heading in Label1, shows its matching Text1 entry and at most one picture, and disables
' itself while enabling the other four, so the disabled button marks the current choice. Command1
' closes the form and shows Form9 again. Franz switches some captions to French.
Partial Friend Class Form12
	Inherits System.Windows.Forms.Form

	Private Sub Command1_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command1.Click
		' Form9 is referenced only while an instance is still among the open forms, so closing
		' never makes a new default instance of it.
		Me.Close()
		' Form9 hid itself before showing this form.
		If Application.OpenForms.OfType(Of Form9)().Any() Then Form9.Visible = True
	End Sub

	Private Sub Command2_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command2.Click
		' Text1 index i belongs to Command(i+2); for example, Command4 shows only Text1(2).
		Label1.Text = "BSH aus Schweizer Holz"
		Text1(0).Visible = True
		Text1(1).Visible = False
		Text1(2).Visible = False
		Text1(3).Visible = False
		Text1(4).Visible = False
		Image1.Visible = True
		Image2.Visible = False
		Image3.Visible = False
		Image4.Visible = False
		' Disabling the pressed button blocks reselecting the item already shown.
		Command2.Enabled = False
		Command3.Enabled = True
		Command4.Enabled = True
		Command5.Enabled = True
		Command6.Enabled = True
	End Sub

	Private Sub Command3_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command3.Click
		Label1.Text = "SKV aus Schweizer Holz"
		Text1(0).Visible = False
		Text1(1).Visible = True
		Text1(2).Visible = False
		Text1(3).Visible = False
		Text1(4).Visible = False
		Image1.Visible = False
		Image2.Visible = True
		Image3.Visible = False
		Image4.Visible = False
		Command2.Enabled = True
		Command3.Enabled = False
		Command4.Enabled = True
		Command5.Enabled = True
		Command6.Enabled = True
	End Sub

	Private Sub Command4_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command4.Click
		Label1.Text = "MHT/MHP aus Schweizer Holz"
		Text1(0).Visible = False
		Text1(1).Visible = False
		Text1(2).Visible = True
		Text1(3).Visible = False
		Text1(4).Visible = False
		Image1.Visible = False
		Image2.Visible = False
		Image3.Visible = True
		Image4.Visible = False
		Command2.Enabled = True
		Command3.Enabled = True
		Command4.Enabled = False
		Command5.Enabled = True
		Command6.Enabled = True
	End Sub

	Private Sub Command5_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command5.Click
		Label1.Text = "Konstruktionsholz aus Schweizer Holz"
		Text1(0).Visible = False
		Text1(1).Visible = False
		Text1(2).Visible = False
		Text1(3).Visible = True
		Text1(4).Visible = False
		Image1.Visible = False
		Image2.Visible = False
		Image3.Visible = False
		' This item has no picture, so all four images are hidden; Image4 belongs to Command6.
		Image4.Visible = False
		Command2.Enabled = True
		Command3.Enabled = True
		Command4.Enabled = True
		Command5.Enabled = False
		Command6.Enabled = True
	End Sub

	Private Sub Command6_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command6.Click
		Label1.Text = "GFP aus Schweizer Holz"
		Text1(0).Visible = False
		Text1(1).Visible = False
		Text1(2).Visible = False
		Text1(3).Visible = False
		Text1(4).Visible = True
		Image1.Visible = False
		Image2.Visible = False
		Image3.Visible = False
		Image4.Visible = True
		Command2.Enabled = True
		Command3.Enabled = True
		Command4.Enabled = True
		Command5.Enabled = True
		Command6.Enabled = False
	End Sub

	''' <summary>
	''' Only the title, Label1, Command1, Command2 and Command5 are relabelled. The click handlers
	''' still write German headings into Label1, so any selection replaces the French heading.
	''' </summary>
	Public Sub Franz()
		Me.Text = "Information technique"
		Label1.Text = "Bois de construction en bois suisse"
		Command1.Text = "Retour"
		Command2.Text = "BLC"
		Command5.Text = "Bois massif"
	End Sub

	''' <summary>
	''' Empty, so reactivating the form keeps the current selection and visibility.
	''' </summary>
	Private Sub Form12_Activated(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Activated

	End Sub
End Class
