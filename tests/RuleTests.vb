''' <summary>
''' Rules the jobs rest on that need no database.
''' </summary>
Public Class RuleTests

    <Fact>
    Public Sub dmakeは四桁ごとの工法IDを展開する()
        Dim dt As New DataTable
        dt.Columns.Add("ID", GetType(Integer))
        dt.Columns.Add("修繕工法名", GetType(String))
        dt.Columns.Add("修繕単価", GetType(Double))
        dt.Columns.Add("単位", GetType(String))
        dt.Columns.Add("回復ランク", GetType(String))
        For Each id As Integer In {3, 12, 7}
            dt.Rows.Add(id, "工法" & id, id * 1000, "m2", "OK")
        Next
        Dim リスト As Object = Nothing
        Dim strn As Integer
        ' Level Ⅳ offers methods 3 and 12, Ⅲ method 7, Ⅱ and Ⅰ none.
        opti.dmake(New Integer() {30012, 7, -1, -1}, strn, 4, dt, リスト)
        Assert.Equal(3, strn)
        ' リスト is read as level, slot and field: level 0 is Ⅳ and level 1 is Ⅲ, field 0 is the
        ' method ID and field 1 is its 修繕工法名 from dt, and -1 marks an unused slot, both after the
        ' last ID of a level and for a level that has none.
        Assert.Equal(3, CInt(リスト(0, 0, 0)))
        Assert.Equal(12, CInt(リスト(0, 1, 0)))
        Assert.Equal("工法12", リスト(0, 1, 1))
        Assert.Equal(7, CInt(リスト(1, 0, 0)))
        Assert.Equal(-1, CInt(リスト(1, 1, 0)))
        Assert.Equal(-1, CInt(リスト(2, 0, 0)))
    End Sub

    <Fact>
    Public Sub 部材の名前と部材種番号は互いに戻る()
        For i As Integer = 0 To 4
            ' Each index from 0 to 4 must come back unchanged after passing through the name and
            ' then back to the number.
            Assert.Equal(i, y_部材Module.部材種番号(y_部材Module.部材の名前(i)))
        Next
        Assert.Equal("剥離・鉄筋露出", y_部材Module.部材と損傷("コンクリート桁", 1))
    End Sub
End Class
