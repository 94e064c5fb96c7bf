' Shows one row of labels for each index 0 to AnzF, filled from the AV, M, VL and VR values of row
' GB. Command1 makes Form13 visible and closes this form. Command2 hides this form and shows
' Form19, and is only visible when Nachweis is "Tragwiderstand".
Option Strict Off
Option Explicit On
Friend Class Form14
    Inherits System.Windows.Forms.Form
    Private Sub Command1_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command1.Click
        Form13.Visible = True
        Me.Close()
    End Sub

    Private Sub Command2_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command2.Click
        ' Hiding rather than closing keeps this form's instance and its filled labels.
        Me.Visible = False
        Form19.Show()
    End Sub


    Private Sub Form14_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
        Dim i As Short

        ' The loop runs AnzF + 1 times; label index i reads array column i + 1.
        For i = 0 To AnzF
            Label6(i).Visible = True
            Label7(i).Visible = True
            Label9(i).Visible = True
            Label10(i).Visible = True
            Label11(i).Visible = True

            ' Values are shown with two decimals and a leading zero, so 0.5 shows as "0.50".
            Label7(i).Text = FormatNumber(AV(GB, i + 1), 2, , , TriState.True)
            Label9(i).Text = FormatNumber(M(GB, i + 1), 2, , , TriState.True)
            Label10(i).Text = FormatNumber(VL(GB, i + 1), 2, , , TriState.True)
            Label11(i).Text = FormatNumber(VR(GB, i + 1), 2, , , TriState.True)
        Next i

        If Nachweis = "Tragwiderstand" Then
            Command2.Visible = True
        Else
            Command2.Visible = False
        End If

    End Sub
End Class
