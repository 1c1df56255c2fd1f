Partial Public Class 修繕政策選定
    Inherits System.Windows.Forms.Form

    Friend WithEvents DataGridTextBoxColumn10 As System.Windows.Forms.DataGridTextBoxColumn
    Friend WithEvents DataGridTableStyle3 As System.Windows.Forms.DataGridTableStyle
    Friend WithEvents DataGridTextBoxColumn11 As System.Windows.Forms.DataGridTextBoxColumn
    Friend WithEvents DataGridTextBoxColumn12 As System.Windows.Forms.DataGridTextBoxColumn
    Friend WithEvents DataGridTextBoxColumn13 As System.Windows.Forms.DataGridTextBoxColumn
    Friend WithEvents DataGridTextBoxColumn14 As System.Windows.Forms.DataGridTextBoxColumn
    Friend WithEvents DataGridTextBoxColumn15 As System.Windows.Forms.DataGridTextBoxColumn
    Friend WithEvents DataGridTableStyle4 As System.Windows.Forms.DataGridTableStyle
    Friend WithEvents DataGridTextBoxColumn16 As System.Windows.Forms.DataGridTextBoxColumn
    Friend WithEvents DataGridTextBoxColumn17 As System.Windows.Forms.DataGridTextBoxColumn
    Friend WithEvents DataGridTextBoxColumn18 As System.Windows.Forms.DataGridTextBoxColumn
    Friend WithEvents DataGridTextBoxColumn19 As System.Windows.Forms.DataGridTextBoxColumn
    Friend WithEvents DataGridTextBoxColumn20 As System.Windows.Forms.DataGridTextBoxColumn
    Friend WithEvents DataGridTextBoxColumn21 As System.Windows.Forms.DataGridTextBoxColumn
    Friend WithEvents DataGridTextBoxColumn22 As System.Windows.Forms.DataGridTextBoxColumn

    Friend WithEvents cb_br As System.Windows.Forms.ComboBox
    Friend WithEvents cb_gr As System.Windows.Forms.ComboBox
    Friend WithEvents rb個別 As System.Windows.Forms.RadioButton
    Friend WithEvents rb一般 As System.Windows.Forms.RadioButton
    Friend WithEvents pl指令 As System.Windows.Forms.Panel
    Friend WithEvents gb選択 As System.Windows.Forms.GroupBox
    Friend WithEvents tb表示 As System.Windows.Forms.TabControl
    Friend WithEvents bt終了 As System.Windows.Forms.Button
    Friend WithEvents bt開始 As System.Windows.Forms.Button
    Friend WithEvents lb指令 As System.Windows.Forms.Label
    Friend WithEvents cb4削除 As System.Windows.Forms.ComboBox
    Friend WithEvents cb4追加 As System.Windows.Forms.ComboBox
    Friend WithEvents bt4追加 As System.Windows.Forms.Button
    Friend WithEvents bt4削除 As System.Windows.Forms.Button
    Friend WithEvents cb3削除 As System.Windows.Forms.ComboBox
    Friend WithEvents cb3追加 As System.Windows.Forms.ComboBox
    Friend WithEvents bt3追加 As System.Windows.Forms.Button
    Friend WithEvents bt3削除 As System.Windows.Forms.Button
    Friend WithEvents cb2削除 As System.Windows.Forms.ComboBox
    Friend WithEvents cb2追加 As System.Windows.Forms.ComboBox
    Friend WithEvents bt2追加 As System.Windows.Forms.Button
    Friend WithEvents bt2削除 As System.Windows.Forms.Button
    Friend WithEvents cb1削除 As System.Windows.Forms.ComboBox
    Friend WithEvents cb1追加 As System.Windows.Forms.ComboBox
    Friend WithEvents bt1追加 As System.Windows.Forms.Button
    Friend WithEvents bt1削除 As System.Windows.Forms.Button
    Friend WithEvents gbスタート As System.Windows.Forms.GroupBox
    Friend WithEvents lb橋梁 As System.Windows.Forms.Label
    Friend WithEvents lbグループ As System.Windows.Forms.Label
    Friend WithEvents Dg4 As System.Windows.Forms.DataGrid
    Friend WithEvents Dg3 As System.Windows.Forms.DataGrid
    Friend WithEvents Dg2 As System.Windows.Forms.DataGrid
    Friend WithEvents Dg1 As System.Windows.Forms.DataGrid
    Friend WithEvents bt抽出 As System.Windows.Forms.Button
    Friend WithEvents bt一般化 As System.Windows.Forms.Button
    Friend WithEvents bt解除 As System.Windows.Forms.Button
    Friend WithEvents lb対象部材 As System.Windows.Forms.Label
    Friend WithEvents Db工法 As System.Data.OleDb.OleDbDataAdapter
    Friend WithEvents OleDbSelectCommand1 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbInsertCommand1 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbUpdateCommand1 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbDeleteCommand1 As System.Data.OleDb.OleDbCommand
    Friend WithEvents Dc工法 As System.Data.OleDb.OleDbConnection
    Friend WithEvents Dbグループ As System.Data.OleDb.OleDbDataAdapter
    Friend WithEvents OleDbSelectCommand2 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbInsertCommand2 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbUpdateCommand2 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbDeleteCommand2 As System.Data.OleDb.OleDbCommand
    Friend WithEvents Db最適 As System.Data.OleDb.OleDbDataAdapter
    Friend WithEvents OleDbSelectCommand3 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbInsertCommand3 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbUpdateCommand3 As System.Data.OleDb.OleDbCommand
    Public Sub New()
        MyBase.New()
        InitializeComponent()
    End Sub
    Private Sub InitializeComponent()
    End Sub
End Class
