' Loads the deterioration, repair-method, optimal-policy and grouping tables into one DataSet and
' fills the group combo box with "全橋梁" plus each distinct group name. On the button click it
' recomputes every row of 最適修繕政策. For each row it reads the row into z, builds a transition matrix
' p from the deterioration process and the repair options, and shrinks p when the element has
' fewer than five health states. It then runs the optimisation variant chosen by z(83), computes
' life-cycle and average costs, and writes the results back to the row and to the database. The
' class-level arrays carry data from one opti call to the next, so the calls must run in the order
' shown for each row.
Partial Class 最適修繕政策
    Inherits System.Windows.Forms.Form

    Friend WithEvents cb_br As System.Windows.Forms.ComboBox
    Friend WithEvents cb_gr As System.Windows.Forms.ComboBox
    Friend WithEvents lt部材 As System.Windows.Forms.ListBox
    Friend WithEvents Db最適 As System.Data.OleDb.OleDbDataAdapter

    Dim dt7最適 As DataTable
    Dim dt7工法 As DataTable
    Dim dt7劣化 As DataTable
    Dim dt7グループ As DataTable
    Dim dt7情報 As DataTable
    Dim ds7最適 As DataSet
    Dim array() As String
    Dim grp, gr, x As String
    Dim jmax, i, j, k, i1, i2, i3, i8, strn, pcode As Integer
    Dim d_ave(), d_dis() As Integer
    Dim uu(), lcc(), v As Double
    Dim 部材面積 As Double
    Dim p(,) As Double
    Dim b_dis() As Double
    Dim c_dis() As Double
    Dim b_ave() As Double
    Dim c_ave() As Double
    Dim va As Double
    Dim uua() As Double
    Dim LCCA() As Double
    Dim ps(,) As Double
    Dim ek_dis(), ek_ave() As Double

    Private Sub 最適修繕政策_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ds7最適 = New DataSet
        Db劣化.Fill(ds7最適, "劣化過程")
        Db工法.Fill(ds7最適, "修繕工法")
        Db最適.Fill(ds7最適, "最適修繕政策")
        Db7グループ.Fill(ds7最適, "グルーピング")
        dt7最適 = ds7最適.Tables("最適修繕政策")
        dt7劣化 = ds7最適.Tables("劣化過程")
        dt7工法 = ds7最適.Tables("修繕工法")
        dt7グループ = ds7最適.Tables("グルーピング")
        dv7劣化.Table = dt7劣化
        dv7工法.Table = dt7工法
        dv7グループ.Table = dt7グループ
        dv7情報.Table = dt7情報
        lt部材.SelectedIndex = 0

        jmax = dt7グループ.Rows.Count
        ReDim array(jmax - 1)
        cb_gr.Items.Clear()
        cb_gr.Items.Add("全橋梁")
        For i = 0 To jmax - 1
            array(i) = dv7グループ(i).Item("グループ")
        Next

        ' Adds each distinct group once, in order of first appearance. Later copies are
        ' overwritten with "Nothing" so they are skipped. For example, A, B, A gives 全橋梁, A, B.
        For i = 0 To jmax - 1
            gr = array(i)  '変更
            grp = ""
            If array(i) <> "Nothing" Then
                For j = 0 To jmax - 1
                    If grp = "" Then
                        cb_gr.Items.Add(array(i))
                        grp = gr
                    ElseIf array(j) = grp Then
                        array(j) = "Nothing"
                    End If
                Next
            End If
        Next

        cb_br.SelectedIndex = 0
        cb_gr.SelectedIndex = 0
    End Sub


    Private Sub bt最適化_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bt最適化.Click
        Dim k1 As System.Windows.Forms.DialogResult
        k1 = MessageBox.Show("データが更新されますがよろしいですか？", "確認", MessageBoxButtons.OKCancel, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2)
        If k1 = Windows.Forms.DialogResult.Cancel Then
            Return
        End If

        Dim Imax, i3F, i10 As Integer
        ' Read again: 修繕政策選定 may have changed the rows since Load.
        dt7最適.Clear()
        Db最適.Fill(ds7最適, "最適修繕政策")
        i10 = dt7最適.Rows.Count
        i3F = dt7最適.Columns.Count
        ' z holds one slot per column, and z(83) is read below, so the table needs at least 84
        ' columns.
        Dim z(i3F - 1) As Object
        Dim p2(,,) As Object
        ReDim p2(0, 0, 0)
        Imax = 4
        ' L gets one slot past the last row index, and only slots 0 to 10 are given an area, so
        ' every other slot stays 0.
        Dim a(Imax - 1), L(i10), C3 As Double
        ' C3 is handed to the discounted-cost routines and to ライフサイクル, and it stays the same for
        ' every row.
        C3 = 1 / 1.04
        ' The element areas of the eleven general rows, in their order.
        L(0) = 12
        L(1) = 12
        L(2) = 12
        L(3) = 8.5
        L(4) = 8.5
        L(5) = 68.2
        L(6) = 68.2
        L(7) = 8
        L(8) = 8
        L(9) = 1
        L(10) = 1
        For i1 = 0 To i10 - 1

            strn = 0 : Imax = 4
            System.Array.Clear(a, 0, a.Length)
            System.Array.Clear(z, 0, z.Length)
            System.Array.Clear(p2, 0, p2.Length)
            ReDim p(Imax, Imax)
            ' Each row takes the area of the general row of its member and damage form, so that a
            ' bridge's own row (which 修繕政策選定 appends) is priced as the row it was copied from.
            Dim 一般行() As DataRow = dt7最適.Select("橋梁名 = '一般' AND 部材 = '" & dt7最適.Rows(i1)("部材") & "' AND 損傷形態 = '" & dt7最適.Rows(i1)("損傷形態") & "'")
            部材面積 = L(dt7最適.Rows.IndexOf(一般行(0)))

            '部材の情報を得る
            Call opti.抽出(z, dt7最適, i1)
            ' z(3) is the code handed to pmake, z(4) to z(7) go into a for dmake, and z(8) is
            ' passed to dmake2 as x.
            pcode = z(3)
            i3 = 4
            For i2 = 0 To Imax - 1
                a(i2) = z(i3)
                i3 = i3 + 1
            Next i2
            x = z(8)
            i8 = z(83)
            For i2 = 0 To Imax
                For i3 = 0 To Imax
                    p(i2, i3) = 0
                Next i3
            Next i2


            Call opti.pmake(pcode, p, Imax, dv7劣化)      '劣化過程作成
            Call opti.dmake(a, strn, Imax, dt7工法, p2)  '修繕選択
            ' Preserve can only widen the last dimension here. The first Imax+1 columns stay as
            ' state transitions, and 2*strn-2 columns are added for the repair choices.
            ReDim Preserve p(Imax, Imax + 2 * strn - 2)
            Call opti.健全度へ(p2, Imax, strn)          '2・・損傷度＝１、・・・５・・損傷度＝４ 、「１」方法の時
            Call opti.dmake2(p, Imax, strn, p2, 部材面積, x)

            ReDim ps(Imax, Imax + 2 * strn - 2)
            i2 = y_部材Module.健全度状態数(z(8), z(10))

            ' i2 is the state count for this element. When it isn't 5, p is copied to ps and
            ' rebuilt with i2 rows, and 変換A maps each reduced state back to its original state.
            If i2 <> 5 Then
                For j = 0 To Imax
                    For k = 0 To Imax + 2 * strn - 2
                        ps(j, k) = p(j, k)
                    Next k
                Next j

                ReDim p(i2 - 1, i2 + 2 * strn - 3)

                For j = 0 To i2 - 1
                    For k = 0 To i2 - 1
                        p(j, k) = ps(opti.変換A(j, i2), opti.変換A(k, i2))
                    Next k

                    ' The repair columns move down to start at i2, and each still reads from ps
                    ' column Imax+k-i2+1. For example, with i2=3 and strn=3, columns 3 to 6 read
                    ' ps columns 5 to 8.
                    For k = i2 To i2 + 2 * strn - 3
                        p(j, k) = ps(opti.変換A(j, i2), Imax + k - i2 + 1)
                    Next k
                Next j

                Imax = i2 - 1

                ' Every second repair column, at Imax+2k+2, holds a state index, so it is remapped
                ' with 変換B. Negative entries are left unchanged.
                For j = 0 To Imax
                    For k = 0 To strn - 2
                        i3 = p(j, Imax + 2 * k + 2)
                        If i3 >= 0 Then
                            p(j, Imax + 2 * k + 2) = opti.変換B(i3, i2)
                        End If
                    Next k
                Next j
            End If

            ' These arrays are re-created as zero for the current state count before the routines
            ' below fill them.
            ReDim d_ave(Imax), d_dis(Imax), uu(Imax), lcc(Imax) '初期状態
            ReDim b_ave(Imax), b_dis(Imax), c_ave(Imax), c_dis(Imax)
            ReDim LCCA(Imax), uua(Imax), ek_dis(Imax), ek_ave(Imax)

            ' Any value of i8 other than 100, 101 or 102 runs neither call, so these arrays stay
            ' at zero when they reach the calls that follow.
            Select Case i8
                Case 100
                    Call opti.Opt_ave(p, Imax, strn, d_ave, v, uu, ek_ave)
                    Call opti.Opt_dis(p, Imax, strn, C3, d_dis, lcc, b_dis, c_dis)
                Case 101
                    Call opti.O_pre_ave(p, Imax, strn, d_ave, v, uu, ek_ave)
                    Call opti.O_pre_dis(p, Imax, strn, C3, d_dis, lcc, b_dis, c_dis)
                Case 102
                    Call opti.O_aft_ave(p, Imax, strn, d_ave, v, uu, ek_ave)
                    Call opti.O_aft_dis(p, Imax, strn, C3, d_dis, lcc, b_dis, c_dis)
            End Select


            Call opti.ライフサイクル(p, Imax, strn, d_ave, C3, LCCA, b_ave, c_ave)
            Call opti.平均費用Ｄ(p, Imax, strn, d_dis, va, uua, ek_dis)
            Call opti.データ行列(p2, Imax, strn, d_dis, d_ave, v, uu, lcc, z, 部材面積, b_dis, c_dis, b_ave, c_ave, LCCA, va, uua)

            ' 入力 copies z back into row i1. Update then writes the change to the database at once,
            ' so rows finished before any failure are already saved.
            Call opti.入力(z, dt7最適, i1)
            Db最適.Update(ds7最適, "最適修繕政策")

        Next i1
        MessageBox.Show("最適化終了しました", "データの更新", MessageBoxButtons.OK, MessageBoxIcon.Information, MessageBoxDefaultButton.Button1)
        Dc最適.Close()

    End Sub
End Class
