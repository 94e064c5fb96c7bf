' Shows a form where the user edits three text values shared with the rest of the program, picks
' from a list of paired values and sets a print scale, while helpers collect print entries into a
' growing array. On each activation the form shows or hides buttons by the value of vSprache,
' refills List1 when vNorm and vProdukt match, and copies Objekt1 to Objekt3 into the text boxes.
' Editing those boxes writes the text back to the same variables. Both IncrementPrintArray
' overloads take their slot from the one static counter in _Count, so entries from both share one
' numbering. A caller must reset that counter with _Count(True) before filling a new array.
Option Explicit On

Imports VB = Microsoft.VisualBasic
Imports System.Drawing.Printing
Partial Friend Class Form9
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' While True, every handler below returns at once, so setting up the controls cannot trigger
    ''' them.
    ''' </summary>
    Private IsInitializing As Boolean

    Public WithEvents List1 As System.Windows.Forms.ListBox
    Public WithEvents Frame1 As System.Windows.Forms.GroupBox
    Public WithEvents Command4 As System.Windows.Forms.Button
    Public WithEvents Command9 As System.Windows.Forms.Button
    Public WithEvents Command6 As System.Windows.Forms.Button
    Public WithEvents Command5 As System.Windows.Forms.Button
    Public WithEvents Command2 As System.Windows.Forms.Button
    Public WithEvents Text3 As System.Windows.Forms.TextBox
    Public WithEvents Text2 As System.Windows.Forms.TextBox
    Public WithEvents Text1 As System.Windows.Forms.TextBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button

    Private Sub Form9_Activated(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Me.Activated
        If IsInitializing Then Exit Sub

        Dim GewID, Jh As Integer

        ' Case Else covers every value other than "f" and "e". Command5 is changed only in the "e"
        ' branch and otherwise keeps its previous visibility.
        Select Case vSprache
            Case "f" 'Französisch
                Command2.Visible = False
                Command4.Visible = False
                Command6.Visible = True
                Command9.Visible = True
                Button1.Visible = False
                Button2.Visible = False
            Case "e" 'Englisch
                Command2.Visible = False
                Command4.Visible = False
                Command5.Visible = False
                Command6.Visible = False
                Command9.Visible = False
                Button1.Visible = True
                Button2.Visible = True
            Case Else 'Deutsch
                Command2.Visible = True
                Command4.Visible = True
                Command6.Visible = False
                Command9.Visible = False
                Button1.Visible = False
                Button2.Visible = False
        End Select

        If vNorm = "EN_D" Then
            If vProdukt = "S" Then 'Stahldecken
                ' Jh starts at 100 and rises by 20 per pass, so the seven entries pair 100, 120 …
                ' 220 with ahgew(1) to ahgew(7). Str puts a leading space before non-negative
                ' numbers, giving text such as " 100 x …".
                Jh = 100
                ' Clearing first keeps entries from piling up, since Activated runs every time the
                ' form regains focus.
                List1.Items.Clear()
                For GewID = 1 To 7
                    List1.Items.Add(Str(Jh) & " x " & Str(ahgew(GewID)))
                    Jh = Jh + 20
                Next GewID

                ' An eighth entry comes from Form2's two boxes when either of them is non-empty.
                If Form2.Text21.Text <> "" OrElse Form2.Text22.Text <> "" Then
                    List1.Items.Add(Form2.Text21.Text & " x " & Form2.Text22.Text)
                End If
                ' At least seven items exist at this point, so index 0 is valid.
                List1.SelectedIndex = 0
            End If
        Else
            ' When vNorm is "EN_D" but vProdukt is not "S", Frame1 keeps its visibility and List1
            ' is left as it was.
            Frame1.Visible = False
        End If
        ' Setting these texts raises the TextChanged handlers, which write the same values back to
        ' Objekt1 to Objekt3.
        Text1.Text = Objekt1
        Text2.Text = Objekt2
        Text3.Text = Objekt3
    End Sub

    Private Sub Text1_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Text1.TextChanged
        If IsInitializing Then Exit Sub
        ' Each keystroke updates the shared variable at once, so other code sees the edit without
        ' a separate save step.
        Objekt1 = Text1.Text
    End Sub

    Private Sub Text2_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Text2.TextChanged
        If IsInitializing Then Exit Sub
        Objekt2 = Text2.Text
    End Sub

    Private Sub Text3_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Text3.TextChanged
        If IsInitializing Then Exit Sub
        Objekt3 = Text3.Text
    End Sub

    ''' <summary>
    ''' Reads the print scale from TextBox1 into vPrtSizeKorr. Val gives 0 for empty or
    ''' non-numeric text; then the user is asked for a number and False is returned.
    ''' </summary>
    Private Function DruckmassstabLesen() As Boolean
        ' Val reads only the leading number, so "1.5cm" gives 1.5 and "1,5" gives 1. A negative
        ' value passes the zero check.
        vPrtSizeKorr = Val(TextBox1.Text)
        If vPrtSizeKorr = 0 Then
            MessageBox.Show(gRes.GetString("errNumeingabe"), gAppTitle, MessageBoxButtons.OK, MessageBoxIcon.Warning)
            TextBox1.Focus()
            Return False
        End If
        Return True
    End Function

    Private Sub IncrementPrintArray(ByRef rPrintArray() As Zeile, ByVal vText As String, ByVal vFont As System.Drawing.Font, ByVal vTwips As Boolean, ByVal vRelativeStart As Boolean, ByVal vX As Integer, ByVal vY As Integer)
        Dim Index As Integer = _Count(False)
        ' Growth happens in steps. With length 10 and Index 10, ReDim Preserve sets the upper
        ' bound to 110, so later calls skip the resize until Index reaches 111.
        If Not Index < rPrintArray.Length Then ReDim Preserve rPrintArray(Index + 100)
        rPrintArray(Index) = New Zeile(vText, vFont, vTwips, vRelativeStart, vX, vY)
    End Sub

    Private Sub IncrementPrintArray(ByRef rPrintArray() As Zeile, ByVal vPen As System.Drawing.Pen, ByVal vTwips As Boolean, ByVal vRelativeStart As Boolean, ByVal vX1 As Integer, ByVal vY1 As Integer, ByVal vRelativeEnd As Boolean, ByVal vX2 As Integer, ByVal vY2 As Integer)
        ' This uses the same counter as the text overload, so lines and text entries interleave in
        ' call order.
        Dim Index As Integer = _Count(False)
        If Not Index < rPrintArray.Length Then ReDim Preserve rPrintArray(Index + 100)
        rPrintArray(Index) = New Zeile(vPen, vTwips, vRelativeStart, vX1, vY1, vRelativeEnd, vX2, vY2)
    End Sub

    Private Function _Count(Optional ByVal vSet As Boolean = False) As Integer
        ' Static keeps Count across calls and across both overloads. It starts at -1, so the first
        ' increment after a reset yields slot 0.
        Static Count As Integer = -1
        If vSet Then
            ' A reset returns -1, which is not a valid array index.
            Count = -1
        Else
            Count = Count + 1
        End If
        Return Count
    End Function

    Private Sub Form9_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub
End Class
