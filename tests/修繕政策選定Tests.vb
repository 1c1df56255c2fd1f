Imports System.Linq

''' <summary>
''' 修繕政策選定 (fr選定): the repair methods a policy offers at each damage level, on the test's own
''' rows of dbams-o.mdb: two bridges in group 甲 and one in 乙, the methods of コンクリート床版 /
''' 床版ひびわれ and its general policy (Ⅳ 141, Ⅲ 131, Ⅱ 121, Ⅰ 111 and 112).
''' </summary>
Public Class 修繕政策選定Tests
    ''' <summary>
    ''' 修繕１ID 1110112 packs level Ⅰ's two methods, 111 and 112, with a 0 between them. Method 112
    ''' restores only to Ⅲ. 東橋's 橋梁C '0102' is what the copied row's 橋梁ID is checked against.
    ''' </summary>
    Private Const 行 As String =
        "DELETE FROM グルーピング; INSERT INTO グルーピング (DB管理番号, グループ, 橋梁C, 橋梁名, 最適化手法) VALUES " &
        "(0, '甲', '0101', '北橋', '平均費用法'), (1, '甲', '0102', '東橋', '平均費用法'), (2, '乙', '0201', '南橋', '割引現在価値法');" &
        "DELETE FROM 修繕工法; INSERT INTO 修繕工法 (ID, 修繕工法名, 修繕単価, 単位, 回復ランク, 損傷度, 部材, 損傷形態, 予備列) VALUES " &
        "(141, '表面含浸', 3000, 'm2', 'OK', 'Ⅳ', 'コンクリート床版', '床版ひびわれ', -1), (131, '注入', 8000, 'm2', 'OK', 'Ⅲ', 'コンクリート床版', '床版ひびわれ', -1), " &
        "(121, '鋼板接着', 20000, 'm2', 'OK', 'Ⅱ', 'コンクリート床版', '床版ひびわれ', -1), (122, '部分打換え', 30000, 'm2', 'OK', 'Ⅱ', 'コンクリート床版', '床版ひびわれ', -1), " &
        "(111, '床版打換え', 50000, 'm2', 'OK', 'Ⅰ', 'コンクリート床版', '床版ひびわれ', -1), (112, '上面増厚', 25000, 'm2', 'Ⅲ', 'Ⅰ', 'コンクリート床版', '床版ひびわれ', -1);" &
        "DELETE FROM 最適修繕政策; INSERT INTO 最適修繕政策 (ID, 橋梁ID, 橋梁名, 部材, 損傷形態, 修繕１ID, 修繕２ID, 修繕３ID, 修繕４ID, 劣化過程参照ID, 判定方法) VALUES " &
        "(1, 0, '一般', 'コンクリート床版', '床版ひびわれ', 1110112, 121, 131, 141, 1, '平均費用法');"

    ' A fresh data folder with the rows above (and more SQL), and fr選定 started anew.
    Private Sub 開始(Optional ByVal 追加行 As String = "")
        データフォルダ()
        実行("dbams-o.mdb", 行 & 追加行)
        新しい選定画面()
        fr選定.Show()
        ' Works on the general policy, so 開始 loads the groups and bridges without picking one
        ' bridge.
        fr選定.rb一般.Checked = True
        fr選定.bt開始.PerformClick()
    End Sub

    Private Function 項目(ByVal cb As ComboBox) As String
        ' Joins the items as strings, so each list is compared as a single line.
        Return String.Join(",", cb.Items.Cast(Of Object).Select(Function(x) CStr(x)))
    End Function

    ' The policy rows the screen is editing (the DataSet behind its grids).
    Private Function 政策() As DataTable
        ' The DataSet table shows changes before they are written. The tests check it alongside
        ' the file.
        Return CType(fr選定.Dg1.DataSource, DataView).Table.DataSet.Tables("最適修繕政策")
    End Function

    <Fact>
    Public Sub 開始でグループと橋梁を選べる()
        開始()
        Assert.Equal("全橋梁,甲,乙", 項目(fr選定.cb_gr))
        Assert.Equal("北橋,東橋,南橋", 項目(fr選定.cb_br))
        fr選定.cb_gr.SelectedItem = "乙"
        ' Picking a group narrows the bridge list to that group.
        Assert.Equal("南橋", 項目(fr選定.cb_br))
        Assert.Equal("床版ひびわれ", fr選定.cb損傷形態.SelectedItem)
        ' Dg4 lists all six methods of the member and damage type.
        Assert.Equal(6, CType(fr選定.Dg4.DataSource, DataView).Count)
    End Sub

    <Fact>
    Public Sub 一般の抽出で段階ごとの工法が並ぶ()
        開始()
        fr選定.bt抽出.PerformClick()
        Assert.Equal("表面含浸", 項目(fr選定.cb4削除))
        Assert.Equal("注入", 項目(fr選定.cb3削除))
        Assert.Equal("鋼板接着", 項目(fr選定.cb2削除))
        ' Level Ⅰ shows both methods unpacked from 1110112.
        Assert.Equal("床版打換え,上面増厚", 項目(fr選定.cb1削除))
        ' The add list offers every level Ⅱ method, including the one already held.
        Assert.Equal("鋼板接着,部分打換え", 項目(fr選定.cb2追加))
        ' Each grid shows the methods its level now holds.
        Assert.Equal(2, CType(fr選定.Dg1.DataSource, DataView).Count)
        Assert.True(fr選定.bt2追加.Enabled)
    End Sub

    <Fact>
    Public Sub 自前の行がない橋梁は一般の行を新しいIDで写す()
        開始()
        fr選定.rb個別.Checked = True
        fr選定.cb_br.SelectedItem = "東橋"
        予約(DialogResult.Yes)
        fr選定.bt抽出.PerformClick()
        Assert.Equal("一般です。個別に修繕政策を設定しますか？", 表示された文.Single())
        Dim r As DataRow = 政策().Select("橋梁名 = '東橋'").Single()
        ' ID 2, where the only existing row has ID 1.
        Assert.Equal(2, CInt(r("ID")))
        ' 102 comes from 東橋's 橋梁C '0102', not from its DB管理番号 1.
        Assert.Equal(102, CInt(r("橋梁ID")))
        Assert.Equal(1110112, CInt(r("修繕１ID")))
        Assert.Equal("平均費用法", r("判定方法"))
        Assert.Equal("床版打換え,上面増厚", 項目(fr選定.cb1削除))
        Assert.True(fr選定.bt一般化.Enabled)
    End Sub

    <Fact>
    Public Sub 追加と削除で段階の工法コードが変わる()
        開始()
        fr選定.bt抽出.PerformClick()
        Dim 一般 As DataRow = 政策().Select("橋梁名 = '一般'").Single()
        fr選定.tb表示.SelectedIndex = 2
        fr選定.cb2追加.SelectedItem = "部分打換え"
        fr選定.bt2追加.PerformClick()
        ' Adding 122 to 121 packs them as 121, 0, 122, giving 1210122.
        Assert.Equal(1210122, CInt(一般("修繕２ID")))
        Assert.Equal("鋼板接着,部分打換え", 項目(fr選定.cb2削除))
        fr選定.cb2削除.SelectedItem = "鋼板接着"
        fr選定.bt2削除.PerformClick()
        ' Removing 121 leaves the plain code 122.
        Assert.Equal(122, CInt(一般("修繕２ID")))
        Assert.Equal("部分打換え", 項目(fr選定.cb2削除))
    End Sub

    <Fact>
    Public Sub 一般化で橋梁の行が消え解除で選び直せる()
        開始("INSERT INTO 最適修繕政策 (ID, 橋梁ID, 橋梁名, 部材, 損傷形態, 修繕１ID, 修繕２ID, 修繕３ID, 修繕４ID, 劣化過程参照ID, 判定方法) " &
             "VALUES (5, 101, '北橋', 'コンクリート床版', '床版ひびわれ', 111, 121, 131, 141, 1, '平均費用法');")
        ' 北橋 has its own row with ID 5, so no copy prompt appears.
        fr選定.rb個別.Checked = True
        fr選定.cb_br.SelectedItem = "北橋"
        fr選定.bt抽出.PerformClick()
        ' Its own row holds only 111, not the general pair.
        Assert.Equal("床版打換え", 項目(fr選定.cb1削除))
        予約(DialogResult.OK, DialogResult.OK)
        fr選定.bt一般化.PerformClick()
        ' The bridge's row is removed from the file itself, not only from the screen.
        Assert.Equal(0L, 値("dbams-o.mdb", "SELECT COUNT(*) FROM 最適修繕政策 WHERE 橋梁名 = '北橋'"))
        fr選定.bt解除.PerformClick()
        ' 解除 re-enables extraction, selection and closing.
        Assert.True(fr選定.bt抽出.Enabled And fr選定.gb選択.Enabled And fr選定.bt終了.Enabled)
        Assert.Equal(6, CType(fr選定.Dg1.DataSource, DataView).Count)
    End Sub

    <Fact>
    Public Sub 終了ではいを選ぶと政策が保存される()
        開始()
        fr選定.bt抽出.PerformClick()
        fr選定.tb表示.SelectedIndex = 2
        fr選定.cb2追加.SelectedItem = "部分打換え"
        fr選定.bt2追加.PerformClick()
        ' 解除 comes before 終了, as the save path here expects.
        fr選定.bt解除.PerformClick()
        予約(DialogResult.Yes)
        fr選定.bt終了.PerformClick()
        Assert.Equal("更新しました", 表示された文.Last())
        ' The file now holds the packed code made by the addition.
        Assert.Equal(1210122L, 値("dbams-o.mdb", "SELECT 修繕２ID FROM 最適修繕政策 WHERE ID = 1"))
        Assert.True(fr選定.bt開始.Enabled)
    End Sub

    <Fact>
    Public Sub 終了でいいえを重ねると変更は捨てられる()
        開始()
        fr選定.bt抽出.PerformClick()
        fr選定.tb表示.SelectedIndex = 2
        fr選定.cb2追加.SelectedItem = "部分打換え"
        fr選定.bt2追加.PerformClick()
        fr選定.bt解除.PerformClick()
        予約(DialogResult.No, DialogResult.Yes)
        fr選定.bt終了.PerformClick()
        ' The DataSet row is back to 121 and the file was never changed.
        Assert.Equal(121, CInt(政策().Select("ID = 1").Single()("修繕２ID")))
        Assert.Equal(121L, 値("dbams-o.mdb", "SELECT 修繕２ID FROM 最適修繕政策 WHERE ID = 1"))
    End Sub
End Class
