Imports System.Collections.Generic
Imports System.Drawing
Imports System.IO
Imports System.Linq
Imports System.Reflection

''' <summary>
''' The results of シミュレーション after 計算 on the shipped data: the result screens (charts, accounts,
''' priority table), 抽出, saving, loading and deleting a result, and the chart screens' picture.
''' </summary>
Public Class シミュレーション結果Tests
    Implements IDisposable
    ''' <summary>
    ''' Holds the program's shared instance so Dispose can put it back after 計算 points frシミュレーション at
    ''' a fresh form. Without this, later tests would see this test's form and results.
    ''' </summary>
    Private ReadOnly 元の画面 As シミュレーション = frシミュレーション
    ''' <summary>
    ''' The form under test. Only 計算 sets it, so each test that reads it must call 計算 first.
    ''' </summary>
    Private f As シミュレーション
    ''' <summary>
    ''' Charts are expected to have this many rows. The shipped data gives three rows a year, so the
    ''' saved table has 年数 * 3 rows and the CSV has 1 + 年数 * 3 lines.
    ''' </summary>
    Private Const 年数 As Integer = 5

    ''' <summary>Puts the program's own instance back for the other tests.</summary>
    Public Sub Dispose() Implements IDisposable.Dispose
        ' Hides the form 計算 showed before the original reference is restored.
        frシミュレーション.Hide()
        frシミュレーション = 元の画面
    End Sub

    ''' <summary>
    ''' 計算 on the shipped data as the program runs it: a new シミュレーション, 5 years, 2 runs, a fixed cost
    ''' of 10 万円, and 3000 万円 a year split evenly between the groups A and B by the budget wizard.
    ''' </summary>
    Private Sub 計算(Optional ByVal 上下分離 As Boolean = False)
        データフォルダ()
        f = New シミュレーション
        ' Code that goes through frシミュレーション now reaches the form this test drives.
        frシミュレーション = f
        予約()
        f.Show()
        f.tb_term.Text = 年数.ToString
        f.tb_cycle.Text = "2"
        f.tx固定費用.Text = "10"
        ' When checked, units are split into 上部工 and 下部工, which the 上下分離 extraction test relies
        ' on.
        f.ckコンポーネント単位.Checked = 上下分離
        予約(New Action(Of Form)(Sub(w)
                                    ' Runs when the group budget wizard opens. The answers are
                                    ' queued before the click that opens it, so they are waiting
                                    ' when the form appears.
                                    Dim g As グループ予算制約 = CType(w, グループ予算制約)
                                    ' Selects every year, so the amount entered next applies to
                                    ' all of them.
                                    For i As Integer = 0 To g.lt年.Items.Count - 1
                                        g.lt年.SetSelected(i, True)
                                    Next
                                    g.tx_in.Text = "3000"
                                    g.bt_up.PerformClick()
                                    ' Steps past the wizard's remaining pages after the amount is
                                    ' entered.
                                    For i As Integer = 1 To 3
                                        g.bt_next.PerformClick()
                                    Next
                                End Sub))
        ' Opens グループ予算制約, which the action queued just above answers.
        f.bt_gr制約.PerformClick()
        予約()
        f.bt_s_cul.PerformClick()
        ' The completion message shows that o_ele and 単位数 are filled. Every helper below reads
        ' them.
        Assert.Contains("計算が終了しました", 表示された文)
    End Sub

    ''' <summary>
    ''' Reads a private field of f by reflection. If the name is wrong, GetField returns Nothing and
    ''' GetValue throws. T must match the field's type or CType throws.
    ''' </summary>
    Private Function 欄(Of T)(ByVal 名前 As String) As T
        Return CType(GetType(シミュレーション).GetField(名前, BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(f), T)
    End Function

    ''' <summary>The units of the result, o_ele(year, unit), as 計算 or 既存読込 left them.</summary>
    Private Function o() As weldavik.elements(,)
        ' Indexed (year, unit). The tests use years 1 to 年数.
        Return 欄(Of weldavik.elements(,))("o_ele")
    End Function

    ''' <summary>
    ''' Returns unit indices 0 to 単位数 inclusive, so 単位数 is the highest index, not a count: 単位数 = 2
    ''' gives {0, 1, 2}. The filter tests each unit's year-1 element, so group, bridge and 上下 are
    ''' taken from year 1.
    ''' </summary>
    Private Function 単位(Optional ByVal 条件 As Func(Of weldavik.elements, Boolean) = Nothing) As Integer()
        Return Enumerable.Range(0, 欄(Of Integer)("単位数") + 1).Where(Function(u) 条件 Is Nothing OrElse 条件(o()(1, u))).ToArray()
    End Function

    ''' <summary>The sum of one figure of year y over the units given, or over all.</summary>
    Private Function 計(ByVal y As Integer, ByVal 項目 As Func(Of weldavik.elements, Double), Optional ByVal 対象() As Integer = Nothing) As Double
        ' With no 対象, sums over every unit. For example, 計(3, Function(u) u.対象数) adds 対象数 of year
        ' 3 across all units.
        Return If(対象, 単位()).Sum(Function(u) 項目(o()(y, u)))
    End Function

    ''' <summary>
    ''' Presses a result button, with answers for the dialogs before the result screen; returns the
    ''' chart of that screen, which is closed.
    ''' </summary>
    Private Function 図(ByVal ボタン As Button, ByVal ParamArray 前() As Object) As AxMSChart20Lib.AxMSChart
        ' Set inside the action that runs when the result screen opens. It stays Nothing if that
        ' screen never opens. Single throws if the screen holds no chart or more than one.
        Dim c As AxMSChart20Lib.AxMSChart = Nothing
        予約(前.Concat({New Action(Of Form)(Sub(w)
                                               c = w.Controls.OfType(Of AxMSChart20Lib.AxMSChart)().Single()
                                               w.Close()
                                           End Sub)}).ToArray())
        ボタン.PerformClick()
        ' The chart's form is already closed, yet the tests still read Row, Column and Data from
        ' it.
        Return c
    End Function

    ''' <summary>The value of a chart at row r and column k (both from 1).</summary>
    Private Shared Function 点(ByVal c As AxMSChart20Lib.AxMSChart, ByVal r As Integer, ByVal k As Integer) As Double
        ' Row and Column pick the current cell, and Data reads it, so the order of these three
        ' lines matters.
        c.Row = r
        c.Column = k
        Return c.Data
    End Function

    ''' <summary>A year's total of the cost chart, and the same from the units given.</summary>
    Private Sub 費用は(ByVal c As AxMSChart20Lib.AxMSChart, ByVal 対象() As Integer)
        ' For each year, adds the fixed cost and the five member costs over the units given, in
        ' yen.
        For y As Integer = 1 To 年数
            Dim 額 As Double = 計(y, Function(u) u.固定費用 + Enumerable.Range(0, 5).Sum(Function(k) u.部材別費消費用(k)), 対象)
            ' The chart is in 万円 across its six stacked columns, so the yen sum is divided by
            ' 10000. For example, 250000 yen must equal 25. Checked to 6 decimals.
            Assert.Equal(額 / 10000, Enumerable.Range(1, 6).Sum(Function(k) 点(c, y, k)), 6)
        Next
    End Sub

    ''' <summary>Answers a save-file dialog with the name already set in it.</summary>
    Private Shared ReadOnly 保存 As New Action(Of Form)(Sub(d) d.AcceptButton.PerformClick())

    <Fact>
    Public Sub 損傷度分布は選んだ部材の損傷度の累積割合を年ごとに示す()
        計算()
        Dim 部材 As String = "コンクリート桁"
        ' The member index used by 総数(k) and before(k, s) for the chosen member.
        Dim k As Integer = 部材種番号(部材)
        ' Checks the radio button named コンクリート桁 in 部材選択 and closes it, which leads to the chart
        ' screen.
        Dim c As AxMSChart20Lib.AxMSChart = 図(f.bt損傷度分布, New Action(Of Form)(Sub(w)
                                                                                     Dim d As 部材選択 = CType(w, 部材選択)
                                                                                     d.rb選択部材.First(Function(rb) rb.Text = 部材).Checked = True
                                                                                     d.btclose.PerformClick()
                                                                                 End Sub))
        Assert.Equal(MSChart20Lib.VtChChartType.VtChChartType2dArea, c.chartType)
        Assert.Equal("経年的損傷度分布(" & 部材 & ")", c.Title.Text)
        Assert.Equal({年数, 5}, {c.RowCount, c.ColumnCount})
        ' The year-1 count is the denominator for every year, so member counts are expected not to
        ' change over the run.
        Dim 総数 As Double = 計(1, Function(u) u.総数(k))
        For y As Integer = 1 To 年数
            ' Column j is the share of the members in the j worst states: Ⅰ, then up to Ⅱ, ... up to OK.
            For j As Integer = 1 To 5
                ' j = 1 gives s0 = 4, so only state 4 is counted. j = 2 sums states 3 and 4. j = 5
                ' sums states 0 to 4.
                Dim s0 As Integer = 5 - j
                Dim 数 As Double = 計(y, Function(u) Enumerable.Range(s0, j).Sum(Function(s) u.before(k, s)))
                Assert.Equal(数 / 総数, 点(c, y, j), 5)
            Next
        Next
        ' The last column covers every state, so its share is 1 in the final year.
        Assert.Equal(1.0, 点(c, 年数, 5), 5)
    End Sub

    <Fact>
    Public Sub 費用分布は固定費用と五部材の費用を年ごとに万円で積む()
        計算()
        ' No dialog comes before the cost screen, so 図 gets no answers.
        Dim c As AxMSChart20Lib.AxMSChart = 図(f.bt費用分布)
        Assert.True(c.Stacking)
        Assert.Equal({年数, 6}, {c.RowCount, c.ColumnCount})
        Assert.Equal("固定費用", c.DataGrid.ColumnLabel(1, 1))
        For y As Integer = 1 To 年数
            Assert.Equal(計(y, Function(u) u.固定費用) / 10000, 点(c, y, 1), 6)
            For k As Integer = 0 To 4
                ' A local copy of k, so the lambda below captures this pass's value rather than
                ' the loop variable.
                Dim 部材 As Integer = k
                ' Each member's cost stands under that member's name.
                Assert.Equal(k, 部材種番号(c.DataGrid.ColumnLabel(k + 2, 1)))
                ' Member k sits in column k + 2 because column 1 holds the fixed cost.
                Assert.Equal(計(y, Function(u) u.部材別費消費用(部材)) / 10000, 点(c, y, k + 2), 6)
            Next
        Next
    End Sub

    <Fact>
    Public Sub 会計は年ごとの繰入と引当をグラフに示し残高試算表は年を送る()
        計算()
        ' Pressing bt表示 without changing the choice leads to the graph screen.
        Dim c As AxMSChart20Lib.AxMSChart = 図(f.bt会計, New Action(Of Form)(Sub(w) CType(w, 会計データ選択).bt表示.PerformClick()))
        Assert.Equal(MSChart20Lib.VtChChartType.VtChChartType2dCombination, c.chartType)
        ' A Long array indexed 0 to 年数; row 0 stays unused because years start at 1.
        Dim 額(年数, 3) As Long
        For y As Integer = 1 To 年数
            For Each u As Integer In 単位()
                額(y, 0) += o()(y, u).維持補修引当金繰入額
                額(y, 1) += o()(y, u).不足維持補修引当金繰入額
                額(y, 2) += o()(y, u).繰延維持補修引当金
                額(y, 3) += o()(y, u).不足繰延維持補修引当金
            Next
            For k As Integer = 0 To 3
                ' The four summed amounts fill chart columns 2 to 5, in the order they are added
                ' above.
                Assert.Equal(CDbl(額(y, k)), 点(c, y, k + 2))
            Next
        Next

        Dim 表 As New List(Of String)
        ' Records the year label, 普通引当, 普通繰入 and whether btDown is enabled, once for each view of
        ' the balance screen.
        Dim 見る As Action(Of シミュ残高試算表) = Sub(z) 表.Add(z.lb年.Text & " " & z.tx普通引当.Text & " " & z.tx普通繰入.Text & " " & z.btDown.Enabled)
        予約(New Action(Of Form)(Sub(w)
                                    ' Choosing 試算表 makes bt表示 open シミュ残高試算表 instead of the graph.
                                    CType(w, 会計データ選択).rb試算表.Checked = True
                                    CType(w, 会計データ選択).bt表示.PerformClick()
                                End Sub), New Action(Of Form)(Sub(w)
                                                                 Dim z As シミュ残高試算表 = CType(w, シミュ残高試算表)
                                                                 見る(z)
                                                                 ' btUp moves the balance screen forward one year, so
                                                                 ' the two records should be year 1 and then year 2.
                                                                 z.btUp.PerformClick()
                                                                 見る(z)
                                                                 z.btClose.PerformClick()
                                                             End Sub))
        ' Clicks bt会計 again, now with the two queued answers.
        f.bt会計.PerformClick()
        ' Builds the expected record. A negative 繰延 is shown as ▼ plus its absolute value in
        ' currency format, so -5000 gives "▼" & 5000.ToString("C"). 戻れる is False for year 1, where
        ' btDown is off.
        Dim 行 As Func(Of Integer, Boolean, String) = Function(y, 戻れる) y & "年目 " & If(額(y, 2) < 0, "▼", "") & Math.Abs(額(y, 2)).ToString("C") & " " & 額(y, 0).ToString("C") & " " & 戻れる
        Assert.Equal({行(1, False), 行(2, True)}, 表)
    End Sub

    <Fact>
    Public Sub 実施状況は補修対象と実施の箇所と達成率を示す()
        計算()
        Dim c As AxMSChart20Lib.AxMSChart = 図(f.bt実施状況)
        ' Series 1, the rate, uses the secondary axis. Columns 1 to 3 hold the rate, the number
        ' done, and the number left undone.
        Assert.True(c.Plot.SeriesCollection(1).SecondaryAxis)
        For y As Integer = 1 To 年数
            Dim 対象 As Double = 計(y, Function(u) u.対象数)
            Dim 実施 As Double = 計(y, Function(u) u.実施数)
            ' When no target exists in a year, the rate is expected to be 0 rather than a division
            ' by zero.
            Assert.Equal(If(対象 = 0, 0, 実施 / 対象), 点(c, y, 1), 6)
            Assert.Equal(実施, 点(c, y, 2))
            Assert.Equal(対象 - 実施, 点(c, y, 3))
        Next
    End Sub

    <Fact>
    Public Sub 実施状況は補修対象のない年ばかりでも図を作る()
        ' As a one-year run narrowed to one part of a bridge may give: no target in any year.
        Dim c As New AxMSChart20Lib.AxMSChart
        ' Passes a fresh chart, two zero-filled arrays of two elements, 0 and 1 to the private
        ' method by reflection. Any exception arrives wrapped in a TargetInvocationException and
        ' fails the test.
        GetType(シミュレーション).GetMethod("q", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(New シミュレーション, {c, New Integer(1) {}, New Integer(1) {}, 0, 1})
        Assert.Equal(0.0, 点(c, 1, 1))
        ' Even with every value zero, the Y scale is expected to have a maximum of 2.
        Assert.Equal(2.0, c.Plot.Axis(MSChart20Lib.VtChAxisId.VtChAxisIdY).ValueScale.Maximum)
    End Sub

    <Fact>
    Public Sub 優先順位は年ごとに全単位をグループ内の順位で並べCSVと表計算の形で出す()
        計算()
        Dim csv As String = Path.Combine(Environment.CurrentDirectory, "優先.csv")
        Dim xls As String = Path.Combine(Environment.CurrentDirectory, "優先.xls")
        ' One row array for each year viewed on the priority screen.
        Dim 年 As New List(Of DataRowView())
        予約(New Action(Of Form)(Sub(w)
                                    Dim z As シミュレーション優先順位 = CType(w, シミュレーション優先順位)
                                    年.Add(z.dv優先順位.Cast(Of DataRowView).ToArray())
                                    z.年数up.PerformClick()
                                    年.Add(z.dv優先順位.Cast(Of DataRowView).ToArray())
                                    ' Confirms that 年数up moved the screen to year 2.
                                    Assert.Equal("2年目", z.lb_number.Text)
                                    For Each 名前 As String In {csv, xls}
                                        予約(保存, DialogResult.OK)
                                        ' Set before the click, so 保存 accepts the name unchanged.
                                        ' The .csv and .xls names lead to comma and tab separated
                                        ' files, as the checks below expect.
                                        z.sfdOrder.FileName = 名前
                                        z.bt_output.PerformClick()
                                    Next
                                    z.Close()
                                End Sub))
        f.bt優先順位.PerformClick()

        ' Each year lists every bridge once, group A (青葉橋, 緑川橋) then B (桜大橋), by rank within the group.
        For y As Integer = 1 To 2
            Dim 行() As DataRowView = 年(y - 1)
            Assert.True(行.All(Function(r) CInt(r("年度")) = y))
            ' Sorted with ordinal comparison so that only the set of names is compared.
            Assert.Equal({"桜大橋", "緑川橋", "青葉橋"}, 行.Select(Function(r) CStr(r("橋梁名"))).OrderBy(Function(s) s, StringComparer.Ordinal))
            ' Ranks restart in each group: A gets 1 and 2, and B starts again at 1.
            Assert.Equal({1, 2, 1}, 行.Select(Function(r) CInt(r("順位"))))
            Assert.Equal({"A", "A", "B"}, 行.Select(Function(r) o()(y, 単位(Function(e) e.橋梁名 = CStr(r("橋梁名")))(0)).グループ))
            For Each r As DataRowView In 行
                Dim u As weldavik.elements = o()(y, 単位(Function(e) e.橋梁名 = CStr(r("橋梁名")))(0))
                ' 優先順位 counts from 0, while the table's 順位 counts from 1.
                Assert.Equal(u.優先順位 + 1, CInt(r("順位")))
                Assert.Equal(u.判定値, CDbl(r("判定値")), 6)
            Next
        Next
        ' The files hold the whole table: a header, then every year.
        Dim 表() As String = File.ReadAllLines(csv, System.Text.Encoding.GetEncoding("Shift-JIS"))
        Assert.Equal("年度,順位,橋梁コード,橋梁名,上下,径間番号,判定値,費用,補修実施", 表(0))
        ' One header plus three rows for each of the five years, not only the two years viewed.
        Assert.Equal(1 + 年数 * 3, 表.Length)
        ' The first data row is its values joined by commas, with no quoting.
        Assert.Equal(String.Join(",", 年(0)(0).Row.ItemArray), 表(1))
        ' Read with the default encoding, while the CSV was read as Shift-JIS. The lines must
        ' still match once commas become tabs.
        Dim 書() As String = File.ReadAllLines(xls)
        Assert.Equal(表.Select(Function(s) s.Replace(",", vbTab)), 書)
    End Sub

    <Fact>
    Public Sub 抽出は一つの橋梁と一つのグループに絞り全橋梁で全体に戻す()
        計算()
        f.rb個別橋梁.Checked = True
        f.cb橋梁名.SelectedItem = "緑川橋"
        ' 抽出 narrows the result to the chosen bridge, so the next cost chart covers only its
        ' units.
        f.bt抽出.PerformClick()
        費用は(図(f.bt費用分布), 単位(Function(u) u.橋梁名 = "緑川橋"))
        f.rbグループ.Checked = True
        f.cb_group.SelectedItem = "A"
        f.bt抽出.PerformClick()
        費用は(図(f.bt費用分布), 単位(Function(u) u.グループ = "A"))
        ' Only the radio button changes, with no 抽出 click, yet the chart is expected to cover
        ' every unit again.
        f.rb全橋梁.Checked = True
        費用は(図(f.bt費用分布), 単位())
    End Sub

    <Fact>
    Public Sub 上下分離の抽出は選んだ上部工か下部工かその両方に絞る()
        計算(True)
        f.rb個別橋梁.Checked = True
        f.cb橋梁名.SelectedItem = "緑川橋"
        ' For 上部工 or 下部工, a unit is expected when the choice starts with its 上下 value. The
        ' combined choice contains ＆ and so keeps both.
        For Each 上下 As String In {"上部工", "下部工", "上部工＆下部工"}
            f.cb上下.SelectedItem = 上下
            f.bt抽出.PerformClick()
            費用は(図(f.bt費用分布), 単位(Function(u) u.橋梁名 = "緑川橋" AndAlso (上下.StartsWith(u.上下) OrElse 上下.Contains("＆"))))
        Next
    End Sub

    <Fact>
    Public Sub 結果の保存は表とtxtを作り既存読込で同じ結果に戻りテーブルの削除で消える()
        計算()
        ' The text summary the save writes. The table delete is expected to remove it.
        Dim txt As String = "C:/Program Files/BMS_1/data_source/simulation/保存試験.txt"
        ' The chart before saving, compared later with the chart after reloading.
        Dim 前 As AxMSChart20Lib.AxMSChart = 図(f.bt費用分布)
        f.tbsimname.Text = "保存試験"
        予約()
        f.bt結果の保存.PerformClick()
        ' A confirmation, then the done message.
        Assert.Equal({"本当に保存しますか？", "保存しました"}, 表示された文)
        ' The table takes the name typed in tbsimname.
        Assert.Equal(CLng(年数 * 3), 値("simChart.mdb", "SELECT COUNT(*) FROM 保存試験"))
        Assert.Contains("計算期間 : 5年", File.ReadAllLines(txt, System.Text.Encoding.Default))

        ' Another result loaded in between, then this one: the same charts, and each unit knows its place.
        f.rbold.Checked = True
        Assert.Equal({"保存試験", "試算例"}, f.lbox既存テーブル.Items.Cast(Of String)().OrderBy(Function(s) s, StringComparer.Ordinal))
        ' 試算例 is loaded first, so loading 保存試験 has to replace every unit rather than leave the
        ' computed ones in place.
        For Each 名前 As String In {"試算例", "保存試験"}
            f.lbox既存テーブル.SelectedItem = 名前
            予約()
            f.bt既存読込.PerformClick()
        Next
        ' The details list shows the same lines as the saved text file.
        Assert.Contains("計算期間 : 5年", f.lbox詳細.Items.Cast(Of String)())
        Dim 後 As AxMSChart20Lib.AxMSChart = 図(f.bt費用分布)
        For y As Integer = 1 To 年数
            For k As Integer = 1 To 6
                Assert.Equal(点(前, y, k), 点(後, y, k), 6)
            Next
        Next
        ' Each reloaded unit's 記録ID equals its index in o_ele.
        Assert.Equal(単位(), 単位().Select(Function(u) o()(1, u).記録ID))

        ' Saving again under the same name asks, then replaces the table.
        f.rbnew.Checked = True
        予約()
        f.bt結果の保存.PerformClick()
        ' The overwrite prompt appears, and the row count below stays at 年数 * 3, so the table is
        ' replaced rather than appended to.
        Assert.Contains("保存試験テーブルは存在します．上書きしまか？", 表示された文)
        Assert.Equal(CLng(年数 * 3), 値("simChart.mdb", "SELECT COUNT(*) FROM 保存試験"))

        f.rbold.Checked = True
        f.lbox既存テーブル.SelectedItem = "保存試験"
        予約()
        f.btテーブルの削除.PerformClick()
        ' Only the delete confirmation is shown.
        Assert.Equal({"保存試験を削除してもいいですか"}, 表示された文)
        Assert.Equal({"試算例"}, f.lbox既存テーブル.Items.Cast(Of String)())
        ' The table is gone from the database as well as from the list.
        Assert.Equal(0L, 値("simChart.mdb", "SELECT COUNT(*) FROM sqlite_master WHERE name = '保存試験'"))
        Assert.False(File.Exists(txt))
    End Sub

    <Fact>
    Public Sub 結果の画面はファイルメニューからグラフを図として保存する()
        計算()
        ' The dialog that precedes each result screen. Nothing means the screen opens directly:
        ' 部材選択 is closed as it is, and 会計データ選択 shows the graph.
        Dim 選択() As Action(Of Form) = {New Action(Of Form)(Sub(w) CType(w, 部材選択).btclose.PerformClick()), Nothing, Nothing, New Action(Of Form)(Sub(w) CType(w, 会計データ選択).bt表示.PerformClick())}
        Dim ボタン() As Button = {f.bt損傷度分布, f.bt費用分布, f.bt実施状況, f.bt会計}
        For i As Integer = 0 To 3
            Dim 名前 As String = Path.Combine(Environment.CurrentDirectory, "図" & i & ".png")
            Dim 大きさ As Size
            Dim 画面 As New Action(Of Form)(Sub(w)
                                              ' Reads a non-public property by name, used below to
                                              ' reach the result form's SaveF dialog and M保存 menu
                                              ' item.
                                              Dim 項 As Func(Of String, Object) = Function(n) w.GetType().GetProperty(n, BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(w)
                                              大きさ = w.Controls(0).Size
                                              ' Set before the menu click, so 保存 accepts this
                                              ' name.
                                              CType(項("SaveF"), SaveFileDialog).FileName = 名前
                                              予約(保存, DialogResult.OK)
                                              CType(項("M保存"), MenuItem).PerformClick()
                                              w.Close()
                                          End Sub)
            予約(If(選択(i) Is Nothing, {画面}, {選択(i), 画面}))
            ボタン(i).PerformClick()
            Assert.Equal({"保存しました。"}, 表示された文)
            ' Using disposes the Bitmap, which releases the file before the next pass.
            Using b As New Bitmap(名前)
                ' The picture is expected to have the size of the form's first control.
                Assert.Equal(大きさ, b.Size)
            End Using
        Next
    End Sub
End Class
