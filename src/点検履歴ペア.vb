' Builds pairs of successive inspection records for the same bridge span and member, each holding
' a before and after condition score and the years between the two inspections. On load the raw
' damage table is read into a shared DataView; 抽出 sorts this view and filters it by member and
' damage type, and 履歴ペア scans whatever rows the view holds at each step. Each pair is written both
' to one combined table and to a table for its member. When the pair table is available, the form
' binds the combined table to the grid and fills the member list. The two combo boxes then filter
' the same view to count matching pairs.
Partial Public Class 点検履歴ペア

    Public Sub New()
        MyBase.New()

        'この呼び出しは、Windows フォーム デザイナで必要です。
        InitializeComponent()

    End Sub

    ''' <summary>
    ''' ocnhazard is used for the pair table and ocn点検 for the source inspection table.
    ''' </summary>
    Dim ocnhazard, ocn点検 As OleDb.OleDbConnection


    Dim tb元本 As DataTable
    Dim tb部材履歴 As DataTable
    ''' <summary>
    ''' Five tables for member indices 0 to 4, chosen by 部材種番号; each gets the same rows as tb部材履歴
    ''' for its own member.
    ''' </summary>
    Friend tb各部材履歴(4) As DataTable
    Dim dv部材履歴 As DataView
    Dim oda元本 As OleDb.OleDbDataAdapter
    Dim oda部材履歴 As OleDb.OleDbDataAdapter
    Dim dshazard As DataSet
    Private 選択部材 As String
    Private 選択損傷 As String
    ''' <summary>
    ''' Holds the flag returned by make_and_fill; while it is False no pairs are built and the form
    ''' binds nothing.
    ''' </summary>
    Friend bl履歴テーブル As Boolean
    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Dim i As Integer

        dshazard = New DataSet
        ' テーブルのロード
        make_ocn(ocnhazard, "C:\Program Files\BMS_1\data_source\hazardsample.mdb")
        make_ocn(ocn点検, "C:\Program Files\BMS_1\data_source\inspection.mdb")

        connect点検履歴テーブル()
        dv部材履歴 = New DataView
        ' The view must exist before 抽出 runs, because 抽出 sorts and filters it.
        dv部材履歴.Table = tb元本

        抽出()

        If (bl履歴テーブル = False) Then

        Else

            ' The view is rebuilt on the pair table, so the combo box filters apply to pairs and
            ' not to raw rows.
            dv部材履歴 = New DataView
            dv部材履歴.Table = tb部材履歴
            ' 部材の履歴ペアの総数
            DataGrid2.DataSource = dv部材履歴

            tb元本.Dispose()

            With cb部材
                .Items.Clear()
                For i = 0 To 4
                    .Items.Add(部材の名前(i))
                Next i
                ' Clearing the items resets the selection, so choosing the first item raises
                ' SelectedIndexChanged and loads cb損傷 for that member.
                .SelectedIndex = 0
            End With

        End If

    End Sub


    ' 履歴抽出
    Private Sub 抽出()

        Dim i, j As Integer
        Dim buzai, sonsho As String
        Dim code As Integer
        Dim 損傷フィルタ, コードフィルタ As String

        ' Inspection date is the last sort key, so rows next to each other in the view are
        ' successive inspections of one member, which 履歴ペア depends on.
        dv部材履歴.Sort = "大分類,部材区分C,損傷種類C,整理番号1,径間番号,部材番号,点検調査年月日"

        ' Must run before the loop because it creates the output tables and sets bl履歴テーブル.
        make推計用テーブル()

        For i = 0 To 4
            buzai = 部材の名前(i)
            If (bl履歴テーブル = True) Then
                損傷フィルタ = 損傷形態抽出文(buzai)
                ' The upper bound is inclusive, so j runs from 0 up to the value returned by
                ' 各損傷形態数.
                For j = 0 To 各損傷形態数(buzai)
                    sonsho = 部材と損傷(buzai, j)
                    code = 損傷形態番号(sonsho)
                    コードフィルタ = 損傷コード抽出文(buzai, code)
                    ' Limits the view to one member and one damage type before 履歴ペア reads it.
                    dv部材履歴.RowFilter = 損傷フィルタ & コードフィルタ

                    履歴ペア(buzai, sonsho)

                Next j
            End If
        Next i

    End Sub
    ''' <summary>
    ''' Compares each row of the view with the next row and records a pair when 整理番号1, 径間番号 and 部材番号
    ''' match, so three inspections of one member give two pairs. The loop stops at row - 2 because
    ''' the last row has no next row, and it does nothing when the view has 0 or 1 rows.
    ''' </summary>
    Private Sub 履歴ペア(ByVal buzai As String, ByVal sonsho As String)
        Dim day1, day2 As String
        Dim i, row As Integer
        Dim buffer1, buffer2, buffer3, buffer4 As String
        Dim dr As DataRow
        Dim str3 As String
        Dim timebuffer As Double

        ' 各部材の履歴は最後の点検を除いて同じである．
        row = dv部材履歴.Count
        For i = 0 To row - 2
            If dv部材履歴.Item(i)("整理番号1") = dv部材履歴.Item(i + 1)("整理番号1") And dv部材履歴.Item(i)("径間番号") = dv部材履歴.Item(i + 1)("径間番号") And _
              dv部材履歴.Item(i)("部材番号") = dv部材履歴.Item(i + 1)("部材番号") Then

                '診断損傷度が改善した場合はデータセットに含めない
                If dv部材履歴.Item(i)("損傷度") < dv部材履歴.Item(i + 1)("損傷度") Then
                Else
                    ' Reached only when the earlier 損傷度 is not below the later one. Dates must be
                    ' yyyymmdd strings, or Substring throws.
                    buffer1 = dv部材履歴.Item(i)("点検調査年月日")
                    '文字列"yyyymmdd"型 ＤＢからもらう場合
                    '1.点検年月日から日情報を切り出して取得
                    day1 = buffer1.Substring(6, 2)
                    '2.点検年月日から月情報を切り出して取得
                    buffer2 = buffer1.Substring(4, 2)
                    '3.点検年月日から西暦年を切り出して取得
                    buffer1 = buffer1.Substring(0, 4)

                    buffer3 = dv部材履歴.Item(i + 1)("点検調査年月日")
                    '文字列"yyyymmdd"型 ＤＢからもらう場合
                    '4.点検年月日から日情報を切り出して取得
                    day2 = buffer3.Substring(6, 2)
                    '5.点検年月日から月情報を切り出して取得
                    buffer4 = buffer3.Substring(4, 2)
                    '6.点検年月日から西暦年を切り出して取得
                    buffer3 = buffer3.Substring(0, 4)
                    ' 点検期間（年単位）　ここで単位を揃えるため 数字部分を１２で割る
                    timebuffer = (CDbl(buffer3) - CDbl(buffer1)) + (CDbl(buffer4) - CDbl(buffer2)) / 12 + (CDbl(day2) - CDbl(day1)) / 365

                    ' Example: 20050315 to 20080610 gives 3 + 3/12 + (10 - 15)/365 ≈ 3.2363. Each
                    ' month counts as 1/12 of a year, whatever its length.
                    str3 = timebuffer.ToString
                    ' The value is cut, not rounded: 3.2363 becomes "3.23", and intervals of 10
                    ' years or more keep one decimal, as in "12.5".
                    If str3.Length > 4 Then
                        str3 = str3.Substring(0, 4)
                    End If


                    dr = tb部材履歴.NewRow()
                    dr.Item("整理番号1") = dv部材履歴.Item(i)("整理番号1")
                    dr.Item("径間番号") = dv部材履歴.Item(i)("径間番号")
                    dr.Item("部材") = buzai
                    dr.Item("損傷形態") = sonsho
                    ' Scores are stored as 6 minus 損傷度, so a 損傷度 of 2 is stored as 4.
                    dr.Item("BEFORE") = 6 - dv部材履歴.Item(i)("損傷度")
                    dr.Item("AFTER") = 6 - dv部材履歴.Item(i + 1)("損傷度")
                    dr.Item("点検間隔") = str3
                    tb部材履歴.Rows.Add(dr)


                    ' The same values go into the member's own table, chosen by 部材種番号.
                    dr = tb各部材履歴(部材種番号(buzai)).NewRow()
                    dr.Item("整理番号1") = dv部材履歴.Item(i)("整理番号1")
                    dr.Item("径間番号") = dv部材履歴.Item(i)("径間番号")
                    dr.Item("部材") = buzai
                    dr.Item("損傷形態") = sonsho
                    dr.Item("BEFORE") = 6 - dv部材履歴.Item(i)("損傷度")
                    dr.Item("AFTER") = 6 - dv部材履歴.Item(i + 1)("損傷度")
                    dr.Item("点検間隔") = str3
                    tb各部材履歴(部材種番号(buzai)).Rows.Add(dr)



                End If


            End If
        Next i
    End Sub

    Private Sub connect点検履歴テーブル()
        Dim tbnam As String
        Dim member(9) As String
        Dim type(9) As String

        tbnam = "E031橋梁部材損傷"
        点検履歴項目(member, type)
        ' Loads the ten columns named by 点検履歴項目, indices 0 to 9, from E031橋梁部材損傷 into tb元本.
        data_fill(oda元本, ocn点検, dshazard, tb元本, tbnam, member, type, 9)

    End Sub
    Private Sub make推計用テーブル()
        Dim str As String
        Dim i As Integer
        Dim flag As Boolean
        Dim member(6) As String
        Dim type(6) As String

        str = "仮点検履歴"
        推計用項目(str, member, type)
        ' Creates or fills the seven-column table from 推計用項目; flag reports whether it is usable.
        make_and_fill(oda部材履歴, ocnhazard, dshazard, tb部材履歴, str, member, type, 6, flag)
        bl履歴テーブル = flag
        If bl履歴テーブル = True Then
            For i = 0 To 4
                tb各部材履歴(i) = New DataTable
                ' Clone copies only the schema, so each member table starts empty with the same
                ' columns as the combined table.
                tb各部材履歴(i) = tb部材履歴.Clone
            Next i
        End If
    End Sub

    Private Sub 点検履歴項目(ByRef member() As String, ByRef type() As String)
        Dim i As Integer = 0

        member(i) = "整理番号１" : type(i) = "文字型"
        i = 1
        member(i) = "橋梁コード" : type(i) = "文字型"
        i = 2
        member(i) = "橋梁名称" : type(i) = "文字型"
        i = 3
        member(i) = "径間番号" : type(i) = "文字型"
        i = 4
        member(i) = "大分類" : type(i) = "文字型"
        i = 5
        member(i) = "点検調査年月日" : type(i) = "文字型"
        i = 6
        member(i) = "部材区分Ｃ" : type(i) = "文字型"
        i = 7
        member(i) = "部材番号" : type(i) = "文字型"
        i = 8
        member(i) = "損傷種類Ｃ" : type(i) = "文字型"
        i = 9
        member(i) = "損傷度" : type(i) = "文字型"

    End Sub
    Private Sub 推計用項目(ByVal tbname As String, ByRef member() As String, ByRef type() As String)
        Dim i As Integer = 0

        member(i) = "整理番号1" : type(i) = "文字型"
        i = i + 1
        member(i) = "径間番号" : type(i) = "文字型"
        i = i + 1
        member(i) = "部材" : type(i) = "文字型"
        i = i + 1
        member(i) = "損傷形態" : type(i) = "文字型"
        i = i + 1
        member(i) = "BEFORE" : type(i) = "整数"
        i = i + 1
        member(i) = "AFTER" : type(i) = "整数"
        i = i + 1
        member(i) = "点検間隔" : type(i) = "倍精度小数"

    End Sub
    Private Sub cb部材_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cb部材.SelectedIndexChanged
        選択部材 = CStr(Me.cb部材.SelectedItem)
        ' 選択部材 is set first because the cb損傷 handler uses it in its filter.
        r(選択部材, cb損傷)
    End Sub
    Private Sub cb損傷形態_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cb損傷.SelectedIndexChanged
        Dim row As Integer
        選択損傷 = CStr(cb損傷.SelectedItem)
        ' Filters the pair table by member and damage type; the number shown is the count of
        ' matching pairs.
        dv部材履歴.RowFilter = "部材='" & 選択部材 & "' and 損傷形態='" & 選択損傷 & "'"
        row = dv部材履歴.Count
        lb_data.Text = row.ToString

    End Sub

    Private Sub btclose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btclose.Click
        ' fr推計 is the one instance the menus show again, so it is hidden, not closed.
        Me.Hide()
        ' Hands control back to the menu form.
        frメニュー.Show()
    End Sub
End Class
