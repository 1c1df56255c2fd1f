Imports System.Linq

''' <summary>
''' 諸元データ (fr諸元, 個別橋梁): one bridge's specifications, lists and member counts, and the details
''' of a span or a superstructure.
''' </summary>
Public Class 個別橋梁Tests
    ' The D010 and D011 fields the screen reads; each row holds its column's own name as value.
    Private Const 基本列 As String = "地建,事務所,出張所,分割区分,名称,昇降形式,路線名称,橋長,橋面積,平面形状,縦断勾配,床版防水種別,床版防水面積,起点側所在地,終点側所在地,橋梁接続起点側市区町村,橋梁接続起点側橋梁種別,橋梁接続起点側事務所,橋梁接続起点側出張所,橋梁接続終点側市区町村,橋梁接続終点側橋梁種別,橋梁接続終点側事務所,橋梁接続終点側出張所,塩害地域区分,塩害地域距離,凍結防止剤散布回数,舗装種別,舗装上層厚,舗装下層厚,舗装面積"
    ''' <summary>
    ''' As with 基本列, each inserted value is the column's own name, so a text box shows which column
    ''' it reads.
    ''' </summary>
    Private Const 幅員列 As String = "全幅員,有効幅員,中央帯,中央分離帯,左側車線地覆幅,左側車線地覆高,左側車線歩道幅,左側車線路肩幅,左側車線車道幅,左側車線車線数,右側車線地覆幅,右側車線地覆高,右側車線歩道幅,右側車線路肩幅,右側車線車道幅,右側車線車線数"

    ' As the program's start does.
    Public Sub New()
        データフォルダ()
        make_ocn(ocn1, path1)
        make_ocn(ocn2, path2)
        ' Removes bridge 20001 from every table it uses, so each run starts from the same rows.
        For Each t As String In {"D010橋梁基本", "D011橋梁幅員構成", "D012橋梁高欄防護柵", "D015橋梁上部工", "D016橋梁下部工", "D017橋梁径間"}
            実行("MICHI.mdb", "DELETE FROM " & t & " WHERE 整理番号１='20001'")
        Next
        実行("MICHI.mdb", "INSERT INTO D010橋梁基本 (整理番号１," & 基本列 & ") VALUES ('20001','" & 基本列.Replace(",", "','") & "');" &
            "INSERT INTO D011橋梁幅員構成 (整理番号１," & 幅員列 & ") VALUES ('20001','" & 幅員列.Replace(",", "','") & "');" &
            "INSERT INTO D012橋梁高欄防護柵 VALUES ('20001','左側','防護柵','鋼製','ビーム型','B種'),('20001','中央','高欄','ＲＣ','壁式','A種');" &
            "INSERT INTO D015橋梁上部工 (整理番号１,整理番号２,構造体番号,材料区分,桁形式区分,構造形式,床版材料,床版厚さ,路面位置,適用示方書１,適用示方書２,適用示方書３) VALUES " &
            "('20001','0002','S02','ＰＣ','Ｔ桁','単純Ｔ桁','ＲＣ','200','上路','H2道示','H2床版','なし'),('20001','0001','S01','鋼','鈑桁','単純鈑桁','ＲＣ','220','下路','S39道示','S39床版','あり');" &
            "INSERT INTO D016橋梁下部工 (整理番号１,躯体番号,橋台橋脚構造形式,基礎形式) VALUES ('20001','A1','逆Ｔ式橋台','直接基礎'),('20001','A2','重力式橋台','杭基礎');" &
            "INSERT INTO D017橋梁径間 VALUES ('20001','1','20.5'),('20001','2','31.0')")
        実行("inspection.mdb", "DELETE FROM E011橋梁部材番号図 WHERE 整理番号１='20001';" &
            "INSERT INTO E011橋梁部材番号図 VALUES ('20001','0001','1','Dc','0101'),('20001','0001','1','Dc','0102'),('20001','0001','1','Ms','0101'),('20001','0001','1','Ac','0101')," &
            "('20001','0002','2','Dc','0201'),('20001','0002','2','Ms','0201'),('20001','0002','2','Pc','0201'),('20001','0002','2','Bs','0201')")
        予約()
        ' Shown only after the rows exist.
        fr諸元.Show()
    End Sub

    Private Sub 表示(ByVal 番号 As String)
        予約()
        fr諸元.ComboBox1.Text = 番号
        ' Button1 loads the bridge whose number was typed into ComboBox1.
        fr諸元.Button1.PerformClick()
    End Sub

    <Fact>
    Public Sub 表示は一橋の諸元と部材数を示し次の橋で置き換える()
        表示("20001")
        With fr諸元
            ' Each control is expected to show the column named in the same position.
            Assert.Equal({"名称", "出張所", "分割区分", "橋長", "昇降形式", "舗装面積", "舗装下層厚", "路線名称", "起点側所在地", "塩害地域距離"},
                         { .Label1.Text, .Label3.Text, .Label20.Text, .TextBox11.Text, .TextBox14.Text, .TextBox22.Text, .TextBox23.Text, .TextBox34.Text, .TextBox35.Text, .TextBox49.Text})
            Assert.Equal({"全幅員", "左側車線地覆幅", "右側車線車線数", "右側車線地覆幅"}, { .TextBox7.Text, .TextBox52.Text, .TextBox58.Text, .TextBox63.Text})
            Assert.Equal({"左側", "中央"}, .ListBox5.Items.Cast(Of String)())
            Assert.Equal({"防護柵", "鋼製", "ビーム型", "B種"}, { .TextBox30.Text, .TextBox31.Text, .TextBox32.Text, .TextBox33.Text})
            ' Listed in D015's insertion order, so S02 comes before S01.
            Assert.Equal({"S02", "S01"}, .ListBox3.Items.Cast(Of String)())
            Assert.Equal({"A1", "A2"}, .ListBox4.Items.Cast(Of String)())
            Assert.Equal({"1", "2"}, .ListBox1.Items.Cast(Of String)())
            ' Bs is no counted member.
            Assert.Equal({"Ms  2", "Ac  1", "Dc  3", "Mc  0", "Pc  1"}, { .Label78.Text, .Label79.Text, .Label80.Text, .Label81.Text, .Label82.Text})
            ' E011's eight rows give Dc 3, Ms 2, Ac 1 and Pc 1, with no Mc, and no message is
            ' shown.
            Assert.Equal(0, 表示された文.Count)

            表示("10003")
            ' A shipped bridge; its lists replace 20001's instead of adding to them.
            Assert.Equal("桜大橋", .Label1.Text)
            Assert.Equal({"S01"}, .ListBox3.Items.Cast(Of String)())
            Assert.Equal({"1"}, .ListBox1.Items.Cast(Of String)())
            Assert.Equal({"Ms  4", "Ac  2", "Dc  3", "Mc  0", "Pc  0"}, { .Label78.Text, .Label79.Text, .Label80.Text, .Label81.Text, .Label82.Text})
            Assert.Equal(9, CType(.DataGrid1.DataSource, DataView).Count)
        End With
    End Sub

    <Fact>
    Public Sub 径間と上部工を選ぶとその詳細を示す()
        表示("20001")
        With fr諸元
            ' A span finds its superstructure by 整理番号２, not by list position (D015 holds S02 first).
            Assert.Equal("S01", .TextBox64.Text)
            .ListBox1.SelectedIndex = 1
            ' The member grid narrows to span 2 and keeps E011's order.
            Dim dv As DataView = .DataGrid1.DataSource
            Assert.Equal({"Dc", "Ms", "Pc", "Bs"}, dv.Cast(Of DataRowView).Select(Function(r) CStr(r("部材区分"))))
            Assert.Equal({"2", "S02", "Ｔ桁", "上路", "H2道示", "31.0"}, { .Label6.Text, .TextBox64.Text, .TextBox65.Text, .TextBox66.Text, .TextBox67.Text, .TextBox1.Text})
            ' Selects S01, the second superstructure in the list.
            .ListBox3.SelectedIndex = 1
            Assert.Equal({"鋼", "鈑桁", "単純鈑桁", "ＲＣ", "220"}, { .TextBox27.Text, .TextBox28.Text, .TextBox29.Text, .TextBox17.Text, .TextBox18.Text})
            ' No selection, as clearing the lists for a reload leaves on .NET, changes nothing.
            For Each l As ListBox In { .ListBox1, .ListBox3, .ListBox4, .ListBox5}
                l.SelectedIndex = -1
            Next
            Assert.Equal("S02", .TextBox64.Text)
        End With
        ' A span with no superstructure and no span length shows none, not another span's.
        実行("MICHI.mdb", "DELETE FROM D015橋梁上部工 WHERE 整理番号２='0002'; DELETE FROM D017橋梁径間 WHERE 整理番号１='20001' AND 径間番号='2'")
        表示("20001")
        ' Span 2 now has neither a superstructure nor a length.
        fr諸元.ListBox1.SelectedIndex = 1
        Assert.Equal({"2", "", "", ""}, {fr諸元.Label6.Text, fr諸元.TextBox64.Text, fr諸元.TextBox69.Text, fr諸元.TextBox1.Text})
    End Sub

    <Fact>
    Public Sub 最初に開くと橋を選ぶまで何も読まない()
        ' A fresh screen, as fr諸元 is when the menu first shows it.
        Dim f As New 個別橋梁
        整番1 = Nothing
        予約()
        ' With 整番1 cleared, showing the form loads no bridge and reports that there is no
        ' superstructure data.
        f.Show()
        Assert.Equal(0, f.ListBox3.Items.Count + f.ListBox4.Items.Count + f.ListBox1.Items.Count)
        Assert.Contains("上部工のデータはありません", 表示された文)
        f.Close()
    End Sub
End Class
