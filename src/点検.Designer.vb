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
        ' Not a tab stop: under Mono a DataGrid that gets the first focus and loses it before it has a
        ' DataSource throws (DataGrid.OnLeave), which kept the screen from opening.
        Me.DataGrid1.TabStop = False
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
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart3()
        '
        'cb部材タブ
        '
        Me.cb部材タブ.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cb部材タブ.ItemHeight = 12
        Me.cb部材タブ.Location = New System.Drawing.Point(40, 56)
        Me.cb部材タブ.Name = "cb部材タブ"
        Me.cb部材タブ.Size = New System.Drawing.Size(120, 20)
        Me.cb部材タブ.TabIndex = 150
        '
        'Label36
        '
        Me.Label36.Location = New System.Drawing.Point(8, 24)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(56, 20)
        Me.Label36.TabIndex = 149
        Me.Label36.Text = "部材"
        '
        'TabPage5
        '
        Me.TabPage5.Controls.Add(Me.tx7_7)
        Me.TabPage5.Controls.Add(Me.Label49)
        Me.TabPage5.Controls.Add(Me.tx7_6)
        Me.TabPage5.Controls.Add(Me.Label48)
        Me.TabPage5.Controls.Add(Me.tx7_1)
        Me.TabPage5.Controls.Add(Me.Label46)
        Me.TabPage5.Controls.Add(Me.tx7_5)
        Me.TabPage5.Controls.Add(Me.tx7_4)
        Me.TabPage5.Controls.Add(Me.Label44)
        Me.TabPage5.Controls.Add(Me.Label45)
        Me.TabPage5.Controls.Add(Me.tx7_3)
        Me.TabPage5.Controls.Add(Me.tx7_2)
        Me.TabPage5.Controls.Add(Me.Label12)
        Me.TabPage5.Controls.Add(Me.Label43)
        Me.TabPage5.Controls.Add(Me.Label47)
        Me.TabPage5.Location = New System.Drawing.Point(4, 21)
        Me.TabPage5.Name = "TabPage5"
        Me.TabPage5.Size = New System.Drawing.Size(576, 247)
        Me.TabPage5.TabIndex = 12
        Me.TabPage5.Text = "総数"
        '
        'tx7_7
        '
        Me.tx7_7.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.tx7_7.Location = New System.Drawing.Point(432, 80)
        Me.tx7_7.Name = "tx7_7"
        Me.tx7_7.ReadOnly = True
        Me.tx7_7.Size = New System.Drawing.Size(56, 19)
        Me.tx7_7.TabIndex = 15
        Me.tx7_7.Text = ""
        Me.tx7_7.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label49
        '
        Me.Label49.BackColor = System.Drawing.Color.OldLace
        Me.Label49.Location = New System.Drawing.Point(296, 80)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(120, 20)
        Me.Label49.TabIndex = 14
        Me.Label49.Text = "径間数"
        Me.Label49.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'tx7_6
        '
        Me.tx7_6.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.tx7_6.Location = New System.Drawing.Point(432, 48)
        Me.tx7_6.Name = "tx7_6"
        Me.tx7_6.ReadOnly = True
        Me.tx7_6.Size = New System.Drawing.Size(56, 19)
        Me.tx7_6.TabIndex = 13
        Me.tx7_6.Text = ""
        Me.tx7_6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label48
        '
        Me.Label48.BackColor = System.Drawing.Color.OldLace
        Me.Label48.Location = New System.Drawing.Point(296, 48)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(120, 20)
        Me.Label48.TabIndex = 12
        Me.Label48.Text = "橋面積"
        Me.Label48.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'tx7_1
        '
        Me.tx7_1.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.tx7_1.Location = New System.Drawing.Point(176, 48)
        Me.tx7_1.Name = "tx7_1"
        Me.tx7_1.ReadOnly = True
        Me.tx7_1.Size = New System.Drawing.Size(56, 19)
        Me.tx7_1.TabIndex = 3
        Me.tx7_1.Text = ""
        Me.tx7_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label46
        '
        Me.Label46.BackColor = System.Drawing.Color.OldLace
        Me.Label46.Location = New System.Drawing.Point(40, 48)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(120, 20)
        Me.Label46.TabIndex = 2
        Me.Label46.Text = "コンクリート床版"
        Me.Label46.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'tx7_5
        '
        Me.tx7_5.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.tx7_5.Location = New System.Drawing.Point(176, 176)
        Me.tx7_5.Name = "tx7_5"
        Me.tx7_5.ReadOnly = True
        Me.tx7_5.Size = New System.Drawing.Size(56, 19)
        Me.tx7_5.TabIndex = 11
        Me.tx7_5.Text = ""
        Me.tx7_5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tx7_4
        '
        Me.tx7_4.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.tx7_4.Location = New System.Drawing.Point(176, 144)
        Me.tx7_4.Name = "tx7_4"
        Me.tx7_4.ReadOnly = True
        Me.tx7_4.Size = New System.Drawing.Size(56, 19)
        Me.tx7_4.TabIndex = 9
        Me.tx7_4.Text = ""
        Me.tx7_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label44
        '
        Me.Label44.BackColor = System.Drawing.Color.OldLace
        Me.Label44.Location = New System.Drawing.Point(40, 176)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(120, 20)
        Me.Label44.TabIndex = 10
        Me.Label44.Text = "支承"
        Me.Label44.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label45
        '
        Me.Label45.BackColor = System.Drawing.Color.OldLace
        Me.Label45.Location = New System.Drawing.Point(40, 144)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(120, 20)
        Me.Label45.TabIndex = 8
        Me.Label45.Text = "鋼桁"
        Me.Label45.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'tx7_3
        '
        Me.tx7_3.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.tx7_3.Location = New System.Drawing.Point(176, 112)
        Me.tx7_3.Name = "tx7_3"
        Me.tx7_3.ReadOnly = True
        Me.tx7_3.Size = New System.Drawing.Size(56, 19)
        Me.tx7_3.TabIndex = 7
        Me.tx7_3.Text = ""
        Me.tx7_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tx7_2
        '
        Me.tx7_2.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.tx7_2.Location = New System.Drawing.Point(176, 80)
        Me.tx7_2.Name = "tx7_2"
        Me.tx7_2.ReadOnly = True
        Me.tx7_2.Size = New System.Drawing.Size(56, 19)
        Me.tx7_2.TabIndex = 5
        Me.tx7_2.Text = ""
        Me.tx7_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label12
        '
        Me.Label12.BackColor = System.Drawing.Color.OldLace
        Me.Label12.Location = New System.Drawing.Point(40, 112)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(120, 20)
        Me.Label12.TabIndex = 6
        Me.Label12.Text = "コンクリート下部工"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label43
        '
        Me.Label43.BackColor = System.Drawing.Color.OldLace
        Me.Label43.Location = New System.Drawing.Point(40, 80)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(120, 20)
        Me.Label43.TabIndex = 4
        Me.Label43.Text = "コンクリート桁"
        Me.Label43.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label47
        '
        Me.Label47.Location = New System.Drawing.Point(176, 16)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(56, 20)
        Me.Label47.TabIndex = 1
        Me.Label47.Text = "総数"
        Me.Label47.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lb橋梁名
        '
        Me.lb橋梁名.Font = New System.Drawing.Font("MS UI Gothic", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lb橋梁名.Location = New System.Drawing.Point(184, 256)
        Me.lb橋梁名.Name = "lb橋梁名"
        Me.lb橋梁名.Size = New System.Drawing.Size(584, 32)
        Me.lb橋梁名.TabIndex = 151
        Me.lb橋梁名.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
    End Sub

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart4()
        '
        'Db2E031
        '
        Me.Db2E031.SelectCommand = Me.OleDbSelectCommand2
        '
        'Dc2E031
        '
        Me.Dc2E031.ConnectionString = "Provider = Microsoft.Jet.OLEDB.4.0;Data Source =C:\Program Files\BMS_1\data_source\inspection.mdb"
        '
        'OleDbSelectCommand2
        '
        Me.OleDbSelectCommand2.CommandText = "SELECT 整理番号１, 橋梁コード, 橋梁名称, 径間番号, 大分類, 点検調査年月日, 部材区分Ｃ, 部材番号, 損傷種類Ｃ, 損傷度 FR" & _
            "OM E031橋梁部材損傷"
        Me.OleDbSelectCommand2.Connection = Me.Dc2E031
        '
        'Db2グルーピング
        '
        Me.Db2グルーピング.SelectCommand = Me.OleDbSelectCommand1
        Me.Db2グルーピング.UpdateCommand = Me.OleDbUpdateCommand1
        '
        'Dc2グルーピング
        '
        Me.Dc2グルーピング.ConnectionString = "Provider = Microsoft.Jet.OLEDB.4.0;Data Source =C:\Program Files\BMS_1\data_source\dbams-o.mdb"
        '
        'OleDbSelectCommand1
        '
        Me.OleDbSelectCommand1.CommandText = "SELECT DB管理番号, [グループ], コ下ひび1, コ下ひび2, コ下ひび3, コ下ひび4, コ下総数, コ下長" & _
            "さ, コ下剥離1, コ下剥離2, コ下剥離3, コ下剥離4, コ下面積, コ桁ひび1, コ桁ひび2, コ桁ひび3" & _
            ", コ桁ひび4, コ桁総数, コ桁長さ, コ桁剥離1, コ桁剥離2, コ桁剥離3, コ桁剥離4, コ桁面積, コ" & _
            "床ひび1, コ床ひび2, コ床ひび3, コ床ひび4, コ床総数, コ床長さ, コ床剥離1, コ床剥離2, コ床剥" & _
            "離3, コ床剥離4, コ床面積, コ床遊離1, コ床遊離2, コ床遊離3, コ床遊離4, 橋面積, 橋梁C, 橋梁名" & _
            ", 径間数, 径間番号, 鋼桁亀裂1, 鋼桁亀裂2, 鋼桁亀裂3, 鋼桁亀裂4, 鋼桁総数, 鋼桁長さ, 鋼桁" & _
            "塗装1, 鋼桁塗装2, 鋼桁塗装3, 鋼桁塗装4, 鋼桁腐食1, 鋼桁腐食2, 鋼桁腐食3, 鋼桁腐食4, 鋼桁" & _
            "面積, 再調達価額, 最適化手法, 支承1, 支承2, 支承3, 支承4, 支承総数, 支承長さ, 支承面積, 整" & _
            "理番号１, 整理番号２, 整理番号３, 特記事項, 予備値１, 予備値２, 予備値３, 予備値４, 予備値５ F" & _
            "ROM [グルーピング]"
        Me.OleDbSelectCommand1.Connection = Me.Dc2グルーピング
        '
        'OleDbUpdateCommand1
        '
        Me.OleDbUpdateCommand1.CommandText = "UPDATE [グルーピング] SET DB管理番号 = ?, [グループ] = ?, コ下ひび1 = ?, コ下ひび2 = ?, コ下ひび" & _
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
            "= ?, 予備値５ = ? WHERE (DB管理番号 = ?)"
        Me.OleDbUpdateCommand1.Connection = Me.Dc2グルーピング
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("DB管理番号", System.Data.OleDb.OleDbType.[Double], 0, "DB管理番号"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("グループ", System.Data.OleDb.OleDbType.VarWChar, 255, "グループ"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("コ下ひび1", System.Data.OleDb.OleDbType.[Double], 0, "コ下ひび1"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("コ下ひび2", System.Data.OleDb.OleDbType.[Double], 0, "コ下ひび2"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("コ下ひび3", System.Data.OleDb.OleDbType.[Double], 0, "コ下ひび3"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("コ下ひび4", System.Data.OleDb.OleDbType.[Double], 0, "コ下ひび4"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("コ下総数", System.Data.OleDb.OleDbType.[Double], 0, "コ下総数"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("コ下長さ", System.Data.OleDb.OleDbType.[Double], 0, "コ下長さ"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("コ下剥離1", System.Data.OleDb.OleDbType.[Double], 0, "コ下剥離1"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("コ下剥離2", System.Data.OleDb.OleDbType.[Double], 0, "コ下剥離2"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("コ下剥離3", System.Data.OleDb.OleDbType.[Double], 0, "コ下剥離3"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("コ下剥離4", System.Data.OleDb.OleDbType.[Double], 0, "コ下剥離4"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("コ下面積", System.Data.OleDb.OleDbType.[Double], 0, "コ下面積"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("コ桁ひび1", System.Data.OleDb.OleDbType.[Double], 0, "コ桁ひび1"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("コ桁ひび2", System.Data.OleDb.OleDbType.[Double], 0, "コ桁ひび2"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("コ桁ひび3", System.Data.OleDb.OleDbType.[Double], 0, "コ桁ひび3"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("コ桁ひび4", System.Data.OleDb.OleDbType.[Double], 0, "コ桁ひび4"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("コ桁総数", System.Data.OleDb.OleDbType.[Double], 0, "コ桁総数"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("コ桁長さ", System.Data.OleDb.OleDbType.[Double], 0, "コ桁長さ"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("コ桁剥離1", System.Data.OleDb.OleDbType.[Double], 0, "コ桁剥離1"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("コ桁剥離2", System.Data.OleDb.OleDbType.[Double], 0, "コ桁剥離2"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("コ桁剥離3", System.Data.OleDb.OleDbType.[Double], 0, "コ桁剥離3"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("コ桁剥離4", System.Data.OleDb.OleDbType.[Double], 0, "コ桁剥離4"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("コ桁面積", System.Data.OleDb.OleDbType.[Double], 0, "コ桁面積"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("コ床ひび1", System.Data.OleDb.OleDbType.[Double], 0, "コ床ひび1"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("コ床ひび2", System.Data.OleDb.OleDbType.[Double], 0, "コ床ひび2"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("コ床ひび3", System.Data.OleDb.OleDbType.[Double], 0, "コ床ひび3"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("コ床ひび4", System.Data.OleDb.OleDbType.[Double], 0, "コ床ひび4"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("コ床総数", System.Data.OleDb.OleDbType.[Double], 0, "コ床総数"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("コ床長さ", System.Data.OleDb.OleDbType.[Double], 0, "コ床長さ"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("コ床剥離1", System.Data.OleDb.OleDbType.[Double], 0, "コ床剥離1"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("コ床剥離2", System.Data.OleDb.OleDbType.[Double], 0, "コ床剥離2"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("コ床剥離3", System.Data.OleDb.OleDbType.[Double], 0, "コ床剥離3"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("コ床剥離4", System.Data.OleDb.OleDbType.[Double], 0, "コ床剥離4"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("コ床面積", System.Data.OleDb.OleDbType.[Double], 0, "コ床面積"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("コ床遊離1", System.Data.OleDb.OleDbType.[Double], 0, "コ床遊離1"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("コ床遊離2", System.Data.OleDb.OleDbType.[Double], 0, "コ床遊離2"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("コ床遊離3", System.Data.OleDb.OleDbType.[Double], 0, "コ床遊離3"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("コ床遊離4", System.Data.OleDb.OleDbType.[Double], 0, "コ床遊離4"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("橋面積", System.Data.OleDb.OleDbType.[Double], 0, "橋面積"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("橋梁C", System.Data.OleDb.OleDbType.VarWChar, 255, "橋梁C"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("橋梁名", System.Data.OleDb.OleDbType.VarWChar, 255, "橋梁名"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("径間数", System.Data.OleDb.OleDbType.[Double], 0, "径間数"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("径間番号", System.Data.OleDb.OleDbType.VarWChar, 255, "径間番号"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("鋼桁亀裂1", System.Data.OleDb.OleDbType.[Double], 0, "鋼桁亀裂1"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("鋼桁亀裂2", System.Data.OleDb.OleDbType.[Double], 0, "鋼桁亀裂2"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("鋼桁亀裂3", System.Data.OleDb.OleDbType.[Double], 0, "鋼桁亀裂3"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("鋼桁亀裂4", System.Data.OleDb.OleDbType.[Double], 0, "鋼桁亀裂4"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("鋼桁総数", System.Data.OleDb.OleDbType.[Double], 0, "鋼桁総数"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("鋼桁長さ", System.Data.OleDb.OleDbType.[Double], 0, "鋼桁長さ"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("鋼桁塗装1", System.Data.OleDb.OleDbType.[Double], 0, "鋼桁塗装1"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("鋼桁塗装2", System.Data.OleDb.OleDbType.[Double], 0, "鋼桁塗装2"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("鋼桁塗装3", System.Data.OleDb.OleDbType.[Double], 0, "鋼桁塗装3"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("鋼桁塗装4", System.Data.OleDb.OleDbType.[Double], 0, "鋼桁塗装4"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("鋼桁腐食1", System.Data.OleDb.OleDbType.[Double], 0, "鋼桁腐食1"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("鋼桁腐食2", System.Data.OleDb.OleDbType.[Double], 0, "鋼桁腐食2"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("鋼桁腐食3", System.Data.OleDb.OleDbType.[Double], 0, "鋼桁腐食3"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("鋼桁腐食4", System.Data.OleDb.OleDbType.[Double], 0, "鋼桁腐食4"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("鋼桁面積", System.Data.OleDb.OleDbType.[Double], 0, "鋼桁面積"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("再調達価額", System.Data.OleDb.OleDbType.[Double], 0, "再調達価額"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("最適化手法", System.Data.OleDb.OleDbType.VarWChar, 255, "最適化手法"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("支承1", System.Data.OleDb.OleDbType.[Double], 0, "支承1"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("支承2", System.Data.OleDb.OleDbType.[Double], 0, "支承2"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("支承3", System.Data.OleDb.OleDbType.[Double], 0, "支承3"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("支承4", System.Data.OleDb.OleDbType.[Double], 0, "支承4"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("支承総数", System.Data.OleDb.OleDbType.[Double], 0, "支承総数"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("支承長さ", System.Data.OleDb.OleDbType.[Double], 0, "支承長さ"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("支承面積", System.Data.OleDb.OleDbType.[Double], 0, "支承面積"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("整理番号１", System.Data.OleDb.OleDbType.VarWChar, 255, "整理番号１"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("整理番号２", System.Data.OleDb.OleDbType.VarWChar, 255, "整理番号２"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("整理番号３", System.Data.OleDb.OleDbType.VarWChar, 255, "整理番号３"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("特記事項", System.Data.OleDb.OleDbType.VarWChar, 255, "特記事項"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("予備値１", System.Data.OleDb.OleDbType.VarWChar, 255, "予備値１"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("予備値２", System.Data.OleDb.OleDbType.VarWChar, 255, "予備値２"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("予備値３", System.Data.OleDb.OleDbType.VarWChar, 255, "予備値３"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("予備値４", System.Data.OleDb.OleDbType.[Double], 0, "予備値４"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("予備値５", System.Data.OleDb.OleDbType.[Double], 0, "予備値５"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_DB管理番号", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "DB管理番号", System.Data.DataRowVersion.Original, Nothing))
    End Sub

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart5()
        '
        'Db2E011
        '
        Me.Db2E011.SelectCommand = Me.OleDbSelectCommand3
        '
        'OleDbSelectCommand3
        '
        Me.OleDbSelectCommand3.CommandText = "SELECT 整理番号１, 整理番号２, 径間番号, 部材区分, 部材番号 FROM E011橋梁部材番号図"
        Me.OleDbSelectCommand3.Connection = Me.Dc2E031
        '
        'Db2D015
        '
        Me.Db2D015.SelectCommand = Me.OleDbSelectCommand4
        '
        'Dc2D015
        '
        Me.Dc2D015.ConnectionString = "Provider = Microsoft.Jet.OLEDB.4.0;Data Source =C:\Program Files\BMS_1\data_source\MICHI.mdb"
        '
        'OleDbSelectCommand4
        '
        Me.OleDbSelectCommand4.CommandText = "SELECT 処理区分, 整理番号, 主桁主構本数, 主桁主構間隔, 主桁主構高さ, 事務所, 事務所Ｃ, 分割区" & _
            "分, 分割区分Ｃ, 整理番号１, 整理番号２, 整理番号３, 材料区分, 材料区分Ｃ, 桁形式区分, 桁形式区分Ｃ, 構" & _
            "造体番号, 構造形式, 構造形式Ｃ, [橋梁コード] FROM D015橋梁上部工"
        Me.OleDbSelectCommand4.Connection = Me.Dc2D015
    End Sub
End Class
