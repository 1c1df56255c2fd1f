Partial Class シミュレーション
    Inherits System.Windows.Forms.Form

    Friend WithEvents lb_p As System.Windows.Forms.Label
    Friend WithEvents lb_penalty As System.Windows.Forms.Label
    Friend WithEvents bt既存読込 As System.Windows.Forms.Button
    Friend WithEvents bt会計 As System.Windows.Forms.Button
    Friend WithEvents rb予算制約 As System.Windows.Forms.RadioButton
    Friend WithEvents rb現状維持 As System.Windows.Forms.RadioButton
    Friend WithEvents rb指定 As System.Windows.Forms.RadioButton
    Friend WithEvents tx指定損傷度 As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox19 As System.Windows.Forms.GroupBox
    Friend WithEvents rb全橋梁 As System.Windows.Forms.RadioButton
    Friend WithEvents rb個別橋梁 As System.Windows.Forms.RadioButton
    Friend WithEvents bt抽出 As System.Windows.Forms.Button
    Friend WithEvents cb上下 As System.Windows.Forms.ComboBox
    Friend WithEvents cb橋梁名 As System.Windows.Forms.ComboBox
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox6 As System.Windows.Forms.GroupBox
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents GroupBox7 As System.Windows.Forms.GroupBox
    Friend WithEvents bt選択損傷 As System.Windows.Forms.Button
    Friend WithEvents bt選択戦略 As System.Windows.Forms.Button
    Friend WithEvents odaグループ As System.Data.OleDb.OleDbDataAdapter
    Friend WithEvents OleDbSelectCommand2 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbInsertCommand2 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbUpdateCommand2 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbDeleteCommand2 As System.Data.OleDb.OleDbCommand
    Friend WithEvents ocnグループ As System.Data.OleDb.OleDbConnection
    Friend WithEvents ckコンポーネント単位 As System.Windows.Forms.CheckBox
    Friend WithEvents cb_group As System.Windows.Forms.ComboBox
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents bt_gr制約 As System.Windows.Forms.Button
    Friend WithEvents rbグループ As System.Windows.Forms.RadioButton
    Private Sub InitializeComponent()
    End Sub
End Class
