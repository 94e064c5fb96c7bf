Imports System
Imports System.Windows.Forms

Public Class TextBoxNumeric
    Inherits System.Windows.Forms.TextBox


    'Constructor
    Public Sub New()
        'initialize the user defined component
        InitializeComponent()
    End Sub


    ''' <summary>
    ''' Only keystrokes are filtered here; pasted text and a second separator pass, so
    ''' Validating checks the whole entry.
    ''' </summary>
    Private Sub tcxTextBoxNumeric_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Me.KeyPress
        ' allow digits
        ' allow the decimal separator
        ' allow backspace

        If Not Char.IsDigit(e.KeyChar) AndAlso _
               (e.KeyChar.ToString <> pDecimalSeparator) AndAlso _
              (Asc(e.KeyChar) <> 8) Then
            ' the user pressed some character other than a digit, backspace or the decimal separator
            If (e.KeyChar.ToString = ",") AndAlso (pDecimalSeparator = ".") Then
                ' a comma is converted to the decimal separator
                e.KeyChar = CChar(pDecimalSeparator)
            ElseIf (e.KeyChar.ToString = ".") AndAlso (pDecimalSeparator = ",") Then
                ' a point is converted to the decimal separator
                e.KeyChar = CChar(pDecimalSeparator)
            Else
                e.Handled = True ' then it cancels the character input.
            End If
        End If
    End Sub

    Private Sub tcxTextBoxNumeric_Validating(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles Me.Validating
        ' An empty box is not checked and may be left.
        If Me.Text > "" Then
            Try
                ' CDec is called only for its exception: text that does not convert under the
                ' current culture throws and is caught below.
                If CDec(Me.Text) = 0 Then
                End If
            Catch
                MessageBox.Show(gRes.GetString("errNumeingabe"))
                ' Cancelling keeps the focus in the box until the entry converts.
                e.Cancel = True
            End Try
        End If
    End Sub
End Class
