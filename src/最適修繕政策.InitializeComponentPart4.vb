Option Strict Off
Option Explicit On
Partial Public Class 最適修繕政策
	Inherits System.Windows.Forms.Form
	
	'''<summary>
	''' InitializeComponent do not change with the Windows Form Designer
	''' </summary>
	'''<remarks>
	''' Do not change this method to use Form Designer to edit
	''' </remarks>
	<System.Diagnostics.DebuggerStepThrough()>
	Private Sub InitializeComponentPart4()
		Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_平均４水準1", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "平均４水準", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_平均４費用", System.Data.OleDb.OleDbType.[Single], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "平均４費用", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_平均４費用1", System.Data.OleDb.OleDbType.[Single], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "平均４費用", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_平均ＯＫ便益", System.Data.OleDb.OleDbType.[Single], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "平均ＯＫ便益", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_平均ＯＫ便益1", System.Data.OleDb.OleDbType.[Single], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "平均ＯＫ便益", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_平均ＯＫ費用", System.Data.OleDb.OleDbType.[Single], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "平均ＯＫ費用", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_平均ＯＫ費用1", System.Data.OleDb.OleDbType.[Single], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "平均ＯＫ費用", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_損傷形態", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "損傷形態", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_損傷形態1", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "損傷形態", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_損傷形態コード", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "損傷形態コード", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_損傷形態コード1", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "損傷形態コード", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_橋梁ID", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "橋梁ID", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_橋梁ID1", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "橋梁ID", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_橋梁名", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "橋梁名", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_橋梁名1", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "橋梁名", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_相対費用２", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "相対費用２", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_相対費用２1", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "相対費用２", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_相対費用２D", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "相対費用２D", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_相対費用２D1", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "相対費用２D", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_相対費用３", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "相対費用３", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_相対費用３1", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "相対費用３", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_相対費用３D", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "相対費用３D", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_相対費用３D1", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "相対費用３D", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_相対費用４", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "相対費用４", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_相対費用４1", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "相対費用４", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_相対費用４D", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "相対費用４D", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_相対費用４D1", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "相対費用４D", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_費用便益１", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "費用便益１", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_費用便益１1", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "費用便益１", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_費用便益２", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "費用便益２", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_費用便益２1", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "費用便益２", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_費用便益３", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "費用便益３", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_費用便益３1", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "費用便益３", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_費用便益４", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "費用便益４", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_費用便益４1", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "費用便益４", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_部材", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "部材", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_部材1", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "部材", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_部材コード", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "部材コード", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_部材コード1", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "部材コード", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_面積", System.Data.OleDb.OleDbType.[Single], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "面積", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_面積1", System.Data.OleDb.OleDbType.[Single], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "面積", System.Data.DataRowVersion.Original, Nothing))
		'
		'Db劣化
		'
		Me.Db劣化.DeleteCommand = Me.OleDbDeleteCommand2
		Me.Db劣化.InsertCommand = Me.OleDbInsertCommand2
		Me.Db劣化.SelectCommand = Me.OleDbSelectCommand2
		Me.Db劣化.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", "劣化過程", New System.Data.Common.DataColumnMapping() {New System.Data.Common.DataColumnMapping("1", "1"), New System.Data.Common.DataColumnMapping("2", "2"), New System.Data.Common.DataColumnMapping("3", "3"), New System.Data.Common.DataColumnMapping("4", "4"), New System.Data.Common.DataColumnMapping("ID", "ID"), New System.Data.Common.DataColumnMapping("OK", "OK"), New System.Data.Common.DataColumnMapping("パターン整理番号", "パターン整理番号"), New System.Data.Common.DataColumnMapping("パターン名", "パターン名"), New System.Data.Common.DataColumnMapping("更新日", "更新日"), New System.Data.Common.DataColumnMapping("損傷形態", "損傷形態"), New System.Data.Common.DataColumnMapping("損傷形態コード", "損傷形態コード"), New System.Data.Common.DataColumnMapping("損傷度", "損傷度"), New System.Data.Common.DataColumnMapping("部材", "部材"), New System.Data.Common.DataColumnMapping("部材コード", "部材コード"), New System.Data.Common.DataColumnMapping("予備", "予備")})})
		Me.Db劣化.UpdateCommand = Me.OleDbUpdateCommand2
		'
		'OleDbDeleteCommand2
		'
		Me.OleDbDeleteCommand2.CommandText = "DELETE FROM 劣化過程 WHERE (ID = ?) AND ([1] = ? OR ? IS NULL AND [1] IS NULL) AN" & _
			"D ([2] = ? OR ? IS NULL AND [2] IS NULL) AND ([3] = ? OR ? IS NULL AND [3] IS NU" & _
			"LL) AND ([4] = ? OR ? IS NULL AND [4] IS NULL) AND (OK = ? OR ? IS NULL AND OK I" & _
			"S NULL) AND ([パターン名] = ? OR ? IS NULL AND [パターン名] IS NULL) AND ([パターン整理番号] = ? " & _
			"OR ? IS NULL AND [パターン整理番号] IS NULL) AND (予備 = ? OR ? IS NULL AND 予備 IS NULL) AND (損傷度 = ? OR ? " & _
			"IS NULL AND 損傷度 IS NULL) AND (損傷形態 = ? OR ? IS NULL AND 損傷形態 IS NULL) AND ([損傷形態コード] = ? OR ?" & _
			" IS NULL AND [損傷形態コード] IS NULL) AND (更新日 = ? OR ? IS NULL AND 更新日 IS NULL) AND " & _
			"(部材 = ? OR ? IS NULL AND 部材 IS NULL) AND ([部材コード] = ? OR ? IS NULL AND [部材コード] I" & _
			"S NULL)"
		Me.OleDbDeleteCommand2.Connection = Me.Dc最適
		Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_ID", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ID", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original__", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "1", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original__1", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "1", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original__2", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "2", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original__3", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "2", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original__4", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "3", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original__5", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "3", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original__6", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "4", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original__7", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "4", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_OK", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "OK", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_OK1", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "OK", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_パターン名", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "パターン名", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_パターン名1", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "パターン名", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_パターン整理番号", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "パターン整理番号", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_パターン整理番号1", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "パターン整理番号", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_予備", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "予備", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_予備1", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "予備", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_損傷度", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "損傷度", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_損傷度1", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "損傷度", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_損傷形態", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "損傷形態", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_損傷形態1", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "損傷形態", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_損傷形態コード", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "損傷形態コード", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_損傷形態コード1", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "損傷形態コード", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_更新日", System.Data.OleDb.OleDbType.DBDate, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "更新日", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_更新日1", System.Data.OleDb.OleDbType.DBDate, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "更新日", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_部材", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "部材", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_部材1", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "部材", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_部材コード", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "部材コード", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_部材コード1", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "部材コード", System.Data.DataRowVersion.Original, Nothing))
		'
		'OleDbInsertCommand2
		'
		Me.OleDbInsertCommand2.CommandText = "INSERT INTO 劣化過程([1], [2], [3], [4], ID, OK, [パターン整理番号], [パターン名], 更新日, 損傷形態," & _
			" [損傷形態コード], 損傷度, 部材, [部材コード], 予備) VALUES (?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, " & _
			"?, ?)"
		Me.OleDbInsertCommand2.Connection = Me.Dc最適
		Me.OleDbInsertCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("_", System.Data.OleDb.OleDbType.[Double], 0, "1"))
		Me.OleDbInsertCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("_1", System.Data.OleDb.OleDbType.[Double], 0, "2"))
		Me.OleDbInsertCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("_2", System.Data.OleDb.OleDbType.[Double], 0, "3"))
		Me.OleDbInsertCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("_3", System.Data.OleDb.OleDbType.[Double], 0, "4"))
		Me.OleDbInsertCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("ID", System.Data.OleDb.OleDbType.[Double], 0, "ID"))
		Me.OleDbInsertCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("OK", System.Data.OleDb.OleDbType.[Double], 0, "OK"))
		Me.OleDbInsertCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("パターン整理番号", System.Data.OleDb.OleDbType.[Double], 0, "パターン整理番号"))
		Me.OleDbInsertCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("パターン名", System.Data.OleDb.OleDbType.VarWChar, 255, "パターン名"))
		Me.OleDbInsertCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("更新日", System.Data.OleDb.OleDbType.DBDate, 0, "更新日"))
		Me.OleDbInsertCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("損傷形態", System.Data.OleDb.OleDbType.VarWChar, 255, "損傷形態"))
		Me.OleDbInsertCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("損傷形態コード", System.Data.OleDb.OleDbType.VarWChar, 255, "損傷形態コード"))
		Me.OleDbInsertCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("損傷度", System.Data.OleDb.OleDbType.VarWChar, 255, "損傷度"))
		Me.OleDbInsertCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("部材", System.Data.OleDb.OleDbType.VarWChar, 255, "部材"))
		Me.OleDbInsertCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("部材コード", System.Data.OleDb.OleDbType.VarWChar, 255, "部材コード"))
		Me.OleDbInsertCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("予備", System.Data.OleDb.OleDbType.VarWChar, 255, "予備"))
		'
		'OleDbSelectCommand2
		'
		Me.OleDbSelectCommand2.CommandText = "SELECT [1], [2], [3], [4], ID, OK, [パターン整理番号], [パターン名], 更新日, 損傷形態, [損傷形態コ" & _
			"ード], 損傷度, 部材, [部材コード], 予備 FROM 劣化過程"
		Me.OleDbSelectCommand2.Connection = Me.Dc最適
		'
		'OleDbUpdateCommand2
		'
		Me.OleDbUpdateCommand2.CommandText = "UPDATE 劣化過程 SET [1] = ?, [2] = ?, [3] = ?, [4] = ?, ID = ?, OK = ?, [パターン整理番号] = ?, [パターン名]" & _
			" = ?, 更新日 = ?, 損傷形態 = ?, [損傷形態コード] = ?, 損傷度 = ?, 部材 = ?, [部材コード] = ?, 予備 = ? WH" & _
			"ERE (ID = ?) AND ([1] = ? OR ? IS NULL AND [1] IS NULL) AND ([2] = ? OR ? IS NUL" & _
			"L AND [2] IS NULL) AND ([3] = ? OR ? IS NULL AND [3] IS NULL) AND ([4] = ? OR ? " & _
			"IS NULL AND [4] IS NULL) AND (OK = ? OR ? IS NULL AND OK IS NULL) AND ([パターン名] = ?" & _
			" OR ? IS NULL AND [パターン名] IS NULL) AND ([パターン整理番号] = ? OR ? IS NULL AND [パターン整理番" & _
			"号] IS NULL) AND (予備 = ? OR ? IS NULL AND 予備 IS NULL) AND (損傷度 = ? OR ? IS NULL AND " & _
			"損傷度 IS NULL) AND (損傷形態 = ? OR ? IS NULL AND 損傷形態 IS NULL) AND ([損傷形態コード] = ? O" & _
			"R ? IS NULL AND [損傷形態コード] IS NULL) AND (更新日 = ? OR ? IS NULL AND 更新日 IS NULL) AND" & _
			" (部材 = ? OR ? IS NULL AND 部材 IS NULL) AND ([部材コード] = ? OR ? IS NULL AND [部" & _
			"材コード] IS NULL)"
		Me.OleDbUpdateCommand2.Connection = Me.Dc最適
		Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("_", System.Data.OleDb.OleDbType.[Double], 0, "1"))
		Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("_1", System.Data.OleDb.OleDbType.[Double], 0, "2"))
		Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("_2", System.Data.OleDb.OleDbType.[Double], 0, "3"))
		Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("_3", System.Data.OleDb.OleDbType.[Double], 0, "4"))
		Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("ID", System.Data.OleDb.OleDbType.[Double], 0, "ID"))
		Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("OK", System.Data.OleDb.OleDbType.[Double], 0, "OK"))
		Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("パターン整理番号", System.Data.OleDb.OleDbType.[Double], 0, "パターン整理番号"))
		Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("パターン名", System.Data.OleDb.OleDbType.VarWChar, 255, "パターン名"))
		Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("更新日", System.Data.OleDb.OleDbType.DBDate, 0, "更新日"))
		Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("損傷形態", System.Data.OleDb.OleDbType.VarWChar, 255, "損傷形態"))
		Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("損傷形態コード", System.Data.OleDb.OleDbType.VarWChar, 255, "損傷形態コード"))
		Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("損傷度", System.Data.OleDb.OleDbType.VarWChar, 255, "損傷度"))
		Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("部材", System.Data.OleDb.OleDbType.VarWChar, 255, "部材"))
		Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("部材コード", System.Data.OleDb.OleDbType.VarWChar, 255, "部材コード"))
		Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("予備", System.Data.OleDb.OleDbType.VarWChar, 255, "予備"))
		Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_ID", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ID", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original__", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "1", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original__1", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "1", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original__2", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "2", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original__3", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "2", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original__4", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "3", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original__5", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "3", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original__6", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "4", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original__7", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "4", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_OK", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "OK", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_OK1", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "OK", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_パターン名", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "パターン名", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_パターン名1", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "パターン名", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_パターン整理番号", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "パターン整理番号", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_パターン整理番号1", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "パターン整理番号", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_予備", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "予備", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_予備1", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "予備", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_損傷度", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "損傷度", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_損傷度1", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "損傷度", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_損傷形態", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "損傷形態", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_損傷形態1", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "損傷形態", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_損傷形態コード", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "損傷形態コード", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_損傷形態コード1", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "損傷形態コード", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_更新日", System.Data.OleDb.OleDbType.DBDate, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "更新日", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_更新日1", System.Data.OleDb.OleDbType.DBDate, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "更新日", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_部材", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "部材", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_部材1", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "部材", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_部材コード", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "部材コード", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_部材コード1", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "部材コード", System.Data.DataRowVersion.Original, Nothing))
		'
		'Db工法
		'
		Me.Db工法.DeleteCommand = Me.OleDbDeleteCommand3
		Me.Db工法.InsertCommand = Me.OleDbInsertCommand3
		Me.Db工法.SelectCommand = Me.OleDbSelectCommand3
		Me.Db工法.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", "修繕工法", New System.Data.Common.DataColumnMapping() {New System.Data.Common.DataColumnMapping("ID", "ID"), New System.Data.Common.DataColumnMapping("回復ランク", "回復ランク"), New System.Data.Common.DataColumnMapping("更新日", "更新日"), New System.Data.Common.DataColumnMapping("修繕工法名", "修繕工法名"), New System.Data.Common.DataColumnMapping("修繕単価", "修繕単価"), New System.Data.Common.DataColumnMapping("損傷形態", "損傷形態"), New System.Data.Common.DataColumnMapping("損傷形態コード", "損傷形態コード"), New System.Data.Common.DataColumnMapping("損傷度", "損傷度"), New System.Data.Common.DataColumnMapping("単位", "単位"), New System.Data.Common.DataColumnMapping("特記事項", "特記事項"), New System.Data.Common.DataColumnMapping("部材", "部材"), New System.Data.Common.DataColumnMapping("部材コード", "部材コード"), New System.Data.Common.DataColumnMapping("予備列", "予備列")})})
		Me.Db工法.UpdateCommand = Me.OleDbUpdateCommand3
		'
		'OleDbDeleteCommand3
		'
		Me.OleDbDeleteCommand3.CommandText = "DELETE FROM 修繕工法 WHERE (ID = ?) AND (予備列 = ? OR ? IS NULL AND 予備列 IS NULL) AND (修繕単価 " & _
			"= ? OR ? IS NULL AND 修繕単価 IS NULL) AND (修繕工法名 = ? OR ? IS NULL AND 修繕工法名 IS NULL) A" & _
			"ND (単位 = ? OR ? IS NULL AND 単位 IS NULL) AND (回復ランク = ? OR ? IS NULL AND 回復ランク IS NULL)" & _
			" AND (損傷度 = ? OR ? IS NULL AND 損傷度 IS NULL) AND (損傷形態 = ? OR ? IS NULL AND 損傷形態 IS NUL" & _
			"L) AND ([損傷形態コード] = ? OR ? IS NULL AND [損傷形態コード] IS NULL) AND (更新日 = ? OR ? IS N" & _
			"ULL AND 更新日 IS NULL) AND (特記事項 = ? OR ? IS NULL AND 特記事項 IS NULL) AND (部材 = ? OR ? IS" & _
			" NULL AND 部材 IS NULL) AND ([部材コード] = ? OR ? IS NULL AND [部材コード] IS NULL)"
		Me.OleDbDeleteCommand3.Connection = Me.Dc最適
		Me.OleDbDeleteCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_ID", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ID", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbDeleteCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_予備列", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "予備列", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbDeleteCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_予備列1", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "予備列", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbDeleteCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_修繕単価", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "修繕単価", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbDeleteCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_修繕単価1", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "修繕単価", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbDeleteCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_修繕工法名", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "修繕工法名", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbDeleteCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_修繕工法名1", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "修繕工法名", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbDeleteCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_単位", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "単位", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbDeleteCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_単位1", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "単位", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbDeleteCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_回復ランク", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "回復ランク", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbDeleteCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_回復ランク1", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "回復ランク", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbDeleteCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_損傷度", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "損傷度", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbDeleteCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_損傷度1", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "損傷度", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbDeleteCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_損傷形態", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "損傷形態", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbDeleteCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_損傷形態1", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "損傷形態", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbDeleteCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_損傷形態コード", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "損傷形態コード", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbDeleteCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_損傷形態コード1", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "損傷形態コード", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbDeleteCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_更新日", System.Data.OleDb.OleDbType.DBDate, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "更新日", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbDeleteCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_更新日1", System.Data.OleDb.OleDbType.DBDate, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "更新日", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbDeleteCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_特記事項", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "特記事項", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbDeleteCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_特記事項1", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "特記事項", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbDeleteCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_部材", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "部材", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbDeleteCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_部材1", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "部材", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbDeleteCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_部材コード", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "部材コード", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbDeleteCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_部材コード1", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "部材コード", System.Data.DataRowVersion.Original, Nothing))
		'
		'OleDbInsertCommand3
		'
		Me.OleDbInsertCommand3.CommandText = "INSERT INTO 修繕工法(ID, 回復ランク, 更新日, 修繕工法名, 修繕単価, 損傷形態, [損傷形態コード], 損傷度" & _
			", 単位, 特記事項, 部材, [部材コード], 予備列) VALUES (?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?)"
		Me.OleDbInsertCommand3.Connection = Me.Dc最適
		Me.OleDbInsertCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("ID", System.Data.OleDb.OleDbType.[Double], 0, "ID"))
		Me.OleDbInsertCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("回復ランク", System.Data.OleDb.OleDbType.VarWChar, 255, "回復ランク"))
		Me.OleDbInsertCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("更新日", System.Data.OleDb.OleDbType.DBDate, 0, "更新日"))
		Me.OleDbInsertCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("修繕工法名", System.Data.OleDb.OleDbType.VarWChar, 255, "修繕工法名"))
		Me.OleDbInsertCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("修繕単価", System.Data.OleDb.OleDbType.[Integer], 0, "修繕単価"))
		Me.OleDbInsertCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("損傷形態", System.Data.OleDb.OleDbType.VarWChar, 255, "損傷形態"))
		Me.OleDbInsertCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("損傷形態コード", System.Data.OleDb.OleDbType.VarWChar, 255, "損傷形態コード"))
		Me.OleDbInsertCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("損傷度", System.Data.OleDb.OleDbType.VarWChar, 255, "損傷度"))
		Me.OleDbInsertCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("単位", System.Data.OleDb.OleDbType.VarWChar, 255, "単位"))
		Me.OleDbInsertCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("特記事項", System.Data.OleDb.OleDbType.VarWChar, 255, "特記事項"))
		Me.OleDbInsertCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("部材", System.Data.OleDb.OleDbType.VarWChar, 255, "部材"))
		Me.OleDbInsertCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("部材コード", System.Data.OleDb.OleDbType.VarWChar, 255, "部材コード"))
		Me.OleDbInsertCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("予備列", System.Data.OleDb.OleDbType.[Double], 0, "予備列"))
		'
		'OleDbSelectCommand3
		'
		Me.OleDbSelectCommand3.CommandText = "SELECT ID, 回復ランク, 更新日, 修繕工法名, 修繕単価, 損傷形態, [損傷形態コード], 損傷度, 単位, 特記事" & _
			"項, 部材, [部材コード], 予備列 FROM 修繕工法"
		Me.OleDbSelectCommand3.Connection = Me.Dc最適
		'
		'OleDbUpdateCommand3
		'
		Me.OleDbUpdateCommand3.CommandText = "UPDATE 修繕工法 SET ID = ?, 回復ランク = ?, 更新日 = ?, 修繕工法名 = ?, 修繕単価 = ?, 損傷形態 = ?, [損傷" & _
			"形態コード] = ?, 損傷度 = ?, 単位 = ?, 特記事項 = ?, 部材 = ?, [部材コード] = ?, 予備列 = ? WHE" & _
			"RE (ID = ?) AND (予備列 = ? OR ? IS NULL AND 予備列 IS NULL) AND (修繕単価 = ? OR ? IS NULL" & _
			" AND 修繕単価 IS NULL) AND (修繕工法名 = ? OR ? IS NULL AND 修繕工法名 IS NULL) AND (単位 = ? OR " & _
			"? IS NULL AND 単位 IS NULL) AND (回復ランク = ? OR ? IS NULL AND 回復ランク IS NULL) AND (損傷度 " & _
			"= ? OR ? IS NULL AND 損傷度 IS NULL) AND (損傷形態 = ? OR ? IS NULL AND 損傷形態 IS NULL) AND ([" & _
			"損傷形態コード] = ? OR ? IS NULL AND [損傷形態コード] IS NULL) AND (更新日 = ? OR ? IS NULL AND" & _
			" 更新日 IS NULL) AND (特記事項 = ? OR ? IS NULL AND 特記事項 IS NULL) AND (部材 = ? OR ? IS NU" & _
			"LL AND 部材 IS NULL) AND ([部材コード] = ? OR ? IS NULL AND [部材コード] IS NULL)"
		Me.OleDbUpdateCommand3.Connection = Me.Dc最適
		Me.OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("ID", System.Data.OleDb.OleDbType.[Double], 0, "ID"))
		Me.OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("回復ランク", System.Data.OleDb.OleDbType.VarWChar, 255, "回復ランク"))
		Me.OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("更新日", System.Data.OleDb.OleDbType.DBDate, 0, "更新日"))
		Me.OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("修繕工法名", System.Data.OleDb.OleDbType.VarWChar, 255, "修繕工法名"))
		Me.OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("修繕単価", System.Data.OleDb.OleDbType.[Integer], 0, "修繕単価"))
		Me.OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("損傷形態", System.Data.OleDb.OleDbType.VarWChar, 255, "損傷形態"))
		Me.OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("損傷形態コード", System.Data.OleDb.OleDbType.VarWChar, 255, "損傷形態コード"))
		Me.OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("損傷度", System.Data.OleDb.OleDbType.VarWChar, 255, "損傷度"))
		Me.OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("単位", System.Data.OleDb.OleDbType.VarWChar, 255, "単位"))
		Me.OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("特記事項", System.Data.OleDb.OleDbType.VarWChar, 255, "特記事項"))
		Me.OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("部材", System.Data.OleDb.OleDbType.VarWChar, 255, "部材"))
		Me.OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("部材コード", System.Data.OleDb.OleDbType.VarWChar, 255, "部材コード"))
		Me.OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("予備列", System.Data.OleDb.OleDbType.[Double], 0, "予備列"))
		Me.OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_ID", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ID", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_予備列", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "予備列", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_予備列1", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "予備列", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_修繕単価", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "修繕単価", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_修繕単価1", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "修繕単価", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_修繕工法名", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "修繕工法名", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_修繕工法名1", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "修繕工法名", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_単位", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "単位", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_単位1", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "単位", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_回復ランク", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "回復ランク", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_回復ランク1", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "回復ランク", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_損傷度", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "損傷度", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_損傷度1", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "損傷度", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_損傷形態", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "損傷形態", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_損傷形態1", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "損傷形態", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_損傷形態コード", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "損傷形態コード", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_損傷形態コード1", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "損傷形態コード", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_更新日", System.Data.OleDb.OleDbType.DBDate, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "更新日", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_更新日1", System.Data.OleDb.OleDbType.DBDate, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "更新日", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_特記事項", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "特記事項", System.Data.DataRowVersion.Original, Nothing))
	End Sub
	
End Class
