''' <summary>
''' For the index GB, finds the largest absolute DEJ and DEJKrag values and the overall maximum and
''' minimum of M and V. It combines three sources: the per-span values, the M array and the two Krag
''' entries. Each call resets and overwrites the six results, so the input arrays must be filled
''' first.
''' </summary>
Module Modul5

    Sub Bemessungswerte()
        ' Every result starts at zero, so Mmaximal and Vmaximal never fall below 0 and Mminimal
        ' and Vminimal never rise above 0; if every Mmax is -3, Mmaximal stays 0.
        DEJmaximal(GB) = 0
        DEJKragmaximal(GB) = 0
        Mmaximal(GB) = 0
        Mminimal(GB) = 0
        Vmaximal(GB) = 0
        Vminimal(GB) = 0

        Dim i As Short
        For i = 1 To AnzF
            If System.Math.Abs(DEJ(GB, i)) > DEJmaximal(GB) Then DEJmaximal(GB) = System.Math.Abs(DEJ(GB, i))
            If Mmax(GB, i) > Mmaximal(GB) Then Mmaximal(GB) = Mmax(GB, i)
            If Mmin(GB, i) < Mminimal(GB) Then Mminimal(GB) = Mmin(GB, i)
            If Vmax(GB, i) > Vmaximal(GB) Then Vmaximal(GB) = Vmax(GB, i)
            If Vmin(GB, i) < Vminimal(GB) Then Vminimal(GB) = Vmin(GB, i)
        Next

        Dim j As Short
        ' This loop runs one index past the span loops; with AnzF = 3 it reads M(GB, 1) through
        ' M(GB, 4).
        Dim end_j As Short = AnzF + 1
        For j = 1 To end_j
            ' Zero values are skipped, positive ones can only raise the maximum and negative ones
            ' can only lower the minimum.
            If System.Math.Sign(M(GB, j)) = 1 Then
                If M(GB, j) > Mmaximal(GB) Then Mmaximal(GB) = M(GB, j)
            ElseIf System.Math.Sign(M(GB, j)) = -1 Then
                If M(GB, j) < Mminimal(GB) Then Mminimal(GB) = M(GB, j)
            End If
        Next j

        Dim k As Short
        ' There are exactly two Krag entries. DEJKrag has its own maximum, while its moments and
        ' shears join the same extremes as the spans.
        For k = 1 To 2
            If System.Math.Abs(DEJKrag(GB, k)) > DEJKragmaximal(GB) Then DEJKragmaximal(GB) = System.Math.Abs(DEJKrag(GB, k))
            If MmaxKrag(GB, k) > Mmaximal(GB) Then Mmaximal(GB) = MmaxKrag(GB, k)
            If MminKrag(GB, k) < Mminimal(GB) Then Mminimal(GB) = MminKrag(GB, k)
            If VmaxKrag(GB, k) > Vmaximal(GB) Then Vmaximal(GB) = VmaxKrag(GB, k)
            If VminKrag(GB, k) < Vminimal(GB) Then Vminimal(GB) = VminKrag(GB, k)
        Next

    End Sub
End Module
