Imports System.Linq

''' <summary>
''' 推移確率データ (fr推計, 点検履歴ペア): pairs of successive inspections of each element and their
''' count per member and damage form.
''' </summary>
Public Class 点検履歴ペアTests

    Public Sub New()
        データフォルダ()
    End Sub

    Private Function ペア(ByVal f As 点検履歴ペア) As String()
        Return CType(f.DataGrid2.DataSource, DataView).Cast(Of DataRowView).Select(Function(r) CStr(r("BEFORE") & ">" & r("AFTER") & " " & r("点検間隔"))).ToArray()
    End Function

    <Fact>
    Public Sub 悪化した点検の組と間隔を部材と損傷形態ごとに数える()
        ' A 床版ひびわれ of a slab worsening twice; a 剥離・鉄筋露出 (8) of a pier that improves once.
        実行("inspection.mdb", "DELETE FROM E031橋梁部材損傷; INSERT INTO E031橋梁部材損傷 VALUES " &
            "('20001','0901','試験橋','1','ＲＣ床版','20000401','Dc','0101',14,4),('20001','0901','試験橋','1','ＲＣ床版','20050401','Dc','0101',14,3)," &
            "('20001','0901','試験橋','1','ＲＣ床版','20100701','Dc','0101',14,2),('20001','0901','試験橋','2','コンクリート下部工','20010401','Pc','0201',8,4)," &
            "('20001','0901','試験橋','2','コンクリート下部工','20060401','Pc','0201',8,5),('20001','0901','試験橋','2','コンクリート下部工','20110101','Pc','0201',8,3)")
        ' Made as Module6 makes fr推計: its Load runs once per instance, and the menus may have shown fr推計 already.
        Dim f As New 点検履歴ペア
        予約()
        f.Show()
        With f
            Assert.Equal("2", .lb_data.Text)
            Assert.Equal({"2>3 5", "3>4 5.25"}, ペア(f))
            ' Only the pier's code 8 counts, not every Pc record.
            .cb部材.SelectedIndex = 2
            Assert.Equal("0", .lb_data.Text)
            .cb損傷.SelectedIndex = 1
            Assert.Equal({"1>3 4.75"}, ペア(f))
            Assert.Equal(0, 表示された文.Count)

            ' Closed and opened again from the menu, it shows the same pairs without reading again.
            .btclose.PerformClick()
            f.Show()
            Assert.Equal("1", .lb_data.Text)
            Assert.Equal(0, 表示された文.Count)
        End With
        f.Close()
    End Sub

    <Fact>
    Public Sub 既存の仮点検履歴はキャンセルで残りOKで作り直す()
        実行("hazardsample.mdb", "CREATE TABLE 仮点検履歴 (整理番号1 CHAR(20)); INSERT INTO 仮点検履歴 VALUES ('前回')")
        ' The failed CREATE's message, then the question.
        予約(DialogResult.OK, DialogResult.Cancel)
        Dim f As New 点検履歴ペア
        f.Show()
        Assert.Contains("仮点検履歴テーブルは存在します．上書きしまか？", 表示された文)
        Assert.Null(f.DataGrid2.DataSource)
        ' The focus leaves the grid that has no data source.
        f.cb部材.Focus()
        Assert.Equal(1L, 値("hazardsample.mdb", "SELECT COUNT(*) FROM 仮点検履歴"))
        f.Close()

        予約(DialogResult.OK, DialogResult.OK)
        f = New 点検履歴ペア
        f.Show()
        Assert.Equal(0L, 値("hazardsample.mdb", "SELECT COUNT(*) FROM 仮点検履歴"))
        ' The shipped records: six pairs of 床版ひびわれ.
        Assert.Equal("6", f.lb_data.Text)
        f.Close()
    End Sub
End Class
