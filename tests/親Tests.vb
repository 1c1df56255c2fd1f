Imports System.Linq

''' <summary>
''' The start: 親 as the program starts it, its menu screen and menu bar, and the program's own
''' data helpers on a temporary data folder.
''' </summary>
Public Class 親Tests

    Private Function 起動() As 親
        データフォルダ()
        make_ocn(ocn1, path1)
        make_ocn(ocn2, path2)
        Dim f As New 親
        予約()
        f.Show()
        Return f
    End Function

    <Fact>
    Public Sub 親はメニューを開き各ボタンと各メニュー項目が画面を開く()
        Dim f As 親 = 起動()
        Assert.True(frメニュー.Visible)
        Assert.Same(f, frメニュー.MdiParent)
        Dim ボタン() As Button = {frメニュー.bt諸元, frメニュー.bt点検, frメニュー.bt推計, frメニュー.bt補修戦略, frメニュー.btシミュ, frメニュー.bt工法, frメニュー.btグループ, frメニュー.bt戦術, frメニュー.bt記載, frメニュー.bt会計}
        Dim 画面() As Form = {fr諸元, fr点検, fr推計, fr最適化, frシミュレーション, fr修繕工法, frグルーピング, fr優先順位, fr修繕記載, fr管理会計}
        For i As Integer = 0 To ボタン.Length - 1
            frメニュー.Show()
            ボタン(i).PerformClick()
            Assert.False(frメニュー.Visible)
            Assert.True(画面(i).Visible, 画面(i).Text)
            画面(i).Hide()
        Next
        Dim 項目() As MenuItem = {f.me諸元, f.me点検, f.me確率, f.me補修戦略, f.meシミュ, f.me工法, f.meグループ, f.me戦術, f.me補修記載, f.me管理会計}
        frメニュー.Show()
        For i As Integer = 0 To 項目.Length - 1
            Dim 前 As Form = f.ActiveMdiChild
            項目(i).PerformClick()
            Assert.True(画面(i).Visible, 画面(i).Text)
            If 前 IsNot 画面(i) Then Assert.False(前.Visible)
        Next
        f.meメニュー.PerformClick()
        Assert.True(frメニュー.Visible)
        ' With no screen shown, as after closing one through its title bar, the menu bar still opens one.
        frメニュー.Hide()
        f.me点検.PerformClick()
        Assert.True(fr点検.Visible)

        ' 終了 asks first; No keeps the program running.
        予約(DialogResult.No)
        f.me終了.PerformClick()
        Assert.Equal("ＢＭＳを終了してよろしいですか？", 表示された文(0))
        Assert.True(f.Visible)
    End Sub

    <Fact>
    Public Sub データ補助は表を作り保存し一覧し削除する()
        データフォルダ()
        Dim ocn As Object = Nothing
        make_ocn(ocn, y_chart)
        Dim oda As Object = Nothing
        Dim ds As New DataSet
        Dim dt As DataTable = Nothing
        Dim makes As Boolean
        make_and_fill(oda, ocn, ds, dt, "試験", {"番号", "名前", "値"}, {"整数", "文字型", "倍精度小数"}, 2, makes)
        Assert.True(makes)
        dt.Rows.Add(1, "橋", 0.1)
        update_data(oda, ocn, ds, "試験")
        dt.AcceptChanges()
        dt.Rows(0)("値") = 2.5
        update_data(oda, ocn, ds, "試験")
        Assert.Equal(2.5, CDbl(値("simChart.mdb", "SELECT 値 FROM 試験 WHERE 番号 = 1")))

        Dim lb As New ListBox
        get_tablename(ocn, lb)
        Assert.Contains("試験", lb.Items.Cast(Of Object).Select(Function(x) CStr(x)))
        delete_table(ocn, "試験")
        lb.Items.Clear()
        get_tablename(ocn, lb)
        Assert.DoesNotContain("試験", lb.Items.Cast(Of Object).Select(Function(x) CStr(x)))
    End Sub
End Class
