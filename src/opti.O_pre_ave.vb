' Runs a policy iteration over states 0 to nc. Each pass turns the strategy choices in das into a
' linear system and passes it to Ren. It then reads v and the relative values uu back from that
' system. Every state from 1 to nc-1 then picks the strategy that minimizes cost plus the target's
' value, until no choice changes. Finally ek_ave gets value differences.
Option Strict Off
Option Explicit On

Partial Module opti
	
	Public Sub O_pre_ave(ByRef p As Object, ByVal nc As Object, ByVal strn As Object, ByRef das As Object, ByRef v As Object, ByRef uu As Object, ByRef ek_ave As Object)
		Dim cl(nc) As Integer
		Dim t(nc) As Integer
		Dim je As Boolean
		Dim m, k, i, n As Integer
		Dim sita, hyo, dmin As Double
		Dim mi As Integer
		Dim dn As Integer = nc + 2 * strn - 2
		Dim tl() As Boolean
		Dim line() As Integer
		Dim qq_ave(nc, 1) As Double
		Dim a1(nc, nc), bb(nc, nc), AC(nc, nc), X(nc, nc) As Double
		Dim C(nc) As Double
		Dim bma(nc, nc), y(nc, nc) As Double
		Dim ct As Integer
		' Each row holds strn (cost, target) pairs. Pair 0 stays put at cost 0, and pair s comes
		' from p columns nc+2s-1 and nc+2s; for nc=4, s=1 reads columns 5 and 6.
		Dim AI(nc, 2 * strn - 1) As Double
		Dim AK(nc, nc + 1) As Double
		Dim b(nc - 1, nc) As Double
		
		For n = 0 To nc
			AI(n, 0) = 0
		Next n
		
		For n = 0 To nc
			AI(n, 1) = n
		Next n
		
		For n = 1 To (strn - 1)
			For i = 0 To nc
				AI(i, (2 * n)) = p(i, nc + 2 * n - 1)
				AI(i, ((2 * n) + 1)) = p(i, nc + 2 * n)
			Next i
		Next n
		
		Select Case nc
			
			Case 4
				ReDim tl(nc - 1)
				ReDim line(nc - 1)
				
				For i = 1 To nc - 1
					line(i) = 0
					tl(i) = False
					
					For n = 1 To strn - 1
						line(i) = AI(i, ((2 * n) + 1))
						
						If line(i) >= 0 Then
							tl(i) = True
							t(i) = n
						End If
					Next n
					
					' A state with any nonnegative target gets its stay pair disabled with -1, so
					' the minimization skips strategy 0. t(i) keeps the last valid strategy as a
					' fallback.
					If tl(i) = True Then
						AI(i, 1) = -1
					End If
				Next i
				
			Case 3
				ReDim tl(nc - 1)
				ReDim line(nc - 1)
				
				For i = 1 To nc - 1
					line(i) = 0
					tl(i) = False
					
					For n = 1 To strn - 1
						line(i) = AI(i, ((2 * n) + 1))
						
						If line(i) >= 0 Then
							tl(i) = True
							t(i) = n
						End If
					Next n
					
					If tl(i) = True Then
						AI(i, 1) = -1
					End If
				Next i
				
			Case 2
				ReDim tl(nc - 1)
				ReDim line(nc - 1)
				
				For i = 1 To nc - 1
					line(i) = 0
					tl(i) = False
					
					For n = 1 To strn - 1
						line(i) = AI(i, ((2 * n) + 1))
						
						If line(i) >= 0 Then
							tl(i) = True
							t(i) = n
						End If
					Next n
					
					If tl(i) = True Then
						AI(nc - 1, 1) = -1
					End If
				Next i
				
		End Select
		
		For n = 0 To nc
			das(n) = 0
		Next n
		das(0) = 0
		For n = 1 To nc - 1
			das(n) = 0
		Next n
		' Every state starts on strategy 0 except the last, which stays fixed on strategy 1.
		das(nc) = 1
		
		Do 
			For n = 0 To nc
				If das(n) = 0 Then
					qq_ave(n, 0) = 0
					qq_ave(n, 1) = n
				Else
					' This uses the same column layout as AI, so das=1 reads columns nc+1 and
					' nc+2.
					ct = nc + das(n) * 2 - 1
					qq_ave(n, 0) = p(n, ct)
					qq_ave(n, 1) = p(n, ct + 1)
				End If
			Next n
			
			For n = 0 To nc
				For i = 0 To nc
					a1(n, i) = p(n, i)
					bb(n, i) = p(n, i)
				Next i
			Next n
			For n = 0 To nc - 1
				For i = (n + 1) To nc
					bb(n, i) = 0
				Next i
			Next n
			For n = 0 To nc
				a1(n, n) = 0
			Next n
			For n = 0 To nc
				For i = 0 To nc
					AC(n, i) = 0
				Next i
			Next n
			For n = 0 To nc
				For i = 0 To nc
					If (i = qq_ave(n, 1)) Then
						AC(n, i) = 1
					End If
				Next i
			Next n
			
			For n = 0 To nc
				C(n) = 0
				For i = 0 To nc
					C(n) = C(n) + (a1(n, i) * qq_ave(i, 0))
				Next i
			Next n
			For n = 0 To nc
				For i = 0 To nc
					bma(n, i) = 0
					For k = 0 To nc
						bma(n, i) = bma(n, i) + a1(n, k) * AC(k, i)
					Next k
				Next i
			Next n
			For n = 0 To nc
				For i = 0 To nc
					X(n, i) = bb(n, i) + bma(n, i)
				Next i
			Next n
			
			For n = 0 To nc
				For i = 0 To nc
					AK(n, i) = -X(n, i)
				Next i
				' AK is the identity minus X, with C appended as its last column.
				AK(n, (nc + 1)) = C(n)
				AK(n, n) = 1 + AK(n, n)
			Next n
			
			For n = 0 To nc - 1
				For i = 0 To nc - 1
					b(n, i) = AK(n, i)
				Next i
				b(n, nc) = AK(n, (nc + 1))
				' Column 0 is replaced by ones, so the unknown read from row 0 becomes v rather
				' than uu(0). The last state is dropped from the system.
				b(n, 0) = 1
			Next n
			
			Call Ren(b, nc - 1, 1, sita, mi)
			' On a nonzero mi, uu and v keep whatever an earlier pass wrote.
			If mi <> 0 Then Exit Sub
			
			For n = 1 To nc - 1
				uu(n) = b(n, nc)
			Next n
			v = b(0, nc)
			
			For n = 0 To nc
				cl(n) = das(n)
			Next n
			
			For n = 0 To nc - 2
				m = 0
				hyo = 0
				dmin = Double.MaxValue
				k = t(n + 1)
				
				For i = 0 To strn - 1
					m = AI(n + 1, ((2 * i) + 1))
					If m >= 0 Then
						hyo = AI(n + 1, (2 * i)) + uu(m)
						
						If i = 0 Then
							dmin = hyo
							k = 0
						End If
						If i <> 0 Then
							' Ties go to the higher strategy index.
							If hyo <= dmin Then
								dmin = hyo
								k = i
							End If
						End If
					End If
				Next i
				cl(n + 1) = k
			Next n
			
			' Only states 1 to nc-1 are compared, since das(0) and das(nc) never change.
			je = True
			For n = 1 To nc - 1
				If das(n) <> cl(n) Then
					je = False
					Exit For
				End If
			Next n
			If je = True Then
				Exit Do
			End If
			For n = 1 To nc - 1
				das(n) = cl(n)
			Next n
		Loop 
		
		' The last state's value is its target's value plus its cost.
		uu(nc) = uu(qq_ave(nc, 1)) + qq_ave(nc, 0)
		For n = 0 To nc
			If das(n) <> 0 Then
				i = n
				Exit For
			End If
		Next n
		' Since das(nc) is 1, i is at most nc. Entries below i are left untouched.
		For n = i To nc
			ek_ave(n) = uu(i) - uu(n)
		Next n
	End Sub
	
End Module
