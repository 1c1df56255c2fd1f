' Reads and writes tables in Jet database files through OleDb, and also exports tables to CSV or
' Excel and saves a control's picture. A caller builds a connection with make_ocn, then calls
' data_fill for an existing table or make_and_fill for a new one. Both build an adapter whose
' SELECT, UPDATE, INSERT and DELETE texts come from parallel arrays of column names and type names
' indexed 0 to nmax, then fill a same-named table in the caller's DataSet. update_data later sends
' that table's changes back through the same adapter. Each database step here opens and closes the
' connection itself, so the connection passed in must be closed.
Option Strict Off
Option Explicit On 
Imports System.Data.OleDb
Imports System.IO
Module y_DataModule
    ''' <summary>
    ''' Fixed locations of the database files and the simulation data folder; any of the file paths
    ''' can be handed to make_ocn as its path.
    ''' </summary>
    Public Const pathdata As String = "C:\Program Files\BMS_1\data_source"
    Public Const pathhazard As String = "C:\Program Files\BMS_1\data_source\hazardsample.mdb"
    Public Const path点検 As String = "C:\Program Files\BMS_1\data_source\inspection.mdb"
    Public Const pathsimul As String = "C:\Program Files\BMS_1\data_source\simulation.mdb"
    Public Const y_pathtrans As String = "C:\Program Files\BMS_1\data_source\dbams-o.mdb"
    Public Const y_chart As String = "C:\Program Files\BMS_1\data_source\simChart.mdb"
    Public Const y_優先 As String = "C:\Program Files\BMS_1\data_source\Priority.mdb"
    Public Const y_charttxt As String = "C:\Program Files\BMS_1\data_source\simulation"
    '**********************************************************************************************
    Public Sub make_ocn(ByRef ocn As OleDbConnection, ByVal path As String)
        ' The connection is only built here, not opened; every later step opens and closes it
        ' around its own command.
        ocn = New OleDbConnection

        ' Selects the Jet 4.0 OLE DB provider, which reads .mdb files; path is appended unquoted
        ' after "Data Source =".
        ocn.ConnectionString = "Provider = Microsoft.Jet.OLEDB.4.0;" & _
                              "Data Source =" & path
    End Sub

    '************************************************************************************************
    Public Sub data_fill(ByRef oda As OleDbDataAdapter, ByVal ocn As OleDbConnection, _
                         ByRef ds As DataSet, ByRef dtb As DataTable, ByVal tbname As String, _
                         ByVal member() As String, ByVal type() As String, ByVal nmax As Integer)

        ' A fresh adapter replaces whatever the caller's variable held, so commands from an
        ' earlier table are not reused.
        oda = New OleDbDataAdapter

        ConnectDataTable(ocn, oda, tbname, nmax, member, type)

        dtb = New DataTable
        ' Adds an empty table named tbname; the DataSet must not already hold a table of that
        ' name, because Tables.Add throws on a duplicate.
        ds.Tables.Add(tbname)
        ' dtb ends up pointing at the table inside ds, so rows filled below are visible through
        ' the caller's dtb.
        dtb = ds.Tables(tbname)
        'データセットにデータをセットする
        Try
            ' Fill fills the table added above, which is matched by the name tbname.
            ocn.Open()
            oda.Fill(ds, tbname)
            ocn.Close()
        Catch ex As Exception
            ' Errors are only shown to the user; the caller gets no return value and sees just an
            ' empty or partly filled table.
            MessageBox.Show(ex.Message)
            ocn.Close()
        End Try

    End Sub

    '    データセット内にデータがないかテーブルが存在しない場合は
    '    新規にデータテーブルを作成し
    '    さらにコマンドをセットする
    '************************************************************************************************
    Public Sub make_and_fill(ByRef oda As OleDbDataAdapter, ByVal ocn As OleDbConnection, _
                           ByRef ds As DataSet, ByRef dtb As DataTable, ByVal tbname As String, _
                           ByVal member() As String, ByVal type() As String, ByVal nmax As Integer, _
                           ByRef makes As Boolean)

        ' The caller's adapter is replaced even when no table is made, and in that case it is left
        ' with no commands.
        oda = New OleDbDataAdapter

        '   テーブルを作成してコマンドオブジェクトを持つデータアダプターを作成する。
        NewDataTable(ocn, oda, tbname, nmax, member, type, makes)

        '   新たにデータテーブルが作成されなかったらキャンセル
        If makes = False Then
            ' On cancel, neither ds nor dtb is touched, so the caller must check makes before
            ' using them.
            Exit Sub
        End If
        ' From here the steps match data_fill; a new table normally comes back empty, but the Fill
        ' also builds its columns from the SELECT.
        dtb = New DataTable
        ds.Tables.Add(tbname)
        dtb = ds.Tables(tbname)

        'データセットにデータをセットする
        Try
            ocn.Open()
            oda.Fill(ds, tbname)
            ocn.Close()
        Catch ex As Exception
            MessageBox.Show(ex.Message)
            ocn.Close()
        End Try

    End Sub

    '    表示したデータを更新する。
    '**************************************************************************
    Public Sub update_data(ByVal oda As OleDbDataAdapter, ByVal ocn As OleDbConnection, _
                            ByVal ds As DataSet, ByVal tbname As String)

        ' Sends the added, changed and deleted rows of ds.Tables(tbname) through the adapter's
        ' INSERT, UPDATE and DELETE commands, so the adapter must come from data_fill or
        ' make_and_fill for the same table.
        Try
            ocn.Open()
            oda.Update(ds, tbname)
            ocn.Close()
        Catch ex As Exception
            MessageBox.Show(ex.Message)
            ocn.Close()
        End Try

    End Sub
    '   新しいテーブル,oda,コマンドオブジェクトを作成する。
    '**************************************************************************
    Private Sub NewDataTable(ByVal ocn As OleDbConnection, ByRef oda As OleDbDataAdapter, _
                           ByVal tbname As String, ByVal nmax As Integer, ByVal member() As String, _
                           ByVal type() As String, ByRef makes As Boolean)
        Dim be_table As Boolean
        Dim i, k As Integer

        ' Holds the SQL column type for each of the nmax + 1 fields, built from the same type
        ' names that Create_Parameter maps to OleDb types.
        Dim types(nmax) As String

        ' A type name outside the five cases leaves types(i) as Nothing, so that column gets no
        ' SQL type in the CREATE text.
        For i = 0 To nmax
            Select Case type(i)
                Case "整数"
                    types(i) = " INT"
                Case "単精度小数"
                    types(i) = " FLOAT"
                Case "倍精度小数"
                    types(i) = " FLOAT"
                Case "文字型"
                    ' Text columns are fixed at 20 characters in the database, while their
                    ' parameters are sent as VarWChar.
                    types(i) = " CHAR(20)"
                Case "財務型"
                    types(i) = " DECIMAL"
            End Select
        Next

        '   テーブルを作成する。
        '   既にテーブルがあった場合は上書きするかどうか問い合わせる。
        makes = False
        ' The table is created first. Only if that fails and the table exists is the user asked
        ' whether to drop and recreate it.
        newtable(ocn, tbname, member, types, nmax, be_table)
        ' The CREATE failed for some other reason than an existing table, so makes stays False and
        ' the user is not asked.
        If be_table AndAlso Not table_exists(ocn, tbname) Then
            Exit Sub
        End If
        If be_table Then

            ' Style 1 shows OK and Cancel buttons; only OK leads to dropping the table and
            ' creating it again.
            If MsgBox(tbname & "テーブルは存在します．上書きしまか？", 1) = MsgBoxResult.Ok Then
                makes = True
            Else
                makes = False
            End If
            Select Case makes
                Case False
                    Exit Sub
                Case True
                    ' The drop and second create each open and close the connection themselves.
                    ' A failed second create cancels.
                    delete_table(ocn, tbname)
                    newtable(ocn, tbname, member, types, nmax, be_table)
                    If be_table Then
                        makes = False
                        Exit Sub
                    End If
            End Select
        Else
            ' The first CREATE worked, so the new empty table is used without asking.
            makes = True
        End If

        '   コマンドを作成してデータアダプタにセットする
        Create_SelectCommand(ocn, oda, tbname, member, nmax)
        Create_UpdateCommand(ocn, oda, tbname, member, nmax, type)
        Create_InsertCommand(ocn, oda, tbname, member, nmax, type)
        Create_DeleteCommand(ocn, oda, tbname, member, nmax, type)

    End Sub


    '   既存のテーブルをコードにつなぐ(oda,コマンドオブジェクトを再作成する)。
    '**************************************************************************
    Private Sub ConnectDataTable(ByVal ocn As OleDbConnection, ByRef oda As OleDbDataAdapter, _
                           ByVal tbname As String, ByVal nmax As Integer, ByVal member() As String, _
                           ByVal type() As String)


        ' Builds the same four commands as NewDataTable, with no check that the table or its
        ' columns exist; errors show up only at Fill or Update.
        Create_SelectCommand(ocn, oda, tbname, member, nmax)
        Create_UpdateCommand(ocn, oda, tbname, member, nmax, type)
        Create_InsertCommand(ocn, oda, tbname, member, nmax, type)
        Create_DeleteCommand(ocn, oda, tbname, member, nmax, type)
    End Sub

    '   ocn:      対象データベースとの接続オブジェクト
    '   tablename:データテーブル名
    '   member:   データテーブルの項目名
    '   type:     データテーブルの型名
    '   nmax:     データテーブルのフィールド数
    '   be_table: データテーブルがすでにあればTRUE
    Private Sub newtable(ByVal ocn As OleDbConnection, ByVal tablename As String, _
                         ByVal member() As String, ByVal type() As String, ByVal nmax As Integer, _
                         ByRef be_table As Boolean)
        '   テーブルの作成コマンドの作成
        Dim cmd As OleDbCommand
        Dim creatstring, members, types As String
        Dim i As Integer

        ' Only the table name is bracketed; column names go in as given, followed by the type
        ' text, which already starts with a space.
        creatstring = "CREATE TABLE [" & tablename & "] ("

        For i = 0 To nmax - 1
            creatstring = creatstring & member(i) & type(i) & ", "
        Next i
        ' After the loop i equals nmax, even when nmax is 0, so the last field is written here
        ' with a closing parenthesis; for member {A, B}, types {" INT", " FLOAT"} and nmax 1 the
        ' text is CREATE TABLE [T] (A INT, B FLOAT).
        creatstring = creatstring & member(i) & type(i) & ")"

        '       コマンドの実行
        Try
            ocn.Open()
            cmd = New OleDbCommand(creatstring, ocn)
            cmd.ExecuteNonQuery()
            be_table = False
            ocn.Close()
        Catch ex As Exception
            MessageBox.Show(ex.Message)
            ' Any failure of the CREATE sets be_table True, not only an existing table;
            ' NewDataTable then asks only if the table exists.
            be_table = True
            ocn.Close()
        End Try

    End Sub

    ''' <summary>
    ''' Asks the database schema whether a table of this name exists; a failed lookup counts as no
    ''' table.
    ''' </summary>
    Private Function table_exists(ByVal ocn As OleDbConnection, ByVal tablename As String) As Boolean
        Dim schema As DataTable
        Try
            ocn.Open()
            ' The restriction values are, in order, catalog, schema, table name and table type, so
            ' only user tables with this exact name are returned.
            schema = ocn.GetOleDbSchemaTable( _
            OleDbSchemaGuid.Tables, New Object() {Nothing, Nothing, tablename, "TABLE"})
            ocn.Close()
            Return schema.Rows.Count > 0
        Catch ex As Exception
            ocn.Close()
            Return False
        End Try
    End Function

    '   行をフィルドする場合の命令　（Fill(ds,Tablename)）
    '   選択命令の作成
    '*******************************************************************************
    Public Sub Create_SelectCommand(ByVal ocn As OleDbConnection, ByRef oda As OleDbDataAdapter, _
                                    ByVal tbname As String, ByVal member() As String, ByVal nmax As Integer)
        Dim select_command As OleDbCommand
        Dim select_string As String
        Dim i As Integer

        ' Every command gets the same connection object, so the adapter opens and closes that one
        ' connection when it runs.
        select_command = New OleDbCommand

        select_command.Connection = ocn

        select_string = " SELECT "

        For i = 0 To nmax - 1
            select_string = select_string & member(i) & ","
        Next

        ' nmax is the last index, not the count; for member {A, B, C} and nmax 2 the text is
        ' SELECT A,B,C FROM T.
        select_string = select_string & member(nmax)

        select_command.CommandText = select_string & " FROM " & tbname

        oda.SelectCommand = select_command

    End Sub

    '   行をフィルドする場合の命令　（Fill(ds,Tablename)）
    '   更新選択命令の作成
    '*******************************************************************************
    Private Sub Create_UpdateCommand(ByVal ocn As OleDbConnection, ByRef oda As OleDbDataAdapter, _
                                     ByVal tbname As String, ByVal member() As String, _
                                     ByVal nmax As Integer, ByVal type() As String)
        Dim update_command As OleDbCommand
        Dim prm As OleDbParameter
        Dim update_string1, update_string2 As String
        Dim i As Integer

        update_command = New OleDbCommand
        update_command.Connection = ocn

        '   Set句の作成
        update_string1 = " SET "
        ' SET gives every column a new value, so an UPDATE always rewrites the whole row.
        For i = 0 To nmax - 1
            update_string1 = update_string1 & member(i) & "=?,"
        Next
        update_string1 = update_string1 & member(nmax) & "=?"

        '   Where句の作成
        update_string2 = " WHERE ("
        ' Rows are matched on all columns, not on a key; with member {A, B} and nmax 1 the text is
        ' UPDATE T SET A=?,B=? WHERE (A=?) AND (B=?).
        For i = 0 To nmax - 1
            update_string2 = update_string2 & member(i) & "=?) AND ("
        Next
        update_string2 = update_string2 & member(nmax) & "=?)"

        update_command.CommandText = " UPDATE " & tbname & update_string1 & update_string2
        oda.UpdateCommand = update_command

        '   パラメータの作成とコマンドへの追加
        For i = 0 To nmax
            ' OleDb matches ? markers by position, so the nmax + 1 current-value parameters must
            ' come first to line up with the SET markers.
            Create_Parameter(prm, member(i), type(i), False)
            oda.UpdateCommand.Parameters.Add(prm)
        Next
        For i = 0 To nmax
            ' The original-value parameters follow in the same column order, one for each WHERE
            ' marker.
            Create_Parameter(prm, member(i), type(i), True)
            oda.UpdateCommand.Parameters.Add(prm)
        Next
    End Sub

    '   行をフィルドする場合の命令　（Fill(ds,Tablename)）
    '   挿入命令の作成
    '*******************************************************************************
    Private Sub Create_InsertCommand(ByVal ocn As OleDbConnection, ByRef oda As OleDbDataAdapter, _
                                     ByVal tbname As String, ByVal member() As String, _
                                     ByVal nmax As String, ByVal type() As String)
        Dim insert_command As OleDbCommand
        Dim prm As OleDbParameter
        Dim insert_string1, insert_string2 As String
        Dim i As Integer

        insert_command = New OleDbCommand

        insert_command.Connection = ocn

        ' nmax is declared as String here and converted to a number by the arithmetic and loop
        ' bounds, since Option Strict is off.
        insert_string1 = " ("
        For i = 0 To nmax - 1
            insert_string1 = insert_string1 & member(i) & ","
        Next
        insert_string1 = insert_string1 & member(nmax) & ")"

        insert_string2 = " VALUES ("
        For i = 0 To nmax - 1
            insert_string2 = insert_string2 & " ?,"
        Next
        insert_string2 = insert_string2 & " ?)"

        ' With member {A, B} and nmax 1 the text is INSERT INTO T (A,B) VALUES ( ?, ?), and the
        ' parameters added next follow the same order.
        insert_command.CommandText = "INSERT INTO " & tbname & insert_string1 & insert_string2
        oda.InsertCommand = insert_command

        '   パラメータの作成とコマンドへの追加
        For i = 0 To nmax
            Create_Parameter(prm, member(i), type(i), False)
            oda.InsertCommand.Parameters.Add(prm)
        Next

    End Sub

    '   行をフィルドする場合の命令　（Fill(ds,Tablename)）
    '   削除命令の作成
    '*******************************************************************************
    Private Sub Create_DeleteCommand(ByVal ocn As OleDbConnection, ByRef oda As OleDbDataAdapter, _
                                     ByVal tbname As String, ByVal member() As String, _
                                     ByVal nmax As Integer, ByVal type() As String)
        Dim delete_command As OleDbCommand
        Dim prm As OleDbParameter
        Dim delete_string As String
        Dim i As Integer
        delete_command = New OleDbCommand

        delete_command.Connection = ocn

        ' Like UPDATE, DELETE finds the row by matching every column against its original value.
        delete_string = " WHERE ("
        For i = 0 To nmax - 1
            delete_string = delete_string & member(i) & "=?) AND ("
        Next
        delete_string = delete_string & member(nmax) & "=?)"

        delete_command.CommandText = "DELETE FROM " & tbname & delete_string
        oda.DeleteCommand = delete_command

        ' Only original-value parameters are used, one per column and in column order, to fill the
        ' WHERE markers.
        For i = 0 To nmax
            Create_Parameter(prm, member(i), type(i), True)
            oda.DeleteCommand.Parameters.Add(prm)
        Next

    End Sub

    '   コマンドのパラメタの作成
    '   prm:    パラメタオブジェクト
    '   member: メンバ名
    '   type:   フィールドデータタイプ
    '   select1:   検索選択文ならTRUE          
    '*******************************************************************************
    Private Sub Create_Parameter(ByRef prm As OleDbParameter, _
                                 ByVal member As String, _
                                 ByVal type As String, _
                                 ByVal select1 As Boolean)
        ' A new parameter object is made for each call, so the UPDATE command's current and
        ' original parameters are separate objects.
        prm = New OleDbParameter
        If select1 Then
            prm.ParameterName = "Original_" + member
        Else
            prm.ParameterName = member

        End If

        ' An unknown type name leaves the parameter type at its default; the same five names are
        ' recognized as in NewDataTable.
        Select Case type
            Case "整数"
                prm.OleDbType = OleDbType.Integer
            Case "単精度小数"
                prm.OleDbType = OleDbType.Single
            Case "倍精度小数"
                prm.OleDbType = OleDbType.Double
            Case "文字型"
                prm.OleDbType = OleDbType.VarWChar
            Case "財務型"
                prm.OleDbType = OleDbType.Decimal
        End Select
        ' SourceColumn ties the parameter to the DataTable column of the same name, so the DataSet
        ' columns must carry the database field names.
        prm.SourceColumn = member

        ' The row version chooses which value the adapter reads: the value as loaded for WHERE
        ' matching, or the edited value for SET and INSERT.
        If select1 Then
            prm.SourceVersion = DataRowVersion.Original
        Else
            prm.SourceVersion = DataRowVersion.Current
        End If

    End Sub
    '   データベース内のテーブル名をリストボックスに追加
    '   ocn:  対象データベース名
    '   Lbox: リストボックス名
    '************************************************************************
    Public Sub get_tablename(ByVal ocn As OleDbConnection, ByRef Lbox As ListBox)
        Dim schema As DataTable
        Dim tbRow As DataRow
        Dim ll, i As Integer

        Try
            ' Restricting only the type to "TABLE" lists every user table and leaves out system
            ' tables and queries.
            ocn.Open()
            schema = ocn.GetOleDbSchemaTable( _
            OleDbSchemaGuid.Tables, New Object() {Nothing, Nothing, Nothing, "TABLE"})
            ocn.Close()
        Catch es As Exception
            MessageBox.Show(es.Message)
            ocn.Close()
        End Try

        ' If the schema query failed, schema is still Nothing and the list box is left unchanged.
        If schema Is Nothing Then
            Exit Sub
        End If

        ll = 0
        'リストボックスにデータテーブル名をすべて挿入する
        For Each tbRow In schema.Rows
            ' The check comes before each add, so up to 101 names are added before the message is
            ' shown and the loop stops.
            If ll > 100 Then
                MessageBox.Show("データテーブルが100基を超えました。")
                Exit Sub
            End If
            ' Column 2 of the Tables schema row is the table name; names are appended to whatever
            ' the list box already holds.
            Lbox.Items.Add(tbRow(2))
            ll = ll + 1
        Next

    End Sub

    '   データベース内のテーブルを削除
    '   ocn: 対象データベース名
    '   tablename: データテーブル名
    '************************************************************************
    Public Sub delete_table(ByVal ocn As OleDbConnection, ByVal tablename As String)

        Dim cmd As OleDbCommand
        Dim approve As MsgBoxResult
        Dim dropstring As String

        ' The connection is opened before the Try, so an error while opening goes back to the
        ' caller instead of being shown here.
        ocn.Open()

        Try
            ' The name is bracketed like in newtable, so names with spaces or other marks still
            ' parse.
            dropstring = "DROP TABLE [" & tablename & "]"
            cmd = New OleDbCommand(dropstring, ocn)
            cmd.ExecuteNonQuery()
            ocn.Close()
        Catch ex As Exception
            MessageBox.Show(ex.Message)
            ocn.Close()
        End Try
    End Sub

    '   テーブル状態をcsv形式のファイルに書き込む
    '   filename: 作るファイル名
    '   tb：      書く対象のテーブル
    '************************************************************************
    Public Sub csv_from_table(ByVal filename As String, ByVal tb As DataTable)
        Dim i, j, cclNum As Integer
        Dim sw As StreamWriter
        Dim outputs As String

        ' False overwrites any existing file, and the text is written in the Shift-JIS code page.
        sw = New StreamWriter(filename, False, System.Text.Encoding.GetEncoding("Shift-JIS"))

        cclNum = tb.Columns.Count

        outputs = ""
        ' All columns but the last get a trailing comma, and the last is written on its own, so no
        ' line ends with a comma.
        For j = 0 To cclNum - 1 - 1
            outputs = outputs & tb.Columns(j).ColumnName & ","
        Next
        outputs = outputs & tb.Columns(cclNum - 1).ColumnName
        sw.WriteLine(outputs)

        ' Each row becomes one line of values joined by commas as they are, with no quoting or
        ' escaping.
        For i = 0 To tb.Rows.Count - 1
            outputs = ""
            For j = 0 To cclNum - 1 - 1
                outputs = outputs & tb.Rows(i).Item(j) & ","
            Next
            outputs = outputs & tb.Rows(i).Item(cclNum - 1)
            sw.WriteLine(outputs)
        Next

        sw.Close()

    End Sub

    Public Sub xls_from_table(ByVal filename As String, ByVal tb As DataTable)
        Dim xlapp As Object
        Dim xlbook As Object

        ' Excel.Application オブジェクトを作成する 
        xlapp = CreateObject("Excel.Application")
        ' Creates the Excel application through late-bound COM, so the member calls below are
        ' resolved at run time.
        xlbook = xlapp.Workbooks.Add()
        Dim j As Integer
        Dim i As Integer
        Dim rowpace As Integer
        Dim colmunpace As Integer
        rowpace = tb.Rows.Count
        colmunpace = tb.Columns.Count
        ' The whole table is copied into a 2-D array first so it can be written to the sheet in
        ' one Range assignment instead of cell by cell.
        Dim ValueArray(rowpace - 1, colmunpace - 1) As Object


        For j = 0 To rowpace - 1

            For i = 0 To colmunpace - 1
                ValueArray(j, i) = tb.Rows(j).Item(i)
            Next i
        Next j
        Dim xlsheet
        xlsheet = xlbook.Worksheets(1)
        'ヘッダーを作成し、最初の行を挿入する
        For i = 0 To colmunpace - 1
            ' Column names go into the first sheet row, one per column, so the data starts at row
            ' 2.
            xlsheet.cells(i + 1)(1).Value = tb.Columns(i).ColumnName
        Next i
        ' The target range starts at A2 and is resized to the table's rows and columns, so it
        ' matches the array exactly.
        xlsheet.Range("A2").Resize(rowpace, colmunpace).Value = ValueArray

        ' SaveAs writes the workbook under filename, with the format chosen by Excel.
        xlbook.SaveAs(filename)
        ' Excel の終了 
        xlsheet = Nothing
        xlbook = Nothing
        ' Quit ends the Excel process; clearing the references and calling GC.Collect lets the COM
        ' objects be released so the process can exit.
        xlapp.Quit()
        xlapp = Nothing
        GC.Collect()

    End Sub
End Module

Module y_utilitymodule
    ''' <summary>
    ''' Table names kept as constants, each equal to its own name.
    ''' </summary>
    Public Const D010橋梁基本 As String = "D010橋梁基本"
    Public Const E031橋梁部材損傷 As String = "E031橋梁部材損傷"
    Public ul条件判定1 As Boolean

    ''' <summary>
    ''' Shows the save dialog it is handed and saves the chart as a picture under the chosen name.
    ''' </summary>
    Public Sub チャートを図として保存(ByVal f As SaveFileDialog, ByVal chart As Control)
        If f.ShowDialog() = DialogResult.OK Then
            チャートの図(chart).Save(f.FileName)
        End If
    End Sub

    ''' <summary>
    ''' Renders the control at its current size into a new bitmap, which the caller owns and can
    ''' save or dispose.
    ''' </summary>
    Public Function チャートの図(ByVal chart As Control) As Bitmap
        Dim bmp As New Bitmap(chart.Width, chart.Height)
        ' DrawToBitmap paints the control and its child controls into the bitmap, starting at its
        ' top-left corner.
        chart.DrawToBitmap(bmp, New Rectangle(0, 0, chart.Width, chart.Height))
        Return bmp
    End Function
End Module
