' Copies one result record, held in an indexable object with 82 positions, into one existing row
' of a DataTable, writing each position to a fixed named column. Option Strict Off is what allows
' the Object parameter to be indexed late-bound, so the element access is resolved only at run
' time.
Option Strict Off
Option Explicit On
Imports System.Math
Imports stdole
Partial Module opti
    ''' <summary>
    ''' Position n of 改良法 always lands in the same column, from 0 for ID through 81 for 相対費用２D, so
    ''' reordering the source or renaming a column shifts or breaks the mapping. Row i1 must already
    ''' exist, because Rows(i1) throws outside 0 to Rows.Count-1, and every named column must be
    ''' present or that assignment throws.
    ''' </summary>
    Sub 入力(ByVal 改良法 As Object, ByRef dt7最適 As System.Data.DataTable, ByVal i1 As Integer)
        Dim kk As Integer = dt7最適.Columns.Count
        dt7最適.Rows(i1)("ID") = 改良法(0)
        dt7最適.Rows(i1)("橋梁名") = 改良法(1)
        dt7最適.Rows(i1)("橋梁ID") = 改良法(2)
        dt7最適.Rows(i1)("劣化過程参照ID") = 改良法(3)
        ' The repair IDs go in descending order: index 4 fills 修繕４ID and index 7 fills 修繕１ID. The
        ' numbered groups below keep the same 4-to-1 order.
        dt7最適.Rows(i1)("修繕４ID") = 改良法(4)
        dt7最適.Rows(i1)("修繕３ID") = 改良法(5)
        dt7最適.Rows(i1)("修繕２ID") = 改良法(6)
        dt7最適.Rows(i1)("修繕１ID") = 改良法(7)
        dt7最適.Rows(i1)("部材") = 改良法(8)
        dt7最適.Rows(i1)("部材コード") = 改良法(9)
        dt7最適.Rows(i1)("損傷形態") = 改良法(10)
        dt7最適.Rows(i1)("損傷形態コード") = 改良法(11)
        dt7最適.Rows(i1)("判定方法") = 改良法(12)
        dt7最適.Rows(i1)("平均政策４") = 改良法(13)
        dt7最適.Rows(i1)("平均政策３") = 改良法(14)
        dt7最適.Rows(i1)("平均政策２") = 改良法(15)
        dt7最適.Rows(i1)("平均政策１") = 改良法(16)
        dt7最適.Rows(i1)("平均費用") = 改良法(17)
        dt7最適.Rows(i1)("相対費用４") = 改良法(18)
        dt7最適.Rows(i1)("相対費用３") = 改良法(19)
        dt7最適.Rows(i1)("相対費用２") = 改良法(20)
        dt7最適.Rows(i1)("割引政策４") = 改良法(21)
        dt7最適.Rows(i1)("割引政策３") = 改良法(22)
        dt7最適.Rows(i1)("割引政策２") = 改良法(23)
        dt7最適.Rows(i1)("割引政策１") = 改良法(24)
        dt7最適.Rows(i1)("LCCOK") = 改良法(25)
        dt7最適.Rows(i1)("LCC4") = 改良法(26)
        dt7最適.Rows(i1)("LCC3") = 改良法(27)
        dt7最適.Rows(i1)("LCC2") = 改良法(28)
        dt7最適.Rows(i1)("費用便益４") = 改良法(29)
        dt7最適.Rows(i1)("費用便益３") = 改良法(30)
        dt7最適.Rows(i1)("費用便益２") = 改良法(31)
        dt7最適.Rows(i1)("費用便益１") = 改良法(32)
        dt7最適.Rows(i1)("予備値１") = 改良法(33)
        dt7最適.Rows(i1)("平均４ID") = 改良法(34)
        dt7最適.Rows(i1)("平均３ID") = 改良法(35)
        dt7最適.Rows(i1)("平均２ID") = 改良法(36)
        dt7最適.Rows(i1)("平均１ID") = 改良法(37)
        dt7最適.Rows(i1)("平均４水準") = 改良法(38)
        dt7最適.Rows(i1)("平均３水準") = 改良法(39)
        dt7最適.Rows(i1)("平均２水準") = 改良法(40)
        dt7最適.Rows(i1)("平均１水準") = 改良法(41)
        dt7最適.Rows(i1)("平均修費４") = 改良法(42)
        dt7最適.Rows(i1)("平均修費３") = 改良法(43)
        dt7最適.Rows(i1)("平均修費２") = 改良法(44)
        dt7最適.Rows(i1)("平均修費１") = 改良法(45)
        dt7最適.Rows(i1)("平均ＯＫ便益") = 改良法(46)
        dt7最適.Rows(i1)("平均４便益") = 改良法(47)
        dt7最適.Rows(i1)("平均３便益") = 改良法(48)
        dt7最適.Rows(i1)("平均２便益") = 改良法(49)
        dt7最適.Rows(i1)("平均ＯＫ費用") = 改良法(50)
        dt7最適.Rows(i1)("平均４費用") = 改良法(51)
        dt7最適.Rows(i1)("平均３費用") = 改良法(52)
        dt7最適.Rows(i1)("平均２費用") = 改良法(53)

        ' Indices 54 to 73 repeat the layout of 34 to 53 for the 割引 columns, offset by 20. For
        ' example, 割引４ID at 54 matches 平均４ID at 34.
        dt7最適.Rows(i1)("割引４ID") = 改良法(54)
        dt7最適.Rows(i1)("割引３ID") = 改良法(55)
        dt7最適.Rows(i1)("割引２ID") = 改良法(56)
        dt7最適.Rows(i1)("割引１ID") = 改良法(57)
        dt7最適.Rows(i1)("割引４水準") = 改良法(58)
        dt7最適.Rows(i1)("割引３水準") = 改良法(59)
        dt7最適.Rows(i1)("割引２水準") = 改良法(60)
        dt7最適.Rows(i1)("割引１水準") = 改良法(61)
        dt7最適.Rows(i1)("割引修費４") = 改良法(62)
        dt7最適.Rows(i1)("割引修費３") = 改良法(63)
        dt7最適.Rows(i1)("割引修費２") = 改良法(64)
        dt7最適.Rows(i1)("割引修費１") = 改良法(65)
        dt7最適.Rows(i1)("割引ＯＫ便益") = 改良法(66)
        dt7最適.Rows(i1)("割引４便益") = 改良法(67)
        dt7最適.Rows(i1)("割引３便益") = 改良法(68)
        dt7最適.Rows(i1)("割引２便益") = 改良法(69)
        dt7最適.Rows(i1)("割引ＯＫ費用") = 改良法(70)
        dt7最適.Rows(i1)("割引４費用") = 改良法(71)
        dt7最適.Rows(i1)("割引３費用") = 改良法(72)
        dt7最適.Rows(i1)("割引２費用") = 改良法(73)

        ' Positions 74 to 81 fill the LCCA and D-suffixed columns. A source too short fails at the
        ' first missing index, and columns written before that point keep their new values.
        dt7最適.Rows(i1)("LCCAOK") = 改良法(74)
        dt7最適.Rows(i1)("LCCA4") = 改良法(75)
        dt7最適.Rows(i1)("LCCA3") = 改良法(76)
        dt7最適.Rows(i1)("LCCA2") = 改良法(77)
        dt7最適.Rows(i1)("平均費用D") = 改良法(78)
        dt7最適.Rows(i1)("相対費用４D") = 改良法(79)
        dt7最適.Rows(i1)("相対費用３D") = 改良法(80)
        dt7最適.Rows(i1)("相対費用２D") = 改良法(81)

    End Sub
End Module
