Imports System.Linq

''' <summary>
''' 点検 (fr点検) with 補正値 and 点検手動入力 on rows of the tests' own: two bridges, 青葉橋 (10001,
''' DB管理番号 0) and 緑川橋 (10002, 1), and inspection records of several members, grades and damage
''' types.
''' </summary>
Public Class 点検Tests

    ' Lays the data, opens the screen as the menu does and presses 開始 (終了 first if a test left it started).
    Private Sub 開始()
        データフォルダ()
        実行("dbams-o.mdb", "DELETE FROM グルーピング WHERE DB管理番号 = 2; " &
             "UPDATE グルーピング SET コ床ひび4 = 2, コ床ひび3 = 1, コ床遊離2 = 3, コ床総数 = 7, 鋼桁腐食1 = 1, 鋼桁亀裂4 = 2, 鋼桁亀裂3 = 1, 支承4 = 2, 橋面積 = 600.5 WHERE DB管理番号 = 0; " &
             "UPDATE グルーピング SET コ下総数 = 0 WHERE DB管理番号 = 1")
        実行("inspection.mdb", "DELETE FROM E031橋梁部材損傷; INSERT INTO E031橋梁部材損傷 VALUES " &
             "('10001', '0101', '青葉橋', '1', 'ＲＣ床版', '20110621', 'Dc', '0101', 14, 4), " &
             "('10001', '0101', '青葉橋', '1', 'ＲＣ床版', '20110621', 'Dc', '0102', 14, 3), " &
             "('10001', '0101', '青葉橋', '2', 'ＲＣ床版', '20110621', 'Dc', '0201', 9, 3), " &
             "('10001', '0101', '青葉橋', '1', '鋼上部工', '20110621', 'Ms', '0101', 6, 2), " &
             "('10001', '0101', '青葉橋', '1', '鋼上部工', '20110621', 'Ms', '0101', 1, 1), " &
             "('10001', '0101', '青葉橋', '1', '付属', '20110621', 'Bs', '0101', 1, 3), " &
             "('10002', '0102', '緑川橋', '1', 'ＲＣ床版', '20120918', 'Dc', '0101', 14, 2), " &
             "('10002', '0102', '緑川橋', '1', 'コンクリート上部工', '20120918', 'Mc', '0101', 7, 3), " &
             "('10002', '0102', '緑川橋', '2', 'コンクリート上部工', '20120918', 'Mc', '0203', 8, 4), " &
             "('10002', '0102', '緑川橋', '1', 'コンクリート下部工', '20120918', 'Pc', '0101', 7, 4)")
        fr点検.Show()
        ' fr点検 is one shared instance, so it may still be started from an earlier test. When bl更新
        ' is set, 終了 first asks whether to save the changed counts, and the queued No answers that
        ' question so the click does not wait on it.
        If fr点検.bt終了.Enabled Then
            If fr点検.bl更新 Then 予約(DialogResult.No)
            fr点検.bt終了.PerformClick()
        End If
        fr点検.bt開始.PerformClick()
    End Sub

    ' MICHIから更新 with 補正値's defaults; 部分 False unticks 点検データのみ更新.
    Private Sub 更新(ByVal 部分 As Boolean)
        予約(DialogResult.Yes, New Action(Of Form)(Sub(d)
                                                      ' The timer in 画面操作 passes the 補正値 dialog in as a
                                                      ' plain Form, hence the casts. Button1 accepts the
                                                      ' dialog, which also closes it as the queued Action
                                                      ' must.
                                                      CType(d, 補正値).ck部分更新.Checked = 部分
                                                      CType(d, 補正値).Button1.PerformClick()
                                                  End Sub))
        ' bt集計 first shows the confirmation, which the queued Yes answers, and then opens 補正値,
        ' which the queued Action handles. The queue is used in order, so those two entries cannot
        ' be swapped.
        fr点検.bt集計.PerformClick()
    End Sub

    Private Sub 集計(ByVal 橋梁名 As String)
        ' The tally fields are filled only for the bridge that is selected when 抽出 is pressed in
        ' 集計 mode.
        fr点検.rb集計.PerformClick()
        fr点検.cb_br.SelectedItem = 橋梁名
        fr点検.bt抽出.PerformClick()
    End Sub

    <Fact>
    Public Sub 開始は記録を表示し橋梁を並べる()
        開始()
        Assert.Equal(10, CType(fr点検.DataGrid1.DataSource, DataView).Count)
        Assert.Equal({"全橋梁", "青葉橋", "緑川橋"}, fr点検.cb_br.Items.Cast(Of String)())
        ' One entry per bridge left in グルーピング: DB管理番号 2 was deleted, so 0 and 1 remain.
        Assert.Equal(2, 点検.b_data.Length)
        Assert.True(fr点検.bt集計.Enabled)
    End Sub

    <Fact>
    Public Sub 抽出は橋梁と部材で記録を絞る()
        開始()
        Dim dv As DataView = CType(fr点検.DataGrid1.DataSource, DataView)
        fr点検.cb_br.SelectedItem = "青葉橋"
        fr点検.cb部材.SelectedItem = "鋼桁"
        fr点検.bt抽出.PerformClick()
        ' 青葉橋 has two 鋼上部工 records, codes 6 and 1.
        Assert.Equal(2, dv.Count)
        Assert.All(dv.Cast(Of DataRowView)(), Sub(r) Assert.Equal("鋼上部工", r("大分類")))
        ' 支承 is filed under 付属.
        fr点検.cb_br.SelectedItem = "全橋梁"
        fr点検.cb部材.SelectedItem = "支承"
        fr点検.bt抽出.PerformClick()
        Assert.Equal("Bs", dv(0)("部材区分Ｃ"))
        Assert.Equal(1, dv.Count)
    End Sub

    <Fact>
    Public Sub 集計表は橋梁の損傷数を部材と損傷度ごとに示す()
        開始()
        集計("青葉橋")
        ' These are the グルーピング values set in 開始 (コ床ひび4 = 2, ひび3 = 1), not a recount of the
        ' records, which hold one of each. Fields run Ⅳ, Ⅲ, Ⅱ, Ⅰ.
        Assert.Equal({"2", "1", "0", "0"}, {fr点検.t_1_1_1.Text, fr点検.t_1_1_2.Text, fr点検.t_1_1_3.Text, fr点検.t_1_1_4.Text})
        ' コ床遊離2 = 3 shows at 遊離, Ⅱ; the next line's 鋼桁腐食1 = 1 shows at 腐食, Ⅰ.
        Assert.Equal("3", fr点検.t_1_2_3.Text)
        Assert.Equal("1", fr点検.t_4_2_4.Text)
        Assert.Equal({"7", "7", "6", "12"}, {fr点検.lbコ床t.Text, fr点検.tx7_1.Text, fr点検.tx7_4.Text, fr点検.tx7_5.Text})
        ' tx7_6 shows 橋面積 as stored.
        Assert.Equal({"600.5", "2"}, {fr点検.tx7_6.Text, fr点検.tx7_7.Text})
    End Sub

    <Fact>
    Public Sub 分布図は損傷度ごとの部材数を円グラフに渡す()
        開始()
        集計("青葉橋")
        fr点検.tb集計.SelectedTab = fr点検.tb分布
        fr点検.cb部材タブ.SelectedItem = "鋼桁"
        fr点検.cb要因.SelectedItem = "腐食"
        fr点検.bt表示.PerformClick()
        Dim 値(4) As Double, 名(4) As String
        ' The chart exposes one value at a time through Data, so each column is selected before it
        ' is read.
        For j As Integer = 1 To 5
            fr点検.ch分布.Column = j
            値(j - 1) = fr点検.ch分布.Data
            名(j - 1) = fr点検.ch分布.DataGrid.ColumnLabel(j, 1)
        Next
        ' 鋼桁 6 in all, 腐食 Ⅲ 1 and Ⅰ 1: the rest counts as OK.
        Assert.Equal({4.0, 0, 1, 0, 1}, 値)
        Assert.Equal({"OK", "Ⅳ", "Ⅲ", "Ⅱ", "Ⅰ"}, 名)
        Assert.True(fr点検.ch分布.Visible)
    End Sub

    <Fact>
    Public Sub 点検データのみの更新は各橋梁の記録を数え直す()
        開始()
        更新(True)
        Assert.Equal("集計結果を更新しますがよろしいですか？", 表示された文(0))
        With 点検.b_data(0)
            ' Recounted from the records: code 14 at grades 4 and 3 fills コ床(1,0) and (2,0), and
            ' code 9 at grade 3 fills コ床(2,1). The first index runs 1 = Ⅳ to 4 = Ⅰ.
            Assert.Equal({1, 1, 0, 0}, {.コ床(1, 0), .コ床(2, 0), .コ床(3, 0), .コ床(4, 0)})
            Assert.Equal({0, 1, 0}, {.コ床(1, 1), .コ床(2, 1), .コ床(3, 1)})
            ' 鋼上部工 code 6 at grade 2 gives 鋼桁(3,0), code 1 at grade 1 gives 鋼桁(4,1), and the 付属
            ' grade 3 record gives 支承(2,0).
            Assert.Equal({1, 1, 1}, {.鋼桁(3, 0), .鋼桁(4, 1), .支承(2, 0)})
            Assert.Equal(7, .総数(0))
        End With
        With 点検.b_data(1)
            Assert.Equal({1, 1, 1, 1}, {.コ床(3, 0), .コ桁(2, 0), .コ桁(1, 1), .コ下(1, 0)})
            ' No substructure total in グルーピング: raised to the records found.
            Assert.Equal(1, .総数(2))
        End With
    End Sub

    <Fact>
    Public Sub 全更新は諸元と数量から部材数を求め無い部材は補正値で見積もる()
        開始()
        実行("MICHI.mdb", "DELETE FROM D016橋梁下部工 WHERE 整理番号１ = '10002'")
        更新(False)
        Assert.Equal({4, 0, 3, 6, 12}, Enumerable.Range(0, 5).Select(Function(k) 点検.b_data(0).総数(k)))
        ' 緑川橋 has no substructure rows: 3 spans x 2 per span, spread 30/20/10/0 % over Ⅳ..Ⅰ.
        With 点検.b_data(1)
            Assert.Equal(6, .総数(2))
            ' 6 × 30, 20, 10 and 0 % is 1.8, 1.2, 0.6 and 0, which are stored as 2, 1, 1 and 0.
            Assert.Equal({2, 1, 1, 0}, {.コ下(1, 1), .コ下(2, 1), .コ下(3, 1), .コ下(4, 1)})
        End With
    End Sub

    <Fact>
    Public Sub 二度目の全更新も同じ部材数を求める()
        開始()
        更新(False)
        更新(False)
        ' The second run must give the same totals as the first rather than adding to them.
        Assert.Equal({4, 0, 3, 6, 12}, Enumerable.Range(0, 5).Select(Function(k) 点検.b_data(0).総数(k)))
    End Sub

    <Fact>
    Public Sub 補正値はキャンセルで何も変えず合計が百を超える劣化分布を拒む()
        開始()
        予約(DialogResult.Yes, New Action(Of Form)(Sub(d) CType(d, 補正値).Button2.PerformClick()))
        fr点検.bt集計.PerformClick()
        ' Button2 cancels, so the count stays at the value loaded from グルーピング (2) and no update is
        ' flagged.
        Assert.Equal(2, 点検.b_data(0).コ床(1, 0))
        Assert.False(fr点検.bl更新)
        Dim h As New 補正値
        h.Show()
        h.t_1_1_1.Text = "81"
        予約(DialogResult.OK)
        h.Button1.PerformClick()
        Assert.Equal("劣化分布の合計を１００％以内にしてください", 表示された文(0))
        ' A rejected entry leaves the dialog open, so the same instance can be corrected and
        ' submitted again.
        Assert.True(h.Visible)
        h.t_1_1_1.Text = ""
        予約(DialogResult.OK)
        h.Button1.PerformClick()
        Assert.Equal("数値を入力してください", 表示された文(0))
        Assert.True(h.Visible)
        h.Close()
    End Sub

    <Fact>
    Public Sub 手動更新は選んだ橋梁の数を書き換え総数を超える値を拒む()
        開始()
        予約(New Action(Of Form)(Sub(d) d.Close()))
        fr点検.btマニュアル.PerformClick()
        ' The queued Action closed the dialog that btマニュアル showed modally; an empty queue proves
        ' that the dialog appeared.
        Assert.Equal(0, 残り)
        Dim m As New 点検手動入力
        m.Show()
        m.cb_br.SelectedItem = "青葉橋"
        m.bt選択.PerformClick()
        ' Loaded from グルーピング's コ床ひび4.
        Assert.Equal("2", m.t_1_1_1.Text)
        ' The counts saved to グルーピング come back at 開始, those at Ⅳ and Ⅲ of 鋼桁 亀裂 and 支承 too.
        Assert.Equal({"2", "1", "2"}, {m.t_4_3_1.Text, m.t_4_3_2.Text, m.t_5_1_1.Text})
        m.t_1_1_1.Text = "5"
        予約(DialogResult.OK)
        m.bt更新.PerformClick()
        Assert.Equal(5, 点検.b_data(0).コ床(1, 0))
        ' ひびわれ 5 + 1 at Ⅲ is within the deck total 7; 7 + 1 is not.
        m.t_1_1_1.Text = "7"
        予約(DialogResult.OK)
        m.bt更新.PerformClick()
        Assert.Equal("劣化部材数が総数をオーバーしています", 表示された文(0))
        ' The rejected 7 is not stored; the earlier 5 remains.
        Assert.Equal(5, 点検.b_data(0).コ床(1, 0))
        m.Close()
    End Sub

    <Fact>
    Public Sub 終了は更新を保存するとグルーピングに書き戻す()
        開始()
        更新(True)
        予約(DialogResult.Yes, DialogResult.OK)
        fr点検.bt終了.PerformClick()
        Assert.Equal("データを更新しました！！", 表示された文(1))
        ' After 更新(True) the recount of one ひびわれ at Ⅳ replaces the 2 set in 開始, and the grade 3 付属
        ' record gives 支承3 = 1.
        Assert.Equal(1.0, CDbl(値("dbams-o.mdb", "SELECT コ床ひび4 FROM グルーピング WHERE DB管理番号 = 0")))
        Assert.Equal(1.0, CDbl(値("dbams-o.mdb", "SELECT 支承3 FROM グルーピング WHERE DB管理番号 = 0")))
        Assert.True(fr点検.bt開始.Enabled)
    End Sub
End Class
