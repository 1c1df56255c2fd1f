' Copies one optimisation result into the Object array 改良法, placing each value at 変換B逆(a, nc) plus
' a fixed offset per block. The scalars v and va go to slots 17 and 78. For each a, a nonzero
' choice b from d_ave or d_dis reads リスト at row 変換B逆(a, nc) - 1, column b - 1, and a fixed third
' index. A zero choice writes a default instead. Option Strict Off lets リスト and 改良法 be indexed
' through late binding.
Option Strict Off
Option Explicit On
Partial Module opti
	
	Public Sub データ行列(ByVal リスト As Object, ByVal nc As Integer, ByVal strn As Integer, ByVal d_dis() As Integer, ByVal d_ave() As Integer, ByVal v As Double, ByVal uu() As Double, ByVal lcc() As Double, ByRef 改良法() As Object, ByVal 面積 As Double, ByVal b_dis() As Double, ByVal c_dis() As Double, ByVal b_ave() As Double, ByVal c_ave() As Double, ByVal LCCA() As Double, ByVal va As Double, ByVal uua As Double())
        Dim a, b As Integer
		
		改良法(17) = v
        ' uu, uua, b_ave and b_dis are read only from index 1 up to nc - 1, while lcc, LCCA, c_ave
        ' and c_dis start at index 0.
        For a = 1 To nc - 1
            改良法(変換B逆(a, nc) + 17) = uu(a)
        Next a
        For a = 0 To nc - 1
            改良法(変換B逆(a, nc) + 25) = lcc(a)
        Next a
        For a = 1 To nc
            b = 0
            b = d_ave(a)
            ' A choice of 0 stores the text "放置" rather than reading リスト. For example, d_ave(2) =
            ' 3 reads リスト(変換B逆(2, nc) - 1, 2, 1).
            If b = 0 Then
                改良法(変換B逆(a, nc) + 12) = "放置"
            Else
                改良法(変換B逆(a, nc) + 12) = リスト(変換B逆(a, nc) - 1, b - 1, 1)
            End If
        Next a
        For a = 1 To nc
            b = 0
            b = d_dis(a)
            If b = 0 Then
                改良法(変換B逆(a, nc) + 20) = "放置"
            Else
                改良法(変換B逆(a, nc) + 20) = リスト(変換B逆(a, nc) - 1, b - 1, 1)
            End If
        Next a

        For a = 1 To nc
            b = 0
            b = d_ave(a)
            ' Third index 0 of リスト is copied here, and -1 marks the zero choice.
            If b = 0 Then
                改良法(変換B逆(a, nc) + 33) = -1
            Else
                改良法(変換B逆(a, nc) + 33) = リスト(変換B逆(a, nc) - 1, b - 1, 0)
            End If
        Next a

        For a = 1 To nc
            b = 0
            b = d_dis(a)
            If b = 0 Then
                改良法(変換B逆(a, nc) + 53) = -1
            Else
                改良法(変換B逆(a, nc) + 53) = リスト(変換B逆(a, nc) - 1, b - 1, 0)
            End If
        Next a

        For a = 1 To nc
            b = 0
            b = d_ave(a)
            ' On a zero choice the loop index a itself is stored, otherwise the value at third
            ' index 4.
            If b = 0 Then
                改良法(変換B逆(a, nc) + 37) = a
            Else
                改良法(変換B逆(a, nc) + 37) = リスト(変換B逆(a, nc) - 1, b - 1, 4)
            End If
        Next a

        For a = 1 To nc
            b = 0
            b = d_dis(a)
            If b = 0 Then
                改良法(変換B逆(a, nc) + 57) = a
            Else
                改良法(変換B逆(a, nc) + 57) = リスト(変換B逆(a, nc) - 1, b - 1, 4)
            End If
        Next a

        For a = 1 To nc
            b = 0
            b = d_ave(a)
            ' On a zero choice 0 is stored, otherwise the value at third index 2.
            If b = 0 Then
                改良法(変換B逆(a, nc) + 41) = 0
            Else
                改良法(変換B逆(a, nc) + 41) = リスト(変換B逆(a, nc) - 1, b - 1, 2)
            End If
        Next a

        For a = 1 To nc
            b = 0
            b = d_dis(a)
            If b = 0 Then
                改良法(変換B逆(a, nc) + 61) = 0
            Else
                改良法(変換B逆(a, nc) + 61) = リスト(変換B逆(a, nc) - 1, b - 1, 2)
            End If
        Next a

        For a = 0 To nc - 1
            改良法(変換B逆(a, nc) + 74) = LCCA(a)
        Next a
        改良法(78) = va

        For a = 1 To nc - 1
            改良法(変換B逆(a, nc) + 78) = uua(a)
        Next a

        For a = 1 To nc - 1
            改良法(変換B逆(a, nc) + 46) = b_ave(a)
        Next a

        For a = 1 To nc - 1
            改良法(変換B逆(a, nc) + 66) = b_dis(a)
        Next a

        For a = 0 To nc - 1
            改良法(変換B逆(a, nc) + 50) = c_ave(a)
        Next a

        For a = 0 To nc - 1
            改良法(変換B逆(a, nc) + 70) = c_dis(a)
        Next a
    End Sub

End Module
