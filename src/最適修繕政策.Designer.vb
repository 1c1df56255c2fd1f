Partial Public Class 最適修繕政策
    Inherits System.Windows.Forms.Form

    'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.rb一般 = New System.Windows.Forms.RadioButton
        Me.bt最適化 = New System.Windows.Forms.Button
        Me.GroupBox5 = New System.Windows.Forms.GroupBox
        Me.rb補修工法選択 = New System.Windows.Forms.RadioButton
        Me.bt選択 = New System.Windows.Forms.Button
        Me.rb確認 = New System.Windows.Forms.RadioButton
        Me.rb最適化 = New System.Windows.Forms.RadioButton
        Me.gp1 = New System.Windows.Forms.GroupBox
        Me.rb事後 = New System.Windows.Forms.RadioButton
        Me.rb予防 = New System.Windows.Forms.RadioButton
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label19 = New System.Windows.Forms.Label
        Me.cb_br = New System.Windows.Forms.ComboBox
        Me.rb個別橋梁 = New System.Windows.Forms.RadioButton
        Me.cb_gr = New System.Windows.Forms.ComboBox
        Me.gp2 = New System.Windows.Forms.GroupBox
        Me.rb割引 = New System.Windows.Forms.RadioButton
        Me.rb平均 = New System.Windows.Forms.RadioButton
        Me.gp3 = New System.Windows.Forms.GroupBox
        Me.Label16 = New System.Windows.Forms.Label
        Me.GroupBox6 = New System.Windows.Forms.GroupBox
        Me.lb対象部材 = New System.Windows.Forms.Label
        Me.Label17 = New System.Windows.Forms.Label
        Me.cb損傷形態 = New System.Windows.Forms.ComboBox
        Me.lt部材 = New System.Windows.Forms.ListBox
        Me.bt表示 = New System.Windows.Forms.Button
        Me.lb2 = New System.Windows.Forms.Label
        Me.Label41 = New System.Windows.Forms.Label
        Me.Label46 = New System.Windows.Forms.Label
        Me.Label45 = New System.Windows.Forms.Label
        Me.Label44 = New System.Windows.Forms.Label
        Me.Label43 = New System.Windows.Forms.Label
        Me.Label11 = New System.Windows.Forms.Label
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.Label3 = New System.Windows.Forms.Label
        Me.lb1 = New System.Windows.Forms.Label
        Me.txave = New System.Windows.Forms.TextBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.txc_ok = New System.Windows.Forms.TextBox
        Me.txd_ok = New System.Windows.Forms.TextBox
        Me.txc_4 = New System.Windows.Forms.TextBox
        Me.txd_4 = New System.Windows.Forms.TextBox
        Me.txc_3 = New System.Windows.Forms.TextBox
        Me.txd_3 = New System.Windows.Forms.TextBox
        Me.txc_2 = New System.Windows.Forms.TextBox
        Me.txd_2 = New System.Windows.Forms.TextBox
        Me.txd_1 = New System.Windows.Forms.TextBox
        Me.Db最適 = New System.Data.OleDb.OleDbDataAdapter
        Me.OleDbDeleteCommand1 = New System.Data.OleDb.OleDbCommand
        Me.Dc最適 = New System.Data.OleDb.OleDbConnection
        Me.OleDbInsertCommand1 = New System.Data.OleDb.OleDbCommand
        Me.OleDbSelectCommand1 = New System.Data.OleDb.OleDbCommand
        Me.OleDbUpdateCommand1 = New System.Data.OleDb.OleDbCommand
        Me.Db劣化 = New System.Data.OleDb.OleDbDataAdapter
        Me.OleDbDeleteCommand2 = New System.Data.OleDb.OleDbCommand
        Me.OleDbInsertCommand2 = New System.Data.OleDb.OleDbCommand
        Me.OleDbSelectCommand2 = New System.Data.OleDb.OleDbCommand
        Me.OleDbUpdateCommand2 = New System.Data.OleDb.OleDbCommand
        Me.Db工法 = New System.Data.OleDb.OleDbDataAdapter
        Me.OleDbDeleteCommand3 = New System.Data.OleDb.OleDbCommand
        Me.OleDbInsertCommand3 = New System.Data.OleDb.OleDbCommand
        Me.OleDbSelectCommand3 = New System.Data.OleDb.OleDbCommand
        Me.OleDbUpdateCommand3 = New System.Data.OleDb.OleDbCommand
        Me.Db7グループ = New System.Data.OleDb.OleDbDataAdapter
        Me.OleDbDeleteCommand4 = New System.Data.OleDb.OleDbCommand
        Me.OleDbInsertCommand4 = New System.Data.OleDb.OleDbCommand
        Me.OleDbSelectCommand4 = New System.Data.OleDb.OleDbCommand
        Me.OleDbUpdateCommand4 = New System.Data.OleDb.OleDbCommand
        Me.GroupBox5.SuspendLayout()
        Me.gp1.SuspendLayout()
        Me.gp2.SuspendLayout()
        Me.gp3.SuspendLayout()
        Me.GroupBox6.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'rb一般
        '
        Me.rb一般.Checked = True
        Me.rb一般.Location = New System.Drawing.Point(16, 24)
        Me.rb一般.Name = "rb一般"
        Me.rb一般.Size = New System.Drawing.Size(72, 24)
        Me.rb一般.TabIndex = 135
        Me.rb一般.TabStop = True
        Me.rb一般.Text = "最適戦略"
        '
        'bt最適化
        '
        Me.bt最適化.Location = New System.Drawing.Point(744, 24)
        Me.bt最適化.Name = "bt最適化"
        Me.bt最適化.Size = New System.Drawing.Size(128, 32)
        Me.bt最適化.TabIndex = 136
        Me.bt最適化.Text = "補修戦略導出"
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.rb補修工法選択)
        Me.GroupBox5.Controls.Add(Me.bt選択)
        Me.GroupBox5.Controls.Add(Me.rb確認)
        Me.GroupBox5.Controls.Add(Me.rb最適化)
        Me.GroupBox5.Location = New System.Drawing.Point(152, 16)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(552, 48)
        Me.GroupBox5.TabIndex = 138
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "機能選択"
        '
        'rb補修工法選択
        '
        Me.rb補修工法選択.Location = New System.Drawing.Point(288, 16)
        Me.rb補修工法選択.Name = "rb補修工法選択"
        Me.rb補修工法選択.Size = New System.Drawing.Size(120, 24)
        Me.rb補修工法選択.TabIndex = 145
        Me.rb補修工法選択.Text = "補修工法選択"
        '
        'bt選択
        '
        Me.bt選択.Location = New System.Drawing.Point(432, 16)
        Me.bt選択.Name = "bt選択"
        Me.bt選択.Size = New System.Drawing.Size(104, 24)
        Me.bt選択.TabIndex = 144
        Me.bt選択.Text = "工法選択画面"
        '
        'rb確認
        '
        Me.rb確認.Location = New System.Drawing.Point(148, 16)
        Me.rb確認.Name = "rb確認"
        Me.rb確認.Size = New System.Drawing.Size(120, 24)
        Me.rb確認.TabIndex = 1
        Me.rb確認.Text = "各部材・データ確認"
        '
        'rb最適化
        '
        Me.rb最適化.Checked = True
        Me.rb最適化.Location = New System.Drawing.Point(24, 16)
        Me.rb最適化.Name = "rb最適化"
        Me.rb最適化.Size = New System.Drawing.Size(120, 24)
        Me.rb最適化.TabIndex = 0
        Me.rb最適化.TabStop = True
        Me.rb最適化.Text = "補修戦略導出"
        '
        'gp1
        '
        Me.gp1.Controls.Add(Me.rb事後)
        Me.gp1.Controls.Add(Me.rb予防)
        Me.gp1.Controls.Add(Me.Label1)
        Me.gp1.Controls.Add(Me.Label19)
        Me.gp1.Controls.Add(Me.cb_br)
        Me.gp1.Controls.Add(Me.rb個別橋梁)
        Me.gp1.Controls.Add(Me.cb_gr)
        Me.gp1.Controls.Add(Me.rb一般)
        Me.gp1.Location = New System.Drawing.Point(152, 80)
        Me.gp1.Name = "gp1"
        Me.gp1.Size = New System.Drawing.Size(728, 88)
        Me.gp1.TabIndex = 139
        Me.gp1.TabStop = False
        Me.gp1.Text = "補修戦略"
        '
        'rb事後
        '
        Me.rb事後.Location = New System.Drawing.Point(244, 24)
        Me.rb事後.Name = "rb事後"
        Me.rb事後.Size = New System.Drawing.Size(72, 24)
        Me.rb事後.TabIndex = 147
        Me.rb事後.Text = "事後補修"
        '
        'rb予防
        '
        Me.rb予防.Location = New System.Drawing.Point(130, 24)
        Me.rb予防.Name = "rb予防"
        Me.rb予防.Size = New System.Drawing.Size(72, 24)
        Me.rb予防.TabIndex = 146
        Me.rb予防.Text = "予防補修"
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(456, 24)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(56, 24)
        Me.Label1.TabIndex = 145
        Me.Label1.Text = "グループ名"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label19
        '
        Me.Label19.Location = New System.Drawing.Point(456, 56)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(56, 20)
        Me.Label19.TabIndex = 143
        Me.Label19.Text = "橋梁名"
        Me.Label19.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'cb_br
        '
        Me.cb_br.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cb_br.ItemHeight = 12
        Me.cb_br.Items.AddRange(New Object() {"a", "b", "c", "d"})
        Me.cb_br.Location = New System.Drawing.Point(536, 56)
        Me.cb_br.Name = "cb_br"
        Me.cb_br.Size = New System.Drawing.Size(160, 20)
        Me.cb_br.TabIndex = 144
        '
        'rb個別橋梁
        '
        Me.rb個別橋梁.Location = New System.Drawing.Point(358, 24)
        Me.rb個別橋梁.Name = "rb個別橋梁"
        Me.rb個別橋梁.Size = New System.Drawing.Size(72, 24)
        Me.rb個別橋梁.TabIndex = 136
        Me.rb個別橋梁.Text = "マニュアル"
        '
        'cb_gr
        '
        Me.cb_gr.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cb_gr.ItemHeight = 12
        Me.cb_gr.Location = New System.Drawing.Point(536, 24)
        Me.cb_gr.Name = "cb_gr"
        Me.cb_gr.Size = New System.Drawing.Size(160, 20)
        Me.cb_gr.TabIndex = 137
        '
        'gp2
        '
        Me.gp2.Controls.Add(Me.rb割引)
        Me.gp2.Controls.Add(Me.rb平均)
        Me.gp2.Location = New System.Drawing.Point(336, 176)
        Me.gp2.Name = "gp2"
        Me.gp2.Size = New System.Drawing.Size(344, 48)
        Me.gp2.TabIndex = 146
        Me.gp2.TabStop = False
        Me.gp2.Text = "評価手法"
        '
        'rb割引
        '
        Me.rb割引.Location = New System.Drawing.Point(192, 24)
        Me.rb割引.Name = "rb割引"
        Me.rb割引.Size = New System.Drawing.Size(136, 16)
        Me.rb割引.TabIndex = 1
        Me.rb割引.Text = "割引現在価値法"
        '
        'rb平均
        '
        Me.rb平均.Checked = True
        Me.rb平均.Location = New System.Drawing.Point(24, 24)
        Me.rb平均.Name = "rb平均"
        Me.rb平均.Size = New System.Drawing.Size(136, 16)
        Me.rb平均.TabIndex = 0
        Me.rb平均.TabStop = True
        Me.rb平均.Text = "平均費用法"
        '
        'gp3
        '
        Me.gp3.Controls.Add(Me.Label16)
        Me.gp3.Controls.Add(Me.GroupBox6)
        Me.gp3.Controls.Add(Me.Label17)
        Me.gp3.Controls.Add(Me.cb損傷形態)
        Me.gp3.Controls.Add(Me.lt部材)
        Me.gp3.Controls.Add(Me.bt表示)
        Me.gp3.Location = New System.Drawing.Point(232, 232)
        Me.gp3.Name = "gp3"
        Me.gp3.Size = New System.Drawing.Size(592, 136)
        Me.gp3.TabIndex = 140
        Me.gp3.TabStop = False
        Me.gp3.Text = "橋梁選択・データ確認　　"
        '
        'Label16
        '
        Me.Label16.Location = New System.Drawing.Point(200, 32)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(80, 16)
        Me.Label16.TabIndex = 104
        Me.Label16.Text = "損傷形態"
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'GroupBox6
        '
        Me.GroupBox6.Controls.Add(Me.lb対象部材)
        Me.GroupBox6.Location = New System.Drawing.Point(240, 72)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(144, 48)
        Me.GroupBox6.TabIndex = 102
        Me.GroupBox6.TabStop = False
        Me.GroupBox6.Text = "対象部材"
        '
        'lb対象部材
        '
        Me.lb対象部材.Location = New System.Drawing.Point(8, 16)
        Me.lb対象部材.Name = "lb対象部材"
        Me.lb対象部材.Size = New System.Drawing.Size(112, 23)
        Me.lb対象部材.TabIndex = 0
        Me.lb対象部材.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label17
        '
        Me.Label17.Location = New System.Drawing.Point(40, 24)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(112, 16)
        Me.Label17.TabIndex = 101
        Me.Label17.Text = "対象部材(大分類)"
        Me.Label17.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'cb損傷形態
        '
        Me.cb損傷形態.ItemHeight = 12
        Me.cb損傷形態.Items.AddRange(New Object() {"ひび割れ", ""})
        Me.cb損傷形態.Location = New System.Drawing.Point(296, 32)
        Me.cb損傷形態.Name = "cb損傷形態"
        Me.cb損傷形態.Size = New System.Drawing.Size(152, 20)
        Me.cb損傷形態.TabIndex = 100
        Me.cb損傷形態.Text = "損傷形態を選らんでください"
        '
        'lt部材
        '
        Me.lt部材.ItemHeight = 12
        Me.lt部材.Items.AddRange(New Object() {"コンクリート床版", "コンクリート桁", "コンクリート下部工", "鋼桁", "支承"})
        Me.lt部材.Location = New System.Drawing.Point(40, 48)
        Me.lt部材.Name = "lt部材"
        Me.lt部材.Size = New System.Drawing.Size(128, 76)
        Me.lt部材.TabIndex = 99
        '
        'bt表示
        '
        Me.bt表示.Location = New System.Drawing.Point(448, 88)
        Me.bt表示.Name = "bt表示"
        Me.bt表示.Size = New System.Drawing.Size(104, 24)
        Me.bt表示.TabIndex = 143
        Me.bt表示.Text = "表示"
        '
        'lb2
        '
        Me.lb2.BackColor = System.Drawing.SystemColors.InactiveCaptionText
        Me.lb2.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lb2.Location = New System.Drawing.Point(344, 72)
        Me.lb2.Name = "lb2"
        Me.lb2.Size = New System.Drawing.Size(160, 16)
        Me.lb2.TabIndex = 182
        Me.lb2.Text = "相対費用"
        Me.lb2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label41
        '
        Me.Label41.BackColor = System.Drawing.SystemColors.InactiveCaptionText
        Me.Label41.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label41.Location = New System.Drawing.Point(144, 72)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(144, 16)
        Me.Label41.TabIndex = 181
        Me.Label41.Text = "最適補修戦略"
        Me.Label41.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label46
        '
        Me.Label46.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.Label46.Location = New System.Drawing.Point(64, 104)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(40, 16)
        Me.Label46.TabIndex = 173
        Me.Label46.Text = "OK"
        Me.Label46.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label45
        '
        Me.Label45.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.Label45.Location = New System.Drawing.Point(64, 136)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(40, 16)
        Me.Label45.TabIndex = 174
        Me.Label45.Text = "Ⅳ"
        Me.Label45.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label44
        '
        Me.Label44.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.Label44.Location = New System.Drawing.Point(64, 168)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(40, 16)
        Me.Label44.TabIndex = 175
        Me.Label44.Text = "Ⅲ"
        Me.Label44.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label43
        '
        Me.Label43.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.Label43.Location = New System.Drawing.Point(64, 200)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(40, 16)
        Me.Label43.TabIndex = 176
        Me.Label43.Text = "Ⅱ"
        Me.Label43.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label11
        '
        Me.Label11.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.Label11.Location = New System.Drawing.Point(64, 232)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(40, 16)
        Me.Label11.TabIndex = 187
        Me.Label11.Text = "Ⅰ"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.SystemColors.InactiveCaptionText
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel1.Controls.Add(Me.Label3)
        Me.Panel1.Controls.Add(Me.lb1)
        Me.Panel1.Controls.Add(Me.txave)
        Me.Panel1.Controls.Add(Me.Label2)
        Me.Panel1.Controls.Add(Me.lb2)
        Me.Panel1.Controls.Add(Me.Label41)
        Me.Panel1.Controls.Add(Me.txc_ok)
        Me.Panel1.Controls.Add(Me.txd_ok)
        Me.Panel1.Controls.Add(Me.Label46)
        Me.Panel1.Controls.Add(Me.txc_4)
        Me.Panel1.Controls.Add(Me.txd_4)
        Me.Panel1.Controls.Add(Me.Label45)
        Me.Panel1.Controls.Add(Me.txc_3)
        Me.Panel1.Controls.Add(Me.txd_3)
        Me.Panel1.Controls.Add(Me.Label44)
        Me.Panel1.Controls.Add(Me.txc_2)
        Me.Panel1.Controls.Add(Me.txd_2)
        Me.Panel1.Controls.Add(Me.Label43)
        Me.Panel1.Controls.Add(Me.txd_1)
        Me.Panel1.Controls.Add(Me.Label11)
        Me.Panel1.Location = New System.Drawing.Point(232, 384)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(592, 288)
        Me.Panel1.TabIndex = 141
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(344, 248)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(224, 24)
        Me.Label3.TabIndex = 194
        Me.Label3.Text = "注意：費用は1エレメントあたり"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lb1
        '
        Me.lb1.BackColor = System.Drawing.SystemColors.InactiveCaptionText
        Me.lb1.Location = New System.Drawing.Point(272, 32)
        Me.lb1.Name = "lb1"
        Me.lb1.Size = New System.Drawing.Size(80, 16)
        Me.lb1.TabIndex = 193
        Me.lb1.Text = "平均費用"
        Me.lb1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txave
        '
        Me.txave.Location = New System.Drawing.Point(408, 32)
        Me.txave.Name = "txave"
        Me.txave.ReadOnly = True
        Me.txave.Size = New System.Drawing.Size(104, 19)
        Me.txave.TabIndex = 192
        Me.txave.Text = ""
        Me.txave.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label2.Font = New System.Drawing.Font("MS UI Gothic", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label2.Location = New System.Drawing.Point(24, 16)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(216, 40)
        Me.Label2.TabIndex = 191
        Me.Label2.Text = "補修戦略データ"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txc_ok
        '
        Me.txc_ok.Location = New System.Drawing.Point(376, 104)
        Me.txc_ok.Name = "txc_ok"
        Me.txc_ok.ReadOnly = True
        Me.txc_ok.Size = New System.Drawing.Size(104, 19)
        Me.txc_ok.TabIndex = 183
        Me.txc_ok.Text = ""
        Me.txc_ok.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txd_ok
        '
        Me.txd_ok.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txd_ok.Location = New System.Drawing.Point(152, 104)
        Me.txd_ok.Name = "txd_ok"
        Me.txd_ok.ReadOnly = True
        Me.txd_ok.Size = New System.Drawing.Size(152, 19)
        Me.txd_ok.TabIndex = 177
        Me.txd_ok.Text = ""
        '
        'txc_4
        '
        Me.txc_4.Location = New System.Drawing.Point(376, 136)
        Me.txc_4.Name = "txc_4"
        Me.txc_4.ReadOnly = True
        Me.txc_4.Size = New System.Drawing.Size(104, 19)
        Me.txc_4.TabIndex = 184
        Me.txc_4.Text = ""
        Me.txc_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txd_4
        '
        Me.txd_4.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txd_4.Location = New System.Drawing.Point(152, 136)
        Me.txd_4.Name = "txd_4"
        Me.txd_4.ReadOnly = True
        Me.txd_4.Size = New System.Drawing.Size(152, 19)
        Me.txd_4.TabIndex = 178
        Me.txd_4.Text = ""
        '
        'txc_3
        '
        Me.txc_3.Location = New System.Drawing.Point(376, 168)
        Me.txc_3.Name = "txc_3"
        Me.txc_3.ReadOnly = True
        Me.txc_3.Size = New System.Drawing.Size(104, 19)
        Me.txc_3.TabIndex = 185
        Me.txc_3.Text = ""
        Me.txc_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txd_3
        '
        Me.txd_3.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txd_3.Location = New System.Drawing.Point(152, 168)
        Me.txd_3.Name = "txd_3"
        Me.txd_3.ReadOnly = True
        Me.txd_3.Size = New System.Drawing.Size(152, 19)
        Me.txd_3.TabIndex = 180
        Me.txd_3.Text = ""
        '
        'txc_2
        '
        Me.txc_2.Location = New System.Drawing.Point(376, 200)
        Me.txc_2.Name = "txc_2"
        Me.txc_2.ReadOnly = True
        Me.txc_2.Size = New System.Drawing.Size(104, 19)
        Me.txc_2.TabIndex = 186
        Me.txc_2.Text = ""
        Me.txc_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txd_2
        '
        Me.txd_2.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txd_2.Location = New System.Drawing.Point(152, 200)
        Me.txd_2.Name = "txd_2"
        Me.txd_2.ReadOnly = True
        Me.txd_2.Size = New System.Drawing.Size(152, 19)
        Me.txd_2.TabIndex = 179
        Me.txd_2.Text = ""
        '
        'txd_1
        '
        Me.txd_1.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txd_1.Location = New System.Drawing.Point(152, 232)
        Me.txd_1.Name = "txd_1"
        Me.txd_1.ReadOnly = True
        Me.txd_1.Size = New System.Drawing.Size(152, 19)
        Me.txd_1.TabIndex = 188
        Me.txd_1.Text = ""
        '
        'Db最適
        '
        Me.Db最適.DeleteCommand = Me.OleDbDeleteCommand1
        Me.Db最適.InsertCommand = Me.OleDbInsertCommand1
        Me.Db最適.SelectCommand = Me.OleDbSelectCommand1
        Me.Db最適.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", "最適修繕政策", New System.Data.Common.DataColumnMapping() {New System.Data.Common.DataColumnMapping("ID", "ID"), New System.Data.Common.DataColumnMapping("LCC2", "LCC2"), New System.Data.Common.DataColumnMapping("LCC3", "LCC3"), New System.Data.Common.DataColumnMapping("LCC4", "LCC4"), New System.Data.Common.DataColumnMapping("LCCA2", "LCCA2"), New System.Data.Common.DataColumnMapping("LCCA3", "LCCA3"), New System.Data.Common.DataColumnMapping("LCCA4", "LCCA4"), New System.Data.Common.DataColumnMapping("LCCAOK", "LCCAOK"), New System.Data.Common.DataColumnMapping("LCCOK", "LCCOK"), New System.Data.Common.DataColumnMapping("割引１ID", "割引１ID"), New System.Data.Common.DataColumnMapping("割引１水準", "割引１水準"), New System.Data.Common.DataColumnMapping("割引２ID", "割引２ID"), New System.Data.Common.DataColumnMapping("割引２水準", "割引２水準"), New System.Data.Common.DataColumnMapping("割引２便益", "割引２便益"), New System.Data.Common.DataColumnMapping("割引２費用", "割引２費用"), New System.Data.Common.DataColumnMapping("割引３ID", "割引３ID"), New System.Data.Common.DataColumnMapping("割引３水準", "割引３水準"), New System.Data.Common.DataColumnMapping("割引３費用", "割引３費用"), New System.Data.Common.DataColumnMapping("割引３便益", "割引３便益"), New System.Data.Common.DataColumnMapping("割引４ID", "割引４ID"), New System.Data.Common.DataColumnMapping("割引４水準", "割引４水準"), New System.Data.Common.DataColumnMapping("割引４費用", "割引４費用"), New System.Data.Common.DataColumnMapping("割引４便益", "割引４便益"), New System.Data.Common.DataColumnMapping("割引ＯＫ費用", "割引ＯＫ費用"), New System.Data.Common.DataColumnMapping("割引ＯＫ便益", "割引ＯＫ便益"), New System.Data.Common.DataColumnMapping("割引修費１", "割引修費１"), New System.Data.Common.DataColumnMapping("割引修費２", "割引修費２"), New System.Data.Common.DataColumnMapping("割引修費３", "割引修費３"), New System.Data.Common.DataColumnMapping("割引修費４", "割引修費４"), New System.Data.Common.DataColumnMapping("割引政策１", "割引政策１"), New System.Data.Common.DataColumnMapping("割引政策２", "割引政策２"), New System.Data.Common.DataColumnMapping("割引政策３", "割引政策３"), New System.Data.Common.DataColumnMapping("割引政策４", "割引政策４"), New System.Data.Common.DataColumnMapping("橋梁ID", "橋梁ID"), New System.Data.Common.DataColumnMapping("橋梁名", "橋梁名"), New System.Data.Common.DataColumnMapping("修繕１ID", "修繕１ID"), New System.Data.Common.DataColumnMapping("修繕２ID", "修繕２ID"), New System.Data.Common.DataColumnMapping("修繕３ID", "修繕３ID"), New System.Data.Common.DataColumnMapping("修繕４ID", "修繕４ID"), New System.Data.Common.DataColumnMapping("相対費用２", "相対費用２"), New System.Data.Common.DataColumnMapping("相対費用２D", "相対費用２D"), New System.Data.Common.DataColumnMapping("相対費用３", "相対費用３"), New System.Data.Common.DataColumnMapping("相対費用３D", "相対費用３D"), New System.Data.Common.DataColumnMapping("相対費用４", "相対費用４"), New System.Data.Common.DataColumnMapping("相対費用４D", "相対費用４D"), New System.Data.Common.DataColumnMapping("損傷形態", "損傷形態"), New System.Data.Common.DataColumnMapping("損傷形態コード", "損傷形態コード"), New System.Data.Common.DataColumnMapping("判定方法", "判定方法"), New System.Data.Common.DataColumnMapping("費用便益１", "費用便益１"), New System.Data.Common.DataColumnMapping("費用便益２", "費用便益２"), New System.Data.Common.DataColumnMapping("費用便益３", "費用便益３"), New System.Data.Common.DataColumnMapping("費用便益４", "費用便益４"), New System.Data.Common.DataColumnMapping("部材", "部材"), New System.Data.Common.DataColumnMapping("部材コード", "部材コード"), New System.Data.Common.DataColumnMapping("平均１ID", "平均１ID"), New System.Data.Common.DataColumnMapping("平均１水準", "平均１水準"), New System.Data.Common.DataColumnMapping("平均２ID", "平均２ID"), New System.Data.Common.DataColumnMapping("平均２水準", "平均２水準"), New System.Data.Common.DataColumnMapping("平均２費用", "平均２費用"), New System.Data.Common.DataColumnMapping("平均２便益", "平均２便益"), New System.Data.Common.DataColumnMapping("平均３ID", "平均３ID"), New System.Data.Common.DataColumnMapping("平均３水準", "平均３水準"), New System.Data.Common.DataColumnMapping("平均３費用", "平均３費用"), New System.Data.Common.DataColumnMapping("平均３便益", "平均３便益"), New System.Data.Common.DataColumnMapping("平均４ID", "平均４ID"), New System.Data.Common.DataColumnMapping("平均４水準", "平均４水準"), New System.Data.Common.DataColumnMapping("平均４費用", "平均４費用"), New System.Data.Common.DataColumnMapping("平均４便益", "平均４便益"), New System.Data.Common.DataColumnMapping("平均ＯＫ費用", "平均ＯＫ費用"), New System.Data.Common.DataColumnMapping("平均ＯＫ便益", "平均ＯＫ便益"), New System.Data.Common.DataColumnMapping("平均修費１", "平均修費１"), New System.Data.Common.DataColumnMapping("平均修費２", "平均修費２"), New System.Data.Common.DataColumnMapping("平均修費３", "平均修費３"), New System.Data.Common.DataColumnMapping("平均修費４", "平均修費４"), New System.Data.Common.DataColumnMapping("平均政策１", "平均政策１"), New System.Data.Common.DataColumnMapping("平均政策２", "平均政策２"), New System.Data.Common.DataColumnMapping("平均政策３", "平均政策３"), New System.Data.Common.DataColumnMapping("平均政策４", "平均政策４"), New System.Data.Common.DataColumnMapping("平均費用", "平均費用"), New System.Data.Common.DataColumnMapping("平均費用D", "平均費用D"), New System.Data.Common.DataColumnMapping("平均費用便益", "平均費用便益"), New System.Data.Common.DataColumnMapping("面積", "面積"), New System.Data.Common.DataColumnMapping("予備値１", "予備値１"), New System.Data.Common.DataColumnMapping("劣化過程参照ID", "劣化過程参照ID")})})
        Me.Db最適.UpdateCommand = Me.OleDbUpdateCommand1
        '
        'OleDbDeleteCommand1
        '
        Me.OleDbDeleteCommand1.CommandText = "DELETE FROM 最適修繕政策 WHERE (ID = ?) AND (LCC2 = ? OR ? IS NULL AND LCC2 IS NULL) AND" & _
        " (LCC3 = ? OR ? IS NULL AND LCC3 IS NULL) AND (LCC4 = ? OR ? IS NULL AND LCC4 IS NU" & _
        "LL) AND (LCCA2 = ? OR ? IS NULL AND LCCA2 IS NULL) AND (LCCA3 = ? OR ? IS NULL AND" & _
        " LCCA3 IS NULL) AND (LCCA4 = ? OR ? IS NULL AND LCCA4 IS NULL) AND (LCCAOK = ? OR " & _
        "? IS NULL AND LCCAOK IS NULL) AND (LCCOK = ? OR ? IS NULL AND LCCOK IS NULL) AND (" & _
        "予備値１ = ? OR ? IS NULL AND 予備値１ IS NULL) AND (修繕１ID = ? OR ? IS NULL AND 修繕１ID" & _
        " IS NULL) AND (修繕２ID = ? OR ? IS NULL AND 修繕２ID IS NULL) AND (修繕３ID = ? OR ? IS NU" & _
        "LL AND 修繕３ID IS NULL) AND (修繕４ID = ? OR ? IS NULL AND 修繕４ID IS NULL) AND (判定方法" & _
        " = ? OR ? IS NULL AND 判定方法 IS NULL) AND (割引修費１ = ? OR ? IS NULL AND 割引修費１ IS NU" & _
        "LL) AND (割引修費２ = ? OR ? IS NULL AND 割引修費２ IS NULL) AND (割引修費３ = ? OR ? IS NUL" & _
        "L AND 割引修費３ IS NULL) AND (割引修費４ = ? OR ? IS NULL AND 割引修費４ IS NULL) AND (割引政策" & _
        "１ = ? OR ? IS NULL AND 割引政策１ IS NULL) AND (割引政策２ = ? OR ? IS NULL AND 割引政策２ " & _
        "IS NULL) AND (割引政策３ = ? OR ? IS NULL AND 割引政策３ IS NULL) AND (割引政策４ = ? OR ? IS" & _
        " NULL AND 割引政策４ IS NULL) AND (割引１ID = ? OR ? IS NULL AND 割引１ID IS NULL) AND (割引１" & _
        "水準 = ? OR ? IS NULL AND 割引１水準 IS NULL) AND (割引２ID = ? OR ? IS NULL AND 割引２ID IS NU" & _
        "LL) AND (割引２便益 = ? OR ? IS NULL AND 割引２便益 IS NULL) AND (割引２水準 = ? OR ? IS NULL" & _
        " AND 割引２水準 IS NULL) AND (割引２費用 = ? OR ? IS NULL AND 割引２費用 IS NULL) AND (割引３I" & _
        "D = ? OR ? IS NULL AND 割引３ID IS NULL) AND (割引３便益 = ? OR ? IS NULL AND 割引３便益 IS NU" & _
        "LL) AND (割引３水準 = ? OR ? IS NULL AND 割引３水準 IS NULL) AND (割引３費用 = ? OR ? IS NULL" & _
        " AND 割引３費用 IS NULL) AND (割引４ID = ? OR ? IS NULL AND 割引４ID IS NULL) AND (割引４便益 " & _
        "= ? OR ? IS NULL AND 割引４便益 IS NULL) AND (割引４水準 = ? OR ? IS NULL AND 割引４水準 IS NU" & _
        "LL) AND (割引４費用 = ? OR ? IS NULL AND 割引４費用 IS NULL) AND (割引ＯＫ便益 = ? OR ? IS NU" & _
        "LL AND 割引ＯＫ便益 IS NULL) AND (割引ＯＫ費用 = ? OR ? IS NULL AND 割引ＯＫ費用 IS NULL) AND " & _
        "(劣化過程参照ID = ? OR ? IS NULL AND 劣化過程参照ID IS NULL) AND (平均修費１ = ? OR ? IS NULL" & _
        " AND 平均修費１ IS NULL) AND (平均修費２ = ? OR ? IS NULL AND 平均修費２ IS NULL) AND (平均修費" & _
        "３ = ? OR ? IS NULL AND 平均修費３ IS NULL) AND (平均修費４ = ? OR ? IS NULL AND 平均修費４ IS " & _
        "NULL) AND (平均政策１ = ? OR ? IS NULL AND 平均政策１ IS NULL) AND (平均政策２ = ? OR ? IS NULL" & _
        " AND 平均政策２ IS NULL) AND (平均政策３ = ? OR ? IS NULL AND 平均政策３ IS NULL) AND (平均政" & _
        "策４ = ? OR ? IS NULL AND 平均政策４ IS NULL) AND (平均費用 = ? OR ? IS NULL AND 平均費用 IS N" & _
        "ULL) AND (平均費用D = ? OR ? IS NULL AND 平均費用D IS NULL) AND (平均費用便益 = ? OR ? IS NULL" & _
        " AND 平均費用便益 IS NULL) AND (平均１ID = ? OR ? IS NULL AND 平均１ID IS NULL) AND (平均１水準" & _
        " = ? OR ? IS NULL AND 平均１水準 IS NULL) AND (平均２ID = ? OR ? IS NULL AND 平均２ID IS NULL) " & _
        "AND (平均２便益 = ? OR ? IS NULL AND 平均２便益 IS NULL) AND (平均２水準 = ? OR ? IS NULL AND 平" & _
        "均２水準 IS NULL) AND (平均２費用 = ? OR ? IS NULL AND 平均２費用 IS NULL) AND (平均３ID = ? " & _
        "OR ? IS NULL AND 平均３ID IS NULL) AND (平均３便益 = ? OR ? IS NULL AND 平均３便益 IS NULL) A" & _
        "ND (平均３水準 = ? OR ? IS NULL AND 平均３水準 IS NULL) AND (平均３費用 = ? OR ? IS NULL AND 平" & _
        "均３費用 IS NULL) AND (平均４ID = ? OR ? IS NULL AND 平均４ID IS NULL) AND (平均４便益 = ? OR " & _
        "? IS NULL AND 平均４便益 IS NULL) AND (平均４水準 = ? OR ? IS NULL AND 平均４水準 IS NULL) AND" & _
        " (平均４費用 = ? OR ? IS NULL AND 平均４費用 IS NULL) AND (平均ＯＫ便益 = ? OR ? IS NULL AND 平" & _
        "均ＯＫ便益 IS NULL) AND (平均ＯＫ費用 = ? OR ? IS NULL AND 平均ＯＫ費用 IS NULL) AND (損傷形態" & _
        " = ? OR ? IS NULL AND 損傷形態 IS NULL) AND ([損傷形態コード] = ? OR ? IS NULL AND [損傷形態コ" & _
        "ード] IS NULL) AND (橋梁ID = ? OR ? IS NULL AND 橋梁ID IS NULL) AND (橋梁名 = ? OR ? IS NULL A" & _
        "ND 橋梁名 IS NULL) AND (相対費用２ = ? OR ? IS NULL AND 相対費用２ IS NULL) AND (相対費用２D = ?" & _
        " OR ? IS NULL AND 相対費用２D IS NULL) AND (相対費用３ = ? OR ? IS NULL AND 相対費用３ IS NULL)" & _
        " AND (相対費用３D = ? OR ? IS NULL AND 相対費用３D IS NULL) AND (相対費用４ = ? OR ? IS NULL AN" & _
        "D 相対費用４ IS NULL) AND (相対費用４D = ? OR ? IS NULL AND 相対費用４D IS NULL) AND (費用便益" & _
        "１ = ? OR ? IS NULL AND 費用便益１ IS NULL) AND (費用便益２ = ? OR ? IS NULL AND 費用便益２ IS" & _
        " NULL) AND (費用便益３ = ? OR ? IS NULL AND 費用便益３ IS NULL) AND (費用便益４ = ? OR ? IS NU" & _
        "LL AND 費用便益４ IS NULL) AND (部材 = ? OR ? IS NULL AND 部材 IS NULL) AND ([部材コード] = ? " & _
        "OR ? IS NULL AND [部材コード] IS NULL) AND (面積 = ? OR ? IS NULL AND 面積 IS NULL)"
        Me.OleDbDeleteCommand1.Connection = Me.Dc最適
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_ID", System.Data.OleDb.OleDbType.Double, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ID", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_LCC2", System.Data.OleDb.OleDbType.Double, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "LCC2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_LCC21", System.Data.OleDb.OleDbType.Double, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "LCC2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_LCC3", System.Data.OleDb.OleDbType.Double, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "LCC3", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_LCC31", System.Data.OleDb.OleDbType.Double, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "LCC3", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_LCC4", System.Data.OleDb.OleDbType.Double, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "LCC4", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_LCC41", System.Data.OleDb.OleDbType.Double, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "LCC4", System.Data.DataRowVersion.Original, Nothing))
        Call InitializeComponentPart2()
        Call InitializeComponentPart3()
        Call InitializeComponentPart4()
        Call InitializeComponentPart5()
        Call InitializeComponentPart6()
        Call InitializeComponentPart7()
    End Sub
    Private Sub InitializeComponentPart2()
        '
        'Dc最適
        '
        Me.Dc最適.ConnectionString = "Provider = Microsoft.Jet.OLEDB.4.0;Data Source =C:\Program Files\BMS_1\data_source\dbams-o.mdb"
    End Sub
End Class
