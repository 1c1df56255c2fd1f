' Builds the per-rank tables that an optimisation works from. It looks up transition chances by
' pattern code and damage rank, and decodes a packed integer code per rank into lists of repair
' methods. Ranks are indexed 0 to 4 in the order OK, Ⅳ, Ⅲ, Ⅱ, Ⅰ, and rk and ランク convert between an
' index and its label. dmake fills リスト, 健全度へ turns its recovery labels into indices, and dmake2
' copies cost and recovery index into p. 健全度へ must run before dmake2, because dmake2 stores the
' recovery column in a Double array.
Partial Module opti

    ''' <summary>
    ''' For each rank row i, copies the columns OK, 4, 3, 2 and 1 of the first row that matches the
    ''' pattern code and that rank into p(i,0..4). A rank with no matching row leaves its p row
    ''' untouched.
    ''' </summary>
    Sub pmake(ByVal pcode, ByRef p, ByRef nc, ByVal dv)

        Dim i As Integer

        For i = 0 To nc - 1
            dv.RowFilter = String.Format("パターン整理番号='{0}' AND 損傷度='{1}' ", pcode, rk(i))

            If dv.count <> 0 Then
                p(i, 0) = dv(0)("OK")
                p(i, 1) = dv(0)("4")
                p(i, 2) = dv(0)("3")
                p(i, 3) = dv(0)("2")
                p(i, 4) = dv(0)("1")

                dv.rowfilter = ""
            End If
        Next

        p(nc, nc) = 1

    End Sub

    Sub dmake(ByVal dcode, ByRef strn, ByVal nc, ByVal dt, ByRef リスト)
        Dim c As Double, cc As Integer
        Dim k, m, mm, n(nc - 1), jj(nc - 1) As Integer
        Dim j, l As Integer
        Dim bango(,) As Integer

        m = 0
        For k = 0 To nc - 1
            If dcode(k) < 0 Then
                jj(k) = -1
            Else
                n(k) = 0
                ' This is the digit count minus one, and dividing it by 4 gives the index of the
                ' highest four-digit group. For example, 30012 gives n 4 and jj 1, which means two
                ' groups.
                n(k) = Int(Math.Log10(dcode(k)))
                jj(k) = Int(n(k) / 4)
                m = Math.Max(Int(n(k) / 4), m)
            End If
        Next
        ' strn-1 is the number of slots per rank and fits the longest code. A negative code gives
        ' jj -1, so every slot of that rank becomes -1.
        strn = m + 2
        ReDim bango(nc - 1, strn - 2)
        For k = 0 To nc - 1
            c = dcode(k)
            If jj(k) < 0 Then
                For l = 0 To strn - 2
                    bango(k, l) = -1
                Next
            Else
                cc = jj(k)
                ' Groups are read highest first: 30012/10^4 = 3.0012 gives ID 3, then the
                ' remainder 30012-3*10^4 gives ID 12.
                For l = 0 To jj(k)
                    bango(k, l) = Int(c / 10 ^ (4 * cc))
                    c = c - bango(k, l) * 10 ^ (4 * cc)
                    cc = cc - 1
                Next

                ' Slots beyond this rank's own groups are filled with -1, so every rank has the
                ' same width of strn-1.
                If Not jj(k) = strn - 2 = True Then
                    For l = jj(k) + 1 To strn - 2
                        bango(k, l) = -1
                    Next
                End If
            End If
        Next

        mm = dt.rows.count
        ReDim リスト(nc - 1, (strn - 2), 4)

        For k = 0 To nc - 1
            For l = 0 To jj(k)
                cc = bango(k, l)
                If cc < 0 Then
                    For j = 0 To 4

                        リスト(k, l, j) = -1
                    Next
                End If
                ' The whole table is scanned, and the last row with a matching ID wins. An ID that
                ' is absent from the table leaves the slot empty.
                For j = 0 To mm - 1
                    If dt.rows(j)("ID") = cc Then
                        リスト(k, l, 0) = dt.rows(j)("ID")
                        リスト(k, l, 1) = dt.rows(j)("修繕工法名")
                        リスト(k, l, 2) = dt.rows(j)("修繕単価")
                        リスト(k, l, 3) = dt.rows(j)("単位")
                        リスト(k, l, 4) = dt.rows(j)("回復ランク")
                    End If
                Next
            Next

            If Not jj(k) = strn - 2 = True Then
                For l = jj(k) + 1 To strn - 2
                    For cc = 0 To 4
                        リスト(k, l, cc) = -1
                    Next
                Next
            End If
        Next

    End Sub

    ''' <summary>
    ''' Maps OK to 0, Ⅳ to 1, Ⅲ to 2, Ⅱ to 3 and Ⅰ to 4. Any other label returns Nothing.
    ''' </summary>
    Function ランク(ByVal rank) As Object
        Select Case rank
            Case "OK"
                ランク = 0
            Case "Ⅳ"
                ランク = 1
            Case "Ⅲ"
                ランク = 2
            Case "Ⅱ"
                ランク = 3
            Case "Ⅰ"
                ランク = 4
        End Select
    End Function
    Function rk(ByVal i As Integer)
        Select Case i
            Case 0
                rk = "OK"
            Case 1
                rk = "Ⅳ"
            Case 2
                rk = "Ⅲ"
            Case 3
                rk = "Ⅱ"
            Case 4
                rk = "Ⅰ"
        End Select
    End Function
    Sub 健全度へ(ByRef リスト, ByVal nc, ByVal strn)
        Dim i, j As Integer
        Dim rk
        For i = 0 To nc - 1
            For j = 0 To strn - 2
                rk = リスト(i, j, 4)
                ' Padded slots are skipped, so their column 4 keeps the value -1.
                If リスト(i, j, 0) <> -1 Then
                    リスト(i, j, 4) = ランク(rk)
                End If
            Next
        Next
    End Sub
    Sub dmake2(ByRef p(,) As Double, ByRef nc As Integer, ByRef strn As Integer, ByRef リスト As Object, ByVal 面積 As Double, ByVal x As String)
        Dim i, j As Integer
        Dim bango As Object

        For i = 1 To nc
            For j = 0 To strn - 2
                ' Row i of p takes rank i-1, and each slot j takes two columns after the first nc.
                ' With nc 5, slot 0 fills columns 6 and 7, and slot 1 fills columns 8 and 9.
                p(i, nc + 2 * j + 1) = リスト(i - 1, j, 2)
                p(i, nc + 2 * j + 2) = リスト(i - 1, j, 4)
                bango = リスト(i - 1, j, 3)
                bango = CStr(bango)
                ' An m2 price is multiplied by 面積 in both p and リスト, and its unit becomes エレメント. A
                ' /橋面積 price keeps its value and only has its unit renamed.
                If bango = "m2" = True Then
                    p(i, nc + 2 * j + 1) = p(i, nc + 2 * j + 1) * 面積
                    リスト(i - 1, j, 3) = "エレメント"
                    リスト(i - 1, j, 2) = リスト(i - 1, j, 2) * 面積
                ElseIf bango = ("/橋面積") = True Then
                    p(i, nc + 2 * j + 1) = p(i, nc + 2 * j + 1)
                    リスト(i - 1, j, 3) = "エレメント"
                    リスト(i - 1, j, 2) = リスト(i - 1, j, 2)
                End If
            Next
        Next
    End Sub

End Module
