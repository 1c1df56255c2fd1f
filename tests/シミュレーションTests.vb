Imports System.IO
Imports System.Linq
Imports System.Reflection

''' <summary>
''' シミュレーション (frシミュレーション): opening, the damage forms, strategies and constraints that
''' 計算 uses, 計算 in each constraint mode, and the rules the simulation rests on.
''' </summary>
Public Class シミュレーションTests
    Implements IDisposable
    Private ReadOnly 元の画面 As シミュレーション = frシミュレーション

    ''' <summary>Puts the program's own instance back for the other tests.</summary>
    Public Sub Dispose() Implements IDisposable.Dispose
        frシミュレーション.Hide()
        frシミュレーション = 元の画面
    End Sub

    ''' <summary>
    ''' A fresh data folder whose three bridges stand in two groups not in group order: B (青葉橋, 桜大橋)
    ''' and A (緑川橋).
    ''' </summary>
    Private Sub データ()
        データフォルダ()
        実行("dbams-o.mdb", "UPDATE グルーピング SET グループ = CASE DB管理番号 WHEN 1 THEN 'A' ELSE 'B' END")
    End Sub

    ''' <summary>A new シミュレーション as the program makes it, shown as the menu shows it.</summary>
    Private Function 開く() As シミュレーション
        frシミュレーション = New シミュレーション
        予約()
        frシミュレーション.Show()
        Return frシミュレーション
    End Function

    ''' <summary>A field of the screen that the code keeps to itself.</summary>
    Private Shared Function 値の(Of T)(ByVal f As シミュレーション, ByVal 名前 As String) As T
        Return CType(GetType(シミュレーション).GetField(名前, BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(f), T)
    End Function

    Private Shared Sub 呼ぶ(ByVal f As シミュレーション, ByVal 名前 As String, ByVal ParamArray 引数() As Object)
        GetType(シミュレーション).GetMethod(名前, BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(f, 引数)
    End Sub

    ''' <summary>The budget wizard: 万円 per year split by ratio, then the ratio of one group, then one cell.</summary>
    Private Shared Function 予算(ByVal 総額 As Integer, ByVal 群 As Integer, ByVal 比率 As Integer, ByVal 年 As Integer, ByVal 群2 As Integer, ByVal 額 As Integer) As Action(Of Form)
        Return Sub(w)
                   Dim g As グループ予算制約 = CType(w, グループ予算制約)
                   For i As Integer = 0 To g.lt年.Items.Count - 1
                       g.lt年.SetSelected(i, True)
                   Next
                   g.tx_in.Text = 総額.ToString
                   g.bt_up.PerformClick()
                   g.bt_next.PerformClick()
                   g.ltグループ.SelectedIndex = 群
                   g.tx_in.Text = 比率.ToString
                   g.bt_up.PerformClick()
                   g.bt_next.PerformClick()
                   g.lt年.ClearSelected()
                   g.lt年.SetSelected(年 - 1, True)
                   g.ltグループ.SelectedIndex = 群2
                   g.tx_in.Text = 額.ToString
                   g.bt_up.PerformClick()
                   g.bt_next.PerformClick()
               End Sub
    End Function

    Private Shared Sub 計算(ByVal f As シミュレーション, ByVal 回数 As Integer)
        f.tb_cycle.Text = 回数.ToString
        予約()
        f.bt_s_cul.PerformClick()
        Assert.Contains("計算が終了しました", 表示された文)
        Assert.Equal("計算終了", f.stb状態.Text)
    End Sub

    Private Shared Function 政策(ByVal 列 As String, ByVal 形態 As String, Optional ByVal 戦略 As String = "予防補修") As Double
        Return CDbl(値("dbams-o.mdb", "SELECT " & 列 & " FROM 最適修繕政策 WHERE 損傷形態 = '" & 形態 & "' AND 戦略名 = '" & 戦略 & "'"))
    End Function

    Private Shared Function 点検(ByVal 列 As String, ByVal 番号 As Integer) As Integer
        Return CInt(値("dbams-o.mdb", "SELECT " & 列 & " FROM グルーピング WHERE DB管理番号 = " & 番号))
    End Function

    <Fact>
    Public Sub 開くと保存結果を並べ選んだ結果の詳細とグループと既定を示す()
        データ()
        実行("simChart.mdb", "CREATE TABLE 検証 (ID INT)")
        File.WriteAllLines("C:/Program Files/BMS_1/data_source/simulation/検証.txt", {"作成日 : 2026", "計算期間 : 7年", "ここまで読み込み", "試算期間", "7"})
        Dim f As シミュレーション = 開く()

        Assert.Equal({"検証", "試算例"}, f.lbox既存テーブル.Items.Cast(Of String)())
        Assert.Equal(0, f.lbox既存テーブル.SelectedIndex)
        Assert.Equal({"作成日 : 2026", "計算期間 : 7年"}, f.lbox詳細.Items.Cast(Of String)())
        Assert.Equal(7, 値の(Of Integer)(f, "term"))
        Assert.True(f.rbold.Checked)
        Assert.False(f.bt損傷度分布.Enabled)
        Assert.Equal({"B", "A"}, シミュレーション.グループ名)
        Assert.Equal(1, シミュレーション.グループ数)
        Assert.True(シミュレーション.選択戦略.Cast(Of String)().All(Function(s) s = "予防補修"))
        Assert.Equal({"床版ひびわれ", "ひびわれ", "ひびわれ", "塗装劣化", "全形態"}, シミュレーション.選択損傷)
        Assert.Equal("平均損傷度", f.cb_pri.SelectedItem)
        Assert.Equal(3, f.cb_pri.Items.Count)
    End Sub

    <Fact>
    Public Sub 損傷形態の選択で計算はその形態の点検数と補修政策を使う()
        データ()
        Dim f As シミュレーション = 開く()
        予約(New Action(Of Form)(Sub(w)
                                    Dim d As 損傷 = CType(w, 損傷)
                                    d.rbコ床遊離.Checked = True
                                    d.rb鋼桁腐食.Checked = True
                                    d.bt終了.PerformClick()
                                End Sub))
        f.bt選択損傷.PerformClick()
        Assert.Equal({"遊離石灰", "ひびわれ", "ひびわれ", "腐食", "全形態"}, シミュレーション.選択損傷)

        f.tb_term.Text = "2"
        予約(予算(20000, 0, 10, 1, 0, 10000))
        f.bt_gr制約.PerformClick()
        計算(f, 1)
        ' 青葉橋 (記録ID 0): year 0 holds its inspected counts of 遊離石灰 and 腐食, and the costs are the
        ' policies of those forms, per member for the members priced by the bridge's area.
        Dim o As weldavik.elements(,) = 値の(Of weldavik.elements(,))(f, "o_ele")
        Assert.Equal("青葉橋", o(0, 0).橋梁名)
        For k As Integer = 1 To 4
            Assert.Equal(点検("コ床遊離" & (5 - k), 0), CInt(o(0, 0).before(0, k)))
            Assert.Equal(点検("鋼桁腐食" & (5 - k), 0), CInt(o(0, 0).before(3, k)))
        Next
        Dim 修費() As String = {"", "平均修費４", "平均修費３", "平均修費２", "平均修費１"}
        Assert.Equal(政策(修費(1), "遊離石灰") * 600 / 4, o(1, 0).cost(0, 1), 6)
        Assert.Equal(政策(修費(4), "腐食") * 600 / 6, o(1, 0).cost(3, 4), 6)
        Assert.Equal(政策("平均費用", "遊離石灰") * 600 / 4, o(1, 0).ave(0, 0), 6)
    End Sub

    <Fact>
    Public Sub 補修戦略の選択で計算はグループと部材ごとにその戦略の政策を使う()
        データ()
        Dim f As シミュレーション = 開く()
        Dim 選ぶ = Sub(群 As String, 部材 As Func(Of 選択戦略, ComboBox), 戦略 As String)
                     予約(New Action(Of Form)(Sub(w)
                                                 Dim d As 選択戦略 = CType(w, 選択戦略)
                                                 d.cb_gr.SelectedItem = 群
                                                 部材(d).SelectedItem = 戦略
                                                 d.Button1.PerformClick()
                                             End Sub))
                     f.bt選択戦略.PerformClick()
                 End Sub
        選ぶ("A", Function(d) d.cb戦コ床, "最適補修")
        選ぶ("B", Function(d) d.cb戦鋼桁, "事後補修")
        Assert.Equal("事後補修", シミュレーション.選択戦略(0, 3))
        Assert.Equal("予防補修", シミュレーション.選択戦略(1, 3))
        Assert.Equal("予防補修", シミュレーション.選択戦略(0, 0))
        Assert.Equal("最適補修", シミュレーション.選択戦略(1, 0))

        f.tb_term.Text = "2"
        予約(予算(20000, 0, 10, 1, 0, 10000))
        f.bt_gr制約.PerformClick()
        計算(f, 1)
        Dim o As weldavik.elements(,) = 値の(Of weldavik.elements(,))(f, "o_ele")
        ' 桜大橋 (group B, 記録ID 1, 4 steel girders over 420 m2): the shipped 事後補修 row of
        ' 塗装劣化 leaves states Ⅳ and Ⅲ alone.
        Assert.Equal("桜大橋", o(1, 1).橋梁名)
        Assert.Equal("事後補修", o(1, 1).戦略(3))
        Assert.Equal({"放置", "放置"}, {o(1, 1).補修name(3, 1), o(1, 1).補修name(3, 2)})
        Assert.Equal(政策("平均修費１", "塗装劣化", "事後補修") * 420 / 4, o(1, 1).cost(3, 4), 6)
        ' 緑川橋 (group A, 記録ID 2, no steel).
        Assert.Equal("緑川橋", o(1, 2).橋梁名)
        Assert.Equal({"最適補修", "予防補修"}, {o(1, 2).戦略(0), o(1, 2).戦略(3)})
        Assert.Equal(値("dbams-o.mdb", "SELECT 平均政策４ FROM 最適修繕政策 WHERE 戦略名 = '最適補修' AND 部材 = 'コンクリート床版' AND 損傷形態 = '" & シミュレーション.選択損傷(0) & "'"), o(1, 2).補修name(0, 1))
        Assert.Equal(政策("平均修費４", "塗装劣化"), o(1, 2).cost(3, 1), 6)
    End Sub

    <Fact>
    Public Sub 制約の選択は制約判定を決め予算の三段階は年とグループの予算を決める()
        データ()
        Dim f As シミュレーション = 開く()
        f.rb指定.PerformClick()
        Assert.Equal(1, 値の(Of Integer)(f, "制約判定"))
        Assert.True(f.tx指定損傷度.Enabled)
        Assert.False(f.bt_gr制約.Enabled)
        f.rb現状維持.PerformClick()
        Assert.Equal(2, 値の(Of Integer)(f, "制約判定"))
        f.rb予算制約.PerformClick()
        Assert.Equal(0, 値の(Of Integer)(f, "制約判定"))
        Assert.True(f.bt_gr制約.Enabled)

        ' 2000 万円 a year split 10:10, then group A (index 1) at 30, so 1:3; then year 2 of B at 777.
        f.tb_term.Text = "3"
        予約(予算(2000, 1, 30, 2, 0, 777))
        f.bt_gr制約.PerformClick()
        Assert.Equal(0, 残り)
        Assert.True(シミュレーション.bl予算制約)
        Assert.Equal(3, シミュレーション.年)
        For y As Integer = 1 To 3
            Assert.Equal(If(y = 2, 777.0, 500.0), シミュレーション.年次予算(y, 0))
            Assert.Equal(1500.0, シミュレーション.年次予算(y, 1))
        Next
    End Sub

    <Fact>
    Public Sub 予算を決めずに計算すると既定の比率から予算を決め直させる()
        データ()
        Dim f As シミュレーション = 開く()
        f.tb_term.Text = "2"
        f.tb_cycle.Text = "1"
        シミュレーション.年 = 0
        予約(DialogResult.OK, 予算(100, 0, 10, 1, 0, 50))
        f.bt_s_cul.PerformClick()
        Assert.Equal("予算制約を設定し直してください。", 表示された文(0))
        Assert.Equal(50.0, シミュレーション.年次予算(2, 1))
        Assert.Equal("計算終了", f.stb状態.Text)
    End Sub

    <Fact>
    Public Sub 計算は各制約で結果まで走り部材数を保ち予算を超えず政策の費用で数える()
        データ()
        Dim f As シミュレーション = 開く()
        ' Budget mode with upper and lower parts as units of their own: 50 万円 a year for each group.
        f.ckコンポーネント単位.Checked = True
        f.tb_term.Text = "4"
        予約(予算(100, 0, 10, 1, 0, 50))
        f.bt_gr制約.PerformClick()
        ' The wizard refuses an amount that is no number with a message.
        Dim g As New グループ予算制約
        g.Show()
        g.tx_in.Text = "abc"
        予約()
        g.bt_up.PerformClick()
        Assert.Equal({"数値を入力してください"}, 表示された文)
        g.Close()
        For Each 制約 As RadioButton In {f.rb予算制約, f.rb指定, f.rb現状維持}
            制約.PerformClick()
            If 制約 Is f.rb指定 Then f.tx指定損傷度.Text = "1" : f.ckコンポーネント単位.Checked = False
            計算(f, 2)
            Assert.True(f.lb_penalty.Visible)
            Assert.True(f.bt損傷度分布.Enabled And f.bt費用分布.Enabled And f.bt実施状況.Enabled And f.bt会計.Enabled And f.bt優先順位.Enabled)
            Assert.True(f.rbnew.Checked)
            Assert.Equal({"青葉橋", "桜大橋", "緑川橋"}, f.cb橋梁名.Items.Cast(Of String)())

            Dim o As weldavik.elements(,) = 値の(Of weldavik.elements(,))(f, "o_ele")
            Dim 単位数 As Integer = 値の(Of Integer)(f, "単位数")
            Assert.Equal(If(制約 Is f.rb予算制約, 5, 2), 単位数)
            For m As Integer = 1 To 4
                Dim 費用(1) As Double
                For n As Integer = 0 To 単位数
                    Dim u As weldavik.elements = o(m, n)
                    Dim 修費 As Double = 0
                    For k As Integer = 0 To 4
                        Dim 数 As Long = 0
                        For j As Integer = 0 To 4
                            数 += u.before(k, j)
                            修費 += u.repair(k, j) * u.cost(k, j)
                        Next
                        Assert.Equal(CLng(u.総数(k)), 数)
                    Next
                    Assert.Equal(修費 / 2, u.T_cost, 3)
                    費用(If(u.グループ = "B", 0, 1)) += u.費消費用
                Next
                If 制約 Is f.rb予算制約 Then
                    Assert.True(費用(0) <= 500000 AndAlso 費用(1) <= 500000, m & ": " & 費用(0) & ", " & 費用(1))
                End If
            Next
            If 制約 Is f.rb予算制約 Then
                ' The upper unit of 緑川橋 holds its deck and girders, the lower one its substructure and bearings.
                Dim 上 As weldavik.elements = Enumerable.Range(0, 6).Select(Function(n) o(1, n)).First(Function(u) u.橋梁名 = "緑川橋" AndAlso u.上下 = "上")
                Assert.Equal({6, 9, 0, 0, 0}, Enumerable.Range(0, 5).Select(Function(k) 上.総数(k)))
            ElseIf 制約 Is f.rb指定 Then
                Assert.Equal(1.0!, シミュレーション.状態制約(0))
            Else
                ' 現状維持 keeps the mean damage level of year 0 over all bridges.
                Dim 重み As Double = 0, 数 As Double = 0
                For n As Integer = 0 To 2
                    For k As Integer = 0 To 4
                        For j As Integer = 0 To 4
                            重み += j * o(0, n).before(k, j) / 2
                            数 += o(0, n).before(k, j) / 2
                        Next
                    Next
                Next
                Assert.Equal(重み / 数, シミュレーション.状態制約(0), 5)
            End If
        Next

        ' Cancel on the question about the unsaved result stops 計算.
        f.stb状態.Text = ""
        予約(DialogResult.Cancel)
        f.bt_s_cul.PerformClick()
        Assert.Equal({"前回の結果が保存されていません。シミュレーションを続けてよろしいですか？"}, 表示された文)
        Assert.Equal("", f.stb状態.Text)
        ' An empty term stops it with its message, as do a term and a target level that are no number.
        For Each 期間 As String In {"", "abc"}
            f.tb_term.Text = 期間
            予約()
            f.bt_s_cul.PerformClick()
            Assert.Equal({"シミュレーション期間を設定してください．"}, 表示された文)
        Next
        f.tb_term.Text = "4"
        f.rb指定.PerformClick()
        f.tx指定損傷度.Text = "a"
        予約(DialogResult.OK)
        f.bt_s_cul.PerformClick()
        Assert.Equal({"前回の結果が保存されていません。シミュレーションを続けてよろしいですか？", "管理水準は１～５の値を代入してください．"}, 表示された文)
        Assert.Equal("", f.stb状態.Text)
    End Sub

    <Fact>
    Public Sub 推移行列は劣化過程の行を健全度の位置に置き最悪の状態は吸収する()
        データフォルダ()
        Dim f As シミュレーション = 開く()
        呼ぶ(f, "data_makes")
        Dim pi As Double(,,) = 値の(Of Double(,,))(f, "pi")
        ' 鋼桁・亀裂 (pattern 10) has rows for OK and Ⅱ only: states 0, 3 and 4.
        Dim han As Integer = Array.IndexOf(値の(Of Integer())(f, "推移対応"), 10)
        Dim 行 As Func(Of String, String, Double) = Function(度, 列) CDbl(値("dbams-o.mdb", "SELECT [" & 列 & "] FROM 劣化過程 WHERE パターン整理番号 = 10 AND 損傷度 = '" & 度 & "'"))
        Assert.Equal(行("OK", "OK"), pi(han, 0, 0))
        Assert.Equal(行("OK", "2"), pi(han, 0, 3))
        Assert.Equal(行("OK", "1"), pi(han, 0, 4))
        Assert.Equal(行("Ⅱ", "2"), pi(han, 3, 3))
        Assert.Equal(行("Ⅱ", "1"), pi(han, 3, 4))
        Assert.Equal(1.0, pi(han, 4, 4))
        For j As Integer = 0 To 4
            Assert.Equal(0.0, pi(han, 1, j) + pi(han, 2, j) + If(j < 3, pi(han, 3, j), 0))
        Next
        Assert.Equal(1.0, Enumerable.Range(0, 5).Sum(Function(j) pi(han, 0, j)), 9)
    End Sub

    <Fact>
    Public Sub 記録_defは記録IDの位置に写し試行ごとに足し込む()
        Dim c(1) As weldavik.elements
        c(1) = New weldavik.elements With {.橋梁名 = "乙", .優先順位 = 2, .T_cost = 100}
        c(1).before(2, 3) = 4
        Dim o(1, 1) As weldavik.elements
        o(1, 0) = New weldavik.elements
        ' First run: copied and added; second run: added only, its priority not taken.
        ModuleSimulation.記録_def(c, o, 1, 1, 1, 1, 0)
        c(1).優先順位 = 5
        c(1).橋梁名 = "丙"
        ModuleSimulation.記録_def(c, o, 1, 1, 2, 1, 0)
        Assert.Equal("乙", o(1, 0).橋梁名)
        Assert.Equal(2, o(1, 0).優先順位)
        Assert.Equal(8L, o(1, 0).before(2, 3))
        Assert.Equal(200.0, o(1, 0).T_cost)
        ' The last copy (-1) renames without adding.
        ModuleSimulation.記録_def(c, o, 1, 1, -1, 0, 0)
        Assert.Equal("丙", o(1, 0).橋梁名)
        Assert.Equal(8L, o(1, 0).before(2, 3))
        Assert.Null(o(1, 1))
    End Sub

    <Fact>
    Public Sub gは優先順位の順に予算の残る限り補修する()
        Dim f As New シミュレーション
        シミュレーション.グループ数 = 0
        シミュレーション.グループ要素数 = {2}
        シミュレーション.年次予算 = New Double(1, 0) {}
        シミュレーション.年次予算(1, 0) = 80
        ' 50, 40 and 30 万円 in that priority: 50 fits, 40 no longer, 30 just.
        Dim y(2) As weldavik.elements
        For n As Integer = 0 To 2
            y(n) = New weldavik.elements With {.T_cost = (5 - n) * 100000}
            y(n).repair(0, 2) = 1
        Next
        Dim ch_pri(0, 2) As Integer
        ch_pri(0, 0) = 0 : ch_pri(0, 1) = 1 : ch_pri(0, 2) = 2
        呼ぶ(f, "g", y, ch_pri, 1)
        Assert.Equal({True, False, True}, y.Select(Function(u) u.実施判定))
        Assert.Equal({500000.0, 0, 300000.0}, y.Select(Function(u) u.費消費用))
        Assert.Equal({1L, 0L, 1L}, y.Select(Function(u) u.after(0, 0)))
        Assert.Equal({0L, 1L, 0L}, y.Select(Function(u) u.after(0, 2)))
    End Sub

    <Fact>
    Public Sub hは群の平均損傷度が目標を超える間だけ優先順位の順に補修する()
        Dim f As New シミュレーション
        シミュレーション.グループ数 = 0
        シミュレーション.グループ番号 = {0, 2}
        シミュレーション.グループ要素数 = {1}
        シミュレーション.状態制約 = {1.0!, 0}
        ' Two bridges with one member each in state 2: the mean 2 is above 1, so the first in
        ' priority (bridge 1) is repaired to OK; the mean is then 1 and bridge 0 is left.
        Dim 現状(1, 1, 4, 4) As Integer
        Dim y(1) As weldavik.elements
        For n As Integer = 0 To 1
            y(n) = New weldavik.elements
            y(n).repair(0, 2) = 1
            現状(1, n, 0, 2) = 1
        Next
        GetType(シミュレーション).GetField("現状計算用", BindingFlags.NonPublic Or BindingFlags.Instance).SetValue(f, 現状)
        Dim ch_pri(0, 1) As Integer
        ch_pri(0, 0) = 1 : ch_pri(0, 1) = 0
        呼ぶ(f, "h", y, ch_pri, 1)
        Assert.Equal({False, True}, y.Select(Function(u) u.実施判定))
        Assert.Equal({0L, 1L}, y.Select(Function(u) u.after(0, 0)))
        Assert.Equal(1.0!, シミュレーション.状態制約(1))
        Assert.Equal(1.0!, シミュレーション.状態制約(0))
    End Sub
End Class
