Imports stdole
Partial Module opti


    '****************************************************************************************************
    '*** OPT_DIS()
    '*** Road distance set optimization procedure (using Approx_Double_chg_timeDiscrete)
    '*** Input parameter
    '*** p              --- System gradient (0(i,j)  1(roadnum(i, j))
    '*** Dr             --- Desired distance between pads
    '*** das            --- Pad OK marker
    '*** uu             --- Active vector with increasing pads
    '*** nc             --- Variables current number
    '*** strn           --- true variables number
    'Call array on sub:
    'double p(*), das(*), uu(*), b_dis(*), c_dis(*);
    Sub Opt_dis(ByRef p As Object, ByVal nc As Object, ByVal strn As Object, ByVal dr As Object, ByRef das As Object, ByRef uu As Object, ByRef b_dis As Object, ByRef c_dis As Object)

        ' k holds each station's proposed option for the next pass and is compared against das to
        ' detect convergence.
        Dim k(nc) As Integer
        Dim i(nc, 2) As Double
        Dim x(nc, nc) As Double
        'Matrix of second derivatives
        Dim w(nc, nc) As Double
        Dim p1(nc, nc) As Double
        Dim u(nc, nc) As Double
        Dim dlo(nc) As Double
        Dim v(nc, nc) As Double
        ' Each station has a pair of columns per option: cost at 2*m, target index at 2*m+1.
        ' Option 0 costs nothing and keeps the station's own index.
        Dim dx1(nc, 2 * strn - 1) As Double
        Dim am(nc, nc + 1) As Double
        Dim aau(nc - 1, nc) As Double
        Dim m As Integer
        Dim j, nm, cst As Double
        Dim b, mb, l, l1, s, col As Integer

        '*** Gradient recording
        For l = 0 To nc
            dx1(l, 0) = 0
        Next
        For l = 0 To nc
            dx1(l, 1) = l
        Next
        For l = 1 To strn - 1
            For mb = 0 To nc
                ' Option l reads p columns nc+2l-1 and nc+2l, the same pair that das = l selects
                ' below.
                dx1(mb, 2 * l) = p(mb, nc + 2 * l - 1)
                dx1(mb, 2 * l + 1) = p(mb, nc + 2 * l)
            Next
        Next

        '*****************************
        '*** Formation of matrix D ***
        '*****************************
        'das[i]: 0 - BS isn't active
        '        1 - BS is active
        For l = 0 To nc
            das(l) = 0
        Next
        das(0) = 0

        For l = 1 To nc - 1
            das(l) = 0
        Next


        ' The last station is always active with option 1. Station 0 stays inactive because only 1
        ' to nc-1 are ever updated.
        das(nc) = 1
10:

        '***     Determination of the next stage control admissible set alternative
        For l = 0 To nc
            If das(l) = 0 Then
                'Final control doesn't move
                i(l, 0) = 0
                i(l, 1) = l
            Else
                'Final variable doesn't move
                col = nc + das(l) * 2 - 1
                ' For example, with nc = 5 and das = 2, col = 8, so columns 8 and 9 are read.
                i(l, 0) = p(l, col)
                i(l, 1) = p(l, col + 1)
            End If
        Next

        '***     2nd derivatives recording
        For l = 0 To nc
            For mb = 0 To nc
                x(l, mb) = p(l, mb)
                w(l, mb) = p(l, mb)
            Next
        Next

        ' w keeps the diagonal and lower triangle of p, while x keeps p without its diagonal.
        For l = 0 To nc - 1
            For mb = l + 1 To nc
                w(l, mb) = 0
            Next
        Next
        For l = 0 To nc
            x(l, l) = 0
        Next

        For l = 0 To nc
            For mb = 0 To nc
                p1(l, mb) = 0
            Next
        Next
        '***     D-matrix
        For l = 0 To nc
            For mb = 0 To nc
                ' Each row of p1 has a single 1 at the selected target, so v picks columns of x.
                If mb = i(l, 1) Then p1(l, mb) = 1
            Next
        Next

        '***     1st and 2nd group decomposition
        For l = 0 To nc
            dlo(l) = 0
            For mb = 0 To nc
                dlo(l) = dlo(l) + x(l, mb) * i(mb, 0)
            Next mb
        Next l

        For l = 0 To nc
            For mb = 0 To nc
                v(l, mb) = 0
                For s = 0 To nc
                    v(l, mb) = v(l, mb) + x(l, s) * p1(s, mb)
                Next
            Next
        Next

        '***     Increasing matrix of the task resolving
        For l = 0 To nc
            For mb = 0 To nc
                u(l, mb) = w(l, mb) + v(l, mb)
            Next
        Next

        '***     Increasing matrix of the task resolving
        For l = 0 To nc
            For mb = 0 To nc
                am(l, mb) = -dr * u(l, mb)
            Next
            am(l, nc + 1) = dlo(l)
            ' The system is I - dr*u with dlo as its right-hand side.
            am(l, l) = 1 + am(l, l)
        Next

        '***     CHGAUS realization
        For l = 0 To nc - 1
            For mb = 0 To nc - 1
                aau(l, mb) = am(l, mb)
            Next
            aau(l, nc) = am(l, nc + 1)
        Next
        ' Only rows and columns 0 to nc-1 are solved, so uu(nc) is filled in after convergence.
        Ren(aau, nc - 1, 1, j, m)
        If m <> 0 Then Exit Sub

        For l = 0 To nc - 1
            uu(l) = aau(l, nc)
        Next

        '***     Determining optimal auxiliary-control space
        For l = 0 To nc
            k(l) = das(l)
        Next

        For l = 0 To nc - 2
            b = 0
            cst = 0
            nm = 0
            l1 = 0

            For mb = 0 To strn - 1
                b = CInt(dx1(l + 1, 2 * mb + 1))
                'acceptable aux_control for Stage
                If b >= 0 Then
                    cst = dx1(l + 1, 2 * mb) + dr * uu(b)
                    If mb = 0 Then nm = cst : l1 = 0
                    If mb <> 0 Then
                        ' On equal cost the later option wins.
                        If cst <= nm Then nm = cst : l1 = mb
                    End If
                End If
            Next

            k(l + 1) = l1
        Next

        ' The loop repeats until no interior station changes its option.
        For l = 1 To nc - 1
            If das(l) <> k(l) Then GoTo 15
        Next l

        GoTo 20
15:     For l = 1 To nc - 1
            das(l) = k(l)
        Next l

        GoTo 10
20:

        uu(nc) = i(nc, 0) + uu(i(nc, 1))

        '***     Final optimal rout determination
        For l = 0 To nc - 1
            If das(l) = 0 Then
                b_dis(l) = 0
            Else
                j = 0
                For mb = l To nc
                    j = j + (p(l, mb) * (uu(mb) + i(mb, 0)) * dr)
                Next
                b_dis(l) = j - uu(i(l, 1))
            End If
        Next

    End Sub

End Module
