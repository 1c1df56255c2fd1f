Imports System.Linq
Imports System.Reflection

''' <summary>
''' 補修戦略データ (fr最適化): its jobs as the user runs them, and the rules of module opti they rest on.
''' Pattern rows move one level a year with probability 0.5, so the results can be worked out by hand.
''' </summary>
Public Class 最適修繕政策Tests

    ' fr最適化 is one instance for the whole test process and its Load runs at the first Show only, so
    ' a later test runs Load again on its own data folder.
    Private Shared Sub 開く()
        If fr最適化.Created Then GetType(Form).GetMethod("OnLoad", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(fr最適化, New Object() {EventArgs.Empty})
        fr最適化.Show()
    End Sub

    Private Shared Sub 導出()
        fr最適化.rb最適化.Checked = True
        予約(DialogResult.OK, DialogResult.OK)
        fr最適化.bt最適化.PerformClick()
        Assert.Contains("最適化終了しました", 表示された文)
    End Sub

    Private Shared Function 結果(ByVal id As Integer, ByVal 式 As String) As Object
        Return 値("dbams-o.mdb", "SELECT " & 式 & " FROM 最適修繕政策 WHERE ID = " & id)
    End Function

    <Fact>
    Public Sub 開くとグループと橋梁と損傷形態を並べる()
        データフォルダ()
        実行("dbams-o.mdb", "UPDATE グルーピング SET グループ = CASE DB管理番号 WHEN 1 THEN '南' ELSE '北' END")
        開く()
        Assert.Equal(New Object() {"全橋梁", "北", "南"}, fr最適化.cb_gr.Items.Cast(Of Object).ToArray())
        Assert.Equal(CInt(値("dbams-o.mdb", "SELECT COUNT(*) FROM グルーピング")), fr最適化.cb_br.Items.Count)
        Assert.Equal(New Object() {"床版ひびわれ", "遊離石灰", "剥離・鉄筋露出"}, fr最適化.cb損傷形態.Items.Cast(Of Object).ToArray())
    End Sub

    <Fact>
    Public Sub 補修戦略導出は戦略ごとの政策と費用を書き込む()
        データフォルダ()
        ' The first two rows (床版, 12 m2 each) get one pattern and one m2 method per level back to OK,
        ' row 1 with 予防補修 (101) and row 2 with 事後補修 (102); row 3 is row 1 with a cheaper method
        ' listed first at Ⅳ.
        実行("dbams-o.mdb", "DELETE FROM 劣化過程 WHERE パターン整理番号 = 1;" &
            "INSERT INTO 劣化過程 (ID, パターン整理番号, 損傷度, OK, [4], [3], [2], [1]) VALUES (901, 1, 'OK', 0.5, 0.5, 0, 0, 0), (902, 1, 'Ⅳ', 0, 0.5, 0.5, 0, 0), (903, 1, 'Ⅲ', 0, 0, 0.5, 0.5, 0), (904, 1, 'Ⅱ', 0, 0, 0, 0.5, 0.5);" &
            "INSERT INTO 修繕工法 (ID, 修繕工法名, 修繕単価, 単位, 回復ランク) VALUES (1941, '工法Ⅳ', 1000, 'm2', 'OK'), (1931, '工法Ⅲ', 2000, 'm2', 'OK'), (1921, '工法Ⅱ', 4000, 'm2', 'OK'), (1911, '工法Ⅰ', 10000, 'm2', 'OK'), (1942, '工法Ⅳ安', 500, 'm2', 'OK'), (1912, '工法Ⅰ半', 5000, 'm2', 'Ⅲ');" &
            "UPDATE 最適修繕政策 SET 劣化過程参照ID = 1, 修繕４ID = 1941, 修繕３ID = 1931, 修繕２ID = 1921, 修繕１ID = 1911, 戦略ID = 100 + ID WHERE ID IN (1, 2);" &
            "UPDATE 最適修繕政策 SET 劣化過程参照ID = 1, 修繕４ID = 19421941, 修繕３ID = 1931, 修繕２ID = 1921, 修繕１ID = 1911, 戦略ID = 101 WHERE ID = 3;" &
            "UPDATE 最適修繕政策 SET 劣化過程参照ID = 1, 修繕４ID = 1941, 修繕３ID = 1931, 修繕２ID = 1921, 修繕１ID = 1912, 戦略ID = 96 + ID WHERE ID IN (4, 5, 6)")
        開く()
        導出()
        ' Per element the methods cost 12000, 24000, 48000 and 120000. 予防補修 repairs on entering Ⅳ,
        ' once in two years: 6000 a year; a level's relative cost is the next level's method less
        ' 2 × 6000. Discounted at 4 %: OK 0.5 × 12000 / (1 - 1/1.04) = 156000,
        ' Ⅱ (0.5 × 120000 + 0.5 × 156000 / 1.04) / (1 - 0.5/1.04) = 260000.
        Assert.Equal("工法Ⅳ 工法Ⅲ 工法Ⅱ 工法Ⅰ", 結果(1, "平均政策４ || ' ' || 平均政策３ || ' ' || 平均政策２ || ' ' || 平均政策１"))
        Assert.Equal("6000 12000 36000 108000 12000 156000 260000", 結果(1, "printf('%.0f %.0f %.0f %.0f %d %.0f %.0f', 平均費用, 相対費用４, 相対費用３, 相対費用２, 平均修費４, LCCOK, LCC2)"))
        ' Repairing at Ⅳ saves a year's discounted cost of staying: (0.5 × (LCC4 + 12000) + 0.5 × (LCC3 +
        ' 24000)) / 1.04 - LCCOK, with LCC4 and LCC3 as stored.
        Assert.Equal("33530 33530 33530", 結果(1, "printf('%.0f %.0f %.0f', (0.5 * (LCC4 + 12000) + 0.5 * (LCC3 + 24000)) / 1.04 - LCCOK, 割引４便益, 平均４便益)"))
        ' Where staying is barred, the cheaper of the two methods at Ⅳ is chosen.
        Assert.Equal("工法Ⅳ安 工法Ⅳ安", 結果(3, "平均政策４ || ' ' || 割引政策４"))
        ' 事後補修 leaves OK, Ⅳ and Ⅲ (two years each) and repairs on entering Ⅱ: 48000 / 6 = 8000;
        ' relative costs 2 × 8000, 4 × 8000 and 120000 - 2 × 8000.
        Assert.Equal("放置 放置 工法Ⅱ 工法Ⅰ", 結果(2, "平均政策４ || ' ' || 平均政策３ || ' ' || 平均政策２ || ' ' || 平均政策１"))
        Assert.Equal("8000 16000 32000 104000", 結果(2, "printf('%.0f %.0f %.0f %.0f', 平均費用, 相対費用４, 相対費用３, 相対費用２)"))
        ' Rows 4 to 6 are 最適, 予防 and 事後補修 with a method at Ⅰ that leads back to Ⅲ only. A year's
        ' stay at Ⅱ ends at Ⅱ or at Ⅰ, whose value is that method's cost plus the value of Ⅲ, under either
        ' policy: (0.5 × (LCC2 + 修費２) + 0.5 × ((修費１ + LCC3) + 修費１)) / 1.04 - LCCOK is 割引２便益, and
        ' the same with the LCCA columns is 平均２便益.
        For Each id As Integer In {4, 5, 6}
            Dim 数() As String = CStr(結果(id, "printf('%.0f %.0f %.0f %.0f', (0.5 * (LCC2 + 割引修費２) + 0.5 * ((割引修費１ + LCC3) + 割引修費１)) / 1.04 - LCCOK, 割引２便益, (0.5 * (LCCA2 + 平均修費２) + 0.5 * ((平均修費１ + LCCA3) + 平均修費１)) / 1.04 - LCCAOK, 平均２便益)")).Split(" "c)
            Assert.Equal({数(0), 数(2)}, {数(1), 数(3)})
        Next
    End Sub

    <Fact>
    Public Sub 表示は選んだ部材と戦略の政策と費用を示す()
        データフォルダ()
        実行("dbams-o.mdb", "UPDATE 最適修繕政策 SET 平均費用 = 5678, 平均政策４ = '甲', 相対費用４ = 1234, 平均政策１ = '乙' WHERE 戦略ID = 102 AND 部材 = 'コンクリート桁' AND 損傷形態 = 'ひびわれ'")
        開く()
        With fr最適化
            .rb確認.Checked = True
            .rb事後.Checked = True
            .rb平均.Checked = True
            .lt部材.SelectedItem = "コンクリート桁"
            .cb損傷形態.SelectedItem = "ひびわれ"
            .bt表示.PerformClick()
            Assert.Equal("甲", .txd_4.Text)
            Assert.Equal(1234.ToString("C"), .txc_4.Text)
            Assert.Equal("乙", .txd_1.Text)
            Assert.Equal(5678.ToString("C"), .txave.Text)
        End With
    End Sub

    <Fact>
    Public Sub 工法選択画面は修繕政策選定に替わる()
        データフォルダ()
        開く()
        fr最適化.rb補修工法選択.Checked = True
        fr最適化.bt選択.PerformClick()
        Assert.True(fr選定.Visible)
        Assert.False(fr最適化.Visible)
        fr選定.Hide()
    End Sub

    <Fact>
    Public Sub 修繕政策選定で作った橋梁の行を一般の戦略で導出し表示しシミュレーションが使う()
        データフォルダ()
        開く()
        新しい選定画面()
        fr最適化.rb補修工法選択.Checked = True
        fr最適化.bt選択.PerformClick()
        ' 修繕政策選定 from the start: 青葉橋 gets its own row for コンクリート床版 / 床版ひびわれ, with
        ' 部分打換え in place of 鋼板接着 at Ⅱ.
        With fr選定
            .bt開始.PerformClick()
            .rb個別.Checked = True
            .cb_br.SelectedItem = "青葉橋"
            予約(DialogResult.Yes)
            .bt抽出.PerformClick()
            .tb表示.SelectedIndex = 2
            .cb2追加.SelectedItem = "部分打換え"
            .bt2追加.PerformClick()
            .cb2削除.SelectedItem = "鋼板接着"
            .bt2削除.PerformClick()
            .bt解除.PerformClick()
            予約(DialogResult.Yes)
            .bt終了.PerformClick()
            .Hide()
        End With
        fr最適化.Show()
        導出()
        ' Priced on the general row's element of 12 m2: 部分打換え costs 12 × 30000.
        Assert.Equal("101 予防補修 部分打換え 360000", 値("dbams-o.mdb", "SELECT 戦略ID || ' ' || 戦略名 || ' ' || 平均政策２ || ' ' || 平均修費２ FROM 最適修繕政策 WHERE 橋梁名 = '青葉橋'"))
        ' 表示 of 予防補修 reads every row of that strategy, the bridge's own too.
        With fr最適化
            .rb確認.Checked = True
            .rb予防.Checked = True
            .rb平均.Checked = True
            .lt部材.SelectedItem = "コンクリート床版"
            .cb損傷形態.SelectedItem = "床版ひびわれ"
            .bt表示.PerformClick()
            Assert.Equal("表面含浸 ひびわれ注入 部分打換え", .txd_4.Text & " " & .txd_3.Text & " " & .txd_2.Text)
        End With

        ' シミュレーション's default strategy 予防補修 finds the bridge's own row; 緑川橋 keeps the general one.
        Dim 元の画面 As シミュレーション = frシミュレーション
        frシミュレーション = New シミュレーション
        予約()
        frシミュレーション.Show()
        GetType(シミュレーション).GetMethod("初期部材分布", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(frシミュレーション, Nothing)
        Dim ele() As weldavik.elements = CType(GetType(シミュレーション).GetField("ele", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(frシミュレーション), weldavik.elements())
        Assert.Equal({"部分打換え", "鋼板接着"}, {ele(0).補修name(0, 3), ele(1).補修name(0, 3)})
        frシミュレーション.Hide()
        frシミュレーション = 元の画面
    End Sub

    <Fact>
    Public Sub 状態の少ない部材は縮めた推移行列で解く()
        データフォルダ()
        ' 鋼桁・亀裂 has OK, Ⅱ and Ⅰ only: the pattern holds rows OK and Ⅱ, the row one method at Ⅱ and
        ' one at Ⅰ (per piece, so the area does not count).
        実行("dbams-o.mdb", "DELETE FROM 劣化過程 WHERE パターン整理番号 = 10;" &
            "INSERT INTO 劣化過程 (ID, パターン整理番号, 損傷度, OK, [4], [3], [2], [1]) VALUES (910, 10, 'OK', 0.5, 0, 0, 0.5, 0), (911, 10, 'Ⅱ', 0, 0, 0, 0.5, 0.5);" &
            "INSERT INTO 修繕工法 (ID, 修繕工法名, 修繕単価, 単位, 回復ランク) VALUES (2021, '補修', 54000, '箇所', 'OK'), (2011, '取替え', 270000, '箇所', 'OK');" &
            "UPDATE 最適修繕政策 SET 部材 = '鋼桁', 損傷形態 = '亀裂', 劣化過程参照ID = 10, 修繕４ID = -1, 修繕３ID = -1, 修繕２ID = 2021, 修繕１ID = 2011, 戦略ID = 101 WHERE ID = 10")
        開く()
        導出()
        ' Repaired on entering Ⅱ, once in two years: 27000; Ⅱ's relative cost 270000 - 2 × 27000.
        ' Discounted: OK 0.5 × 54000 / (1 - 1/1.04) = 702000, Ⅱ (0.5 × 270000 + 0.5 × 702000 / 1.04) /
        ' (1 - 0.5/1.04) = 910000. The results land in the columns of Ⅱ and Ⅰ.
        Assert.Equal("補修 取替え", 結果(10, "平均政策２ || ' ' || 平均政策１"))
        Assert.Equal("27000 216000 702000 910000", 結果(10, "printf('%.0f %.0f %.0f %.0f', 平均費用, 相対費用２, LCCOK, LCC2)"))
    End Sub

    <Fact>
    Public Sub 平均費用法と割引現在価値法は別の政策を選ぶ()
        ' States OK, Ⅱ, Ⅰ; Ⅱ offers a repair of 132000 back to OK, Ⅰ one of 270000.
        Dim p(,) As Double = {{0.5, 0.5, 0, 0, 0}, {0, 0.5, 0.5, 132000, 0}, {0, 0, 1, 270000, 0}}
        Dim d_ave(2), d_dis(2) As Integer
        Dim uu(2), lcc(2), ek(2), b(2), c(2) As Double
        Dim v As Double
        opti.Opt_ave(p, 2, 2, d_ave, v, uu, ek)
        opti.Opt_dis(p, 2, 2, 1 / 1.04, d_dis, lcc, b, c)
        ' Left alone, Ⅱ costs 270000 / 2 on average but only 270000 / 2.08 discounted, so the repair
        ' pays under the average method alone: average cost 132000 / 2, discounted cost at OK of
        ' leaving Ⅱ alone 6.25 × 270000.
        Assert.Equal(New Integer() {0, 1, 1}, d_ave)
        Assert.Equal(New Integer() {0, 0, 1}, d_dis)
        Assert.Equal(66000, v, 6)
        Assert.Equal(1687500, lcc(0), 6)
    End Sub
End Class
