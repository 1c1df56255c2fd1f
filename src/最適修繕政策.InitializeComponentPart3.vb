Option Strict Off
Option Explicit On
Partial Public Class 最適修繕政策
	Inherits System.Windows.Forms.Form

#Region " Windows フォーム デザイナーで生成されたコード "

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart3()
        Me.OleDbInsertCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("平均ＯＫ費用", System.Data.OleDb.OleDbType.[Single], 0, "平均ＯＫ費用"))
        Me.OleDbInsertCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("平均ＯＫ便益", System.Data.OleDb.OleDbType.[Single], 0, "平均ＯＫ便益"))
        Me.OleDbInsertCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("平均修費１", System.Data.OleDb.OleDbType.[Integer], 0, "平均修費１"))
        Me.OleDbInsertCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("平均修費２", System.Data.OleDb.OleDbType.[Integer], 0, "平均修費２"))
        Me.OleDbInsertCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("平均修費３", System.Data.OleDb.OleDbType.[Integer], 0, "平均修費３"))
        Me.OleDbInsertCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("平均修費４", System.Data.OleDb.OleDbType.[Integer], 0, "平均修費４"))
        Me.OleDbInsertCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("平均政策１", System.Data.OleDb.OleDbType.VarWChar, 255, "平均政策１"))
        Me.OleDbInsertCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("平均政策２", System.Data.OleDb.OleDbType.VarWChar, 255, "平均政策２"))
        Me.OleDbInsertCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("平均政策３", System.Data.OleDb.OleDbType.VarWChar, 255, "平均政策３"))
        Me.OleDbInsertCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("平均政策４", System.Data.OleDb.OleDbType.VarWChar, 255, "平均政策４"))
        Me.OleDbInsertCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("平均費用", System.Data.OleDb.OleDbType.[Double], 0, "平均費用"))
        Me.OleDbInsertCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("平均費用D", System.Data.OleDb.OleDbType.[Double], 0, "平均費用D"))
        Me.OleDbInsertCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("平均費用便益", System.Data.OleDb.OleDbType.[Single], 0, "平均費用便益"))
        Me.OleDbInsertCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("面積", System.Data.OleDb.OleDbType.[Single], 0, "面積"))
        Me.OleDbInsertCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("予備値１", System.Data.OleDb.OleDbType.VarWChar, 255, "予備値１"))
        Me.OleDbInsertCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("劣化過程参照ID", System.Data.OleDb.OleDbType.[Integer], 0, "劣化過程参照ID"))
        Me.OleDbSelectCommand1.CommandText = "SELECT ID, LCC2, LCC3, LCC4, LCCA2, LCCA3, LCCA4, LCCAOK, LCCOK, 割引１ID, 割引１水準, " & _
            "割引２ID, 割引２水準, 割引２便益, 割引２費用, 割引３ID, 割引３水準, 割引３費用, 割引３便益, " & _
            "割引４ID, 割引４水準, 割引４費用, 割引４便益, 割引ＯＫ費用, 割引ＯＫ便益, 割引修費１, 割引修費２, 割引修費３, 割引修費４, " & _
            "割引政策１, 割引政策２, 割引政策３, 割引政策４, 橋梁ID, 橋梁名, 修繕１ID, 修繕２ID, 修繕３ID, 修繕４ID, " & _
            "相対費用２, 相対費用２D, 相対費用３, 相対費用３D, 相対費用４, 相対費用４D, 損傷形態, [損傷形態コード], 判定方法, " & _
            "費用便益１, 費用便益２, 費用便益３, 費用便益４, 部材, [部材コード], 平均１ID, 平均１水準, 平均２ID, 平均２水準, 平均２費用, 平均２便益, " & _
            "平均３ID, 平均３水準, 平均３費用, 平均３便益, 平均４ID, 平均４水準, 平均４費用, 平均４便益, 平均ＯＫ費用, 平均ＯＫ便益, " & _
            "平均修費１, 平均修費２, 平均修費３, 平均修費４, 平均政策１, 平均政策２, 平均政策３, 平均政策４, 平均費用, 平均費用D, 平均費用便益, " & _
            "面積, 予備値１, 劣化過程参照ID, 戦略ID, 戦略名 FROM 最適修繕政策"
        Me.OleDbSelectCommand1.Connection = Me.Dc最適
        Me.OleDbUpdateCommand1.CommandText = "UPDATE 最適修繕政策 SET ID = ?, LCC2 = ?, LCC3 = ?, LCC4 = ?, LCCA2 = ?, LCCA3 = ?, LCCA4 = ?, LCCAOK = ?, LCCOK = ?, " & _
            "割引１ID = ?, 割引１水準 = ?, 割引２ID = ?, 割引２水準 = ?, 割引２便益 = ?, 割引２費用 = ?, 割引３ID = ?, 割引３水準 = ?, 割引３費用 = ?, 割引３便益 = ?, " & _
            "割引４ID = ?, 割引４水準 = ?, 割引４費用 = ?, 割引４便益 = ?, 割引ＯＫ費用 = ?, 割引ＯＫ便益 = ?, 割引修費１ = ?, 割引修費２ = ?, 割引修費３ = ?, 割引修費４ = ?, " & _
            "割引政策１ = ?, 割引政策２ = ?, 割引政策３ = ?, 割引政策４ = ?, 橋梁ID = ?, 橋梁名 = ?, 修繕１ID = ?, 修繕２ID = ?, 修繕３ID = ?, 修繕４ID = ?, " & _
            "相対費用２ = ?, 相対費用２D = ?, 相対費用３ = ?, 相対費用３D = ?, 相対費用４ = ?, 相対費用４D = ?, 損傷形態 = ?, [損傷形態コード] = ?, 判定方法 = ?, " & _
            "費用便益１ = ?, 費用便益２ = ?, 費用便益３ = ?, 費用便益４ = ?, 部材 = ?, [部材コード] = ?, 平均１ID = ?, 平均１水準 = ?, 平均２ID = ?, 平均２水準 = ?, 平均２費用 = ?, 平均２便益 = ?, " & _
            "平均３ID = ?, 平均３水準 = ?, 平均３費用 = ?, 平均３便益 = ?, 平均４ID = ?, 平均４水準 = ?, 平均４費用 = ?, 平均４便益 = ?, 平均ＯＫ費用 = ?, 平均ＯＫ便益 = ?, " & _
            "平均修費１ = ?, 平均修費２ = ?, 平均修費３ = ?, 平均修費４ = ?, 平均政策１ = ?, 平均政策２ = ?, 平均政策３ = ?, 平均政策４ = ?, " & _
            "平均費用 = ?, 平均費用D = ?, 平均費用便益 = ?, 面積 = ?, 予備値１ = ?, 劣化過程参照ID = ? " & _
            "WHERE (ID = ?)" & _
            " AND (LCC2 = ? OR ? IS NULL AND LCC2 IS NULL) AND (LCC3 = ? OR ? IS NULL AND LCC3 IS NULL)" & _
            " AND (LCC4 = ? OR ? IS NULL AND LCC4 IS NULL) AND (LCCA2 = ? OR ? IS NULL AND LCCA2 IS NULL)" & _
            " AND (LCCA3 = ? OR ? IS NULL AND LCCA3 IS NULL) AND (LCCA4 = ? OR ? IS NULL AND LCCA4 IS NULL)" & _
            " AND (LCCAOK = ? OR ? IS NULL AND LCCAOK IS NULL) AND (LCCOK = ? OR ? IS NULL AND LCCOK IS NULL)" & _
            " AND (予備値１ = ? OR ? IS NULL AND 予備値１ IS NULL)" & _
            " AND (修繕１ID = ? OR ? IS NULL AND 修繕１ID IS NULL) AND (修繕２ID = ? OR ? IS NULL AND 修繕２ID IS NULL)" & _
            " AND (修繕３ID = ? OR ? IS NULL AND 修繕３ID IS NULL) AND (修繕４ID = ? OR ? IS NULL AND 修繕４ID IS NULL)" & _
            " AND (判定方法 = ? OR ? IS NULL AND 判定方法 IS NULL)" & _
            " AND (割引修費１ = ? OR ? IS NULL AND 割引修費１ IS NULL) AND (割引修費２ = ? OR ? IS NULL AND 割引修費２ IS NULL)" & _
            " AND (割引修費３ = ? OR ? IS NULL AND 割引修費３ IS NULL) AND (割引修費４ = ? OR ? IS NULL AND 割引修費４ IS NULL)" & _
            " AND (割引政策１ = ? OR ? IS NULL AND 割引政策１ IS NULL) AND (割引政策２ = ? OR ? IS NULL AND 割引政策２ IS NULL)" & _
            " AND (割引政策３ = ? OR ? IS NULL AND 割引政策３ IS NULL) AND (割引政策４ = ? OR ? IS NULL AND 割引政策４ IS NULL)" & _
            " AND (割引１ID = ? OR ? IS NULL AND 割引１ID IS NULL) AND (割引１水準 = ? OR ? IS NULL AND 割引１水準 IS NULL)" & _
            " AND (割引２ID = ? OR ? IS NULL AND 割引２ID IS NULL) AND (割引２便益 = ? OR ? IS NULL AND 割引２便益 IS NULL)" & _
            " AND (割引２水準 = ? OR ? IS NULL AND 割引２水準 IS NULL) AND (割引２費用 = ? OR ? IS NULL AND 割引２費用 IS NULL)" & _
            " AND (割引３ID = ? OR ? IS NULL AND 割引３ID IS NULL) AND (割引３便益 = ? OR ? IS NULL AND 割引３便益 IS NULL)" & _
            " AND (割引３水準 = ? OR ? IS NULL AND 割引３水準 IS NULL) AND (割引３費用 = ? OR ? IS NULL AND 割引３費用 IS NULL)" & _
            " AND (割引４ID = ? OR ? IS NULL AND 割引４ID IS NULL) AND (割引４便益 = ? OR ? IS NULL AND 割引４便益 IS NULL)" & _
            " AND (割引４水準 = ? OR ? IS NULL AND 割引４水準 IS NULL) AND (割引４費用 = ? OR ? IS NULL AND 割引４費用 IS NULL)" & _
            " AND (割引ＯＫ便益 = ? OR ? IS NULL AND 割引ＯＫ便益 IS NULL) AND (割引ＯＫ費用 = ? OR ? IS NULL AND 割引ＯＫ費用 IS NULL)" & _
            " AND (劣化過程参照ID = ? OR ? IS NULL AND 劣化過程参照ID IS NULL)" & _
            " AND (平均修費１ = ? OR ? IS NULL AND 平均修費１ IS NULL) AND (平均修費２ = ? OR ? IS NULL AND 平均修費２ IS NULL)" & _
            " AND (平均修費３ = ? OR ? IS NULL AND 平均修費３ IS NULL) AND (平均修費４ = ? OR ? IS NULL AND 平均修費４ IS NULL)" & _
            " AND (平均政策１ = ? OR ? IS NULL AND 平均政策１ IS NULL) AND (平均政策２ = ? OR ? IS NULL AND 平均政策２ IS NULL)" & _
            " AND (平均政策３ = ? OR ? IS NULL AND 平均政策３ IS NULL) AND (平均政策４ = ? OR ? IS NULL AND 平均政策４ IS NULL)" & _
            " AND (平均費用 = ? OR ? IS NULL AND 平均費用 IS NULL) AND (平均費用D = ? OR ? IS NULL AND 平均費用D IS NULL)" & _
            " AND (平均費用便益 = ? OR ? IS NULL AND 平均費用便益 IS NULL)" & _
            " AND (平均１ID = ? OR ? IS NULL AND 平均１ID IS NULL) AND (平均１水準 = ? OR ? IS NULL AND 平均１水準 IS NULL)" & _
            " AND (平均２ID = ? OR ? IS NULL AND 平均２ID IS NULL) AND (平均２便益 = ? OR ? IS NULL AND 平均２便益 IS NULL)" & _
            " AND (平均２水準 = ? OR ? IS NULL AND 平均２水準 IS NULL) AND (平均２費用 = ? OR ? IS NULL AND 平均２費用 IS NULL)" & _
            " AND (平均３ID = ? OR ? IS NULL AND 平均３ID IS NULL) AND (平均３便益 = ? OR ? IS NULL AND 平均３便益 IS NULL)" & _
            " AND (平均３水準 = ? OR ? IS NULL AND 平均３水準 IS NULL) AND (平均３費用 = ? OR ? IS NULL AND 平均３費用 IS NULL)" & _
            " AND (平均４ID = ? OR ? IS NULL AND 平均４ID IS NULL) AND (平均４便益 = ? OR ? IS NULL AND 平均４便益 IS NULL)" & _
            " AND (平均４水準 = ? OR ? IS NULL AND 平均４水準 IS NULL) AND (平均４費用 = ? OR ? IS NULL AND 平均４費用 IS NULL)" & _
            " AND (平均ＯＫ便益 = ? OR ? IS NULL AND 平均ＯＫ便益 IS NULL) AND (平均ＯＫ費用 = ? OR ? IS NULL AND 平均ＯＫ費用 IS NULL)" & _
            " AND (損傷形態 = ? OR ? IS NULL AND 損傷形態 IS NULL) AND ([損傷形態コード] = ? OR ? IS NULL AND [損傷形態コード] IS NULL)" & _
            " AND (橋梁ID = ? OR ? IS NULL AND 橋梁ID IS NULL) AND (橋梁名 = ? OR ? IS NULL AND 橋梁名 IS NULL)" & _
            " AND (相対費用２ = ? OR ? IS NULL AND 相対費用２ IS NULL) AND (相対費用２D = ? OR ? IS NULL AND 相対費用２D IS NULL)" & _
            " AND (相対費用３ = ? OR ? IS NULL AND 相対費用３ IS NULL) AND (相対費用３D = ? OR ? IS NULL AND 相対費用３D IS NULL)" & _
            " AND (相対費用４ = ? OR ? IS NULL AND 相対費用４ IS NULL) AND (相対費用４D = ? OR ? IS NULL AND 相対費用４D IS NULL)" & _
            " AND (費用便益１ = ? OR ? IS NULL AND 費用便益１ IS NULL) AND (費用便益２ = ? OR ? IS NULL AND 費用便益２ IS NULL)" & _
            " AND (費用便益３ = ? OR ? IS NULL AND 費用便益３ IS NULL) AND (費用便益４ = ? OR ? IS NULL AND 費用便益４ IS NULL)" & _
            " AND (部材 = ? OR ? IS NULL AND 部材 IS NULL) AND ([部材コード] = ? OR ? IS NULL AND [部材コード] IS NULL)" & _
            " AND (面積 = ? OR ? IS NULL AND 面積 IS NULL)"
        Me.OleDbUpdateCommand1.Connection = Me.Dc最適
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("ID", System.Data.OleDb.OleDbType.[Double], 0, "ID"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("LCC2", System.Data.OleDb.OleDbType.[Double], 0, "LCC2"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("LCC3", System.Data.OleDb.OleDbType.[Double], 0, "LCC3"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("LCC4", System.Data.OleDb.OleDbType.[Double], 0, "LCC4"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("LCCA2", System.Data.OleDb.OleDbType.[Double], 0, "LCCA2"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("LCCA3", System.Data.OleDb.OleDbType.[Double], 0, "LCCA3"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("LCCA4", System.Data.OleDb.OleDbType.[Double], 0, "LCCA4"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("LCCAOK", System.Data.OleDb.OleDbType.[Double], 0, "LCCAOK"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("LCCOK", System.Data.OleDb.OleDbType.[Double], 0, "LCCOK"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("割引１ID", System.Data.OleDb.OleDbType.[Integer], 0, "割引１ID"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("割引１水準", System.Data.OleDb.OleDbType.[Integer], 0, "割引１水準"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("割引２ID", System.Data.OleDb.OleDbType.[Integer], 0, "割引２ID"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("割引２水準", System.Data.OleDb.OleDbType.[Integer], 0, "割引２水準"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("割引２便益", System.Data.OleDb.OleDbType.[Single], 0, "割引２便益"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("割引２費用", System.Data.OleDb.OleDbType.[Single], 0, "割引２費用"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("割引３ID", System.Data.OleDb.OleDbType.[Integer], 0, "割引３ID"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("割引３水準", System.Data.OleDb.OleDbType.[Integer], 0, "割引３水準"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("割引３費用", System.Data.OleDb.OleDbType.[Single], 0, "割引３費用"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("割引３便益", System.Data.OleDb.OleDbType.[Single], 0, "割引３便益"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("割引４ID", System.Data.OleDb.OleDbType.[Integer], 0, "割引４ID"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("割引４水準", System.Data.OleDb.OleDbType.[Integer], 0, "割引４水準"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("割引４費用", System.Data.OleDb.OleDbType.[Single], 0, "割引４費用"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("割引４便益", System.Data.OleDb.OleDbType.[Single], 0, "割引４便益"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("割引ＯＫ費用", System.Data.OleDb.OleDbType.[Single], 0, "割引ＯＫ費用"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("割引ＯＫ便益", System.Data.OleDb.OleDbType.[Single], 0, "割引ＯＫ便益"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("割引修費１", System.Data.OleDb.OleDbType.[Integer], 0, "割引修費１"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("割引修費２", System.Data.OleDb.OleDbType.[Integer], 0, "割引修費２"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("割引修費３", System.Data.OleDb.OleDbType.[Integer], 0, "割引修費３"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("割引修費４", System.Data.OleDb.OleDbType.[Integer], 0, "割引修費４"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("割引政策１", System.Data.OleDb.OleDbType.VarWChar, 255, "割引政策１"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("割引政策２", System.Data.OleDb.OleDbType.VarWChar, 255, "割引政策２"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("割引政策３", System.Data.OleDb.OleDbType.VarWChar, 255, "割引政策３"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("割引政策４", System.Data.OleDb.OleDbType.VarWChar, 255, "割引政策４"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("橋梁ID", System.Data.OleDb.OleDbType.[Integer], 0, "橋梁ID"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("橋梁名", System.Data.OleDb.OleDbType.VarWChar, 255, "橋梁名"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("修繕１ID", System.Data.OleDb.OleDbType.[Integer], 0, "修繕１ID"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("修繕２ID", System.Data.OleDb.OleDbType.[Integer], 0, "修繕２ID"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("修繕３ID", System.Data.OleDb.OleDbType.[Integer], 0, "修繕３ID"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("修繕４ID", System.Data.OleDb.OleDbType.[Integer], 0, "修繕４ID"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("相対費用２", System.Data.OleDb.OleDbType.[Double], 0, "相対費用２"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("相対費用２D", System.Data.OleDb.OleDbType.[Double], 0, "相対費用２D"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("相対費用３", System.Data.OleDb.OleDbType.[Double], 0, "相対費用３"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("相対費用３D", System.Data.OleDb.OleDbType.[Double], 0, "相対費用３D"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("相対費用４", System.Data.OleDb.OleDbType.[Double], 0, "相対費用４"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("相対費用４D", System.Data.OleDb.OleDbType.[Double], 0, "相対費用４D"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("損傷形態", System.Data.OleDb.OleDbType.VarWChar, 255, "損傷形態"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("損傷形態コード", System.Data.OleDb.OleDbType.VarWChar, 255, "損傷形態コード"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("判定方法", System.Data.OleDb.OleDbType.VarWChar, 255, "判定方法"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("費用便益１", System.Data.OleDb.OleDbType.[Double], 0, "費用便益１"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("費用便益２", System.Data.OleDb.OleDbType.[Double], 0, "費用便益２"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("費用便益３", System.Data.OleDb.OleDbType.[Double], 0, "費用便益３"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("費用便益４", System.Data.OleDb.OleDbType.[Double], 0, "費用便益４"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("部材", System.Data.OleDb.OleDbType.VarWChar, 255, "部材"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("部材コード", System.Data.OleDb.OleDbType.VarWChar, 255, "部材コード"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("平均１ID", System.Data.OleDb.OleDbType.[Integer], 0, "平均１ID"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("平均１水準", System.Data.OleDb.OleDbType.[Integer], 0, "平均１水準"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("平均２ID", System.Data.OleDb.OleDbType.[Integer], 0, "平均２ID"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("平均２水準", System.Data.OleDb.OleDbType.[Integer], 0, "平均２水準"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("平均２費用", System.Data.OleDb.OleDbType.[Single], 0, "平均２費用"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("平均２便益", System.Data.OleDb.OleDbType.[Single], 0, "平均２便益"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("平均３ID", System.Data.OleDb.OleDbType.[Integer], 0, "平均３ID"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("平均３水準", System.Data.OleDb.OleDbType.[Integer], 0, "平均３水準"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("平均３費用", System.Data.OleDb.OleDbType.[Single], 0, "平均３費用"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("平均３便益", System.Data.OleDb.OleDbType.[Single], 0, "平均３便益"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("平均４ID", System.Data.OleDb.OleDbType.[Integer], 0, "平均４ID"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("平均４水準", System.Data.OleDb.OleDbType.[Integer], 0, "平均４水準"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("平均４費用", System.Data.OleDb.OleDbType.[Single], 0, "平均４費用"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("平均４便益", System.Data.OleDb.OleDbType.[Single], 0, "平均４便益"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("平均ＯＫ費用", System.Data.OleDb.OleDbType.[Single], 0, "平均ＯＫ費用"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("平均ＯＫ便益", System.Data.OleDb.OleDbType.[Single], 0, "平均ＯＫ便益"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("平均修費１", System.Data.OleDb.OleDbType.[Integer], 0, "平均修費１"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("平均修費２", System.Data.OleDb.OleDbType.[Integer], 0, "平均修費２"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("平均修費３", System.Data.OleDb.OleDbType.[Integer], 0, "平均修費３"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("平均修費４", System.Data.OleDb.OleDbType.[Integer], 0, "平均修費４"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("平均政策１", System.Data.OleDb.OleDbType.VarWChar, 255, "平均政策１"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("平均政策２", System.Data.OleDb.OleDbType.VarWChar, 255, "平均政策２"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("平均政策３", System.Data.OleDb.OleDbType.VarWChar, 255, "平均政策３"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("平均政策４", System.Data.OleDb.OleDbType.VarWChar, 255, "平均政策４"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("平均費用", System.Data.OleDb.OleDbType.[Double], 0, "平均費用"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("平均費用D", System.Data.OleDb.OleDbType.[Double], 0, "平均費用D"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("平均費用便益", System.Data.OleDb.OleDbType.[Single], 0, "平均費用便益"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("面積", System.Data.OleDb.OleDbType.[Single], 0, "面積"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("予備値１", System.Data.OleDb.OleDbType.VarWChar, 255, "予備値１"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("劣化過程参照ID", System.Data.OleDb.OleDbType.[Integer], 0, "劣化過程参照ID"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_ID", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ID", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_LCC2", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "LCC2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_LCC21", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "LCC2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_LCC3", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "LCC3", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_LCC31", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "LCC3", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_LCC4", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "LCC4", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_LCC41", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "LCC4", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_LCCA2", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "LCCA2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_LCCA21", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "LCCA2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_LCCA3", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "LCCA3", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_LCCA31", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "LCCA3", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_LCCA4", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "LCCA4", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_LCCA41", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "LCCA4", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_LCCAOK", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "LCCAOK", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_LCCAOK1", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "LCCAOK", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_LCCOK", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "LCCOK", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_LCCOK1", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "LCCOK", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_予備値１", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "予備値１", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_予備値１1", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "予備値１", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_修繕１ID", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "修繕１ID", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_修繕１ID1", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "修繕１ID", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_修繕２ID", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "修繕２ID", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_修繕２ID1", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "修繕２ID", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_修繕３ID", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "修繕３ID", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_修繕３ID1", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "修繕３ID", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_修繕４ID", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "修繕４ID", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_修繕４ID1", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "修繕４ID", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_判定方法", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "判定方法", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_判定方法1", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "判定方法", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_割引修費１", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "割引修費１", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_割引修費１1", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "割引修費１", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_割引修費２", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "割引修費２", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_割引修費２1", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "割引修費２", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_割引修費３", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "割引修費３", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_割引修費３1", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "割引修費３", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_割引修費４", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "割引修費４", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_割引修費４1", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "割引修費４", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_割引政策１", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "割引政策１", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_割引政策１1", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "割引政策１", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_割引政策２", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "割引政策２", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_割引政策２1", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "割引政策２", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_割引政策３", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "割引政策３", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_割引政策３1", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "割引政策３", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_割引政策４", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "割引政策４", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_割引政策４1", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "割引政策４", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_割引１ID", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "割引１ID", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_割引１ID1", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "割引１ID", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_割引１水準", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "割引１水準", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_割引１水準1", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "割引１水準", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_割引２ID", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "割引２ID", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_割引２ID1", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "割引２ID", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_割引２便益", System.Data.OleDb.OleDbType.[Single], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "割引２便益", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_割引２便益1", System.Data.OleDb.OleDbType.[Single], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "割引２便益", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_割引２水準", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "割引２水準", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_割引２水準1", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "割引２水準", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_割引２費用", System.Data.OleDb.OleDbType.[Single], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "割引２費用", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_割引２費用1", System.Data.OleDb.OleDbType.[Single], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "割引２費用", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_割引３ID", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "割引３ID", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_割引３ID1", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "割引３ID", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_割引３便益", System.Data.OleDb.OleDbType.[Single], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "割引３便益", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_割引３便益1", System.Data.OleDb.OleDbType.[Single], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "割引３便益", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_割引３水準", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "割引３水準", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_割引３水準1", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "割引３水準", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_割引３費用", System.Data.OleDb.OleDbType.[Single], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "割引３費用", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_割引３費用1", System.Data.OleDb.OleDbType.[Single], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "割引３費用", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_割引４ID", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "割引４ID", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_割引４ID1", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "割引４ID", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_割引４便益", System.Data.OleDb.OleDbType.[Single], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "割引４便益", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_割引４便益1", System.Data.OleDb.OleDbType.[Single], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "割引４便益", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_割引４水準", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "割引４水準", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_割引４水準1", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "割引４水準", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_割引４費用", System.Data.OleDb.OleDbType.[Single], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "割引４費用", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_割引４費用1", System.Data.OleDb.OleDbType.[Single], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "割引４費用", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_割引ＯＫ便益", System.Data.OleDb.OleDbType.[Single], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "割引ＯＫ便益", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_割引ＯＫ便益1", System.Data.OleDb.OleDbType.[Single], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "割引ＯＫ便益", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_割引ＯＫ費用", System.Data.OleDb.OleDbType.[Single], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "割引ＯＫ費用", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_割引ＯＫ費用1", System.Data.OleDb.OleDbType.[Single], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "割引ＯＫ費用", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_劣化過程参照ID", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "劣化過程参照ID", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_劣化過程参照ID1", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "劣化過程参照ID", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_平均修費１", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "平均修費１", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_平均修費１1", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "平均修費１", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_平均修費２", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "平均修費２", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_平均修費２1", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "平均修費２", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_平均修費３", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "平均修費３", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_平均修費３1", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "平均修費３", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_平均修費４", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "平均修費４", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_平均修費４1", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "平均修費４", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_平均政策１", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "平均政策１", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_平均政策１1", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "平均政策１", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_平均政策２", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "平均政策２", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_平均政策２1", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "平均政策２", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_平均政策３", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "平均政策３", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_平均政策３1", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "平均政策３", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_平均政策４", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "平均政策４", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_平均政策４1", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "平均政策４", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_平均費用", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "平均費用", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_平均費用1", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "平均費用", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_平均費用D", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "平均費用D", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_平均費用D1", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "平均費用D", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_平均費用便益", System.Data.OleDb.OleDbType.[Single], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "平均費用便益", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_平均費用便益1", System.Data.OleDb.OleDbType.[Single], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "平均費用便益", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_平均１ID", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "平均１ID", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_平均１ID1", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "平均１ID", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_平均１水準", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "平均１水準", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_平均１水準1", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "平均１水準", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_平均２ID", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "平均２ID", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_平均２ID1", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "平均２ID", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_平均２便益", System.Data.OleDb.OleDbType.[Single], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "平均２便益", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_平均２便益1", System.Data.OleDb.OleDbType.[Single], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "平均２便益", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_平均２水準", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "平均２水準", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_平均２水準1", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "平均２水準", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_平均２費用", System.Data.OleDb.OleDbType.[Single], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "平均２費用", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_平均２費用1", System.Data.OleDb.OleDbType.[Single], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "平均２費用", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_平均３ID", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "平均３ID", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_平均３ID1", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "平均３ID", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_平均３便益", System.Data.OleDb.OleDbType.[Single], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "平均３便益", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_平均３便益1", System.Data.OleDb.OleDbType.[Single], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "平均３便益", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_平均３水準", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "平均３水準", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_平均３水準1", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "平均３水準", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_平均３費用", System.Data.OleDb.OleDbType.[Single], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "平均３費用", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_平均３費用1", System.Data.OleDb.OleDbType.[Single], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "平均３費用", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_平均４ID", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "平均４ID", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_平均４ID1", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "平均４ID", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_平均４便益", System.Data.OleDb.OleDbType.[Single], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "平均４便益", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_平均４便益1", System.Data.OleDb.OleDbType.[Single], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "平均４便益", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_平均４水準", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "平均４水準", System.Data.DataRowVersion.Original, Nothing))
    End Sub

#End Region
End Class
