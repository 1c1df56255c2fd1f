Option Strict Off
Option Explicit On 

Imports Microsoft.VisualBasic.Compatibility
Imports VB = Microsoft.VisualBasic
Imports System.Drawing.Printing
Imports System.Drawing
Imports System.Data.OleDb
Imports System.Drawing.Text

Imports ADOX
Imports VBExcelSample.Utility

Partial Public Class 点検
    Inherits System.Windows.Forms.Form

#Region " Windows フォーム デザイナで生成されたコード "

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart7()
        Me.Db2数量.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", "T_数量", New System.Data.Common.DataColumnMapping() {New System.Data.Common.DataColumnMapping("ID", "ID"), New System.Data.Common.DataColumnMapping("起点側支承個数", "起点側支承個数"), New System.Data.Common.DataColumnMapping("橋梁名", "橋梁名"), New System.Data.Common.DataColumnMapping("径間番号", "径間番号"), New System.Data.Common.DataColumnMapping("桁(橋面積)", "桁(橋面積)"), New System.Data.Common.DataColumnMapping("橋梁コード", "橋梁コード"), New System.Data.Common.DataColumnMapping("支承種別", "支承種別"), New System.Data.Common.DataColumnMapping("終点側支承(個数)", "終点側支承(個数)"), New System.Data.Common.DataColumnMapping("整理番号１", "整理番号１"), New System.Data.Common.DataColumnMapping("整理番号２", "整理番号２"), New System.Data.Common.DataColumnMapping("整理番号３", "整理番号３")})})
        Me.Db2数量.UpdateCommand = Me.OleDbUpdateCommand5
        '
        'OleDbDeleteCommand5
        '
        Me.OleDbDeleteCommand5.CommandText = "DELETE FROM [T_数量] WHERE (ID = ?) AND (径間番号 = ? OR ? IS NULL AND 径間番号 IS NULL) AN" & _
        "D (支承種別 = ? OR ? IS NULL AND 支承種別 IS NULL) AND (整理番号１ = ? OR ? IS NULL AND 整理" & _
        "番号１ IS NULL) AND (整理番号２ = ? OR ? IS NULL AND 整理番号２ IS NULL) AND (整理番号３ = ? O" & _
        "R ? IS NULL AND 整理番号３ IS NULL) AND ([桁(橋面積)] = ? OR ? IS NULL AND [桁(橋面積)] IS NULL) " & _
        "AND ([橋梁コード] = ? OR ? IS NULL AND [橋梁コード] IS NULL) AND (橋梁名 = ? OR ? IS NULL AND" & _
        " 橋梁名 IS NULL) AND ([終点側支承(個数)] = ? OR ? IS NULL AND [終点側支承(個数)] IS NULL) A" & _
        "ND (起点側支承個数 = ? OR ? IS NULL AND 起点側支承個数 IS NULL)"
        Me.OleDbDeleteCommand5.Connection = Me.Dc2グルーピング
        Me.OleDbDeleteCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_ID", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ID", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_径間番号", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "径間番号", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_径間番号1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "径間番号", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_支承種別", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "支承種別", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_支承種別1", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "支承種別", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_整理番号１", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "整理番号１", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_整理番号１1", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "整理番号１", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_整理番号２", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "整理番号２", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_整理番号２1", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "整理番号２", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_整理番号３", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "整理番号３", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_整理番号３1", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "整理番号３", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_桁_橋面積_", System.Data.OleDb.OleDbType.[Single], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "桁(橋面積)", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_桁_橋面積_1", System.Data.OleDb.OleDbType.[Single], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "桁(橋面積)", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_橋梁コード", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "橋梁コード", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_橋梁コード1", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "橋梁コード", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_橋梁名", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "橋梁名", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_橋梁名1", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "橋梁名", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_終点側支承_個数_", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "終点側支承(個数)", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_終点側支承_個数_1", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "終点側支承(個数)", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_起点側支承個数", System.Data.OleDb.OleDbType.[Single], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "起点側支承個数", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_起点側支承個数1", System.Data.OleDb.OleDbType.[Single], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "起点側支承個数", System.Data.DataRowVersion.Original, Nothing))
        '
        'OleDbInsertCommand7
        '
        Me.OleDbInsertCommand7.CommandText = "INSERT INTO [T_数量] (起点側支承個数, 橋梁名, 径間番号, [桁(橋面積)], [橋梁コード], 支承種別, [終点側支承(個数)], 整理" & _
        "番号１, 整理番号２, 整理番号３) VALUES (?, ?, ?, ?, ?, ?, ?, ?, ?, ?)"
        Me.OleDbInsertCommand7.Connection = Me.Dc2グルーピング
        Me.OleDbInsertCommand7.Parameters.Add(New System.Data.OleDb.OleDbParameter("起点側支承個数", System.Data.OleDb.OleDbType.[Single], 0, "起点側支承個数"))
        Me.OleDbInsertCommand7.Parameters.Add(New System.Data.OleDb.OleDbParameter("橋梁名", System.Data.OleDb.OleDbType.VarWChar, 255, "橋梁名"))
        Me.OleDbInsertCommand7.Parameters.Add(New System.Data.OleDb.OleDbParameter("径間番号", System.Data.OleDb.OleDbType.VarWChar, 50, "径間番号"))
        Me.OleDbInsertCommand7.Parameters.Add(New System.Data.OleDb.OleDbParameter("桁_橋面積_", System.Data.OleDb.OleDbType.[Single], 0, "桁(橋面積)"))
        Me.OleDbInsertCommand7.Parameters.Add(New System.Data.OleDb.OleDbParameter("橋梁コード", System.Data.OleDb.OleDbType.VarWChar, 255, "橋梁コード"))
        Me.OleDbInsertCommand7.Parameters.Add(New System.Data.OleDb.OleDbParameter("支承種別", System.Data.OleDb.OleDbType.VarWChar, 255, "支承種別"))
        Me.OleDbInsertCommand7.Parameters.Add(New System.Data.OleDb.OleDbParameter("終点側支承_個数_", System.Data.OleDb.OleDbType.VarWChar, 255, "終点側支承(個数)"))
        Me.OleDbInsertCommand7.Parameters.Add(New System.Data.OleDb.OleDbParameter("整理番号１", System.Data.OleDb.OleDbType.VarWChar, 255, "整理番号１"))
        Me.OleDbInsertCommand7.Parameters.Add(New System.Data.OleDb.OleDbParameter("整理番号２", System.Data.OleDb.OleDbType.[Integer], 0, "整理番号２"))
        Me.OleDbInsertCommand7.Parameters.Add(New System.Data.OleDb.OleDbParameter("整理番号３", System.Data.OleDb.OleDbType.VarWChar, 255, "整理番号３"))
        '
        'OleDbSelectCommand7
        '
        Me.OleDbSelectCommand7.CommandText = "SELECT ID, 起点側支承個数, 橋梁名, 径間番号, [桁(橋面積)], [橋梁コード], 支承種別, [終点側支承(個数)], 整理" & _
        "番号１, 整理番号２, 整理番号３ FROM [T_数量]"
        Me.OleDbSelectCommand7.Connection = Me.Dc2グルーピング
        '
        'OleDbUpdateCommand5
        '
        Me.OleDbUpdateCommand5.CommandText = "UPDATE [T_数量] SET 起点側支承個数 = ?, 橋梁名 = ?, 径間番号 = ?, [桁(橋面積)] = ?, [橋梁コード] = ?, 支" & _
        "承種別 = ?, [終点側支承(個数)] = ?, 整理番号１ = ?, 整理番号２ = ?, 整理番号３ = ? WHERE (ID = ?) A" & _
        "ND (径間番号 = ? OR ? IS NULL AND 径間番号 IS NULL) AND (支承種別 = ? OR ? IS NULL AND 支承種別 IS NU" & _
        "LL) AND (整理番号１ = ? OR ? IS NULL AND 整理番号１ IS NULL) AND (整理番号２ = ? OR ? IS NULL AND" & _
        " 整理番号２ IS NULL) AND (整理番号３ = ? OR ? IS NULL AND 整理番号３ IS NULL) AND ([桁(橋面積)] = ?" & _
        " OR ? IS NULL AND [桁(橋面積)] IS NULL) AND ([橋梁コード] = ? OR ? IS NULL AND [橋梁コード] IS NUL" & _
        "L) AND (橋梁名 = ? OR ? IS NULL AND 橋梁名 IS NULL) AND ([終点側支承(個数)] = ? OR ? IS NULL A" & _
        "ND [終点側支承(個数)] IS NULL) AND (起点側支承個数 = ? OR ? IS NULL AND 起点側支承個数 IS NULL)"
        Me.OleDbUpdateCommand5.Connection = Me.Dc2グルーピング
        Me.OleDbUpdateCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("起点側支承個数", System.Data.OleDb.OleDbType.[Single], 0, "起点側支承個数"))
        Me.OleDbUpdateCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("橋梁名", System.Data.OleDb.OleDbType.VarWChar, 255, "橋梁名"))
        Me.OleDbUpdateCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("径間番号", System.Data.OleDb.OleDbType.VarWChar, 50, "径間番号"))
        Me.OleDbUpdateCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("桁_橋面積_", System.Data.OleDb.OleDbType.[Single], 0, "桁(橋面積)"))
        Me.OleDbUpdateCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("橋梁コード", System.Data.OleDb.OleDbType.VarWChar, 255, "橋梁コード"))
        Me.OleDbUpdateCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("支承種別", System.Data.OleDb.OleDbType.VarWChar, 255, "支承種別"))
        Me.OleDbUpdateCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("終点側支承_個数_", System.Data.OleDb.OleDbType.VarWChar, 255, "終点側支承(個数)"))
        Me.OleDbUpdateCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("整理番号１", System.Data.OleDb.OleDbType.VarWChar, 255, "整理番号１"))
        Me.OleDbUpdateCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("整理番号２", System.Data.OleDb.OleDbType.[Integer], 0, "整理番号２"))
        Me.OleDbUpdateCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("整理番号３", System.Data.OleDb.OleDbType.VarWChar, 255, "整理番号３"))
        Me.OleDbUpdateCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_ID", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ID", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_径間番号", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "径間番号", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_径間番号1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "径間番号", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_支承種別", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "支承種別", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_支承種別1", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "支承種別", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_整理番号１", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "整理番号１", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_整理番号１1", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "整理番号１", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_整理番号２", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "整理番号２", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_整理番号２1", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "整理番号２", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_整理番号３", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "整理番号３", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_整理番号３1", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "整理番号３", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_桁_橋面積_", System.Data.OleDb.OleDbType.[Single], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "桁(橋面積)", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_桁_橋面積_1", System.Data.OleDb.OleDbType.[Single], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "桁(橋面積)", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_橋梁コード", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "橋梁コード", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_橋梁コード1", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "橋梁コード", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_橋梁名", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "橋梁名", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_橋梁名1", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "橋梁名", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_終点側支承_個数_", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "終点側支承(個数)", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_終点側支承_個数_1", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "終点側支承(個数)", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_起点側支承個数", System.Data.OleDb.OleDbType.[Single], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "起点側支承個数", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_起点側支承個数1", System.Data.OleDb.OleDbType.[Single], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "起点側支承個数", System.Data.DataRowVersion.Original, Nothing))
        '
        '点検
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 12)
        Me.ClientSize = New System.Drawing.Size(1028, 746)
        Me.Controls.Add(Me.lb橋梁名)
        Me.Controls.Add(Me.tb集計)
        Me.Controls.Add(Me.gb備考)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.DataGrid1)
        Me.Controls.Add(Me.gb抽出)
        Me.Name = "点検"
        Me.Text = "【点検】"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.DataGrid1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox3.ResumeLayout(False)
        Me.gb抽出.ResumeLayout(False)
        Me.gb備考.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.tb集計.ResumeLayout(False)
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage6.ResumeLayout(False)
        Me.TabPage3.ResumeLayout(False)
        Me.TabPage4.ResumeLayout(False)
        Me.tb分布.ResumeLayout(False)
        CType(Me.ch分布, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gp11.ResumeLayout(False)
        Me.TabPage5.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

#End Region


End Class
