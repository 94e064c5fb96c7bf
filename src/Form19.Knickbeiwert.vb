' Computes a reduction factor from relative slenderness, with the imperfection value picked by BSH
' and the formula applied only for the listed vNorm codes, capped at 1.
Partial Friend Class Form19
    Inherits Form

    Public Function Knickbeiwert(ByRef vSchlankRel As Double, ByRef BSH As Boolean) As Double
        'Wenn vSchlankRel grösser als 3.3
        'grössere Querschnittabmessungen wählen !

        Knickbeiwert = 1
        If BSH = True Then
            vBetaC = 0.1
        Else
            vBetaC = 0.2
        End If
        ' ByRef, so the caller's value is raised too; at 0.3, phi is 0.545 and the factor is
        ' exactly 1.
        If (vSchlankRel < 0.3) Then vSchlankRel = 0.3
        Dim vPhiC As Double

        ' Any other vNorm leaves the factor at 1.
        Select Case vNorm
            Case "SIA"
                vPhiC = 0.5 * (1 + (vBetaC * ((vSchlankRel) - 0.3)) + (vSchlankRel ^ 2))
                Knickbeiwert = 1 / (vPhiC + (vPhiC ^ 2 - vSchlankRel ^ 2) ^ 0.5)
            Case "EN_D", "EN_UK", "EN_F"
                vPhiC = 0.5 * (1 + (vBetaC * ((vSchlankRel) - 0.3)) + (vSchlankRel ^ 2))
                Knickbeiwert = 1 / (vPhiC + (vPhiC ^ 2 - vSchlankRel ^ 2) ^ 0.5)
        End Select
        If Knickbeiwert > 1 Then Knickbeiwert = 1
    End Function


End Class
