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
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage3 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage4 As System.Windows.Forms.TabPage
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label

    Public Sub New()
        MyBase.New()

        'この呼び出しは Windows フォーム デザイナで必要です。
        InitializeComponent()

    End Sub

    'Form は、コンポーネント一覧に後処理を実行するために dispose をオーバーライドします。
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Windows フォーム デザイナで必要です。
    Private components As System.ComponentModel.IContainer

    'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.gbスタート = New System.Windows.Forms.GroupBox
        Me.bt開始 = New System.Windows.Forms.Button
        Me.bt終了 = New System.Windows.Forms.Button
        Me.pl指令 = New System.Windows.Forms.Panel
        Me.lb指令 = New System.Windows.Forms.Label
        Me.bt抽出 = New System.Windows.Forms.Button
        Me.bt解除 = New System.Windows.Forms.Button
        Me.bt一般化 = New System.Windows.Forms.Button
        Me.gb選択 = New System.Windows.Forms.GroupBox
        Me.rb一般 = New System.Windows.Forms.RadioButton
        Me.rb個別 = New System.Windows.Forms.RadioButton
        Me.lbグループ = New System.Windows.Forms.Label
        Me.cb_gr = New System.Windows.Forms.ComboBox
        Me.lb橋梁 = New System.Windows.Forms.Label
        Me.cb_br = New System.Windows.Forms.ComboBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.lt部材 = New System.Windows.Forms.ListBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.cb損傷形態 = New System.Windows.Forms.ComboBox
        Me.lb対象部材 = New System.Windows.Forms.Label
        Me.tb表示 = New System.Windows.Forms.TabControl
        Me.TabPage1 = New System.Windows.Forms.TabPage
        Me.cb4削除 = New System.Windows.Forms.ComboBox
        Me.bt4削除 = New System.Windows.Forms.Button
        Me.cb4追加 = New System.Windows.Forms.ComboBox
        Me.bt4追加 = New System.Windows.Forms.Button
        Me.Dg4 = New System.Windows.Forms.DataGrid
        Me.TabPage2 = New System.Windows.Forms.TabPage
        Me.cb3削除 = New System.Windows.Forms.ComboBox
        Me.bt3削除 = New System.Windows.Forms.Button
        Me.cb3追加 = New System.Windows.Forms.ComboBox
        Me.bt3追加 = New System.Windows.Forms.Button
        Me.Dg3 = New System.Windows.Forms.DataGrid
        Me.TabPage3 = New System.Windows.Forms.TabPage
        Me.cb2削除 = New System.Windows.Forms.ComboBox
        Me.bt2削除 = New System.Windows.Forms.Button
        Me.cb2追加 = New System.Windows.Forms.ComboBox
        Me.bt2追加 = New System.Windows.Forms.Button
        Me.Dg2 = New System.Windows.Forms.DataGrid
        Me.TabPage4 = New System.Windows.Forms.TabPage
        Me.cb1削除 = New System.Windows.Forms.ComboBox
        Me.bt1削除 = New System.Windows.Forms.Button
        Me.cb1追加 = New System.Windows.Forms.ComboBox
        Me.bt1追加 = New System.Windows.Forms.Button
        Me.Dg1 = New System.Windows.Forms.DataGrid
        Me.Dc工法 = New System.Data.OleDb.OleDbConnection
        Me.Db工法 = New System.Data.OleDb.OleDbDataAdapter
        Me.OleDbSelectCommand1 = New System.Data.OleDb.OleDbCommand
        Me.OleDbUpdateCommand1 = New System.Data.OleDb.OleDbCommand
        Me.Dbグループ = New System.Data.OleDb.OleDbDataAdapter
        Me.OleDbSelectCommand2 = New System.Data.OleDb.OleDbCommand
        Me.Db最適 = New System.Data.OleDb.OleDbDataAdapter
        Me.OleDbSelectCommand3 = New System.Data.OleDb.OleDbCommand
        Me.OleDbInsertCommand3 = New System.Data.OleDb.OleDbCommand
        Me.OleDbUpdateCommand3 = New System.Data.OleDb.OleDbCommand
        Me.OleDbDeleteCommand3 = New System.Data.OleDb.OleDbCommand
        Me.gbスタート.SuspendLayout()
        Me.pl指令.SuspendLayout()
        Me.gb選択.SuspendLayout()
        Me.tb表示.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        Me.TabPage3.SuspendLayout()
        Me.TabPage4.SuspendLayout()
        CType(Me.Dg4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Dg3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Dg2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Dg1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'gbスタート
        '
        Me.gbスタート.Controls.Add(Me.bt開始)
        Me.gbスタート.Controls.Add(Me.bt終了)
        Me.gbスタート.Location = New System.Drawing.Point(16, 8)
        Me.gbスタート.Name = "gbスタート"
        Me.gbスタート.Size = New System.Drawing.Size(200, 56)
        Me.gbスタート.TabIndex = 0
        Me.gbスタート.TabStop = False
        Me.gbスタート.Text = "スタート"
        '
        'bt開始
        '
        Me.bt開始.Location = New System.Drawing.Point(16, 20)
        Me.bt開始.Name = "bt開始"
        Me.bt開始.Size = New System.Drawing.Size(80, 28)
        Me.bt開始.TabIndex = 0
        Me.bt開始.Text = "開始"
        '
        'bt終了
        '
        Me.bt終了.Location = New System.Drawing.Point(104, 20)
        Me.bt終了.Name = "bt終了"
        Me.bt終了.Size = New System.Drawing.Size(80, 28)
        Me.bt終了.TabIndex = 1
        Me.bt終了.Text = "終了"
        '
        'pl指令
        '
        Me.pl指令.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.pl指令.Controls.Add(Me.lb指令)
        Me.pl指令.Controls.Add(Me.bt抽出)
        Me.pl指令.Controls.Add(Me.bt解除)
        Me.pl指令.Controls.Add(Me.bt一般化)
        Me.pl指令.Location = New System.Drawing.Point(232, 16)
        Me.pl指令.Name = "pl指令"
        Me.pl指令.Size = New System.Drawing.Size(704, 48)
        Me.pl指令.TabIndex = 1
        '
        'lb指令
        '
        Me.lb指令.Location = New System.Drawing.Point(8, 12)
        Me.lb指令.Name = "lb指令"
        Me.lb指令.Size = New System.Drawing.Size(336, 20)
        Me.lb指令.TabIndex = 0
        Me.lb指令.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'bt抽出
        '
        Me.bt抽出.Location = New System.Drawing.Point(352, 8)
        Me.bt抽出.Name = "bt抽出"
        Me.bt抽出.Size = New System.Drawing.Size(104, 28)
        Me.bt抽出.TabIndex = 1
        Me.bt抽出.Text = "抽出"
        '
        'bt解除
        '
        Me.bt解除.Enabled = False
        Me.bt解除.Location = New System.Drawing.Point(464, 8)
        Me.bt解除.Name = "bt解除"
        Me.bt解除.Size = New System.Drawing.Size(104, 28)
        Me.bt解除.TabIndex = 2
        Me.bt解除.Text = "解除"
        '
        'bt一般化
        '
        Me.bt一般化.Enabled = False
        Me.bt一般化.Location = New System.Drawing.Point(576, 8)
        Me.bt一般化.Name = "bt一般化"
        Me.bt一般化.Size = New System.Drawing.Size(112, 28)
        Me.bt一般化.TabIndex = 3
        Me.bt一般化.Text = "一般化"
        '
        'gb選択
        '
        Me.gb選択.Controls.Add(Me.rb一般)
        Me.gb選択.Controls.Add(Me.rb個別)
        Me.gb選択.Controls.Add(Me.lbグループ)
        Me.gb選択.Controls.Add(Me.cb_gr)
        Me.gb選択.Controls.Add(Me.lb橋梁)
        Me.gb選択.Controls.Add(Me.cb_br)
        Me.gb選択.Controls.Add(Me.Label1)
        Me.gb選択.Controls.Add(Me.lt部材)
        Me.gb選択.Controls.Add(Me.Label2)
        Me.gb選択.Controls.Add(Me.cb損傷形態)
        Me.gb選択.Controls.Add(Me.lb対象部材)
        Me.gb選択.Location = New System.Drawing.Point(16, 72)
        Me.gb選択.Name = "gb選択"
        Me.gb選択.Size = New System.Drawing.Size(920, 132)
        Me.gb選択.TabIndex = 2
        Me.gb選択.TabStop = False
        Me.gb選択.Text = "対象選択"
        '
        'rb一般
        '
        Me.rb一般.Checked = True
        Me.rb一般.Location = New System.Drawing.Point(16, 24)
        Me.rb一般.Name = "rb一般"
        Me.rb一般.Size = New System.Drawing.Size(96, 24)
        Me.rb一般.TabIndex = 0
        Me.rb一般.TabStop = True
        Me.rb一般.Text = "一般"
        '
        'rb個別
        '
        Me.rb個別.Location = New System.Drawing.Point(16, 56)
        Me.rb個別.Name = "rb個別"
        Me.rb個別.Size = New System.Drawing.Size(96, 24)
        Me.rb個別.TabIndex = 1
        Me.rb個別.Text = "個別橋梁"
        '
        'lbグループ
        '
        Me.lbグループ.Location = New System.Drawing.Point(120, 24)
        Me.lbグループ.Name = "lbグループ"
        Me.lbグループ.Size = New System.Drawing.Size(64, 20)
        Me.lbグループ.TabIndex = 2
        Me.lbグループ.Text = "グループ"
        Me.lbグループ.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'cb_gr
        '
        Me.cb_gr.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cb_gr.Location = New System.Drawing.Point(192, 24)
        Me.cb_gr.Name = "cb_gr"
        Me.cb_gr.Size = New System.Drawing.Size(160, 20)
        Me.cb_gr.TabIndex = 3
        '
        'lb橋梁
        '
        Me.lb橋梁.Location = New System.Drawing.Point(120, 56)
        Me.lb橋梁.Name = "lb橋梁"
        Me.lb橋梁.Size = New System.Drawing.Size(64, 20)
        Me.lb橋梁.TabIndex = 4
        Me.lb橋梁.Text = "橋梁名"
        Me.lb橋梁.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'cb_br
        '
        Me.cb_br.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cb_br.Location = New System.Drawing.Point(192, 56)
        Me.cb_br.Name = "cb_br"
        Me.cb_br.Size = New System.Drawing.Size(160, 20)
        Me.cb_br.TabIndex = 5
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(376, 16)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(136, 16)
        Me.Label1.TabIndex = 6
        Me.Label1.Text = "対象部材"
        '
        'lt部材
        '
        Me.lt部材.Items.AddRange(New Object() {"コンクリート床版", "コンクリート桁", "コンクリート下部工", "鋼桁", "支承"})
        Me.lt部材.Location = New System.Drawing.Point(376, 32)
        Me.lt部材.Name = "lt部材"
        Me.lt部材.Size = New System.Drawing.Size(136, 88)
        Me.lt部材.TabIndex = 7
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(536, 16)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(152, 16)
        Me.Label2.TabIndex = 8
        Me.Label2.Text = "損傷形態"
        '
        'cb損傷形態
        '
        Me.cb損傷形態.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cb損傷形態.Location = New System.Drawing.Point(536, 32)
        Me.cb損傷形態.Name = "cb損傷形態"
        Me.cb損傷形態.Size = New System.Drawing.Size(152, 20)
        Me.cb損傷形態.TabIndex = 9
        '
        'lb対象部材
        '
        Me.lb対象部材.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lb対象部材.Location = New System.Drawing.Point(712, 32)
        Me.lb対象部材.Name = "lb対象部材"
        Me.lb対象部材.Size = New System.Drawing.Size(112, 20)
        Me.lb対象部材.TabIndex = 10
        Me.lb対象部材.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'tb表示
        '
        Me.tb表示.Controls.Add(Me.TabPage1)
        Me.tb表示.Controls.Add(Me.TabPage2)
        Me.tb表示.Controls.Add(Me.TabPage3)
        Me.tb表示.Controls.Add(Me.TabPage4)
        Me.tb表示.Location = New System.Drawing.Point(16, 212)
        Me.tb表示.Name = "tb表示"
        Me.tb表示.SelectedIndex = 0
        Me.tb表示.Size = New System.Drawing.Size(920, 360)
        Me.tb表示.TabIndex = 3
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.cb4削除)
        Me.TabPage1.Controls.Add(Me.bt4削除)
        Me.TabPage1.Controls.Add(Me.cb4追加)
        Me.TabPage1.Controls.Add(Me.bt4追加)
        Me.TabPage1.Controls.Add(Me.Dg4)
        Me.TabPage1.Location = New System.Drawing.Point(4, 22)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Size = New System.Drawing.Size(912, 334)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "Ⅳ"
        '
        'cb4削除
        '
        Me.cb4削除.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cb4削除.Location = New System.Drawing.Point(16, 16)
        Me.cb4削除.Name = "cb4削除"
        Me.cb4削除.Size = New System.Drawing.Size(200, 20)
        Me.cb4削除.TabIndex = 0
        '
        'bt4削除
        '
        Me.bt4削除.Location = New System.Drawing.Point(224, 14)
        Me.bt4削除.Name = "bt4削除"
        Me.bt4削除.Size = New System.Drawing.Size(72, 24)
        Me.bt4削除.TabIndex = 1
        Me.bt4削除.Text = "削除"
        '
        'cb4追加
        '
        Me.cb4追加.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cb4追加.Location = New System.Drawing.Point(328, 16)
        Me.cb4追加.Name = "cb4追加"
        Me.cb4追加.Size = New System.Drawing.Size(200, 20)
        Me.cb4追加.TabIndex = 2
        '
        'bt4追加
        '
        Me.bt4追加.Location = New System.Drawing.Point(536, 14)
        Me.bt4追加.Name = "bt4追加"
        Me.bt4追加.Size = New System.Drawing.Size(72, 24)
        Me.bt4追加.TabIndex = 3
        Me.bt4追加.Text = "追加"
        '
        'Dg4
        '
        Me.Dg4.CaptionText = "Ⅳ の工法"
        Me.Dg4.DataMember = ""
        Me.Dg4.Location = New System.Drawing.Point(16, 48)
        Me.Dg4.Name = "Dg4"
        Me.Dg4.ReadOnly = True
        Me.Dg4.Size = New System.Drawing.Size(880, 272)
        Me.Dg4.TabIndex = 4
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.cb3削除)
        Me.TabPage2.Controls.Add(Me.bt3削除)
        Me.TabPage2.Controls.Add(Me.cb3追加)
        Me.TabPage2.Controls.Add(Me.bt3追加)
        Me.TabPage2.Controls.Add(Me.Dg3)
        Me.TabPage2.Location = New System.Drawing.Point(4, 22)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Size = New System.Drawing.Size(912, 334)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "Ⅲ"
        '
        'cb3削除
        '
        Me.cb3削除.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cb3削除.Location = New System.Drawing.Point(16, 16)
        Me.cb3削除.Name = "cb3削除"
        Me.cb3削除.Size = New System.Drawing.Size(200, 20)
        Me.cb3削除.TabIndex = 0
        '
        'bt3削除
        '
        Me.bt3削除.Location = New System.Drawing.Point(224, 14)
        Me.bt3削除.Name = "bt3削除"
        Me.bt3削除.Size = New System.Drawing.Size(72, 24)
        Me.bt3削除.TabIndex = 1
        Me.bt3削除.Text = "削除"
        '
        'cb3追加
        '
        Me.cb3追加.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cb3追加.Location = New System.Drawing.Point(328, 16)
        Me.cb3追加.Name = "cb3追加"
        Me.cb3追加.Size = New System.Drawing.Size(200, 20)
        Me.cb3追加.TabIndex = 2
        '
        'bt3追加
        '
        Me.bt3追加.Location = New System.Drawing.Point(536, 14)
        Me.bt3追加.Name = "bt3追加"
        Me.bt3追加.Size = New System.Drawing.Size(72, 24)
        Me.bt3追加.TabIndex = 3
        Me.bt3追加.Text = "追加"
        '
        'Dg3
        '
        Me.Dg3.CaptionText = "Ⅲ の工法"
        Me.Dg3.DataMember = ""
        Me.Dg3.Location = New System.Drawing.Point(16, 48)
        Me.Dg3.Name = "Dg3"
        Me.Dg3.ReadOnly = True
        Me.Dg3.Size = New System.Drawing.Size(880, 272)
        Me.Dg3.TabIndex = 4
        '
        'TabPage3
        '
        Me.TabPage3.Controls.Add(Me.cb2削除)
        Me.TabPage3.Controls.Add(Me.bt2削除)
        Me.TabPage3.Controls.Add(Me.cb2追加)
        Me.TabPage3.Controls.Add(Me.bt2追加)
        Me.TabPage3.Controls.Add(Me.Dg2)
        Me.TabPage3.Location = New System.Drawing.Point(4, 22)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Size = New System.Drawing.Size(912, 334)
        Me.TabPage3.TabIndex = 2
        Me.TabPage3.Text = "Ⅱ"
        '
        'cb2削除
        '
        Me.cb2削除.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cb2削除.Location = New System.Drawing.Point(16, 16)
        Me.cb2削除.Name = "cb2削除"
        Me.cb2削除.Size = New System.Drawing.Size(200, 20)
        Me.cb2削除.TabIndex = 0
        '
        'bt2削除
        '
        Me.bt2削除.Location = New System.Drawing.Point(224, 14)
        Me.bt2削除.Name = "bt2削除"
        Me.bt2削除.Size = New System.Drawing.Size(72, 24)
        Me.bt2削除.TabIndex = 1
        Me.bt2削除.Text = "削除"
        '
        'cb2追加
        '
        Me.cb2追加.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cb2追加.Location = New System.Drawing.Point(328, 16)
        Me.cb2追加.Name = "cb2追加"
        Me.cb2追加.Size = New System.Drawing.Size(200, 20)
        Me.cb2追加.TabIndex = 2
        '
        'bt2追加
        '
        Me.bt2追加.Location = New System.Drawing.Point(536, 14)
        Me.bt2追加.Name = "bt2追加"
        Me.bt2追加.Size = New System.Drawing.Size(72, 24)
        Me.bt2追加.TabIndex = 3
        Me.bt2追加.Text = "追加"
        '
        'Dg2
        '
        Me.Dg2.CaptionText = "Ⅱ の工法"
        Me.Dg2.DataMember = ""
        Me.Dg2.Location = New System.Drawing.Point(16, 48)
        Me.Dg2.Name = "Dg2"
        Me.Dg2.ReadOnly = True
        Me.Dg2.Size = New System.Drawing.Size(880, 272)
        Me.Dg2.TabIndex = 4
        '
        'TabPage4
        '
        Me.TabPage4.Controls.Add(Me.cb1削除)
        Me.TabPage4.Controls.Add(Me.bt1削除)
        Me.TabPage4.Controls.Add(Me.cb1追加)
        Me.TabPage4.Controls.Add(Me.bt1追加)
        Me.TabPage4.Controls.Add(Me.Dg1)
        Me.TabPage4.Location = New System.Drawing.Point(4, 22)
        Me.TabPage4.Name = "TabPage4"
        Me.TabPage4.Size = New System.Drawing.Size(912, 334)
        Me.TabPage4.TabIndex = 3
        Me.TabPage4.Text = "Ⅰ"
        '
        'cb1削除
        '
        Me.cb1削除.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cb1削除.Location = New System.Drawing.Point(16, 16)
        Me.cb1削除.Name = "cb1削除"
        Me.cb1削除.Size = New System.Drawing.Size(200, 20)
        Me.cb1削除.TabIndex = 0
        '
        'bt1削除
        '
        Me.bt1削除.Location = New System.Drawing.Point(224, 14)
        Me.bt1削除.Name = "bt1削除"
        Me.bt1削除.Size = New System.Drawing.Size(72, 24)
        Me.bt1削除.TabIndex = 1
        Me.bt1削除.Text = "削除"
        '
        'cb1追加
        '
        Me.cb1追加.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cb1追加.Location = New System.Drawing.Point(328, 16)
        Me.cb1追加.Name = "cb1追加"
        Me.cb1追加.Size = New System.Drawing.Size(200, 20)
        Me.cb1追加.TabIndex = 2
        '
        'bt1追加
        '
        Me.bt1追加.Location = New System.Drawing.Point(536, 14)
        Me.bt1追加.Name = "bt1追加"
        Me.bt1追加.Size = New System.Drawing.Size(72, 24)
        Me.bt1追加.TabIndex = 3
        Me.bt1追加.Text = "追加"
        '
        'Dg1
        '
        Me.Dg1.CaptionText = "Ⅰ の工法"
        Me.Dg1.DataMember = ""
        Me.Dg1.Location = New System.Drawing.Point(16, 48)
        Me.Dg1.Name = "Dg1"
        Me.Dg1.ReadOnly = True
        Me.Dg1.Size = New System.Drawing.Size(880, 272)
        Me.Dg1.TabIndex = 4
        '
        'Dc工法
        '
        Me.Dc工法.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\Program Files\BMS_1\data_source\dbams-o.mdb"
        '
        'Db工法
        '
        Me.Db工法.SelectCommand = Me.OleDbSelectCommand1
        Me.Db工法.UpdateCommand = Me.OleDbUpdateCommand1
        '
        'OleDbSelectCommand1
        '
        Me.OleDbSelectCommand1.CommandText = "SELECT ID, 修繕工法名, 修繕単価, 単位, 回復ランク, 損傷度, 部材, 損傷形態, 予備列 FROM 修繕工法"
        Me.OleDbSelectCommand1.Connection = Me.Dc工法
        '
        'OleDbUpdateCommand1
        '
        Me.OleDbUpdateCommand1.CommandText = "UPDATE 修繕工法 SET 予備列 = ? WHERE (ID = ?)"
        Me.OleDbUpdateCommand1.Connection = Me.Dc工法
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("予備列", System.Data.OleDb.OleDbType.[Double], 0, "予備列"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_ID", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ID", System.Data.DataRowVersion.Original, Nothing))
        '
        'Dbグループ
        '
        Me.Dbグループ.SelectCommand = Me.OleDbSelectCommand2
        '
        'OleDbSelectCommand2
        '
        Me.OleDbSelectCommand2.CommandText = "SELECT [グループ], 橋梁C, 橋梁名, 最適化手法 FROM [グルーピング]"
        Me.OleDbSelectCommand2.Connection = Me.Dc工法
        '
        'Db最適
        '
        Me.Db最適.DeleteCommand = Me.OleDbDeleteCommand3
        Me.Db最適.InsertCommand = Me.OleDbInsertCommand3
        Me.Db最適.SelectCommand = Me.OleDbSelectCommand3
        Me.Db最適.UpdateCommand = Me.OleDbUpdateCommand3
        '
        'OleDbSelectCommand3
        '
        Me.OleDbSelectCommand3.CommandText = "SELECT ID, 橋梁ID, 橋梁名, 部材, 損傷形態, 修繕１ID, 修繕２ID, 修繕３ID, 修繕４ID, 劣化過程参照ID, 判定方法, 戦略ID, 戦略名 FROM 最適修繕政策"
        Me.OleDbSelectCommand3.Connection = Me.Dc工法
        '
        'OleDbInsertCommand3
        '
        Me.OleDbInsertCommand3.CommandText = "INSERT INTO 最適修繕政策 (ID, 橋梁ID, 橋梁名, 部材, 損傷形態, 修繕１ID, 修繕２ID, 修繕３ID, 修繕４ID, 劣化過程参照ID, 判定方法, 戦略ID, 戦略名) VALUES (?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?)"
        Me.OleDbInsertCommand3.Connection = Me.Dc工法
        Me.OleDbInsertCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("ID", System.Data.OleDb.OleDbType.[Double], 0, "ID"))
        Me.OleDbInsertCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("橋梁ID", System.Data.OleDb.OleDbType.[Integer], 0, "橋梁ID"))
        Me.OleDbInsertCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("橋梁名", System.Data.OleDb.OleDbType.VarWChar, 255, "橋梁名"))
        Me.OleDbInsertCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("部材", System.Data.OleDb.OleDbType.VarWChar, 255, "部材"))
        Me.OleDbInsertCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("損傷形態", System.Data.OleDb.OleDbType.VarWChar, 255, "損傷形態"))
        Me.OleDbInsertCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("修繕１ID", System.Data.OleDb.OleDbType.[Integer], 0, "修繕１ID"))
        Me.OleDbInsertCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("修繕２ID", System.Data.OleDb.OleDbType.[Integer], 0, "修繕２ID"))
        Me.OleDbInsertCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("修繕３ID", System.Data.OleDb.OleDbType.[Integer], 0, "修繕３ID"))
        Me.OleDbInsertCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("修繕４ID", System.Data.OleDb.OleDbType.[Integer], 0, "修繕４ID"))
        Me.OleDbInsertCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("劣化過程参照ID", System.Data.OleDb.OleDbType.[Integer], 0, "劣化過程参照ID"))
        Me.OleDbInsertCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("判定方法", System.Data.OleDb.OleDbType.VarWChar, 255, "判定方法"))
        Me.OleDbInsertCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("戦略ID", System.Data.OleDb.OleDbType.[Integer], 0, "戦略ID"))
        Me.OleDbInsertCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("戦略名", System.Data.OleDb.OleDbType.VarWChar, 255, "戦略名"))
        '
        'OleDbUpdateCommand3
        '
        Me.OleDbUpdateCommand3.CommandText = "UPDATE 最適修繕政策 SET 修繕１ID = ?, 修繕２ID = ?, 修繕３ID = ?, 修繕４ID = ? WHERE (ID = ?)"
        Me.OleDbUpdateCommand3.Connection = Me.Dc工法
        Me.OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("修繕１ID", System.Data.OleDb.OleDbType.[Integer], 0, "修繕１ID"))
        Me.OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("修繕２ID", System.Data.OleDb.OleDbType.[Integer], 0, "修繕２ID"))
        Me.OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("修繕３ID", System.Data.OleDb.OleDbType.[Integer], 0, "修繕３ID"))
        Me.OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("修繕４ID", System.Data.OleDb.OleDbType.[Integer], 0, "修繕４ID"))
        Me.OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_ID", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ID", System.Data.DataRowVersion.Original, Nothing))
        '
        'OleDbDeleteCommand3
        '
        Me.OleDbDeleteCommand3.CommandText = "DELETE FROM 最適修繕政策 WHERE (ID = ?)"
        Me.OleDbDeleteCommand3.Connection = Me.Dc工法
        Me.OleDbDeleteCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_ID", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ID", System.Data.DataRowVersion.Original, Nothing))
        '
        '修繕政策選定
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 12)
        Me.ClientSize = New System.Drawing.Size(952, 588)
        Me.Controls.Add(Me.gbスタート)
        Me.Controls.Add(Me.pl指令)
        Me.Controls.Add(Me.gb選択)
        Me.Controls.Add(Me.tb表示)
        Me.Name = "修繕政策選定"
        Me.Text = "修繕政策選定"
        Me.gbスタート.ResumeLayout(False)
        Me.pl指令.ResumeLayout(False)
        Me.gb選択.ResumeLayout(False)
        Me.tb表示.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage3.ResumeLayout(False)
        Me.TabPage4.ResumeLayout(False)
        CType(Me.Dg4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Dg3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Dg2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Dg1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
End Class
