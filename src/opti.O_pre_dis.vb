' Chooses one option for each of rows 1 to nc-1 from the value and index column pairs stored in p,
' repeating until the choice is stable, then derives b_dis from the final solution. Each pass
' builds a linear system from the square part of p and the current choices, passes it to Ren, and
' reads uu from the last column of a_b. Each option is then scored as its stored value plus dr
' times the uu entry it points at, and the lowest score becomes the next choice. The loop ends
' when no choice changes or when Ren returns a nonzero n.
Partial Module opti
    Public Sub O_pre_dis(ByRef p, ByVal nc, ByVal strn, ByVal dr, ByRef das, ByRef uu, ByRef b_dis, ByRef c_dis)

        Dim h As Double
        Dim n As Integer
        Dim a, t0 As Integer
        Dim c, d As Double
        Dim e As Integer
        Dim cm As Double
        Dim k(0 To nc), lb(0 To nc) As Integer
        Dim i1, j, o, t As Integer
        Dim vr() As Integer
        Dim ld() As Boolean
        Dim i(0 To nc, 0 To 2) As Double
        Dim aa(0 To nc, 0 To nc), z(0 To nc, 0 To nc), ae(0 To nc, 0 To nc), x(0 To nc, 0 To nc) As Double
        Dim m(0 To nc) As Double
        Dim y(0 To nc, 0 To nc) As Double
        ' st stores option j for each row as a value in column 2j and a target index in column
        ' 2j+1. Option 0 is value 0 pointing at the row itself, and options from 1 on are copied
        ' from the pairs after column nc of p.
        Dim st(0 To nc, 0 To 2 * strn - 1) As Double
        Dim c_b(0 To nc, 0 To nc + 1) As Double
        Dim a_b(0 To nc - 1, 0 To nc) As Double

        For i1 = 0 To nc
            st(i1, 0) = 0
        Next i1
        For i1 = 0 To nc
            st(i1, 1) = i1
        Next i1

        For j = 1 To strn - 1
            For i1 = 0 To nc
                st(i1, 2 * j) = p(i1, nc + 2 * j - 1)
                st(i1, 2 * j + 1) = p(i1, nc + 2 * j)
            Next i1
        Next j

        ' Only for nc of 2, 3 or 4, a row with any nonnegative target loses option 0 because its
        ' target is set to -1, and lb records the last such option as a fallback. For any other nc
        ' no option is disabled and lb stays 0.
        Select Case nc

            Case 4
                ReDim ld(nc - 1)
                ReDim vr(nc - 1)

                For i1 = 1 To nc - 1
                    vr(i1) = 0

                    ld(i1) = 0

                    For j = 1 To strn - 1
                        vr(i1) = st(i1, 2 * j + 1)

                        If vr(i1) >= 0 Then
                            ld(i1) = True
                            lb(i1) = j
                        End If
                    Next j

                    If ld(i1) = True Then st(i1, 1) = -1
                Next i1

            Case 3
                ReDim ld(nc - 1)
                ReDim vr(nc - 1)

                For i1 = 1 To nc - 1
                    vr(i1) = 0

                    ld(i1) = 0

                    For j = 1 To strn - 1
                        vr(i1) = st(i1, 2 * j + 1)

                        If vr(i1) >= 0 Then
                            ld(i1) = True
                            lb(i1) = j
                        End If
                    Next j

                    If ld(i1) = True Then st(i1, 1) = -1

                Next i1

            Case 2
                ReDim ld(nc - 1)
                ReDim vr(nc - 1)

                For i1 = 1 To nc - 1
                    vr(i1) = 0

                    ld(i1) = 0

                    For j = 1 To strn - 1
                        vr(i1) = st(i1, 2 * j + 1)

                        If vr(i1) >= 0 Then
                            ld(i1) = True
                            lb(i1) = j
                        End If
                    Next j

                    If ld(i1) = True Then st(nc - 1, 1) = -1

                Next i1
        End Select

        ' Row 0 stays on option 0, interior rows start on option 0, and row nc is fixed on option
        ' 1 for the whole run.
        For i1 = 0 To nc
            das(i1) = 0
        Next i1
        das(0) = 0
        For i1 = 1 To nc - 1
            das(i1) = 0
        Next i1
        das(nc) = 1

        Do
            ' Column 0 of i holds each row's chosen value and column 1 its target index. Option 0
            ' gives value 0 and the row's own index.
            For i1 = 0 To nc
                If das(i1) = 0 Then
                    i(i1, 0) = 0
                    i(i1, 1) = i1
                Else
                    a = nc + das(i1) * 2 - 1
                    i(i1, 0) = p(i1, a)
                    i(i1, 1) = p(i1, a + 1)
                End If
            Next i1

            For i1 = 0 To nc
                For j = 0 To nc

                    aa(i1, j) = p(i1, j)
                    z(i1, j) = p(i1, j)

                Next j
            Next i1

            For i1 = 0 To nc - 1
                For j = i1 + 1 To nc
                    z(i1, j) = 0
                Next j
            Next i1

            For i1 = 0 To nc
                aa(i1, i1) = 0
            Next i1

            For i1 = 0 To nc
                For j = 0 To nc

                    ae(i1, j) = 0

                Next j
            Next i1

            For i1 = 0 To nc

                For j = 0 To nc

                    ' ae is a selection matrix with one 1 per row, placed in the column named by
                    ' that row's target.
                    If j = i(i1, 1) Then ae(i1, j) = 1
                    ' i(1) is the inlet stream frac  no. of disrop and in ae at that row

                Next j
            Next i1

            For i1 = 0 To nc
                m(i1) = 0
                For j = 0 To nc
                    m(i1) = m(i1) + aa(i1, j) * i(j, 0)

                Next j
            Next i1

            For i1 = 0 To nc
                For j = 0 To nc
                    y(i1, j) = 0
                    For t = 0 To nc
                        y(i1, j) = y(i1, j) + aa(i1, t) * ae(t, j)

                    Next t
                Next j
            Next i1

            For i1 = 0 To nc
                For j = 0 To nc
                    x(i1, j) = z(i1, j) + y(i1, j)
                Next j
            Next i1

            ' c_b is I - dr*(z + aa*ae) with right-hand side m = aa times the chosen values. z
            ' keeps the lower triangle of p with its diagonal, and aa is p with its diagonal
            ' cleared.
            For i1 = 0 To nc
                For j = 0 To nc
                    c_b(i1, j) = -dr * x(i1, j)
                Next j
                c_b(i1, nc + 1) = m(i1)
                c_b(i1, i1) = 1 + c_b(i1, i1)
            Next i1

            ' Only rows and columns 0 to nc-1 go to Ren, so row nc stays outside the system and
            ' uu(nc) is filled in after the loop.
            For i1 = 0 To nc - 1
                For j = 0 To nc - 1
                    a_b(i1, j) = c_b(i1, j)
                Next j
                a_b(i1, nc) = c_b(i1, nc + 1)
            Next i1

            Ren(a_b, nc - 1, 1, h, n)
            ' A nonzero n leaves the sub at once, with uu, das and b_dis left as they stood.
            If n <> 0 Then Exit Sub

            For i1 = 0 To nc - 1
                uu(i1) = a_b(i1, nc)

            Next i1

            For i1 = 0 To nc
                k(i1) = das(i1)
            Next i1
            ' The lowest score wins, and because the test is <=, a later option wins a tie.
            ' Example with dr = 0.5: option 0 pointing at uu = 4 scores 2, and option 1 with value
            ' 1 pointing at uu = 2 also scores 2, so e becomes 1. Options with a negative target
            ' are skipped, and if every option is skipped, e keeps lb.
            For o = 0 To nc - 2
                t0 = 0
                c = 0
                d = Double.MaxValue
                e = lb(o + 1)
                For j = 0 To strn - 1
                    t0 = st(o + 1, 2 * j + 1)

                    If t0 >= 0 Then

                        c = st(o + 1, 2 * j) + dr * uu(t0)
                        '' uu(nc) in the  relation is input Temperatre

                        If j = 0 Then
                            d = c
                            e = 0
                        End If

                        If j <> 0 Then
                            If c <= d Then
                                d = c
                                e = j
                            End If
                        End If

                    End If
                Next j
                k(o + 1) = e
            Next o

            ' When every interior entry of k matches das, o runs past nc-1 and the loop ends.
            ' Otherwise das takes k and the system is rebuilt.
            For o = 1 To nc - 1
                If das(o) <> k(o) Then Exit For
            Next
            If o > nc - 1 Then Exit Do

            For o = 1 To nc - 1
                das(o) = k(o)
            Next
        Loop

        ' Row nc was not in the solved system, so uu(nc) is computed here from its fixed option 1.
        uu(nc) = i(nc, 0) + uu(i(nc, 1))
        ' Rows on option 0 get b_dis = 0, which always includes row 0. Other rows sum
        ' p(o,j)*(uu(j)+value of j)*dr from the diagonal rightward, then subtract uu at their own
        ' target.
        For o = 0 To nc - 1
            If das(o) = 0 Then
                b_dis(o) = 0
            Else
                cm = 0
                For j = o To nc
                    cm = cm + (p(o, j) * (uu(j) + i(j, 0)) * dr)
                Next j

                b_dis(o) = cm - uu(i(o, 1)) ''''' uu(5) if or if no disrop then number of elements decrease, also for temp matrix change

            End If
        Next o

    End Sub

End Module
