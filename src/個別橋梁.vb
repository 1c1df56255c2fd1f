' Shows the stored details of one bridge, chosen by its 整理番号１, across the form's tabs. データ読み取り
' does all the loading. It runs on form load and on Button1, reads three basic tables straight
' into text boxes and the ar高欄 array, fills named DataTables in ds, and fills the list boxes from
' them. Selecting a list item fires its handler, which shows the fields of the row at that index
' or of a matching row; ListBox1 also filters the member grid. 整番1, where句 and ds must be set
' before データ読み取り runs. Option Strict Off lets Object values from readers and rows go into Text
' without casts.
Option Strict Off
Option Explicit On

Imports System.Data.OleDb
Imports Microsoft.VisualBasic.ControlChars
Partial Public Class 個別橋梁
    Inherits System.Windows.Forms.Form

    Private Sub 個別橋梁画面_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' A fresh DataSet is needed because データ読み取り adds tables by fixed names, and adding a name
        ' that already exists in the same DataSet throws.
        ds = New DataSet
        ' Doubling each single quote keeps a quote inside 整番1 from ending the SQL literal. For
        ' example, A'1 becomes 'A''1'. CreateDataTable passes this clause to the select command it
        ' builds.
        where句 = " WHERE 整理番号１='" & Replace(整番1, "'", "''") & "'"
        データ読み取り()
        TabControl1.SelectedTab = TabPage1
    End Sub

    Private Sub ListBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListBox1.SelectedIndexChanged
        Dim I, iRow As Integer
        Dim s As String

        iRow = ListBox1.SelectedIndex
        ' Clearing the list for a reload raises this event with no selection.
        If iRow = -1 Then Exit Sub
        Dim MySeiriNum2 As String '選択された径間の整理番号を入れる
        ' ListBox1 was filled from tb径間番号 in row order, so the selected index is also the row
        ' index in that table.
        MySeiriNum2 = tb径間番号.Rows(iRow).Item("整理番号２")

        Dim j1 As Integer
        With tb上部工
            '上部工テーブルから径間番号に対応する整理番号２をもつレコードを探す
            j1 = .Rows.Count
            ' If no row matches, iRow stays -1 and the boxes are emptied.
            iRow = -1
            ' Linear search that stops at the first 上部工 row with the same 整理番号２; any later rows
            ' with that key are never shown.
            For I = 0 To j1 - 1
                If .Rows(I).Item("整理番号２") = MySeiriNum2 Then
                    iRow = I
                    Exit For
                End If
            Next
            '上部工テーブルでiRowが対応する径間データをポイント
            If iRow <> -1 Then
                TextBox64.Text = .Rows(iRow).Item("構造体番号")
                TextBox65.Text = .Rows(iRow).Item("桁形式区分")
                TextBox66.Text = .Rows(iRow).Item("路面位置")
                TextBox67.Text = .Rows(iRow).Item("適用示方書１")
                TextBox68.Text = .Rows(iRow).Item("適用示方書２")
                TextBox69.Text = .Rows(iRow).Item("適用示方書３")
            Else
                TextBox64.Text = ""
                TextBox65.Text = ""
                TextBox66.Text = ""
                TextBox67.Text = ""
                TextBox68.Text = ""
                TextBox69.Text = ""
            End If
        End With

        ' iRow was reused for the 上部工 search, so the selected index is read again before looking
        ' up the span number.
        iRow = ListBox1.SelectedIndex
        s = tb径間番号.Rows(iRow).Item("径間番号")
        ' Narrows the member grid to rows of this span. dv総部材 must already exist, which holds
        ' because データ読み取り creates it before selecting the first ListBox1 item.
        dv総部材.RowFilter = "径間番号='" & s & "'"
        Me.Label6.Text = s
        ' Copies the 分割区分 value that データ読み取り put in Label20 from the D010 table.
        Me.Label8.Text = Me.Label20.Text
        Dim j As Integer
        With tb支間長
            j = .Rows.Count
            iRow = -1
            ' The first 支間長 row whose 径間番号 equals the selected span supplies the length; with no
            ' match the box is emptied.
            For I = 0 To j - 1
                If s = .Rows(I).Item("径間番号") Then
                    iRow = I
                    Exit For
                End If
            Next
            If iRow <> -1 Then
                TextBox1.Text = .Rows(iRow).Item("支間長")
            Else
                TextBox1.Text = ""
            End If
        End With

    End Sub

    Private Sub ListBox3_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListBox3.SelectedIndexChanged
        Dim iRow As Integer

        iRow = ListBox3.SelectedIndex
        If iRow = -1 Then Exit Sub
        With tb上部工
            ' ListBox3 items were added in tb上部工 row order, so the list index selects the matching
            ' row directly.
            TextBox27.Text = .Rows(iRow).Item("材料区分")
            TextBox28.Text = .Rows(iRow).Item("桁形式区分")
            TextBox29.Text = .Rows(iRow).Item("構造形式")
            TextBox17.Text = .Rows(iRow).Item("床版材料")
            TextBox18.Text = .Rows(iRow).Item("床版厚さ")
        End With
    End Sub

    Private Sub ListBox4_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListBox4.SelectedIndexChanged
        Dim iRow As Integer

        iRow = ListBox4.SelectedIndex
        If iRow = -1 Then Exit Sub
        With tb下部工
            ' Same index alignment as ListBox3: ListBox4 was filled from tb下部工 rows in order.
            TextBox25.Text = .Rows(iRow).Item("橋台橋脚構造形式")
            TextBox26.Text = .Rows(iRow).Item("基礎形式")
        End With
    End Sub

    Private Sub ListBox5_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListBox5.SelectedIndexChanged
        Dim iRow As Integer

        iRow = ListBox5.SelectedIndex
        If iRow = -1 Then Exit Sub
        ' Each guardrail record is one column of ar高欄, in read order; rows 0 to 3 hold its first
        ' four fields. The location field is shown only as the list text.
        TextBox30.Text = ar高欄(0, iRow)
        TextBox31.Text = ar高欄(1, iRow)
        TextBox32.Text = ar高欄(2, iRow)
        TextBox33.Text = ar高欄(3, iRow)
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        整番1 = Microsoft.VisualBasic.Left(ComboBox1.Text, 5)
        where句 = " WHERE 整理番号１='" & Replace(整番1, "'", "''") & "'"
        ' A new DataSet is required here too, or the table names added during the reload would
        ' collide with those from the previous load.
        ds = New DataSet

        データ読み取り()
    End Sub

    ''' <summary>
    ''' Loads everything for 整番1. The order of steps matters: dv総部材, tb上部工 and tb支間長 must exist
    ''' before the final ListBox1 selection fires its handler. Each Catch shows the error and closes
    ''' the connection, then loading goes on with the next table. Because of that, one failed table
    ''' leaves its controls unchanged or empty instead of stopping the whole load.
    ''' </summary>
    Private Sub データ読み取り()   '該当する整理番号のデータを表形式に読み込む
        Dim cmd As OleDbCommand
        Dim dr As OleDbDataReader
        Dim I, iParaRows, iParaCols,jShubetu As Integer
        Dim iCount1 As Integer 'Msカウント用
        Dim iCount2 As Integer 'Acカウント用
        Dim iCount3 As Integer 'Dcカウント用
        Dim iCount4 As Integer 'Mcカウント用
        Dim iCount5 As Integer 'Pcカウント用
        Dim strSQL As String
        ' ParaName is reused for every table below; only entries 0 to iParaCols are meaningful for
        ' the current one. Later tables overwrite the leading entries of the earlier ones.
        Dim ParaName(29), ParaTable(29) As String '最大30項目に対応

        'リストボックスをクリア
        ListBox1.Items.Clear()
        ' Clearing raises each list's SelectedIndexChanged with index -1, which the handlers
        ' ignore.
        ListBox3.Items.Clear()
        ListBox4.Items.Clear()
        ListBox5.Items.Clear()

        '1次データの読み込み(D010橋梁基本表)
        Dim sTableName As String = "D010橋梁基本"
        ' For D010 the number is only informational; the fields are read by explicit index below.
        iParaCols = 29  '最大項目数(配列の起点は0なので、実際の項目数-1とする)
        '項目名を配列に格納
        ParaName(0) = "地建"
        ParaName(1) = "事務所"
        ParaName(2) = "出張所"
        ParaName(3) = "分割区分"
        ParaName(4) = "名称"
        ParaName(5) = "昇降形式"
        ParaName(6) = "路線名称"
        ParaName(7) = "橋長"
        ParaName(8) = "橋面積"
        ParaName(9) = "平面形状"
        ParaName(10) = "縦断勾配"
        ParaName(11) = "床版防水種別"
        ParaName(12) = "床版防水面積"
        ParaName(13) = "起点側所在地"
        ParaName(14) = "終点側所在地"
        ParaName(15) = "橋梁接続起点側市区町村"
        ParaName(16) = "橋梁接続起点側橋梁種別"
        ParaName(17) = "橋梁接続起点側事務所"
        ParaName(18) = "橋梁接続起点側出張所"
        ParaName(19) = "橋梁接続終点側市区町村"
        ParaName(20) = "橋梁接続終点側橋梁種別"
        ParaName(21) = "橋梁接続終点側事務所"
        ParaName(22) = "橋梁接続終点側出張所"
        ParaName(23) = "塩害地域区分"
        ParaName(24) = "塩害地域距離"
        ParaName(25) = "凍結防止剤散布回数"
        ParaName(26) = "舗装種別"
        ParaName(27) = "舗装上層厚"
        ParaName(28) = "舗装下層厚"
        ParaName(29) = "舗装面積"
        strSQL = "SELECT * FROM " & sTableName & " WHERE 整理番号１=?"
        Try
            ocn1.Open()   'データベースの接続
            cmd = New OleDbCommand(strSQL, ocn1)
            ' OleDb binds ? placeholders by position, so the name here is only a label. If() turns
            ' a Nothing 整番1 into an empty string, which simply matches no rows.
            cmd.Parameters.AddWithValue("整理番号１", If(整番1, ""))
            dr = cmd.ExecuteReader
            ' The loop has no break, so if several rows share the key, the last row read is the
            ' one left on screen.
            Do While dr.Read
                ' With Option Strict Off each column value is converted to String on assignment. A
                ' DBNull column fails that conversion and ends in the Catch below, leaving the
                ' remaining boxes unfilled.
                Me.Label1.Text = dr.Item(ParaName(4))
                Me.Label3.Text = dr.Item(ParaName(2))
                Me.TextBox11.Text = dr.Item(ParaName(7))
                Me.TextBox12.Text = dr.Item(ParaName(8))
                Me.TextBox13.Text = dr.Item(ParaName(9))
                Me.TextBox14.Text = dr.Item(ParaName(5))
                Me.TextBox16.Text = dr.Item(ParaName(10))
                Me.TextBox19.Text = dr.Item(ParaName(11))
                Me.TextBox20.Text = dr.Item(ParaName(12))
                Me.TextBox21.Text = dr.Item(ParaName(26))
                Me.TextBox22.Text = dr.Item(ParaName(29))
                Me.TextBox23.Text = dr.Item(ParaName(28))
                Me.TextBox24.Text = dr.Item(ParaName(27))
                Me.Label20.Text = dr.Item(ParaName(3))
                Me.TextBox34.Text = dr.Item(ParaName(6))
                Me.TextBox35.Text = dr.Item(ParaName(13))
                Me.TextBox36.Text = dr.Item(ParaName(14))
                Me.TextBox37.Text = dr.Item(ParaName(0))
                Me.TextBox38.Text = dr.Item(ParaName(1))
                Me.TextBox39.Text = dr.Item(ParaName(17))
                Me.TextBox40.Text = dr.Item(ParaName(15))
                Me.TextBox41.Text = dr.Item(ParaName(18))
                Me.TextBox42.Text = dr.Item(ParaName(16))
                Me.TextBox43.Text = dr.Item(ParaName(22))
                Me.TextBox44.Text = dr.Item(ParaName(20))
                Me.TextBox45.Text = dr.Item(ParaName(21))
                Me.TextBox46.Text = dr.Item(ParaName(19))
                Me.TextBox47.Text = dr.Item(ParaName(25))
                Me.TextBox48.Text = dr.Item(ParaName(23))
                Me.TextBox49.Text = dr.Item(ParaName(24))
                ' Label56 repeats the 分割区分 value on another tab.
                Me.Label56.Text = Me.Label20.Text
            Loop
            dr.Close()
            ocn1.Close()
        Catch exp As Exception
            MessageBox.Show(exp.Message)
            ocn1.Close()
        End Try

        '1次データの読み込み(D011橋梁幅員構成表)
        sTableName = "D011橋梁幅員構成"
        iParaCols = 15  '最大項目数(配列の起点は0なので、実際の項目数-1とする)
        '項目名を配列に格納
        ParaName(0) = "全幅員"
        ParaName(1) = "有効幅員"
        ParaName(2) = "中央帯"
        ParaName(3) = "中央分離帯"
        ParaName(4) = "左側車線地覆幅"
        ParaName(5) = "左側車線地覆高"
        ParaName(6) = "左側車線歩道幅"
        ParaName(7) = "左側車線路肩幅"
        ParaName(8) = "左側車線車道幅"
        ParaName(9) = "左側車線車線数"
        ParaName(10) = "右側車線地覆幅"
        ParaName(11) = "右側車線地覆高"
        ParaName(12) = "右側車線歩道幅"
        ParaName(13) = "右側車線路肩幅"
        ParaName(14) = "右側車線車道幅"
        ParaName(15) = "右側車線車線数"


        strSQL = "SELECT * FROM " & sTableName & " WHERE 整理番号１=?"
        Try
            ocn1.Open()   'データベースの接続
            cmd = New OleDbCommand(strSQL, ocn1)
            cmd.Parameters.AddWithValue("整理番号１", If(整番1, ""))
            dr = cmd.ExecuteReader
            Do While dr.Read
                Me.TextBox7.Text = dr.Item(ParaName(0))
                Me.TextBox8.Text = dr.Item(ParaName(1))
                Me.TextBox9.Text = dr.Item(ParaName(2))
                Me.TextBox10.Text = dr.Item(ParaName(3))
                Me.TextBox52.Text = dr.Item(ParaName(4))
                Me.TextBox53.Text = dr.Item(ParaName(5))
                Me.TextBox54.Text = dr.Item(ParaName(6))
                Me.TextBox55.Text = dr.Item(ParaName(7))
                Me.TextBox56.Text = dr.Item(ParaName(8))
                Me.TextBox57.Text = dr.Item(ParaName(9))
                ' Right-side fields go to TextBox58–63 in reverse field order, 車線数 first down to
                ' 地覆幅 last, unlike the left side.
                Me.TextBox58.Text = dr.Item(ParaName(15))
                Me.TextBox59.Text = dr.Item(ParaName(14))
                Me.TextBox60.Text = dr.Item(ParaName(13))
                Me.TextBox61.Text = dr.Item(ParaName(12))
                Me.TextBox62.Text = dr.Item(ParaName(11))
                Me.TextBox63.Text = dr.Item(ParaName(10))
            Loop
            dr.Close()
            ocn1.Close()
        Catch exp As Exception
            MessageBox.Show(exp.Message)
            ocn1.Close()
        End Try

        '1次データの読み込み(D012橋梁高欄防護柵表)
        '高欄名をリストボックス5に表示
        '各高欄に対する情報を配列ar高欄に格納してリストボックス5の項目変更ごとに表示

        sTableName = "D012橋梁高欄防護柵"
        iParaCols = 4  '最大項目数(配列の起点は0なので、実際の項目数-1とする)
        '項目名を配列に格納
        ParaName(0) = "高欄防護柵別"
        ParaName(1) = "高欄防護柵材質材料"
        ParaName(2) = "高欄防護柵形式"
        ParaName(3) = "防護柵設計種別"
        ParaName(4) = "高欄防護柵設置場所"

        strSQL = "SELECT * FROM " & sTableName & " WHERE 整理番号１=?"
        Try
            ocn1.Open()   'データベースの接続
            cmd = New OleDbCommand(strSQL, ocn1)
            cmd.Parameters.AddWithValue("整理番号１", If(整番1, ""))
            dr = cmd.ExecuteReader
            ' Counts the guardrail records and also serves as the column index into ar高欄.
            iParaRows = 0  'レコード数をカウントする変数
            Do While dr.Read
                '各高欄の詳細情報を配列ar高欄に格納
                For jShubetu = 0 To iParaCols - 1  '種別数分繰り返しデータを格納
                    ' The loop bound iParaCols - 1 stores fields 0 to 3; field 4, the location,
                    ' goes only into the list. For example, three records fill ar高欄(0..3, 0..2)
                    ' and add three list items.
                    ar高欄(jShubetu, iParaRows) = dr.Item(ParaName(jShubetu))
                Next
                ListBox5.Items.Add(dr.Item(ParaName(4)))  '高欄防護柵設置場所をリストボックスに表示
                iParaRows = iParaRows + 1  'レコード数カウント
            Loop
            dr.Close()
            ocn1.Close()
        Catch exp As Exception
            MessageBox.Show(exp.Message)
            ocn1.Close()
        End Try

        'リストボックス5で最初の項目が表示されるように設定
        If iParaRows > 0 Then
            ' Setting the index fires ListBox5_SelectedIndexChanged, which fills TextBox30–33 from
            ' column 0 of ar高欄.
            ListBox5.SelectedIndex = 0
        Else
            MessageBox.Show("高欄のデータはありません")
        End If

        'テーブル「上部工」をデータテーブルとして取り込む
        sTableName = "D015橋梁上部工"
        iParaCols = 10  '最大項目数(配列の起点は0なので、実際の項目数-1とする)

        ' Each load creates a new adapter; CreateDataTable then sets its select command from the
        ' column names and where句.
        oda01 = New OleDbDataAdapter
        ParaName(0) = "整理番号２"
        ParaName(1) = "材料区分"
        ParaName(2) = "桁形式区分"
        ParaName(3) = "構造形式"
        ParaName(4) = "床版材料"
        ParaName(5) = "床版厚さ"
        ParaName(6) = "路面位置"
        ParaName(7) = "適用示方書１"
        ParaName(8) = "適用示方書２"
        ParaName(9) = "適用示方書３"
        ParaName(10) = "構造体番号"
        'データアダプタ定義関数の呼出しとテーブル「上部工」のデータテーブル作成
        CreateDataTable(ocn1, oda01, sTableName, ParaName, iParaCols)
        ' The empty named table is added first so that Fill loads rows into it, and so tb上部工 can
        ' refer to it before Fill.
        ds.Tables.Add("上部工")
        tb上部工 = ds.Tables("上部工")
        Try
            ocn1.Open()
            oda01.Fill(ds, "上部工")
            ocn1.Close()
        Catch exp As Exception
            MessageBox.Show(exp.Message)
            ocn1.Close()
        End Try
        '上部工テーブルのレコードがない場合にリスト表示されないのを回避する
        With tb上部工
            iParaRows = .Rows.Count
            If iParaRows > 0 Then
                For I = 0 To iParaRows - 1
                    ' The list shows 構造体番号, ParaName(10), in table row order, which is what
                    ' ListBox3_SelectedIndexChanged relies on.
                    ListBox3.Items.Add(.Rows(I).Item(ParaName(10)))
                Next
                ListBox3.SelectedIndex = 0    '上部工のリストボックスをクリック
            Else
                MessageBox.Show("上部工のデータはありません")
            End If
        End With

        'テーブル「下部工」をデータテーブルとして取り込む
        sTableName = "D016橋梁下部工"
        iParaCols = 2  '最大項目数(配列の起点は0なので、実際の項目数-1とする)
        oda02 = New OleDbDataAdapter
        ParaName(0) = "躯体番号"
        ParaName(1) = "橋台橋脚構造形式"
        ParaName(2) = "基礎形式"
        'データアダプタ定義関数の呼出し
        CreateDataTable(ocn1, oda02, sTableName, ParaName, iParaCols)
        ds.Tables.Add("下部工")
        tb下部工 = ds.Tables("下部工")
        Try
            ocn1.Open()
            oda02.Fill(ds, "下部工")
            ocn1.Close()
        Catch exp As Exception
            MessageBox.Show(exp.Message)
            ocn1.Close()
        End Try
        '下部工テーブルのレコードがない場合にリスト表示されないのを回避する
        With tb下部工
            iParaRows = .Rows.Count
            If iParaRows > 0 Then
                For I = 0 To iParaRows - 1
                    ' The list shows 躯体番号 in row order, matching the indexes
                    ' ListBox4_SelectedIndexChanged uses.
                    ListBox4.Items.Add(.Rows(I).Item(ParaName(0)))
                Next
                ListBox4.SelectedIndex = 0   '下部工のリストボックスをクリック
            Else
                MessageBox.Show("下部工のデータはありません")
            End If
        End With

        'テーブル「支間長」をデータテーブルとして取り込む
        sTableName = "D017橋梁径間"
        iParaCols = 1  '項目数(配列の起点は0なので、実際の項目数-1とする)
        ParaName(0) = "径間番号"
        ParaName(1) = "支間長"

        oda05 = New OleDbDataAdapter
        '径間数を知りたいので整理番号１で検索
        strSQL = "SELECT * FROM " & sTableName & " WHERE 整理番号１='" & 整番1 & "'"

        ' The adapter's command comes from CreateDataTable with 径間番号 and 支間長 as columns, filtered
        ' by where句.
        CreateDataTable(ocn1, oda05, sTableName, ParaName, iParaCols)
        ds.Tables.Add("径間支間長")
        tb支間長 = ds.Tables("径間支間長")
        Try
            ocn1.Open()
            oda05.Fill(ds, "径間支間長")
            ocn1.Close()
        Catch exp As Exception
            MessageBox.Show(exp.Message)
            ocn1.Close()
        End Try

        'テーブル「総部材」をデータテーブルとして取り込む
        sTableName = "E011橋梁部材番号図"
        iParaCols = 2  '項目数(配列の起点は0なので、実際の項目数-1とする)
        oda03 = New OleDbDataAdapter
        ParaName(0) = "径間番号"
        ParaName(1) = "部材区分"
        ParaName(2) = "部材番号"

        ' Member data comes through the second connection, ocn2, not ocn1.
        CreateDataTable(ocn2, oda03, sTableName, ParaName, iParaCols)
        ds.Tables.Add("総部材")
        tb部材 = ds.Tables("総部材")
        Try
            ocn2.Open()
            oda03.Fill(ds, "総部材")
            ocn2.Close()
        Catch exp As Exception
            MessageBox.Show(exp.Message)
            ocn2.Close()
        End Try
        '総部材表から「92 部材数サマリー」を作成
        iCount1 = 0
        iCount2 = 0
        iCount3 = 0
        iCount4 = 0
        iCount5 = 0
        With tb部材
            iParaRows = .Rows.Count
            For I = 0 To iParaRows - 1
                ' Only the five codes below are counted; other 部材区分 values fall through every
                ' Case. For example, rows Ms, Ms, Pc, Xx give Ms 2, Pc 1 and 0 for the rest.
                Select Case .Rows(I).Item("部材区分")
                    Case "Ms"
                        iCount1 += 1
                    Case "Ac"
                        iCount2 += 1
                    Case "Dc"
                        iCount3 += 1
                    Case "Mc"
                        iCount4 += 1
                    Case "Pc"
                        iCount5 += 1
                End Select
            Next
        End With
        Me.Label78.Text = "Ms  " & iCount1.ToString
        Me.Label79.Text = "Ac  " & iCount2.ToString
        Me.Label80.Text = "Dc  " & iCount3.ToString
        Me.Label81.Text = "Mc  " & iCount4.ToString
        Me.Label82.Text = "Pc  " & iCount5.ToString

        ' The view wraps tb部材 so that ListBox1_SelectedIndexChanged can filter the grid without
        ' reloading.
        dv総部材 = New DataView(tb部材)
        DataGrid1.DataSource = dv総部材


        'テーブル「対応表1」(整理番号２と径間番号の対応)をデータテーブルとして取り込む
        'これに限り径間番号ではなく、整理番号２を起点としているので、個別に作成する。
        sTableName = "E011橋梁部材番号図"  '専用関数として作成
        iParaCols = 1  '項目数(配列の起点は0なので、実際の項目数-1とする)
        oda04 = New OleDbDataAdapter
        ParaName(0) = "整理番号２"
        ParaName(1) = "径間番号"
        Dim ParaGroup As String
        ' Grouping by both columns returns one row per distinct 整理番号２ and 径間番号 pair, collapsing
        ' the many member rows of each span.
        ParaGroup = ParaName(0) & "," & ParaName(1)
        CreateDataTable2(ocn2, oda04, sTableName, ParaName, iParaCols, ParaGroup)
        ds.Tables.Add("対応表1")
        ' Row order in this table sets the order of ListBox1, which its handler uses as an index.
        tb径間番号 = ds.Tables("対応表1")
        Try
            ocn2.Open()
            oda04.Fill(ds, "対応表1")
            ocn2.Close()
        Catch exp As Exception
            MessageBox.Show(exp.Message)
            ocn2.Close()
        End Try

        '径間表を読み込みながらリストボックス1に表示
        With tb径間番号
            iParaRows = .Rows.Count
            If iParaRows > 0 Then
                For I = 0 To iParaRows - 1
                    'リストボックス1に径間情報を表示
                    ListBox1.Items.Add(.Rows(I).Item(ParaName(1)))
                Next
                'ダミーインデックスを発生させてイベントListBox1_SelectedIndexChangedを誘発させる
                ListBox1.SelectedIndex = 0
            Else
                MessageBox.Show("径間のデータはありません")
            End If
        End With
    End Sub

    '上部工データテーブル用データアダプタ定義プロシージャ
    Private Sub CreateDataTable(ByVal ocn As OleDbConnection, ByRef oda As OleDbDataAdapter, ByVal tbname As String, ByVal parameter() As String, ByVal nmax As Integer)
        ' The copy has upper bound nmax, so it holds nmax + 1 names; for example nmax = 2 copies
        ' ParaName(0) to ParaName(2).
        Dim parameter2(nmax) As String, I As Integer

        For I = 0 To nmax
            parameter2(I) = parameter(I)
        Next
        Create_SelectCommand2(ocn, oda, tbname, parameter2, nmax, where句)
    End Sub

    '橋梁一覧用データアダプタ作成プロシージャ(径間の集計用)
    Private Sub CreateDataTable2(ByVal ocn As OleDbConnection, ByRef oda As OleDbDataAdapter, ByVal tbname As String, ByVal parameter() As String, ByVal nmax As Integer, ByVal grouping As String)
        ' Same copy as in CreateDataTable; the difference is that this path passes a GROUP BY list
        ' instead of where句.
        Dim parameter2(nmax) As String, I As Integer

        For I = 0 To nmax
            parameter2(I) = parameter(I)
        Next
        Create_SelectCommand3(ocn, oda, tbname, parameter2, nmax, grouping)
    End Sub
    'データアダプタ内のSelectコマンド内にgroup by付きのコマンドを設定
    '径間・支部材情報抽出用
    Private Sub Create_SelectCommand3(ByVal ocn As OleDbConnection, ByRef oda As OleDbDataAdapter, ByVal tbname As String, ByVal member() As String, ByVal nmax As Integer, ByVal grouping As String)
        Dim cmd_select As New OleDbCommand
        Dim j1 As Integer
        'コマンド作成
        cmd_select.Connection = ocn
        'パラメータの設定
        Dim mbn As String = " SELECT "
        'データ表示列の設定
        For j1 = 0 To nmax - 1
            mbn &= member(j1) & ","
        Next
        mbn &= member(nmax)
        'フィールドに指定した条件以外を加える
        With cmd_select
            ' Every grouped column must also be a selected column. With the ParaGroup built in
            ' データ読み取り, the grouping names are exactly the selected columns.
            .CommandText = mbn & " FROM " & tbname & " WHERE 整理番号１=? GROUP BY " & grouping
            .Parameters.AddWithValue("整理番号１", If(整番1, ""))
        End With

        ' The adapter only gets this select command; its Fill opens no connection of its own here,
        ' since the caller opens ocn around Fill.
        oda.SelectCommand = cmd_select
    End Sub

    '抽出条件用パラメータの作成
    Private Sub Create_SelectParameter(ByRef prm As OleDbParameter, ByVal member As String, ByVal [Type] As Integer)
        prm = New OleDbParameter
        ' The Original_ prefix and DataRowVersion.Original make this parameter carry the value a
        ' row had when loaded, as used to match the stored row.
        prm.ParameterName = "Original_" & member
        ' Codes 1 to 5 pick the OLE DB type; any other code leaves OleDbType at its default.
        Select Case [Type]
            Case 1
                prm.OleDbType = OleDbType.Integer
            Case 2
                prm.OleDbType = OleDbType.Single
            Case 3
                prm.OleDbType = OleDbType.Double
            Case 4
                prm.OleDbType = OleDbType.VarWChar
            Case 5
                prm.OleDbType = OleDbType.Decimal
        End Select
        prm.SourceColumn = member
        prm.SourceVersion = DataRowVersion.Original
    End Sub

    '更新用パラメータの作成
    Private Sub Create_UpdateParameter(ByRef prm As OleDbParameter, ByVal member As String, ByVal [type] As Integer)
        prm = New OleDbParameter
        ' Unlike Create_SelectParameter, the name is the plain column name and SourceVersion is
        ' Current, so it carries the edited value of the row.
        prm.ParameterName = member
        ' Same type codes as Create_SelectParameter; an unknown code leaves the default type.
        Select Case [type]
            Case 1
                prm.OleDbType = OleDbType.Integer
            Case 2
                prm.OleDbType = OleDbType.Single
            Case 3
                prm.OleDbType = OleDbType.Double
            Case 4
                prm.OleDbType = OleDbType.VarWChar
            Case 5
                prm.OleDbType = OleDbType.Decimal
        End Select
        prm.SourceColumn = member
        prm.SourceVersion = DataRowVersion.Current
    End Sub
End Class
