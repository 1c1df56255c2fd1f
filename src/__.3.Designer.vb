Partial Class 点検
    Inherits System.Windows.Forms.Form

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.DataGrid1 = New System.Windows.Forms.DataGrid
        Me.DataGridTableStyle1 = New System.Windows.Forms.DataGridTableStyle
        Me.DataGridTextBoxColumn1 = New System.Windows.Forms.DataGridTextBoxColumn
        Me.DataGridTextBoxColumn3 = New System.Windows.Forms.DataGridTextBoxColumn
        Me.DataGridTextBoxColumn6 = New System.Windows.Forms.DataGridTextBoxColumn
        Me.DataGridTextBoxColumn4 = New System.Windows.Forms.DataGridTextBoxColumn
        Me.DataGridTextBoxColumn2 = New System.Windows.Forms.DataGridTextBoxColumn
        Me.DataGridTextBoxColumn5 = New System.Windows.Forms.DataGridTextBoxColumn
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.bt終了 = New System.Windows.Forms.Button
        Me.btマニュアル = New System.Windows.Forms.Button
        Me.bt集計 = New System.Windows.Forms.Button
        Me.bt開始 = New System.Windows.Forms.Button
        Me.cb_br = New System.Windows.Forms.ComboBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.bt抽出 = New System.Windows.Forms.Button
        Me.gb抽出 = New System.Windows.Forms.GroupBox
        Me.cb部材 = New System.Windows.Forms.ComboBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.rb集計 = New System.Windows.Forms.RadioButton
        Me.rbMICHI = New System.Windows.Forms.RadioButton
        Me.gb備考 = New System.Windows.Forms.GroupBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.TabPage1 = New System.Windows.Forms.TabPage
        Me.lbコ床t = New System.Windows.Forms.Label
        Me.Label11 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.t_1_3_4 = New System.Windows.Forms.TextBox
        Me.t_1_3_3 = New System.Windows.Forms.TextBox
        Me.t_1_3_2 = New System.Windows.Forms.TextBox
        Me.t_1_3_1 = New System.Windows.Forms.TextBox
        Me.t_1_2_4 = New System.Windows.Forms.TextBox
        Me.t_1_2_3 = New System.Windows.Forms.TextBox
        Me.t_1_2_2 = New System.Windows.Forms.TextBox
        Me.t_1_2_1 = New System.Windows.Forms.TextBox
        Me.Label10 = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.t_1_1_4 = New System.Windows.Forms.TextBox
        Me.t_1_1_3 = New System.Windows.Forms.TextBox
        Me.t_1_1_2 = New System.Windows.Forms.TextBox
        Me.t_1_1_1 = New System.Windows.Forms.TextBox
        Me.Label6 = New System.Windows.Forms.Label
        Me.tb集計 = New System.Windows.Forms.TabControl
        Me.TabPage2 = New System.Windows.Forms.TabPage
        Me.t_3_2_4 = New System.Windows.Forms.TextBox
        Me.t_3_2_3 = New System.Windows.Forms.TextBox
        Me.t_3_2_2 = New System.Windows.Forms.TextBox
        Me.t_3_2_1 = New System.Windows.Forms.TextBox
        Me.t_3_1_4 = New System.Windows.Forms.TextBox
        Me.t_3_1_3 = New System.Windows.Forms.TextBox
        Me.t_3_1_2 = New System.Windows.Forms.TextBox
        Me.t_3_1_1 = New System.Windows.Forms.TextBox
        Me.lbコ下t = New System.Windows.Forms.Label
        Me.Label15 = New System.Windows.Forms.Label
        Me.Label18 = New System.Windows.Forms.Label
        Me.Label19 = New System.Windows.Forms.Label
        Me.Label20 = New System.Windows.Forms.Label
        Me.Label21 = New System.Windows.Forms.Label
        Me.Label22 = New System.Windows.Forms.Label
        Me.Label27 = New System.Windows.Forms.Label
        Me.TabPage6 = New System.Windows.Forms.TabPage
        Me.t_2_2_4 = New System.Windows.Forms.TextBox
        Me.t_2_2_3 = New System.Windows.Forms.TextBox
        Me.t_2_2_2 = New System.Windows.Forms.TextBox
        Me.t_2_2_1 = New System.Windows.Forms.TextBox
        Me.t_2_1_4 = New System.Windows.Forms.TextBox
        Me.t_2_1_3 = New System.Windows.Forms.TextBox
        Me.t_2_1_2 = New System.Windows.Forms.TextBox
        Me.t_2_1_1 = New System.Windows.Forms.TextBox
        Me.lbコ桁t = New System.Windows.Forms.Label
        Me.Label13 = New System.Windows.Forms.Label
        Me.Label14 = New System.Windows.Forms.Label
        Me.Label16 = New System.Windows.Forms.Label
        Me.Label17 = New System.Windows.Forms.Label
        Me.Label23 = New System.Windows.Forms.Label
        Me.Label24 = New System.Windows.Forms.Label
        Me.Label25 = New System.Windows.Forms.Label
        Me.TabPage3 = New System.Windows.Forms.TabPage
        Me.t_4_3_4 = New System.Windows.Forms.TextBox
        Me.t_4_3_3 = New System.Windows.Forms.TextBox
        Me.t_4_3_2 = New System.Windows.Forms.TextBox
        Me.t_4_3_1 = New System.Windows.Forms.TextBox
        Me.t_4_2_4 = New System.Windows.Forms.TextBox
        Me.t_4_2_3 = New System.Windows.Forms.TextBox
        Me.t_4_2_2 = New System.Windows.Forms.TextBox
        Me.t_4_2_1 = New System.Windows.Forms.TextBox
        Me.t_4_1_4 = New System.Windows.Forms.TextBox
        Me.t_4_1_3 = New System.Windows.Forms.TextBox
        Me.t_4_1_2 = New System.Windows.Forms.TextBox
        Me.t_4_1_1 = New System.Windows.Forms.TextBox
        Me.lb鋼桁t = New System.Windows.Forms.Label
        Me.Label26 = New System.Windows.Forms.Label
        Me.Label28 = New System.Windows.Forms.Label
        Me.Label29 = New System.Windows.Forms.Label
        Me.Label30 = New System.Windows.Forms.Label
        Me.Label31 = New System.Windows.Forms.Label
        Me.Label32 = New System.Windows.Forms.Label
        Me.Label33 = New System.Windows.Forms.Label
        Me.Label34 = New System.Windows.Forms.Label
        Me.TabPage4 = New System.Windows.Forms.TabPage
        Me.t_5_1_4 = New System.Windows.Forms.TextBox
        Me.t_5_1_3 = New System.Windows.Forms.TextBox
        Me.t_5_1_2 = New System.Windows.Forms.TextBox
        Me.t_5_1_1 = New System.Windows.Forms.TextBox
        Me.lb支承t = New System.Windows.Forms.Label
        Me.Label35 = New System.Windows.Forms.Label
        Me.Label37 = New System.Windows.Forms.Label
        Me.Label38 = New System.Windows.Forms.Label
        Me.Label39 = New System.Windows.Forms.Label
        Me.Label40 = New System.Windows.Forms.Label
        Me.Label41 = New System.Windows.Forms.Label
        Me.tb分布 = New System.Windows.Forms.TabPage
        Me.ch分布 = New AxMSChart20Lib.AxMSChart
        Me.gp11 = New System.Windows.Forms.GroupBox
        Me.bt表示 = New System.Windows.Forms.Button
        Me.cb要因 = New System.Windows.Forms.ComboBox
        Me.Label42 = New System.Windows.Forms.Label
        Me.cb部材タブ = New System.Windows.Forms.ComboBox
        Me.Label36 = New System.Windows.Forms.Label
        Me.TabPage5 = New System.Windows.Forms.TabPage
        Me.tx7_7 = New System.Windows.Forms.TextBox
        Me.Label49 = New System.Windows.Forms.Label
        Me.tx7_6 = New System.Windows.Forms.TextBox
        Me.Label48 = New System.Windows.Forms.Label
        Me.tx7_1 = New System.Windows.Forms.TextBox
        Me.Label46 = New System.Windows.Forms.Label
        Me.tx7_5 = New System.Windows.Forms.TextBox
        Me.tx7_4 = New System.Windows.Forms.TextBox
        Me.Label44 = New System.Windows.Forms.Label
        Me.Label45 = New System.Windows.Forms.Label
        Me.tx7_3 = New System.Windows.Forms.TextBox
        Me.tx7_2 = New System.Windows.Forms.TextBox
        Me.Label12 = New System.Windows.Forms.Label
        Me.Label43 = New System.Windows.Forms.Label
        Me.Label47 = New System.Windows.Forms.Label
        Me.lb橋梁名 = New System.Windows.Forms.Label
        Me.Db2E031 = New System.Data.OleDb.OleDbDataAdapter
        Me.OleDbInsertCommand2 = New System.Data.OleDb.OleDbCommand
        Me.Dc2E031 = New System.Data.OleDb.OleDbConnection
        Me.OleDbSelectCommand2 = New System.Data.OleDb.OleDbCommand
        Me.Db2グルーピング = New System.Data.OleDb.OleDbDataAdapter
        Me.OleDbDeleteCommand1 = New System.Data.OleDb.OleDbCommand
        Me.Dc2グルーピング = New System.Data.OleDb.OleDbConnection
        Me.OleDbInsertCommand1 = New System.Data.OleDb.OleDbCommand
        Me.OleDbSelectCommand1 = New System.Data.OleDb.OleDbCommand
        Me.OleDbUpdateCommand1 = New System.Data.OleDb.OleDbCommand
        Me.Db2E011 = New System.Data.OleDb.OleDbDataAdapter
        Me.OleDbInsertCommand3 = New System.Data.OleDb.OleDbCommand
        Me.OleDbSelectCommand3 = New System.Data.OleDb.OleDbCommand
        Me.Db2D015 = New System.Data.OleDb.OleDbDataAdapter
        Me.OleDbDeleteCommand2 = New System.Data.OleDb.OleDbCommand
        Me.Dc2D015 = New System.Data.OleDb.OleDbConnection
        Me.OleDbInsertCommand4 = New System.Data.OleDb.OleDbCommand
        Me.OleDbSelectCommand4 = New System.Data.OleDb.OleDbCommand
        Me.OleDbUpdateCommand2 = New System.Data.OleDb.OleDbCommand
        Me.Db2D016 = New System.Data.OleDb.OleDbDataAdapter
        Me.OleDbDeleteCommand3 = New System.Data.OleDb.OleDbCommand
        Me.OleDbInsertCommand5 = New System.Data.OleDb.OleDbCommand
        Me.OleDbSelectCommand5 = New System.Data.OleDb.OleDbCommand
        Me.OleDbUpdateCommand3 = New System.Data.OleDb.OleDbCommand
        Me.Db2D010 = New System.Data.OleDb.OleDbDataAdapter
        Me.OleDbDeleteCommand4 = New System.Data.OleDb.OleDbCommand
        Me.OleDbInsertCommand6 = New System.Data.OleDb.OleDbCommand
        Me.OleDbSelectCommand6 = New System.Data.OleDb.OleDbCommand
        Me.OleDbUpdateCommand4 = New System.Data.OleDb.OleDbCommand
        Me.Db2数量 = New System.Data.OleDb.OleDbDataAdapter
        Me.OleDbDeleteCommand5 = New System.Data.OleDb.OleDbCommand
        Me.OleDbInsertCommand7 = New System.Data.OleDb.OleDbCommand
        Me.OleDbSelectCommand7 = New System.Data.OleDb.OleDbCommand
        Me.OleDbUpdateCommand5 = New System.Data.OleDb.OleDbCommand
        CType(Me.DataGrid1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox3.SuspendLayout()
        Me.gb抽出.SuspendLayout()
        Me.gb備考.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.tb集計.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        Me.TabPage6.SuspendLayout()
        Me.TabPage3.SuspendLayout()
        Me.TabPage4.SuspendLayout()
        Me.tb分布.SuspendLayout()
        CType(Me.ch分布, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gp11.SuspendLayout()
        Me.TabPage5.SuspendLayout()
        Me.SuspendLayout()
        '
        'DataGrid1
        '
        Me.DataGrid1.DataMember = ""
        Me.DataGrid1.HeaderForeColor = System.Drawing.SystemColors.ControlText
        Me.DataGrid1.Location = New System.Drawing.Point(184, 304)
        Me.DataGrid1.Name = "DataGrid1"
        Me.DataGrid1.Size = New System.Drawing.Size(584, 296)
        Me.DataGrid1.TabIndex = 0
        Me.DataGrid1.TableStyles.AddRange(New System.Windows.Forms.DataGridTableStyle() {Me.DataGridTableStyle1})
        '
        'DataGridTableStyle1
        '
        Me.DataGridTableStyle1.DataGrid = Me.DataGrid1
        Me.DataGridTableStyle1.GridColumnStyles.AddRange(New System.Windows.Forms.DataGridColumnStyle() {Me.DataGridTextBoxColumn1, Me.DataGridTextBoxColumn3, Me.DataGridTextBoxColumn6, Me.DataGridTextBoxColumn4, Me.DataGridTextBoxColumn2, Me.DataGridTextBoxColumn5})
        Me.DataGridTableStyle1.HeaderForeColor = System.Drawing.SystemColors.ControlText
        Me.DataGridTableStyle1.MappingName = "E031橋梁部材損傷"
        Me.DataGridTableStyle1.ReadOnly = True
        '
        'DataGridTextBoxColumn1
        '
        Me.DataGridTextBoxColumn1.Format = ""
        Me.DataGridTextBoxColumn1.FormatInfo = Nothing
        Me.DataGridTextBoxColumn1.HeaderText = "橋梁名"
        Me.DataGridTextBoxColumn1.MappingName = "橋梁名称"
        Me.DataGridTextBoxColumn1.Width = 150
        '
        'DataGridTextBoxColumn3
        '
        Me.DataGridTextBoxColumn3.Format = ""
        Me.DataGridTextBoxColumn3.FormatInfo = Nothing
        Me.DataGridTextBoxColumn3.HeaderText = "部材Ｃ"
        Me.DataGridTextBoxColumn3.MappingName = "部材区分Ｃ"
        Me.DataGridTextBoxColumn3.Width = 50
        '
        'DataGridTextBoxColumn6
        '
        Me.DataGridTextBoxColumn6.Format = ""
        Me.DataGridTextBoxColumn6.FormatInfo = Nothing
        Me.DataGridTextBoxColumn6.HeaderText = "径間番号"
        Me.DataGridTextBoxColumn6.MappingName = "径間番号"
        Me.DataGridTextBoxColumn6.Width = 75
        '
        'DataGridTextBoxColumn4
        '
        Me.DataGridTextBoxColumn4.Format = ""
        Me.DataGridTextBoxColumn4.FormatInfo = Nothing
        Me.DataGridTextBoxColumn4.HeaderText = "損傷種類Ｃ"
        Me.DataGridTextBoxColumn4.MappingName = "損傷種類Ｃ"
        Me.DataGridTextBoxColumn4.Width = 50
        '
        'DataGridTextBoxColumn2
        '
        Me.DataGridTextBoxColumn2.Format = ""
        Me.DataGridTextBoxColumn2.FormatInfo = Nothing
        Me.DataGridTextBoxColumn2.HeaderText = "損傷度"
        Me.DataGridTextBoxColumn2.MappingName = "損傷度"
        Me.DataGridTextBoxColumn2.Width = 50
        '
        'DataGridTextBoxColumn5
        '
        Me.DataGridTextBoxColumn5.Format = ""
        Me.DataGridTextBoxColumn5.FormatInfo = Nothing
        Me.DataGridTextBoxColumn5.HeaderText = "部材・大分類"
        Me.DataGridTextBoxColumn5.MappingName = "大分類"
        Me.DataGridTextBoxColumn5.Width = 140
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.bt終了)
        Me.GroupBox3.Controls.Add(Me.btマニュアル)
        Me.GroupBox3.Controls.Add(Me.bt集計)
        Me.GroupBox3.Controls.Add(Me.bt開始)
        Me.GroupBox3.Location = New System.Drawing.Point(184, 24)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(520, 72)
        Me.GroupBox3.TabIndex = 3
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "【諸機能】"
        '
        'bt終了
        '
        Me.bt終了.Location = New System.Drawing.Point(400, 32)
        Me.bt終了.Name = "bt終了"
        Me.bt終了.Size = New System.Drawing.Size(104, 23)
        Me.bt終了.TabIndex = 149
        Me.bt終了.Text = "終了"
        '
        'btマニュアル
        '
        Me.btマニュアル.Location = New System.Drawing.Point(272, 32)
        Me.btマニュアル.Name = "btマニュアル"
        Me.btマニュアル.Size = New System.Drawing.Size(104, 23)
        Me.btマニュアル.TabIndex = 148
        Me.btマニュアル.Text = "手動更新"
        '
        'bt集計
        '
        Me.bt集計.Location = New System.Drawing.Point(144, 32)
        Me.bt集計.Name = "bt集計"
        Me.bt集計.Size = New System.Drawing.Size(104, 23)
        Me.bt集計.TabIndex = 147
        Me.bt集計.Text = "MICHIから更新"
        '
        'bt開始
        '
        Me.bt開始.Location = New System.Drawing.Point(16, 32)
        Me.bt開始.Name = "bt開始"
        Me.bt開始.Size = New System.Drawing.Size(104, 23)
        Me.bt開始.TabIndex = 2
        Me.bt開始.Text = "開始"
        '
        'cb_br
        '
        Me.cb_br.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cb_br.ItemHeight = 12
        Me.cb_br.Location = New System.Drawing.Point(120, 64)
        Me.cb_br.Name = "cb_br"
        Me.cb_br.Size = New System.Drawing.Size(160, 20)
        Me.cb_br.TabIndex = 146
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(40, 64)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(56, 20)
        Me.Label1.TabIndex = 145
        Me.Label1.Text = "橋梁名"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'bt抽出
        '
        Me.bt抽出.Location = New System.Drawing.Point(248, 104)
        Me.bt抽出.Name = "bt抽出"
        Me.bt抽出.Size = New System.Drawing.Size(104, 23)
        Me.bt抽出.TabIndex = 0
        Me.bt抽出.Text = "抽出"
        '
        'gb抽出
        '
        Me.gb抽出.Controls.Add(Me.cb部材)
        Me.gb抽出.Controls.Add(Me.Label2)
        Me.gb抽出.Controls.Add(Me.rb集計)
        Me.gb抽出.Controls.Add(Me.rbMICHI)
        Me.gb抽出.Controls.Add(Me.cb_br)
        Me.gb抽出.Controls.Add(Me.Label1)
        Me.gb抽出.Controls.Add(Me.bt抽出)
        Me.gb抽出.Location = New System.Drawing.Point(184, 104)
        Me.gb抽出.Name = "gb抽出"
        Me.gb抽出.Size = New System.Drawing.Size(584, 144)
        Me.gb抽出.TabIndex = 147
        Me.gb抽出.TabStop = False
        Me.gb抽出.Text = "抽出"
        '
        'cb部材
        '
        Me.cb部材.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cb部材.ItemHeight = 12
        Me.cb部材.Location = New System.Drawing.Point(400, 64)
        Me.cb部材.Name = "cb部材"
        Me.cb部材.Size = New System.Drawing.Size(160, 20)
        Me.cb部材.TabIndex = 148
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(320, 64)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(56, 20)
        Me.Label2.TabIndex = 147
        Me.Label2.Text = "部材"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'rb集計
        '
        Me.rb集計.Location = New System.Drawing.Point(160, 24)
        Me.rb集計.Name = "rb集計"
        Me.rb集計.TabIndex = 1
        Me.rb集計.Text = "集計表"
        '
        'rbMICHI
        '
        Me.rbMICHI.Checked = True
        Me.rbMICHI.Location = New System.Drawing.Point(40, 24)
        Me.rbMICHI.Name = "rbMICHI"
        Me.rbMICHI.Size = New System.Drawing.Size(88, 24)
        Me.rbMICHI.TabIndex = 0
        Me.rbMICHI.TabStop = True
        Me.rbMICHI.Text = "MICHI"
        '
        'gb備考
        '
        Me.gb備考.Controls.Add(Me.Label3)
        Me.gb備考.Location = New System.Drawing.Point(184, 608)
        Me.gb備考.Name = "gb備考"
        Me.gb備考.Size = New System.Drawing.Size(584, 56)
        Me.gb備考.TabIndex = 149
        Me.gb備考.TabStop = False
        Me.gb備考.Text = "備考"
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(24, 24)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(520, 24)
        Me.Label3.TabIndex = 0
        Me.Label3.Text = "損傷度：　１→Ⅰ　２→Ⅱ　３→Ⅲ　４→Ⅳ　"
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.lbコ床t)
        Me.TabPage1.Controls.Add(Me.Label11)
        Me.TabPage1.Controls.Add(Me.Label5)
        Me.TabPage1.Controls.Add(Me.Label4)
        Me.TabPage1.Controls.Add(Me.t_1_3_4)
        Me.TabPage1.Controls.Add(Me.t_1_3_3)
        Me.TabPage1.Controls.Add(Me.t_1_3_2)
        Me.TabPage1.Controls.Add(Me.t_1_3_1)
        Me.TabPage1.Controls.Add(Me.t_1_2_4)
        Me.TabPage1.Controls.Add(Me.t_1_2_3)
        Me.TabPage1.Controls.Add(Me.t_1_2_2)
        Me.TabPage1.Controls.Add(Me.t_1_2_1)
        Me.TabPage1.Controls.Add(Me.Label10)
        Me.TabPage1.Controls.Add(Me.Label9)
        Me.TabPage1.Controls.Add(Me.Label8)
        Me.TabPage1.Controls.Add(Me.Label7)
        Me.TabPage1.Controls.Add(Me.t_1_1_4)
        Me.TabPage1.Controls.Add(Me.t_1_1_3)
        Me.TabPage1.Controls.Add(Me.t_1_1_2)
        Me.TabPage1.Controls.Add(Me.t_1_1_1)
        Me.TabPage1.Controls.Add(Me.Label6)
        Me.TabPage1.Location = New System.Drawing.Point(4, 21)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Size = New System.Drawing.Size(576, 247)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "コンクリート床版"
        '
        'lbコ床t
        '
        Me.lbコ床t.Font = New System.Drawing.Font("MS UI Gothic", 21.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbコ床t.Location = New System.Drawing.Point(296, 192)
        Me.lbコ床t.Name = "lbコ床t"
        Me.lbコ床t.Size = New System.Drawing.Size(112, 48)
        Me.lbコ床t.TabIndex = 71
        Me.lbコ床t.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label11
        '
        Me.Label11.Font = New System.Drawing.Font("MS UI Gothic", 21.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label11.Location = New System.Drawing.Point(184, 192)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(112, 48)
        Me.Label11.TabIndex = 70
        Me.Label11.Text = "総数"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label5
        '
        Me.Label5.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label5.Location = New System.Drawing.Point(56, 152)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(112, 19)
        Me.Label5.TabIndex = 69
        Me.Label5.Text = "剥離・鉄筋露出"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label4
        '
        Me.Label4.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label4.Location = New System.Drawing.Point(56, 120)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(112, 19)
        Me.Label4.TabIndex = 68
        Me.Label4.Text = "遊離石灰"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        't_1_3_4
        '
        Me.t_1_3_4.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.t_1_3_4.Location = New System.Drawing.Point(472, 152)
        Me.t_1_3_4.Name = "t_1_3_4"
        Me.t_1_3_4.ReadOnly = True
        Me.t_1_3_4.Size = New System.Drawing.Size(40, 19)
        Me.t_1_3_4.TabIndex = 67
        Me.t_1_3_4.Text = ""
        Me.t_1_3_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        't_1_3_3
        '
        Me.t_1_3_3.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.t_1_3_3.Location = New System.Drawing.Point(384, 152)
        Me.t_1_3_3.Name = "t_1_3_3"
        Me.t_1_3_3.ReadOnly = True
        Me.t_1_3_3.Size = New System.Drawing.Size(40, 19)
        Me.t_1_3_3.TabIndex = 66
        Me.t_1_3_3.Text = ""
        Me.t_1_3_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        't_1_3_2
        '
        Me.t_1_3_2.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.t_1_3_2.Location = New System.Drawing.Point(296, 152)
        Me.t_1_3_2.Name = "t_1_3_2"
        Me.t_1_3_2.ReadOnly = True
        Me.t_1_3_2.Size = New System.Drawing.Size(40, 19)
        Me.t_1_3_2.TabIndex = 65
        Me.t_1_3_2.Text = ""
        Me.t_1_3_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        't_1_3_1
        '
        Me.t_1_3_1.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.t_1_3_1.Location = New System.Drawing.Point(208, 152)
        Me.t_1_3_1.Name = "t_1_3_1"
        Me.t_1_3_1.ReadOnly = True
        Me.t_1_3_1.Size = New System.Drawing.Size(40, 19)
        Me.t_1_3_1.TabIndex = 64
        Me.t_1_3_1.Text = ""
        Me.t_1_3_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        't_1_2_4
        '
        Me.t_1_2_4.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.t_1_2_4.Location = New System.Drawing.Point(472, 120)
        Me.t_1_2_4.Name = "t_1_2_4"
        Me.t_1_2_4.ReadOnly = True
        Me.t_1_2_4.Size = New System.Drawing.Size(40, 19)
        Me.t_1_2_4.TabIndex = 63
        Me.t_1_2_4.Text = ""
        Me.t_1_2_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        't_1_2_3
        '
        Me.t_1_2_3.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.t_1_2_3.Location = New System.Drawing.Point(384, 120)
        Me.t_1_2_3.Name = "t_1_2_3"
        Me.t_1_2_3.ReadOnly = True
        Me.t_1_2_3.Size = New System.Drawing.Size(40, 19)
        Me.t_1_2_3.TabIndex = 62
        Me.t_1_2_3.Text = ""
        Me.t_1_2_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        't_1_2_2
        '
        Me.t_1_2_2.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.t_1_2_2.Location = New System.Drawing.Point(296, 120)
        Me.t_1_2_2.Name = "t_1_2_2"
        Me.t_1_2_2.ReadOnly = True
        Me.t_1_2_2.Size = New System.Drawing.Size(40, 19)
        Me.t_1_2_2.TabIndex = 61
        Me.t_1_2_2.Text = ""
        Me.t_1_2_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        't_1_2_1
        '
        Me.t_1_2_1.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.t_1_2_1.Location = New System.Drawing.Point(208, 120)
        Me.t_1_2_1.Name = "t_1_2_1"
        Me.t_1_2_1.ReadOnly = True
        Me.t_1_2_1.Size = New System.Drawing.Size(40, 19)
        Me.t_1_2_1.TabIndex = 60
        Me.t_1_2_1.Text = ""
        Me.t_1_2_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label10
        '
        Me.Label10.BackColor = System.Drawing.Color.Bisque
        Me.Label10.Location = New System.Drawing.Point(472, 48)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(40, 19)
        Me.Label10.TabIndex = 52
        Me.Label10.Text = "１"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label9
        '
        Me.Label9.BackColor = System.Drawing.Color.Bisque
        Me.Label9.Location = New System.Drawing.Point(384, 48)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(40, 19)
        Me.Label9.TabIndex = 51
        Me.Label9.Text = "２"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label8
        '
        Me.Label8.BackColor = System.Drawing.Color.Bisque
        Me.Label8.Location = New System.Drawing.Point(296, 48)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(40, 19)
        Me.Label8.TabIndex = 50
        Me.Label8.Text = "３"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label7
        '
        Me.Label7.BackColor = System.Drawing.Color.Bisque
        Me.Label7.Location = New System.Drawing.Point(208, 48)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(40, 19)
        Me.Label7.TabIndex = 49
        Me.Label7.Text = "４"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        't_1_1_4
        '
        Me.t_1_1_4.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.t_1_1_4.Location = New System.Drawing.Point(472, 88)
        Me.t_1_1_4.Name = "t_1_1_4"
        Me.t_1_1_4.ReadOnly = True
        Me.t_1_1_4.Size = New System.Drawing.Size(40, 19)
        Me.t_1_1_4.TabIndex = 37
        Me.t_1_1_4.Text = ""
        Me.t_1_1_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        't_1_1_3
        '
        Me.t_1_1_3.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.t_1_1_3.Location = New System.Drawing.Point(384, 88)
        Me.t_1_1_3.Name = "t_1_1_3"
        Me.t_1_1_3.ReadOnly = True
        Me.t_1_1_3.Size = New System.Drawing.Size(40, 19)
        Me.t_1_1_3.TabIndex = 34
        Me.t_1_1_3.Text = ""
        Me.t_1_1_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        't_1_1_2
        '
        Me.t_1_1_2.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.t_1_1_2.Location = New System.Drawing.Point(296, 88)
        Me.t_1_1_2.Name = "t_1_1_2"
        Me.t_1_1_2.ReadOnly = True
        Me.t_1_1_2.Size = New System.Drawing.Size(40, 19)
        Me.t_1_1_2.TabIndex = 33
        Me.t_1_1_2.Text = ""
        Me.t_1_1_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        't_1_1_1
        '
        Me.t_1_1_1.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.t_1_1_1.Location = New System.Drawing.Point(208, 88)
        Me.t_1_1_1.Name = "t_1_1_1"
        Me.t_1_1_1.ReadOnly = True
        Me.t_1_1_1.Size = New System.Drawing.Size(40, 19)
        Me.t_1_1_1.TabIndex = 32
        Me.t_1_1_1.Text = ""
        Me.t_1_1_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label6
        '
        Me.Label6.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label6.Location = New System.Drawing.Point(56, 88)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(112, 19)
        Me.Label6.TabIndex = 31
        Me.Label6.Text = "床版ひびわれ"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'tb集計
        '
        Me.tb集計.Controls.Add(Me.TabPage1)
        Me.tb集計.Controls.Add(Me.TabPage2)
        Me.tb集計.Controls.Add(Me.TabPage6)
        Me.tb集計.Controls.Add(Me.TabPage3)
        Me.tb集計.Controls.Add(Me.TabPage4)
        Me.tb集計.Controls.Add(Me.tb分布)
        Me.tb集計.Controls.Add(Me.TabPage5)
        Me.tb集計.ItemSize = New System.Drawing.Size(86, 17)
        Me.tb集計.Location = New System.Drawing.Point(184, 320)
        Me.tb集計.Name = "tb集計"
        Me.tb集計.SelectedIndex = 0
        Me.tb集計.Size = New System.Drawing.Size(584, 272)
        Me.tb集計.TabIndex = 150
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.t_3_2_4)
        Me.TabPage2.Controls.Add(Me.t_3_2_3)
        Me.TabPage2.Controls.Add(Me.t_3_2_2)
        Me.TabPage2.Controls.Add(Me.t_3_2_1)
        Me.TabPage2.Controls.Add(Me.t_3_1_4)
        Me.TabPage2.Controls.Add(Me.t_3_1_3)
        Me.TabPage2.Controls.Add(Me.t_3_1_2)
        Me.TabPage2.Controls.Add(Me.t_3_1_1)
        Me.TabPage2.Controls.Add(Me.lbコ下t)
        Me.TabPage2.Controls.Add(Me.Label15)
        Me.TabPage2.Controls.Add(Me.Label18)
        Me.TabPage2.Controls.Add(Me.Label19)
        Me.TabPage2.Controls.Add(Me.Label20)
        Me.TabPage2.Controls.Add(Me.Label21)
        Me.TabPage2.Controls.Add(Me.Label22)
        Me.TabPage2.Controls.Add(Me.Label27)
        Me.TabPage2.Location = New System.Drawing.Point(4, 21)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Size = New System.Drawing.Size(576, 247)
        Me.TabPage2.TabIndex = 6
        Me.TabPage2.Text = "コンクリート下部工"
        '
        't_3_2_4
        '
        Me.t_3_2_4.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.t_3_2_4.Location = New System.Drawing.Point(472, 136)
        Me.t_3_2_4.Name = "t_3_2_4"
        Me.t_3_2_4.ReadOnly = True
        Me.t_3_2_4.Size = New System.Drawing.Size(40, 19)
        Me.t_3_2_4.TabIndex = 80
        Me.t_3_2_4.Text = ""
        Me.t_3_2_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        't_3_2_3
        '
        Me.t_3_2_3.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.t_3_2_3.Location = New System.Drawing.Point(384, 136)
        Me.t_3_2_3.Name = "t_3_2_3"
        Me.t_3_2_3.ReadOnly = True
        Me.t_3_2_3.Size = New System.Drawing.Size(40, 19)
        Me.t_3_2_3.TabIndex = 79
        Me.t_3_2_3.Text = ""
        Me.t_3_2_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        't_3_2_2
        '
        Me.t_3_2_2.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.t_3_2_2.Location = New System.Drawing.Point(296, 136)
        Me.t_3_2_2.Name = "t_3_2_2"
        Me.t_3_2_2.ReadOnly = True
        Me.t_3_2_2.Size = New System.Drawing.Size(40, 19)
        Me.t_3_2_2.TabIndex = 78
        Me.t_3_2_2.Text = ""
        Me.t_3_2_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        't_3_2_1
        '
        Me.t_3_2_1.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.t_3_2_1.Location = New System.Drawing.Point(208, 136)
        Me.t_3_2_1.Name = "t_3_2_1"
        Me.t_3_2_1.ReadOnly = True
        Me.t_3_2_1.Size = New System.Drawing.Size(40, 19)
        Me.t_3_2_1.TabIndex = 77
        Me.t_3_2_1.Text = ""
        Me.t_3_2_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        't_3_1_4
        '
        Me.t_3_1_4.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.t_3_1_4.Location = New System.Drawing.Point(472, 88)
        Me.t_3_1_4.Name = "t_3_1_4"
        Me.t_3_1_4.ReadOnly = True
        Me.t_3_1_4.Size = New System.Drawing.Size(40, 19)
        Me.t_3_1_4.TabIndex = 76
        Me.t_3_1_4.Text = ""
        Me.t_3_1_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        't_3_1_3
        '
        Me.t_3_1_3.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.t_3_1_3.Location = New System.Drawing.Point(384, 88)
        Me.t_3_1_3.Name = "t_3_1_3"
        Me.t_3_1_3.ReadOnly = True
        Me.t_3_1_3.Size = New System.Drawing.Size(40, 19)
        Me.t_3_1_3.TabIndex = 75
        Me.t_3_1_3.Text = ""
        Me.t_3_1_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        't_3_1_2
        '
        Me.t_3_1_2.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.t_3_1_2.Location = New System.Drawing.Point(296, 88)
        Me.t_3_1_2.Name = "t_3_1_2"
        Me.t_3_1_2.ReadOnly = True
        Me.t_3_1_2.Size = New System.Drawing.Size(40, 19)
        Me.t_3_1_2.TabIndex = 74
        Me.t_3_1_2.Text = ""
        Me.t_3_1_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        't_3_1_1
        '
        Me.t_3_1_1.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.t_3_1_1.Location = New System.Drawing.Point(208, 88)
        Me.t_3_1_1.Name = "t_3_1_1"
        Me.t_3_1_1.ReadOnly = True
        InitializeComponentPart2()
        InitializeComponentPart3()
        InitializeComponentPart4()
        InitializeComponentPart5()
        InitializeComponentPart6()
        InitializeComponentPart7()
    End Sub
    Private Sub InitializeComponentPart3()
    End Sub
    Private Sub InitializeComponentPart4()
    End Sub
    Private Sub InitializeComponentPart5()
    End Sub
End Class
