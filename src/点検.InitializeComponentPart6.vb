Imports System.Data.OleDb
Imports VB = Microsoft.VisualBasic
Imports ADOX

Partial Public Class 点検
    Inherits System.Windows.Forms.Form

    '注: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart6()
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_主桁主構本数1", System.Data.OleDb.OleDbType.VarWChar, 3, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "主桁主構本数", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_主桁主構間隔", System.Data.OleDb.OleDbType.VarWChar, 5, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "主桁主構間隔", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_主桁主構間隔1", System.Data.OleDb.OleDbType.VarWChar, 5, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "主桁主構間隔", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_主桁主構高さ", System.Data.OleDb.OleDbType.VarWChar, 5, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "主桁主構高さ", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_主桁主構高さ1", System.Data.OleDb.OleDbType.VarWChar, 5, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "主桁主構高さ", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_事務所", System.Data.OleDb.OleDbType.VarWChar, 22, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "事務所", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_事務所1", System.Data.OleDb.OleDbType.VarWChar, 22, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "事務所", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_事務所Ｃ", System.Data.OleDb.OleDbType.VarWChar, 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "事務所Ｃ", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_事務所Ｃ1", System.Data.OleDb.OleDbType.VarWChar, 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "事務所Ｃ", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_分割区分", System.Data.OleDb.OleDbType.VarWChar, 22, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "分割区分", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_分割区分1", System.Data.OleDb.OleDbType.VarWChar, 22, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "分割区分", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_分割区分Ｃ", System.Data.OleDb.OleDbType.VarWChar, 1, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "分割区分Ｃ", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_分割区分Ｃ1", System.Data.OleDb.OleDbType.VarWChar, 1, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "分割区分Ｃ", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_整理番号１", System.Data.OleDb.OleDbType.VarWChar, 8, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "整理番号１", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_整理番号１1", System.Data.OleDb.OleDbType.VarWChar, 8, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "整理番号１", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_整理番号２", System.Data.OleDb.OleDbType.VarWChar, 4, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "整理番号２", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_整理番号２1", System.Data.OleDb.OleDbType.VarWChar, 4, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "整理番号２", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_整理番号３", System.Data.OleDb.OleDbType.VarWChar, 4, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "整理番号３", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_整理番号３1", System.Data.OleDb.OleDbType.VarWChar, 4, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "整理番号３", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_材料区分", System.Data.OleDb.OleDbType.VarWChar, 18, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "材料区分", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_材料区分1", System.Data.OleDb.OleDbType.VarWChar, 18, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "材料区分", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_材料区分Ｃ", System.Data.OleDb.OleDbType.VarWChar, 1, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "材料区分Ｃ", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_材料区分Ｃ1", System.Data.OleDb.OleDbType.VarWChar, 1, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "材料区分Ｃ", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_桁形式区分", System.Data.OleDb.OleDbType.VarWChar, 10, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "桁形式区分", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_桁形式区分1", System.Data.OleDb.OleDbType.VarWChar, 10, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "桁形式区分", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_桁形式区分Ｃ", System.Data.OleDb.OleDbType.VarWChar, 1, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "桁形式区分Ｃ", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_桁形式区分Ｃ1", System.Data.OleDb.OleDbType.VarWChar, 1, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "桁形式区分Ｃ", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_構造体番号", System.Data.OleDb.OleDbType.VarWChar, 3, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "構造体番号", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_構造体番号1", System.Data.OleDb.OleDbType.VarWChar, 3, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "構造体番号", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_構造形式", System.Data.OleDb.OleDbType.VarWChar, 28, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "構造形式", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_構造形式1", System.Data.OleDb.OleDbType.VarWChar, 28, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "構造形式", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_構造形式Ｃ", System.Data.OleDb.OleDbType.VarWChar, 3, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "構造形式Ｃ", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_構造形式Ｃ1", System.Data.OleDb.OleDbType.VarWChar, 3, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "構造形式Ｃ", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_橋梁コード", System.Data.OleDb.OleDbType.VarWChar, 4, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "橋梁コード", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_橋梁コード1", System.Data.OleDb.OleDbType.VarWChar, 4, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "橋梁コード", System.Data.DataRowVersion.Original, Nothing))
        '
        'Db2D016
        '
        Me.Db2D016.DeleteCommand = Me.OleDbDeleteCommand3
        Me.Db2D016.InsertCommand = Me.OleDbInsertCommand5
        Me.Db2D016.SelectCommand = Me.OleDbSelectCommand5
        Me.Db2D016.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", "D016橋梁下部工", New System.Data.Common.DataColumnMapping() {New System.Data.Common.DataColumnMapping("橋梁コード", "橋梁コード"), New System.Data.Common.DataColumnMapping("躯体番号", "躯体番号"), New System.Data.Common.DataColumnMapping("事務所", "事務所"), New System.Data.Common.DataColumnMapping("事務所Ｃ", "事務所Ｃ"), New System.Data.Common.DataColumnMapping("出張所", "出張所"), New System.Data.Common.DataColumnMapping("出張所Ｃ", "出張所Ｃ"), New System.Data.Common.DataColumnMapping("整理番号１", "整理番号１"), New System.Data.Common.DataColumnMapping("整理番号２", "整理番号２"), New System.Data.Common.DataColumnMapping("整理番号３", "整理番号３"), New System.Data.Common.DataColumnMapping("地建", "地建"), New System.Data.Common.DataColumnMapping("地建Ｃ", "地建Ｃ"), New System.Data.Common.DataColumnMapping("処理区分", "処理区分"), New System.Data.Common.DataColumnMapping("整理番号", "整理番号")})})
        Me.Db2D016.UpdateCommand = Me.OleDbUpdateCommand3
        '
        'OleDbDeleteCommand3
        '
        Me.OleDbDeleteCommand3.CommandText = "DELETE FROM D016橋梁下部工 WHERE (処理区分 = ?) AND (整理番号 = ?) AND (事務所 = ?" & _
                " OR ? IS NULL AND 事務所 IS NULL) AND (事務所Ｃ = ? OR ? IS NULL AND 事務所Ｃ IS NULL) AND (出張所 = ? O" & _
                "R ? IS NULL AND 出張所 IS NULL) AND (出張所Ｃ = ? OR ? IS NULL AND 出張所Ｃ IS NULL) AND (地建 = ? OR " & _
                "? IS NULL AND 地建 IS NULL) AND (地建Ｃ = ? OR ? IS NULL AND 地建Ｃ IS NULL) AND (整理番号１ = ? OR" & _
                " ? IS NULL AND 整理番号１ IS NULL) AND (整理番号２ = ? OR ? IS NULL AND 整理番号２ IS NUL" & _
                "L) AND (整理番号３ = ? OR ? IS NULL AND 整理番号３ IS NULL) AND ([橋梁コード] = ? OR " & _
                "? IS NULL AND [橋梁コード] IS NULL) AND (躯体番号 = ? OR ? IS" & _
                " NULL AND 躯体番号 IS NULL)"
        Me.OleDbDeleteCommand3.Connection = Me.Dc2D015
        Me.OleDbDeleteCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_処理区分", System.Data.OleDb.OleDbType.VarWChar, 1, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "処理区分", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_整理番号", System.Data.OleDb.OleDbType.VarWChar, 27, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "整理番号", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_事務所", System.Data.OleDb.OleDbType.VarWChar, 22, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "事務所", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_事務所1", System.Data.OleDb.OleDbType.VarWChar, 22, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "事務所", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_事務所Ｃ", System.Data.OleDb.OleDbType.VarWChar, 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "事務所Ｃ", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_事務所Ｃ1", System.Data.OleDb.OleDbType.VarWChar, 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "事務所Ｃ", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_出張所", System.Data.OleDb.OleDbType.VarWChar, 22, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "出張所", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_出張所1", System.Data.OleDb.OleDbType.VarWChar, 22, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "出張所", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_出張所Ｃ", System.Data.OleDb.OleDbType.VarWChar, 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "出張所Ｃ", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_出張所Ｃ1", System.Data.OleDb.OleDbType.VarWChar, 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "出張所Ｃ", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_地建", System.Data.OleDb.OleDbType.VarWChar, 22, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "地建", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_地建1", System.Data.OleDb.OleDbType.VarWChar, 22, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "地建", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_地建Ｃ", System.Data.OleDb.OleDbType.VarWChar, 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "地建Ｃ", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_地建Ｃ1", System.Data.OleDb.OleDbType.VarWChar, 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "地建Ｃ", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_整理番号１", System.Data.OleDb.OleDbType.VarWChar, 8, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "整理番号１", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_整理番号１1", System.Data.OleDb.OleDbType.VarWChar, 8, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "整理番号１", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_整理番号２", System.Data.OleDb.OleDbType.VarWChar, 4, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "整理番号２", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_整理番号２1", System.Data.OleDb.OleDbType.VarWChar, 4, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "整理番号２", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_整理番号３", System.Data.OleDb.OleDbType.VarWChar, 4, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "整理番号３", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_整理番号３1", System.Data.OleDb.OleDbType.VarWChar, 4, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "整理番号３", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_橋梁コード", System.Data.OleDb.OleDbType.VarWChar, 4, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "橋梁コード", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_橋梁コード1", System.Data.OleDb.OleDbType.VarWChar, 4, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "橋梁コード", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_躯体番号", System.Data.OleDb.OleDbType.VarWChar, 3, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "躯体番号", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_躯体番号1", System.Data.OleDb.OleDbType.VarWChar, 3, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "躯体番号", System.Data.DataRowVersion.Original, Nothing))
        '
        'OleDbInsertCommand5
        '
        Me.OleDbInsertCommand5.CommandText = "INSERT INTO D016橋梁下部工([橋梁コード], 躯体番号, 事務所, 事務所Ｃ, 出張所, 出張所Ｃ, " & _
                "整理番号１, 整理番号２, 整理番号３, 地建, 地建Ｃ, 処理区分, 整理番号) VALUES (?, ?, ?, ?" & _
                ", ?, ?, ?, ?, ?, ?, ?, ?, ?)"
        Me.OleDbInsertCommand5.Connection = Me.Dc2D015
        Me.OleDbInsertCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("橋梁コード", System.Data.OleDb.OleDbType.VarWChar, 4, "橋梁コード"))
        Me.OleDbInsertCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("躯体番号", System.Data.OleDb.OleDbType.VarWChar, 3, "躯体番号"))
        Me.OleDbInsertCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("事務所", System.Data.OleDb.OleDbType.VarWChar, 22, "事務所"))
        Me.OleDbInsertCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("事務所Ｃ", System.Data.OleDb.OleDbType.VarWChar, 2, "事務所Ｃ"))
        Me.OleDbInsertCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("出張所", System.Data.OleDb.OleDbType.VarWChar, 22, "出張所"))
        Me.OleDbInsertCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("出張所Ｃ", System.Data.OleDb.OleDbType.VarWChar, 2, "出張所Ｃ"))
        Me.OleDbInsertCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("整理番号１", System.Data.OleDb.OleDbType.VarWChar, 8, "整理番号１"))
        Me.OleDbInsertCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("整理番号２", System.Data.OleDb.OleDbType.VarWChar, 4, "整理番号２"))
        Me.OleDbInsertCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("整理番号３", System.Data.OleDb.OleDbType.VarWChar, 4, "整理番号３"))
        Me.OleDbInsertCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("地建", System.Data.OleDb.OleDbType.VarWChar, 22, "地建"))
        Me.OleDbInsertCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("地建Ｃ", System.Data.OleDb.OleDbType.VarWChar, 2, "地建Ｃ"))
        Me.OleDbInsertCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("処理区分", System.Data.OleDb.OleDbType.VarWChar, 1, "処理区分"))
        Me.OleDbInsertCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("整理番号", System.Data.OleDb.OleDbType.VarWChar, 27, "整理番号"))
        '
        'OleDbSelectCommand5
        '
        Me.OleDbSelectCommand5.CommandText = "SELECT [橋梁コード], 躯体番号, 事務所, 事務所Ｃ, 出張所, 出張所Ｃ, 整理番号１, 整理番号２, 整理番号" & _
                "３, 地建, 地建Ｃ, 処理区分, 整理番号 FROM D016橋梁下部工"
        Me.OleDbSelectCommand5.Connection = Me.Dc2D015
        '
        'OleDbUpdateCommand3
        '
        Me.OleDbUpdateCommand3.CommandText = "UPDATE D016橋梁下部工 SET [橋梁コード] = ?, 躯体番号 = ?, 事務所 = ?, 事務所Ｃ = ?, 出張所 " & _
                "= ?, 出張所Ｃ = ?, 整理番号１ = ?, 整理番号２ = ?, 整理番号３ = ?, 地建 = ?, 地建Ｃ = ?, " & _
                "処理区分 = ?, 整理番号 = ? WHERE (処理区分 = ?) AND (整理番号 = ?) AND (事務所 = ? OR ?" & _
                " IS NULL AND 事務所 IS NULL) AND (事務所Ｃ = ? OR ? IS NULL AND 事務所Ｃ IS NULL) AND " & _
                "(出張所 = ? OR ? IS NULL AND 出張所 IS NULL) AND (出張所Ｃ = ? OR ? IS NULL AND 出張所Ｃ IS" & _
                " NULL) AND (地建 = ? OR ? IS NULL AND 地建 IS NULL) AND (地建Ｃ = ? OR ? IS NULL AND 地建Ｃ " & _
                "IS NULL) AND (整理番号１ = ? OR ? IS NULL AND 整理番号１ IS NULL) AND (整理番号２ = ? OR ?" & _
                " IS NULL AND 整理番号２ IS NULL) AND (整理番号３ = ? OR ? IS NULL AND 整理番号３ IS NULL)" & _
                " AND ([橋梁コード] = ? OR ? IS NULL AND [橋梁コード] IS NULL) AND (躯体番号 = ? OR ? IS N" & _
                "ULL AND 躯体番号 IS NULL)"
        Me.OleDbUpdateCommand3.Connection = Me.Dc2D015
        Me.OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("橋梁コード", System.Data.OleDb.OleDbType.VarWChar, 4, "橋梁コード"))
        Me.OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("躯体番号", System.Data.OleDb.OleDbType.VarWChar, 3, "躯体番号"))
        Me.OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("事務所", System.Data.OleDb.OleDbType.VarWChar, 22, "事務所"))
        Me.OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("事務所Ｃ", System.Data.OleDb.OleDbType.VarWChar, 2, "事務所Ｃ"))
        Me.OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("出張所", System.Data.OleDb.OleDbType.VarWChar, 22, "出張所"))
        Me.OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("出張所Ｃ", System.Data.OleDb.OleDbType.VarWChar, 2, "出張所Ｃ"))
        Me.OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("整理番号１", System.Data.OleDb.OleDbType.VarWChar, 8, "整理番号１"))
        Me.OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("整理番号２", System.Data.OleDb.OleDbType.VarWChar, 4, "整理番号２"))
        Me.OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("整理番号３", System.Data.OleDb.OleDbType.VarWChar, 4, "整理番号３"))
        Me.OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("地建", System.Data.OleDb.OleDbType.VarWChar, 22, "地建"))
        Me.OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("地建Ｃ", System.Data.OleDb.OleDbType.VarWChar, 2, "地建Ｃ"))
        Me.OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("処理区分", System.Data.OleDb.OleDbType.VarWChar, 1, "処理区分"))
        Me.OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("整理番号", System.Data.OleDb.OleDbType.VarWChar, 27, "整理番号"))
        Me.OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_処理区分", System.Data.OleDb.OleDbType.VarWChar, 1, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "処理区分", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_整理番号", System.Data.OleDb.OleDbType.VarWChar, 27, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "整理番号", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_事務所", System.Data.OleDb.OleDbType.VarWChar, 22, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "事務所", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_事務所1", System.Data.OleDb.OleDbType.VarWChar, 22, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "事務所", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_事務所Ｃ", System.Data.OleDb.OleDbType.VarWChar, 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "事務所Ｃ", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_事務所Ｃ1", System.Data.OleDb.OleDbType.VarWChar, 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "事務所Ｃ", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_出張所", System.Data.OleDb.OleDbType.VarWChar, 22, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "出張所", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_出張所1", System.Data.OleDb.OleDbType.VarWChar, 22, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "出張所", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_出張所Ｃ", System.Data.OleDb.OleDbType.VarWChar, 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "出張所Ｃ", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_出張所Ｃ1", System.Data.OleDb.OleDbType.VarWChar, 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "出張所Ｃ", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_地建", System.Data.OleDb.OleDbType.VarWChar, 22, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "地建", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_地建1", System.Data.OleDb.OleDbType.VarWChar, 22, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "地建", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_地建Ｃ", System.Data.OleDb.OleDbType.VarWChar, 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "地建Ｃ", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_地建Ｃ1", System.Data.OleDb.OleDbType.VarWChar, 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "地建Ｃ", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_整理番号１", System.Data.OleDb.OleDbType.VarWChar, 8, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "整理番号１", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_整理番号１1", System.Data.OleDb.OleDbType.VarWChar, 8, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "整理番号１", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_整理番号２", System.Data.OleDb.OleDbType.VarWChar, 4, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "整理番号２", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_整理番号２1", System.Data.OleDb.OleDbType.VarWChar, 4, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "整理番号２", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_整理番号３", System.Data.OleDb.OleDbType.VarWChar, 4, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "整理番号３", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_整理番号３1", System.Data.OleDb.OleDbType.VarWChar, 4, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "整理番号３", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_橋梁コード", System.Data.OleDb.OleDbType.VarWChar, 4, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "橋梁コード", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_橋梁コード1", System.Data.OleDb.OleDbType.VarWChar, 4, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "橋梁コード", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_躯体番号", System.Data.OleDb.OleDbType.VarWChar, 3, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "躯体番号", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_躯体番号1", System.Data.OleDb.OleDbType.VarWChar, 3, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "躯体番号", System.Data.DataRowVersion.Original, Nothing))
        '
        'Db2D010
        '
        Me.Db2D010.DeleteCommand = Me.OleDbDeleteCommand4
        Me.Db2D010.InsertCommand = Me.OleDbInsertCommand6
        Me.Db2D010.SelectCommand = Me.OleDbSelectCommand6
        Me.Db2D010.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", "D010橋梁基本", New System.Data.Common.DataColumnMapping() {New System.Data.Common.DataColumnMapping("橋長", "橋長"), New System.Data.Common.DataColumnMapping("橋面積", "橋面積"), New System.Data.Common.DataColumnMapping("橋梁コード", "橋梁コード"), New System.Data.Common.DataColumnMapping("橋梁区分", "橋梁区分"), New System.Data.Common.DataColumnMapping("橋梁区分Ｃ", "橋梁区分Ｃ"), New System.Data.Common.DataColumnMapping("橋梁種別", "橋梁種別"), New System.Data.Common.DataColumnMapping("橋梁種別Ｃ", "橋梁種別Ｃ"), New System.Data.Common.DataColumnMapping("整理番号１", "整理番号１"), New System.Data.Common.DataColumnMapping("整理番号２", "整理番号２"), New System.Data.Common.DataColumnMapping("整理番号３", "整理番号３"), New System.Data.Common.DataColumnMapping("総径間数", "総径間数"), New System.Data.Common.DataColumnMapping("分割区分", "分割区分"), New System.Data.Common.DataColumnMapping("分割区分Ｃ", "分割区分Ｃ"), New System.Data.Common.DataColumnMapping("名称", "名称"), New System.Data.Common.DataColumnMapping("処理区分", "処理区分"), New System.Data.Common.DataColumnMapping("整理番号", "整理番号")})})
        Me.Db2D010.UpdateCommand = Me.OleDbUpdateCommand4
        '
        'OleDbDeleteCommand4
        '
        Me.OleDbDeleteCommand4.CommandText = "DELETE FROM D010橋梁基本 WHERE (処理区分 = ?) AND (整理番号 = ?) AND" & _
                " (分割区分 = ? OR ? IS NULL AND 分割区分 IS NULL) AND (分割区分Ｃ = ? OR ? IS NUL" & _
                "L AND 分割区分Ｃ IS NULL) AND (名称 = ? OR ? IS NULL AND 名称 IS NULL) AND (整理番号１ = " & _
                "? OR ? IS NULL AND 整理番号１ IS NULL) AND (整理番号２ = ? OR ? IS NULL AND 整理番号２ IS NU" & _
                "LL) AND (整理番号３ = ? OR ? IS NULL AND 整理番号３ IS NULL) AND ([橋梁コード] = ? OR ? " & _
                "IS NULL AND [橋梁コード] IS NULL) AND (橋梁区分 = ? OR ? IS NULL AND 橋梁区分 IS NULL) AND " & _
                "(橋梁区分Ｃ = ? OR ? IS NULL AND 橋梁区分Ｃ IS NULL) AND (橋梁種別 = ? OR ? IS NULL AND 橋梁" & _
                "種別 IS NULL) AND (橋梁種別Ｃ = ? OR ? IS NULL AND 橋梁種別Ｃ IS NULL) AND (橋長 = ? OR ? " & _
                "IS NULL AND 橋長 IS NULL) AND (橋面積 = ? OR ? IS NULL AND 橋面積 IS NULL) AND (総径間数 " & _
                "= ? OR ? IS NUL" & _
                "L AND 総径間数 IS NULL)"
        Me.OleDbDeleteCommand4.Connection = Me.Dc2D015
        Me.OleDbDeleteCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_処理区分", System.Data.OleDb.OleDbType.VarWChar, 1, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "処理区分", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_整理番号", System.Data.OleDb.OleDbType.VarWChar, 27, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "整理番号", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_分割区分", System.Data.OleDb.OleDbType.VarWChar, 22, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "分割区分", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_分割区分1", System.Data.OleDb.OleDbType.VarWChar, 22, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "分割区分", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_分割区分Ｃ", System.Data.OleDb.OleDbType.VarWChar, 1, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "分割区分Ｃ", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_分割区分Ｃ1", System.Data.OleDb.OleDbType.VarWChar, 1, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "分割区分Ｃ", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_名称", System.Data.OleDb.OleDbType.VarWChar, 20, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "名称", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_名称1", System.Data.OleDb.OleDbType.VarWChar, 20, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "名称", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_整理番号１", System.Data.OleDb.OleDbType.VarWChar, 8, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "整理番号１", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_整理番号１1", System.Data.OleDb.OleDbType.VarWChar, 8, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "整理番号１", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_整理番号２", System.Data.OleDb.OleDbType.VarWChar, 4, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "整理番号２", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_整理番号２1", System.Data.OleDb.OleDbType.VarWChar, 4, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "整理番号２", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_整理番号３", System.Data.OleDb.OleDbType.VarWChar, 4, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "整理番号３", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_整理番号３1", System.Data.OleDb.OleDbType.VarWChar, 4, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "整理番号３", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_橋梁コード", System.Data.OleDb.OleDbType.VarWChar, 4, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "橋梁コード", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_橋梁コード1", System.Data.OleDb.OleDbType.VarWChar, 4, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "橋梁コード", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_橋梁区分", System.Data.OleDb.OleDbType.VarWChar, 8, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "橋梁区分", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_橋梁区分1", System.Data.OleDb.OleDbType.VarWChar, 8, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "橋梁区分", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_橋梁区分Ｃ", System.Data.OleDb.OleDbType.VarWChar, 1, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "橋梁区分Ｃ", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_橋梁区分Ｃ1", System.Data.OleDb.OleDbType.VarWChar, 1, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "橋梁区分Ｃ", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_橋梁種別", System.Data.OleDb.OleDbType.VarWChar, 6, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "橋梁種別", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_橋梁種別1", System.Data.OleDb.OleDbType.VarWChar, 6, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "橋梁種別", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_橋梁種別Ｃ", System.Data.OleDb.OleDbType.VarWChar, 1, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "橋梁種別Ｃ", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_橋梁種別Ｃ1", System.Data.OleDb.OleDbType.VarWChar, 1, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "橋梁種別Ｃ", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_橋長", System.Data.OleDb.OleDbType.VarWChar, 7, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "橋長", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_橋長1", System.Data.OleDb.OleDbType.VarWChar, 7, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "橋長", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_橋面積", System.Data.OleDb.OleDbType.VarWChar, 7, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "橋面積", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_橋面積1", System.Data.OleDb.OleDbType.VarWChar, 7, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "橋面積", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_総径間数", System.Data.OleDb.OleDbType.VarWChar, 3, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "総径間数", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_総径間数1", System.Data.OleDb.OleDbType.VarWChar, 3, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "総径間数", System.Data.DataRowVersion.Original, Nothing))
        '
        'OleDbInsertCommand6
        '
        Me.OleDbInsertCommand6.CommandText = "INSERT INTO D010橋梁基本(橋長, 橋面積, [橋梁コード], 橋梁区分, 橋梁区分Ｃ, 橋梁種別, " & _
                "橋梁種別Ｃ, 整理番号１, 整理番号２, 整理番号３, 総径間数, 分割区分, 分割区分Ｃ, 名称, 処理区" & _
                "分, 整理番号) VALUES (?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?)"
        Me.OleDbInsertCommand6.Connection = Me.Dc2D015
        Me.OleDbInsertCommand6.Parameters.Add(New System.Data.OleDb.OleDbParameter("橋長", System.Data.OleDb.OleDbType.VarWChar, 7, "橋長"))
        Me.OleDbInsertCommand6.Parameters.Add(New System.Data.OleDb.OleDbParameter("橋面積", System.Data.OleDb.OleDbType.VarWChar, 7, "橋面積"))
        Me.OleDbInsertCommand6.Parameters.Add(New System.Data.OleDb.OleDbParameter("橋梁コード", System.Data.OleDb.OleDbType.VarWChar, 4, "橋梁コード"))
        Me.OleDbInsertCommand6.Parameters.Add(New System.Data.OleDb.OleDbParameter("橋梁区分", System.Data.OleDb.OleDbType.VarWChar, 8, "橋梁区分"))
        Me.OleDbInsertCommand6.Parameters.Add(New System.Data.OleDb.OleDbParameter("橋梁区分Ｃ", System.Data.OleDb.OleDbType.VarWChar, 1, "橋梁区分Ｃ"))
        Me.OleDbInsertCommand6.Parameters.Add(New System.Data.OleDb.OleDbParameter("橋梁種別", System.Data.OleDb.OleDbType.VarWChar, 6, "橋梁種別"))
        Me.OleDbInsertCommand6.Parameters.Add(New System.Data.OleDb.OleDbParameter("橋梁種別Ｃ", System.Data.OleDb.OleDbType.VarWChar, 1, "橋梁種別Ｃ"))
        Me.OleDbInsertCommand6.Parameters.Add(New System.Data.OleDb.OleDbParameter("整理番号１", System.Data.OleDb.OleDbType.VarWChar, 8, "整理番号１"))
        Me.OleDbInsertCommand6.Parameters.Add(New System.Data.OleDb.OleDbParameter("整理番号２", System.Data.OleDb.OleDbType.VarWChar, 4, "整理番号２"))
        Me.OleDbInsertCommand6.Parameters.Add(New System.Data.OleDb.OleDbParameter("整理番号３", System.Data.OleDb.OleDbType.VarWChar, 4, "整理番号３"))
        Me.OleDbInsertCommand6.Parameters.Add(New System.Data.OleDb.OleDbParameter("総径間数", System.Data.OleDb.OleDbType.VarWChar, 3, "総径間数"))
        Me.OleDbInsertCommand6.Parameters.Add(New System.Data.OleDb.OleDbParameter("分割区分", System.Data.OleDb.OleDbType.VarWChar, 22, "分割区分"))
        Me.OleDbInsertCommand6.Parameters.Add(New System.Data.OleDb.OleDbParameter("分割区分Ｃ", System.Data.OleDb.OleDbType.VarWChar, 1, "分割区分Ｃ"))
        Me.OleDbInsertCommand6.Parameters.Add(New System.Data.OleDb.OleDbParameter("名称", System.Data.OleDb.OleDbType.VarWChar, 20, "名称"))
        Me.OleDbInsertCommand6.Parameters.Add(New System.Data.OleDb.OleDbParameter("処理区分", System.Data.OleDb.OleDbType.VarWChar, 1, "処理区分"))
        Me.OleDbInsertCommand6.Parameters.Add(New System.Data.OleDb.OleDbParameter("整理番号", System.Data.OleDb.OleDbType.VarWChar, 27, "整理番号"))
        '
        'OleDbSelectCommand6
        '
        Me.OleDbSelectCommand6.CommandText = "SELECT 橋長, 橋面積, [橋梁コード], 橋梁区分, 橋梁区分Ｃ, 橋梁種別, 橋梁種別Ｃ, 整理番号１, " & _
                "整理番号２, 整理番号３, 総径間数, 分割区分, 分割区分Ｃ, 名称, 処理区分, 整理番号 FROM D010橋梁基本"
        Me.OleDbSelectCommand6.Connection = Me.Dc2D015
        '
        'OleDbUpdateCommand4
        '
        Me.OleDbUpdateCommand4.CommandText = "UPDATE D010橋梁基本 SET 橋長 = ?, 橋面積 = ?, [橋梁コード] = ?, 橋梁区分 = ?, 橋梁区分Ｃ = ?, " & _
                "橋梁種別 = ?, 橋梁種別Ｃ = ?, 整理番号１ = ?, 整理番号２ = ?, 整理番号３ = ?, 総径間数 = ?," & _
                " 分割区分 = ?, 分割区分Ｃ = ?, 名称 = ?, 処理区分 = ?, 整理番号 = ? WHERE (処理区分 = ?) AND " & _
                "(整理番号 = ?) AND (分割区分 = ? OR ? IS NULL AND 分割区分 IS NULL) AND (分割区分Ｃ = ? OR ? IS NU" & _
                "LL AND 分割区分Ｃ IS NULL) AND (名称 = ? OR ? IS NULL AND 名称 IS NULL) AND (整理番号１ = ? O" & _
                "R ? IS NULL AND 整理番号１ IS NULL) AND (整理番号２ = ? OR ? IS NULL AND 整理番号２ IS NULL)" & _
                " AND (整理番号３ = ? OR ? IS NULL AND 整理番号３ IS NULL) AND ([橋梁コード] = ? OR ? IS NU" & _
                "LL AND [橋梁コード] IS NULL) AND (橋梁区分 = ? OR ? IS NULL AND 橋梁区分 IS NULL) AND (橋梁区分" & _
                "Ｃ = ? OR ? IS NULL AND 橋梁区分Ｃ IS NULL) AND (橋梁種別 = ? OR ? IS NULL AND 橋梁種別 IS" & _
                " NULL) AND (橋梁種別Ｃ = ? OR ? IS NULL AND 橋梁種別Ｃ IS NULL) AND (橋長 = ? OR ? IS NULL" & _
                " AND 橋長 IS NULL) AND (橋面積 = ? OR ? IS NULL AND 橋面積 IS NULL) AND (総径間数 = ? OR" & _
                " ? IS NULL AND 総径間数 IS NULL)"
        Me.OleDbUpdateCommand4.Connection = Me.Dc2D015
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("橋長", System.Data.OleDb.OleDbType.VarWChar, 7, "橋長"))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("橋面積", System.Data.OleDb.OleDbType.VarWChar, 7, "橋面積"))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("橋梁コード", System.Data.OleDb.OleDbType.VarWChar, 4, "橋梁コード"))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("橋梁区分", System.Data.OleDb.OleDbType.VarWChar, 8, "橋梁区分"))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("橋梁区分Ｃ", System.Data.OleDb.OleDbType.VarWChar, 1, "橋梁区分Ｃ"))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("橋梁種別", System.Data.OleDb.OleDbType.VarWChar, 6, "橋梁種別"))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("橋梁種別Ｃ", System.Data.OleDb.OleDbType.VarWChar, 1, "橋梁種別Ｃ"))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("整理番号１", System.Data.OleDb.OleDbType.VarWChar, 8, "整理番号１"))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("整理番号２", System.Data.OleDb.OleDbType.VarWChar, 4, "整理番号２"))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("整理番号３", System.Data.OleDb.OleDbType.VarWChar, 4, "整理番号３"))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("総径間数", System.Data.OleDb.OleDbType.VarWChar, 3, "総径間数"))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("分割区分", System.Data.OleDb.OleDbType.VarWChar, 22, "分割区分"))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("分割区分Ｃ", System.Data.OleDb.OleDbType.VarWChar, 1, "分割区分Ｃ"))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("名称", System.Data.OleDb.OleDbType.VarWChar, 20, "名称"))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("処理区分", System.Data.OleDb.OleDbType.VarWChar, 1, "処理区分"))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("整理番号", System.Data.OleDb.OleDbType.VarWChar, 27, "整理番号"))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_処理区分", System.Data.OleDb.OleDbType.VarWChar, 1, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "処理区分", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_整理番号", System.Data.OleDb.OleDbType.VarWChar, 27, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "整理番号", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_分割区分", System.Data.OleDb.OleDbType.VarWChar, 22, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "分割区分", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_分割区分1", System.Data.OleDb.OleDbType.VarWChar, 22, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "分割区分", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_分割区分Ｃ", System.Data.OleDb.OleDbType.VarWChar, 1, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "分割区分Ｃ", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_分割区分Ｃ1", System.Data.OleDb.OleDbType.VarWChar, 1, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "分割区分Ｃ", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_名称", System.Data.OleDb.OleDbType.VarWChar, 20, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "名称", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_名称1", System.Data.OleDb.OleDbType.VarWChar, 20, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "名称", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_整理番号１", System.Data.OleDb.OleDbType.VarWChar, 8, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "整理番号１", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_整理番号１1", System.Data.OleDb.OleDbType.VarWChar, 8, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "整理番号１", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_整理番号２", System.Data.OleDb.OleDbType.VarWChar, 4, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "整理番号２", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_整理番号２1", System.Data.OleDb.OleDbType.VarWChar, 4, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "整理番号２", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_整理番号３", System.Data.OleDb.OleDbType.VarWChar, 4, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "整理番号３", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_整理番号３1", System.Data.OleDb.OleDbType.VarWChar, 4, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "整理番号３", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_橋梁コード", System.Data.OleDb.OleDbType.VarWChar, 4, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "橋梁コード", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_橋梁コード1", System.Data.OleDb.OleDbType.VarWChar, 4, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "橋梁コード", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_橋梁区分", System.Data.OleDb.OleDbType.VarWChar, 8, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "橋梁区分", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_橋梁区分1", System.Data.OleDb.OleDbType.VarWChar, 8, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "橋梁区分", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_橋梁区分Ｃ", System.Data.OleDb.OleDbType.VarWChar, 1, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "橋梁区分Ｃ", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_橋梁区分Ｃ1", System.Data.OleDb.OleDbType.VarWChar, 1, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "橋梁区分Ｃ", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_橋梁種別", System.Data.OleDb.OleDbType.VarWChar, 6, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "橋梁種別", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_橋梁種別1", System.Data.OleDb.OleDbType.VarWChar, 6, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "橋梁種別", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_橋梁種別Ｃ", System.Data.OleDb.OleDbType.VarWChar, 1, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "橋梁種別Ｃ", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_橋梁種別Ｃ1", System.Data.OleDb.OleDbType.VarWChar, 1, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "橋梁種別Ｃ", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_橋長", System.Data.OleDb.OleDbType.VarWChar, 7, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "橋長", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_橋長1", System.Data.OleDb.OleDbType.VarWChar, 7, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "橋長", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_橋面積", System.Data.OleDb.OleDbType.VarWChar, 7, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "橋面積", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_橋面積1", System.Data.OleDb.OleDbType.VarWChar, 7, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "橋面積", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_総径間数", System.Data.OleDb.OleDbType.VarWChar, 3, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "総径間数", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_総径間数1", System.Data.OleDb.OleDbType.VarWChar, 3, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "総径間数", System.Data.DataRowVersion.Original, Nothing))
        '
        'Db2数量
        '
        Me.Db2数量.DeleteCommand = Me.OleDbDeleteCommand5
        Me.Db2数量.InsertCommand = Me.OleDbInsertCommand7
        Me.Db2数量.SelectCommand = Me.OleDbSelectCommand7
    End Sub

End Class
