Partial Class 最適修繕政策
    Inherits System.Windows.Forms.Form

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更することができます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart6()
        Me.OleDbInsertCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("コ下ひび2", System.Data.OleDb.OleDbType.[Double], 0, "コ下ひび2"))
        Me.OleDbInsertCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("コ下ひび3", System.Data.OleDb.OleDbType.[Double], 0, "コ下ひび3"))
        Me.OleDbInsertCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("コ下ひび4", System.Data.OleDb.OleDbType.[Double], 0, "コ下ひび4"))
        Me.OleDbInsertCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("コ下総数", System.Data.OleDb.OleDbType.[Double], 0, "コ下総数"))
        Me.OleDbInsertCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("コ下長さ", System.Data.OleDb.OleDbType.[Double], 0, "コ下長さ"))
        Me.OleDbInsertCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("コ下剥離1", System.Data.OleDb.OleDbType.[Double], 0, "コ下剥離1"))
        Me.OleDbInsertCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("コ下剥離2", System.Data.OleDb.OleDbType.[Double], 0, "コ下剥離2"))
        Me.OleDbInsertCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("コ下剥離3", System.Data.OleDb.OleDbType.[Double], 0, "コ下剥離3"))
        Me.OleDbInsertCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("コ下剥離4", System.Data.OleDb.OleDbType.[Double], 0, "コ下剥離4"))
        Me.OleDbInsertCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("コ下面積", System.Data.OleDb.OleDbType.[Double], 0, "コ下面積"))
        Me.OleDbInsertCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("コ桁ひび1", System.Data.OleDb.OleDbType.[Double], 0, "コ桁ひび1"))
        Me.OleDbInsertCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("コ桁ひび2", System.Data.OleDb.OleDbType.[Double], 0, "コ桁ひび2"))
        Me.OleDbInsertCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("コ桁ひび3", System.Data.OleDb.OleDbType.[Double], 0, "コ桁ひび3"))
        Me.OleDbInsertCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("コ桁ひび4", System.Data.OleDb.OleDbType.[Double], 0, "コ桁ひび4"))
        Me.OleDbInsertCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("コ桁総数", System.Data.OleDb.OleDbType.[Double], 0, "コ桁総数"))
        Me.OleDbInsertCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("コ桁長さ", System.Data.OleDb.OleDbType.[Double], 0, "コ桁長さ"))
        Me.OleDbInsertCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("コ桁剥離1", System.Data.OleDb.OleDbType.[Double], 0, "コ桁剥離1"))
        Me.OleDbInsertCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("コ桁剥離2", System.Data.OleDb.OleDbType.[Double], 0, "コ桁剥離2"))
        Me.OleDbInsertCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("コ桁剥離3", System.Data.OleDb.OleDbType.[Double], 0, "コ桁剥離3"))
        Me.OleDbInsertCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("コ桁剥離4", System.Data.OleDb.OleDbType.[Double], 0, "コ桁剥離4"))
        Me.OleDbInsertCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("コ桁面積", System.Data.OleDb.OleDbType.[Double], 0, "コ桁面積"))
        Me.OleDbInsertCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("コ床ひび1", System.Data.OleDb.OleDbType.[Double], 0, "コ床ひび1"))
        Me.OleDbInsertCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("コ床ひび2", System.Data.OleDb.OleDbType.[Double], 0, "コ床ひび2"))
        Me.OleDbInsertCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("コ床ひび3", System.Data.OleDb.OleDbType.[Double], 0, "コ床ひび3"))
        Me.OleDbInsertCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("コ床ひび4", System.Data.OleDb.OleDbType.[Double], 0, "コ床ひび4"))
        Me.OleDbInsertCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("コ床総数", System.Data.OleDb.OleDbType.[Double], 0, "コ床総数"))
        Me.OleDbInsertCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("コ床長さ", System.Data.OleDb.OleDbType.[Double], 0, "コ床長さ"))
        Me.OleDbInsertCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("コ床剥離1", System.Data.OleDb.OleDbType.[Double], 0, "コ床剥離1"))
        Me.OleDbInsertCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("コ床剥離2", System.Data.OleDb.OleDbType.[Double], 0, "コ床剥離2"))
        Me.OleDbInsertCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("コ床剥離3", System.Data.OleDb.OleDbType.[Double], 0, "コ床剥離3"))
        Me.OleDbInsertCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("コ床剥離4", System.Data.OleDb.OleDbType.[Double], 0, "コ床剥離4"))
        Me.OleDbInsertCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("コ床面積", System.Data.OleDb.OleDbType.[Double], 0, "コ床面積"))
        Me.OleDbInsertCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("コ床遊離1", System.Data.OleDb.OleDbType.[Double], 0, "コ床遊離1"))
        Me.OleDbInsertCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("コ床遊離2", System.Data.OleDb.OleDbType.[Double], 0, "コ床遊離2"))
        Me.OleDbInsertCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("コ床遊離3", System.Data.OleDb.OleDbType.[Double], 0, "コ床遊離3"))
        Me.OleDbInsertCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("コ床遊離4", System.Data.OleDb.OleDbType.[Double], 0, "コ床遊離4"))
        Me.OleDbInsertCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("橋面積", System.Data.OleDb.OleDbType.[Double], 0, "橋面積"))
        Me.OleDbInsertCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("橋梁C", System.Data.OleDb.OleDbType.VarWChar, 255, "橋梁C"))
        Me.OleDbInsertCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("橋梁名", System.Data.OleDb.OleDbType.VarWChar, 255, "橋梁名"))
        Me.OleDbInsertCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("径間数", System.Data.OleDb.OleDbType.[Double], 0, "径間数"))
        Me.OleDbInsertCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("径間番号", System.Data.OleDb.OleDbType.VarWChar, 255, "径間番号"))
        Me.OleDbInsertCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("鋼桁亀裂1", System.Data.OleDb.OleDbType.[Double], 0, "鋼桁亀裂1"))
        Me.OleDbInsertCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("鋼桁亀裂2", System.Data.OleDb.OleDbType.[Double], 0, "鋼桁亀裂2"))
        Me.OleDbInsertCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("鋼桁亀裂3", System.Data.OleDb.OleDbType.[Double], 0, "鋼桁亀裂3"))
        Me.OleDbInsertCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("鋼桁亀裂4", System.Data.OleDb.OleDbType.[Double], 0, "鋼桁亀裂4"))
        Me.OleDbInsertCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("鋼桁総数", System.Data.OleDb.OleDbType.[Double], 0, "鋼桁総数"))
        Me.OleDbInsertCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("鋼桁長さ", System.Data.OleDb.OleDbType.[Double], 0, "鋼桁長さ"))
        Me.OleDbInsertCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("鋼桁塗装1", System.Data.OleDb.OleDbType.[Double], 0, "鋼桁塗装1"))
        Me.OleDbInsertCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("鋼桁塗装2", System.Data.OleDb.OleDbType.[Double], 0, "鋼桁塗装2"))
        Me.OleDbInsertCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("鋼桁塗装3", System.Data.OleDb.OleDbType.[Double], 0, "鋼桁塗装3"))
        Me.OleDbInsertCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("鋼桁塗装4", System.Data.OleDb.OleDbType.[Double], 0, "鋼桁塗装4"))
        Me.OleDbInsertCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("鋼桁腐食1", System.Data.OleDb.OleDbType.[Double], 0, "鋼桁腐食1"))
        Me.OleDbInsertCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("鋼桁腐食2", System.Data.OleDb.OleDbType.[Double], 0, "鋼桁腐食2"))
        Me.OleDbInsertCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("鋼桁腐食3", System.Data.OleDb.OleDbType.[Double], 0, "鋼桁腐食3"))
        Me.OleDbInsertCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("鋼桁腐食4", System.Data.OleDb.OleDbType.[Double], 0, "鋼桁腐食4"))
        Me.OleDbInsertCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("鋼桁面積", System.Data.OleDb.OleDbType.[Double], 0, "鋼桁面積"))
        Me.OleDbInsertCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("再調達価額", System.Data.OleDb.OleDbType.[Double], 0, "再調達価額"))
        Me.OleDbInsertCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("最適化手法", System.Data.OleDb.OleDbType.VarWChar, 255, "最適化手法"))
        Me.OleDbInsertCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("支承1", System.Data.OleDb.OleDbType.[Double], 0, "支承1"))
        Me.OleDbInsertCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("支承2", System.Data.OleDb.OleDbType.[Double], 0, "支承2"))
        Me.OleDbInsertCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("支承3", System.Data.OleDb.OleDbType.[Double], 0, "支承3"))
        Me.OleDbInsertCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("支承4", System.Data.OleDb.OleDbType.[Double], 0, "支承4"))
        Me.OleDbInsertCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("支承総数", System.Data.OleDb.OleDbType.[Double], 0, "支承総数"))
        Me.OleDbInsertCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("支承長さ", System.Data.OleDb.OleDbType.[Double], 0, "支承長さ"))
        Me.OleDbInsertCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("支承面積", System.Data.OleDb.OleDbType.[Double], 0, "支承面積"))
        Me.OleDbInsertCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("整理番号１", System.Data.OleDb.OleDbType.VarWChar, 255, "整理番号１"))
        Me.OleDbInsertCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("整理番号２", System.Data.OleDb.OleDbType.VarWChar, 255, "整理番号２"))
        Me.OleDbInsertCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("整理番号３", System.Data.OleDb.OleDbType.VarWChar, 255, "整理番号３"))
        Me.OleDbInsertCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("特記事項", System.Data.OleDb.OleDbType.VarWChar, 255, "特記事項"))
        Me.OleDbInsertCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("予備値１", System.Data.OleDb.OleDbType.VarWChar, 255, "予備値１"))
        Me.OleDbInsertCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("予備値２", System.Data.OleDb.OleDbType.VarWChar, 255, "予備値２"))
        Me.OleDbInsertCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("予備値３", System.Data.OleDb.OleDbType.VarWChar, 255, "予備値３"))
        Me.OleDbInsertCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("予備値４", System.Data.OleDb.OleDbType.[Double], 0, "予備値４"))
        Me.OleDbInsertCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("予備値５", System.Data.OleDb.OleDbType.[Double], 0, "予備値５"))
        '
        'OleDbSelectCommand4
        '
        Me.OleDbSelectCommand4.CommandText = "SELECT DB管理番号, [グループ], コ下ひび1, コ下ひび2, コ下ひび3, コ下ひび4, コ下総数, コ下長" & _
            "さ, コ下剥離1, コ下剥離2, コ下剥離3, コ下剥離4, コ下面積, コ桁ひび1, コ桁ひび2, コ桁ひび3" & _
            ", コ桁ひび4, コ桁総数, コ桁長さ, コ桁剥離1, コ桁剥離2, コ桁剥離3, コ桁剥離4, コ桁面積, コ" & _
            "床ひび1, コ床ひび2, コ床ひび3, コ床ひび4, コ床総数, コ床長さ, コ床剥離1, コ床剥離2, コ床剥" & _
            "離3, コ床剥離4, コ床面積, コ床遊離1, コ床遊離2, コ床遊離3, コ床遊離4, 橋面積, 橋梁C, 橋梁名" & _
            ", 径間数, 径間番号, 鋼桁亀裂1, 鋼桁亀裂2, 鋼桁亀裂3, 鋼桁亀裂4, 鋼桁総数, 鋼桁長さ, 鋼桁" & _
            "塗装1, 鋼桁塗装2, 鋼桁塗装3, 鋼桁塗装4, 鋼桁腐食1, 鋼桁腐食2, 鋼桁腐食3, 鋼桁腐食4, 鋼桁" & _
            "面積, 再調達価額, 最適化手法, 支承1, 支承2, 支承3, 支承4, 支承総数, 支承長さ, 支承面積, 整" & _
            "理番号１, 整理番号２, 整理番号３, 特記事項, 予備値１, 予備値２, 予備値３, 予備値４, 予備値５ F" & _
            "ROM [グルーピング]"
        Me.OleDbSelectCommand4.Connection = Me.Dc最適
        '
        'OleDbUpdateCommand4
        '
        Me.OleDbUpdateCommand4.CommandText = "UPDATE [グルーピング] SET DB管理番号 = ?, [グループ] = ?, コ下ひび1 = ?, コ下ひび2 = ?, コ下ひび" & _
            "3 = ?, コ下ひび4 = ?, コ下総数 = ?, コ下長さ = ?, コ下剥離1 = ?, コ下剥離2 = ?, コ下剥離3 = ?, " & _
            "コ下剥離4 = ?, コ下面積 = ?, コ桁ひび1 = ?, コ桁ひび2 = ?, コ桁ひび3 = ?, コ桁ひび4 = ?, コ桁" & _
            "総数 = ?, コ桁長さ = ?, コ桁剥離1 = ?, コ桁剥離2 = ?, コ桁剥離3 = ?, コ桁剥離4 = ?, コ桁面積 =" & _
            " ?, コ床ひび1 = ?, コ床ひび2 = ?, コ床ひび3 = ?, コ床ひび4 = ?, コ床総数 = ?, コ床長さ = ?, コ" & _
            "床剥離1 = ?, コ床剥離2 = ?, コ床剥離3 = ?, コ床剥離4 = ?, コ床面積 = ?, コ床遊離1 = ?, コ床遊" & _
            "離2 = ?, コ床遊離3 = ?, コ床遊離4 = ?, 橋面積 = ?, 橋梁C = ?, 橋梁名 = ?, 径間数 = ?, 径間番" & _
            "号 = ?, 鋼桁亀裂1 = ?, 鋼桁亀裂2 = ?, 鋼桁亀裂3 = ?, 鋼桁亀裂4 = ?, 鋼桁総数 = ?, 鋼桁長さ" & _
            " = ?, 鋼桁塗装1 = ?, 鋼桁塗装2 = ?, 鋼桁塗装3 = ?, 鋼桁塗装4 = ?, 鋼桁腐食1 = ?, 鋼桁腐食2 " & _
            "= ?, 鋼桁腐食3 = ?, 鋼桁腐食4 = ?, 鋼桁面積 = ?, 再調達価額 = ?, 最適化手法 = ?, 支承1 = ?, " & _
            "支承2 = ?, 支承3 = ?, 支承4 = ?, 支承総数 = ?, 支承長さ = ?, 支承面積 = ?, 整理番号１ = ?, 整" & _
            "理番号２ = ?, 整理番号３ = ?, 特記事項 = ?, 予備値１ = ?, 予備値２ = ?, 予備値３ = ?, 予備値４ " & _
            "= ?, 予備値５ = ? WHERE (DB管理番号 = ?) AND ([グループ] = ? OR ? IS NULL AND [グループ] IS NULL" & _
            ") AND (コ下ひび1 = ? OR ? IS NULL AND コ下ひび1 IS NULL) AND (コ下ひび2 = ? OR ? IS NULL AND コ" & _
            "下ひび2 IS NULL) AND (コ下ひび3 = ? OR ? IS NULL AND コ下ひび3 IS NULL) AND (コ下ひび4 = ? OR " & _
            "? IS NULL AND コ下ひび4 IS NULL) AND (コ下剥離1 = ? OR ? IS NULL AND コ下剥離1 IS NULL) AND (コ" & _
            "下剥離2 = ? OR ? IS NULL AND コ下剥離2 IS NULL) AND (コ下剥離3 = ? OR ? IS NULL AND コ下剥離3 IS" & _
            " NULL) AND (コ下剥離4 = ? OR ? IS NULL AND コ下剥離4 IS NULL) AND (コ下総数 = ? OR ? IS NULL AN" & _
            "D コ下総数 IS NULL) AND (コ下長さ = ? OR ? IS NULL AND コ下長さ IS NULL) AND (コ下面積 = ? OR ? " & _
            "IS NULL AND コ下面積 IS NULL) AND (コ床ひび1 = ? OR ? IS NULL AND コ床ひび1 IS NULL) AND (コ床ひ" & _
            "び2 = ? OR ? IS NULL AND コ床ひび2 IS NULL) AND (コ床ひび3 = ? OR ? IS NULL AND コ床ひび3 IS NUL" & _
            "L) AND (コ床ひび4 = ? OR ? IS NULL AND コ床ひび4 IS NULL) AND (コ床剥離1 = ? OR ? IS NULL AND コ" & _
            "床剥離1 IS NULL) AND (コ床剥離2 = ? OR ? IS NULL AND コ床剥離2 IS NULL) AND (コ床剥離3 = ? OR ?" & _
            " IS NULL AND コ床剥離3 IS NULL) AND (コ床剥離4 = ? OR ? IS NULL AND コ床剥離4 IS NULL) AND (コ床" & _
            "総数 = ? OR ? IS NULL AND コ床総数 IS NULL) AND (コ床遊離1 = ? OR ? IS NULL AND コ床遊離1 IS NULL" & _
            ") AND (コ床遊離2 = ? OR ? IS NULL AND コ床遊離2 IS NULL) AND (コ床遊離3 = ? OR ? IS NULL AND コ床" & _
            "遊離3 IS NULL) AND (コ床遊離4 = ? OR ? IS NULL AND コ床遊離4 IS NULL) AND (コ床長さ = ? OR ? IS" & _
            " NULL AND コ床長さ IS NULL) AND (コ床面積 = ? OR ? IS NULL AND コ床面積 IS NULL) AND (コ桁ひび1 " & _
            "= ? OR ? IS NULL AND コ桁ひび1 IS NULL) AND (コ桁ひび2 = ? OR ? IS NULL AND コ桁ひび2 IS NULL) A" & _
            "ND (コ桁ひび3 = ? OR ? IS NULL AND コ桁ひび3 IS NULL) AND (コ桁ひび4 = ? OR ? IS NULL AND コ桁ひ" & _
            "び4 IS NULL) AND (コ桁剥離1 = ? OR ? IS NULL AND コ桁剥離1 IS NULL) AND (コ桁剥離2 = ? OR ? IS " & _
            "NULL AND コ桁剥離2 IS NULL) AND (コ桁剥離3 = ? OR ? IS NULL AND コ桁剥離3 IS NULL) AND (コ桁剥離" & _
            "4 = ? OR ? IS NULL AND コ桁剥離4 IS NULL) AND (コ桁総数 = ? OR ? IS NULL AND コ桁総数 IS NULL) " & _
            "AND (コ桁長さ = ? OR ? IS NULL AND コ桁長さ IS NULL) AND (コ桁面積 = ? OR ? IS NULL AND コ桁面積" & _
            " IS NULL) AND (予備値１ = ? OR ? IS NULL AND 予備値１ IS NULL) AND (予備値２ = ? OR ? IS NULL AN" & _
            "D 予備値２ IS NULL) AND (予備値３ = ? OR ? IS NULL AND 予備値３ IS NULL) AND (予備値４ = ? OR ? " & _
            "IS NULL AND 予備値４ IS NULL) AND (予備値５ = ? OR ? IS NULL AND 予備値５ IS NULL) AND (再調達価" & _
            "額 = ? OR ? IS NULL AND 再調達価額 IS NULL) AND (径間数 = ? OR ? IS NULL AND 径間数 IS NULL) AND" & _
            " (径間番号 = ? OR ? IS NULL AND 径間番号 IS NULL) AND (支承1 = ? OR ? IS NULL AND 支承1 IS NULL)" & _
            " AND (支承2 = ? OR ? IS NULL AND 支承2 IS NULL) AND (支承3 = ? OR ? IS NULL AND 支承3 IS NULL) " & _
            "AND (支承4 = ? OR ? IS NULL AND 支承4 IS NULL) AND (支承総数 = ? OR ? IS NULL AND 支承総数 IS NU" & _
            "LL) AND (支承長さ = ? OR ? IS NULL AND 支承長さ IS NULL) AND (支承面積 = ? OR ? IS NULL AND 支承" & _
            "面積 IS NULL) AND (整理番号１ = ? OR ? IS NULL AND 整理番号１ IS NULL) AND (整理番号２ = ? OR ? I" & _
            "S NULL AND 整理番号２ IS NULL) AND (整理番号３ = ? OR ? IS NULL AND 整理番号３ IS NULL) AND (最適" & _
            "化手法 = ? OR ? IS NULL AND 最適化手法 IS NULL) AND (橋梁C = ? OR ? IS NULL AND 橋梁C IS NULL) AN" & _
            "D (橋梁名 = ? OR ? IS NULL AND 橋梁名 IS NULL) AND (橋面積 = ? OR ? IS NULL AND 橋面積 IS NULL) A" & _
            "ND (特記事項 = ? OR ? IS NULL AND 特記事項 IS NULL) AND (鋼桁亀裂1 = ? OR ? IS NULL AND 鋼桁亀裂1 " & _
            "IS NULL) AND (鋼桁亀裂2 = ? OR ? IS NULL AND 鋼桁亀裂2 IS NULL) AND (鋼桁亀裂3 = ? OR ? IS NULL A" & _
            "ND 鋼桁亀裂3 IS NULL) AND (鋼桁亀裂4 = ? OR ? IS NULL AND 鋼桁亀裂4 IS NULL) AND (鋼桁塗装1 = ? O" & _
            "R ? IS NULL AND 鋼桁塗装1 IS NULL) AND (鋼桁塗装2 = ? OR ? IS NULL AND 鋼桁塗装2 IS NULL) AND (鋼" & _
            "桁塗装3 = ? OR ? IS NULL AND 鋼桁塗装3 IS NULL) AND (鋼桁塗装4 = ? OR ? IS NULL AND 鋼桁塗装4 IS " & _
            "NULL) AND (鋼桁総数 = ? OR ? IS NULL AND 鋼桁総数 IS NULL) AND (鋼桁腐食1 = ? OR ? IS NULL AND 鋼" & _
            "桁腐食1 IS NULL) AND (鋼桁腐食2 = ? OR ? IS NULL AND 鋼桁腐食2 IS NULL) AND (鋼桁腐食3 = ? OR ? I" & _
            "S NULL AND 鋼桁腐食3 IS NULL) AND (鋼桁腐食4 = ? OR ? IS NULL AND 鋼桁腐食4 IS NULL) AND (鋼桁長さ " & _
            "= ? OR ? IS NULL AND 鋼桁長さ IS NULL) AND (鋼桁面積 = ? OR ? IS NULL AND 鋼桁面積 IS NULL)"
        Me.OleDbUpdateCommand4.Connection = Me.Dc最適
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("DB管理番号", System.Data.OleDb.OleDbType.[Double], 0, "DB管理番号"))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("グループ", System.Data.OleDb.OleDbType.VarWChar, 255, "グループ"))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("コ下ひび1", System.Data.OleDb.OleDbType.[Double], 0, "コ下ひび1"))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("コ下ひび2", System.Data.OleDb.OleDbType.[Double], 0, "コ下ひび2"))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("コ下ひび3", System.Data.OleDb.OleDbType.[Double], 0, "コ下ひび3"))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("コ下ひび4", System.Data.OleDb.OleDbType.[Double], 0, "コ下ひび4"))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("コ下総数", System.Data.OleDb.OleDbType.[Double], 0, "コ下総数"))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("コ下長さ", System.Data.OleDb.OleDbType.[Double], 0, "コ下長さ"))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("コ下剥離1", System.Data.OleDb.OleDbType.[Double], 0, "コ下剥離1"))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("コ下剥離2", System.Data.OleDb.OleDbType.[Double], 0, "コ下剥離2"))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("コ下剥離3", System.Data.OleDb.OleDbType.[Double], 0, "コ下剥離3"))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("コ下剥離4", System.Data.OleDb.OleDbType.[Double], 0, "コ下剥離4"))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("コ下面積", System.Data.OleDb.OleDbType.[Double], 0, "コ下面積"))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("コ桁ひび1", System.Data.OleDb.OleDbType.[Double], 0, "コ桁ひび1"))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("コ桁ひび2", System.Data.OleDb.OleDbType.[Double], 0, "コ桁ひび2"))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("コ桁ひび3", System.Data.OleDb.OleDbType.[Double], 0, "コ桁ひび3"))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("コ桁ひび4", System.Data.OleDb.OleDbType.[Double], 0, "コ桁ひび4"))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("コ桁総数", System.Data.OleDb.OleDbType.[Double], 0, "コ桁総数"))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("コ桁長さ", System.Data.OleDb.OleDbType.[Double], 0, "コ桁長さ"))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("コ桁剥離1", System.Data.OleDb.OleDbType.[Double], 0, "コ桁剥離1"))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("コ桁剥離2", System.Data.OleDb.OleDbType.[Double], 0, "コ桁剥離2"))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("コ桁剥離3", System.Data.OleDb.OleDbType.[Double], 0, "コ桁剥離3"))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("コ桁剥離4", System.Data.OleDb.OleDbType.[Double], 0, "コ桁剥離4"))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("コ桁面積", System.Data.OleDb.OleDbType.[Double], 0, "コ桁面積"))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("コ床ひび1", System.Data.OleDb.OleDbType.[Double], 0, "コ床ひび1"))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("コ床ひび2", System.Data.OleDb.OleDbType.[Double], 0, "コ床ひび2"))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("コ床ひび3", System.Data.OleDb.OleDbType.[Double], 0, "コ床ひび3"))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("コ床ひび4", System.Data.OleDb.OleDbType.[Double], 0, "コ床ひび4"))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("コ床総数", System.Data.OleDb.OleDbType.[Double], 0, "コ床総数"))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("コ床長さ", System.Data.OleDb.OleDbType.[Double], 0, "コ床長さ"))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("コ床剥離1", System.Data.OleDb.OleDbType.[Double], 0, "コ床剥離1"))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("コ床剥離2", System.Data.OleDb.OleDbType.[Double], 0, "コ床剥離2"))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("コ床剥離3", System.Data.OleDb.OleDbType.[Double], 0, "コ床剥離3"))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("コ床剥離4", System.Data.OleDb.OleDbType.[Double], 0, "コ床剥離4"))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("コ床面積", System.Data.OleDb.OleDbType.[Double], 0, "コ床面積"))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("コ床遊離1", System.Data.OleDb.OleDbType.[Double], 0, "コ床遊離1"))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("コ床遊離2", System.Data.OleDb.OleDbType.[Double], 0, "コ床遊離2"))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("コ床遊離3", System.Data.OleDb.OleDbType.[Double], 0, "コ床遊離3"))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("コ床遊離4", System.Data.OleDb.OleDbType.[Double], 0, "コ床遊離4"))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("橋面積", System.Data.OleDb.OleDbType.[Double], 0, "橋面積"))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("橋梁C", System.Data.OleDb.OleDbType.VarWChar, 255, "橋梁C"))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("橋梁名", System.Data.OleDb.OleDbType.VarWChar, 255, "橋梁名"))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("径間数", System.Data.OleDb.OleDbType.[Double], 0, "径間数"))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("径間番号", System.Data.OleDb.OleDbType.VarWChar, 255, "径間番号"))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("鋼桁亀裂1", System.Data.OleDb.OleDbType.[Double], 0, "鋼桁亀裂1"))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("鋼桁亀裂2", System.Data.OleDb.OleDbType.[Double], 0, "鋼桁亀裂2"))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("鋼桁亀裂3", System.Data.OleDb.OleDbType.[Double], 0, "鋼桁亀裂3"))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("鋼桁亀裂4", System.Data.OleDb.OleDbType.[Double], 0, "鋼桁亀裂4"))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("鋼桁総数", System.Data.OleDb.OleDbType.[Double], 0, "鋼桁総数"))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("鋼桁長さ", System.Data.OleDb.OleDbType.[Double], 0, "鋼桁長さ"))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("鋼桁塗装1", System.Data.OleDb.OleDbType.[Double], 0, "鋼桁塗装1"))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("鋼桁塗装2", System.Data.OleDb.OleDbType.[Double], 0, "鋼桁塗装2"))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("鋼桁塗装3", System.Data.OleDb.OleDbType.[Double], 0, "鋼桁塗装3"))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("鋼桁塗装4", System.Data.OleDb.OleDbType.[Double], 0, "鋼桁塗装4"))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("鋼桁腐食1", System.Data.OleDb.OleDbType.[Double], 0, "鋼桁腐食1"))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("鋼桁腐食2", System.Data.OleDb.OleDbType.[Double], 0, "鋼桁腐食2"))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("鋼桁腐食3", System.Data.OleDb.OleDbType.[Double], 0, "鋼桁腐食3"))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("鋼桁腐食4", System.Data.OleDb.OleDbType.[Double], 0, "鋼桁腐食4"))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("鋼桁面積", System.Data.OleDb.OleDbType.[Double], 0, "鋼桁面積"))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("再調達価額", System.Data.OleDb.OleDbType.[Double], 0, "再調達価額"))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("最適化手法", System.Data.OleDb.OleDbType.VarWChar, 255, "最適化手法"))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("支承1", System.Data.OleDb.OleDbType.[Double], 0, "支承1"))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("支承2", System.Data.OleDb.OleDbType.[Double], 0, "支承2"))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("支承3", System.Data.OleDb.OleDbType.[Double], 0, "支承3"))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("支承4", System.Data.OleDb.OleDbType.[Double], 0, "支承4"))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("支承総数", System.Data.OleDb.OleDbType.[Double], 0, "支承総数"))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("支承長さ", System.Data.OleDb.OleDbType.[Double], 0, "支承長さ"))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("支承面積", System.Data.OleDb.OleDbType.[Double], 0, "支承面積"))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("整理番号１", System.Data.OleDb.OleDbType.VarWChar, 255, "整理番号１"))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("整理番号２", System.Data.OleDb.OleDbType.VarWChar, 255, "整理番号２"))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("整理番号３", System.Data.OleDb.OleDbType.VarWChar, 255, "整理番号３"))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("特記事項", System.Data.OleDb.OleDbType.VarWChar, 255, "特記事項"))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("予備値１", System.Data.OleDb.OleDbType.VarWChar, 255, "予備値１"))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("予備値２", System.Data.OleDb.OleDbType.VarWChar, 255, "予備値２"))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("予備値３", System.Data.OleDb.OleDbType.VarWChar, 255, "予備値３"))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("予備値４", System.Data.OleDb.OleDbType.[Double], 0, "予備値４"))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("予備値５", System.Data.OleDb.OleDbType.[Double], 0, "予備値５"))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_DB管理番号", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "DB管理番号", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_グループ", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "グループ", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_グループ1", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "グループ", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_コ下ひび1", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "コ下ひび1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_コ下ひび11", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "コ下ひび1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_コ下ひび2", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "コ下ひび2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_コ下ひび21", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "コ下ひび2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_コ下ひび3", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "コ下ひび3", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_コ下ひび31", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "コ下ひび3", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_コ下ひび4", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "コ下ひび4", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_コ下ひび41", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "コ下ひび4", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_コ下剥離1", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "コ下剥離1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_コ下剥離11", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "コ下剥離1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_コ下剥離2", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "コ下剥離2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_コ下剥離21", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "コ下剥離2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_コ下剥離3", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "コ下剥離3", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_コ下剥離31", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "コ下剥離3", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_コ下剥離4", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "コ下剥離4", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_コ下剥離41", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "コ下剥離4", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_コ下総数", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "コ下総数", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_コ下総数1", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "コ下総数", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_コ下長さ", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "コ下長さ", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_コ下長さ1", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "コ下長さ", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_コ下面積", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "コ下面積", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_コ下面積1", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "コ下面積", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_コ床ひび1", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "コ床ひび1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_コ床ひび11", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "コ床ひび1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_コ床ひび2", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "コ床ひび2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_コ床ひび21", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "コ床ひび2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_コ床ひび3", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "コ床ひび3", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_コ床ひび31", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "コ床ひび3", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_コ床ひび4", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "コ床ひび4", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_コ床ひび41", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "コ床ひび4", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_コ床剥離1", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "コ床剥離1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_コ床剥離11", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "コ床剥離1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_コ床剥離2", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "コ床剥離2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_コ床剥離21", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "コ床剥離2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_コ床剥離3", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "コ床剥離3", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_コ床剥離31", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "コ床剥離3", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_コ床剥離4", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "コ床剥離4", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_コ床剥離41", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "コ床剥離4", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_コ床総数", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "コ床総数", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_コ床総数1", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "コ床総数", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_コ床遊離1", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "コ床遊離1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_コ床遊離11", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "コ床遊離1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_コ床遊離2", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "コ床遊離2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_コ床遊離21", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "コ床遊離2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_コ床遊離3", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "コ床遊離3", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_コ床遊離31", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "コ床遊離3", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_コ床遊離4", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "コ床遊離4", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_コ床遊離41", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "コ床遊離4", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_コ床長さ", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "コ床長さ", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_コ床長さ1", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "コ床長さ", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_コ床面積", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "コ床面積", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_コ床面積1", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "コ床面積", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_コ桁ひび1", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "コ桁ひび1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_コ桁ひび11", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "コ桁ひび1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_コ桁ひび2", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "コ桁ひび2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_コ桁ひび21", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "コ桁ひび2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_コ桁ひび3", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "コ桁ひび3", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_コ桁ひび31", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "コ桁ひび3", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_コ桁ひび4", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "コ桁ひび4", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_コ桁ひび41", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "コ桁ひび4", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_コ桁剥離1", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "コ桁剥離1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_コ桁剥離11", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "コ桁剥離1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_コ桁剥離2", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "コ桁剥離2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_コ桁剥離21", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "コ桁剥離2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_コ桁剥離3", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "コ桁剥離3", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_コ桁剥離31", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "コ桁剥離3", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_コ桁剥離4", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "コ桁剥離4", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_コ桁剥離41", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "コ桁剥離4", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_コ桁総数", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "コ桁総数", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_コ桁総数1", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "コ桁総数", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_コ桁長さ", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "コ桁長さ", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_コ桁長さ1", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "コ桁長さ", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_コ桁面積", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "コ桁面積", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_コ桁面積1", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "コ桁面積", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_予備値１", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "予備値１", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_予備値１1", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "予備値１", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_予備値２", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "予備値２", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_予備値２1", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "予備値２", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_予備値３", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "予備値３", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_予備値３1", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "予備値３", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_予備値４", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "予備値４", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_予備値４1", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "予備値４", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_予備値５", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "予備値５", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_予備値５1", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "予備値５", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_再調達価額", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "再調達価額", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_再調達価額1", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "再調達価額", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_径間数", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "径間数", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_径間数1", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "径間数", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_径間番号", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "径間番号", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_径間番号1", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "径間番号", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_支承1", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "支承1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_支承11", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "支承1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_支承2", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "支承2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_支承21", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "支承2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_支承3", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "支承3", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_支承31", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "支承3", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_支承4", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "支承4", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_支承41", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "支承4", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_支承総数", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "支承総数", System.Data.DataRowVersion.Original, Nothing))
    End Sub

End Class
