' Solves a linear system stored as the augmented matrix v(1..n, 1..n+1) by Gaussian elimination
' with complete pivoting, writing the solution into the shared vGammaFaktor and overwriting v.
' Each row is weighted by the reciprocal of its absolute row sum when choosing pivots; column
' swaps are tracked in Index so back substitution stores each unknown at its original position.
Option Strict Off
Option Explicit On
Module Modul9
	
	Sub Gauss(ByRef n As Short, ByRef v(,) As Double)
		
		Dim i, j, k, ks, zs As Short
		Dim x, max As Double
		Dim Index(n) As Short
		Dim Fak(n) As Double
		
		For i = 1 To n Step 1
			Index(i) = i
		Next i
		
		For i = 1 To n Step 1
			x = 0
			For j = 1 To n Step 1
				x = x + System.Math.Abs(v(i, j))
			Next j
			Fak(i) = 1 / x
		Next i
		
		For k = 1 To n - 1 Step 1
			max = Fak(k) * System.Math.Abs(v(k, k))
			'search(max(K))
			ks = k
			zs = k
			
			For i = k To n Step 1
				For j = k To n Step 1
					If Fak(i) * System.Math.Abs(v(i, j)) > max Then
						zs = i
						ks = j
						max = Fak(i) * System.Math.Abs(v(i, j))
					End If
				Next j
			Next i
			
			'exchange(max(K))
			If zs <> k Then
				For j = k To n + 1 Step 1
					x = v(k, j)
					v(k, j) = v(zs, j)
					v(zs, j) = x
				Next j
				x = Fak(k)
				Fak(k) = Fak(zs)
				Fak(zs) = x
			End If
			
			' Swapping columns reorders the unknowns, hence the Index exchange.
			If ks <> k Then
				For i = 1 To n Step 1
					x = v(i, k)
					v(i, k) = v(i, ks)
					v(i, ks) = x
				Next i
				j = Index(k)
				Index(k) = Index(ks)
				Index(ks) = j
			End If
			
			'row(K)
			For i = k + 1 To n Step 1
				x = v(i, k) / v(k, k)
				v(i, k) = 0
				For j = k + 1 To n + 1 Step 1
					v(i, j) = v(i, j) - x * v(k, j)
				Next j
			Next i
		Next k
		
		vGammaFaktor(Index(n)) = v(n, n + 1) / v(n, n)
		
		For i = n - 1 To 1 Step -1
			x = v(i, n + 1)
			For j = i + 1 To n Step 1
				x = x - v(i, j) * vGammaFaktor(Index(j))
			Next j
			vGammaFaktor(Index(i)) = x / v(i, i)
		Next i
		
	End Sub
End Module
