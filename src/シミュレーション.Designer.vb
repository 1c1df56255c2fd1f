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
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.tb_term = New System.Windows.Forms.TextBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.tb_cycle = New System.Windows.Forms.TextBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.tx固定費用 = New System.Windows.Forms.TextBox
        Me.Label9 = New System.Windows.Forms.Label
        Me.cb_pri = New System.Windows.Forms.ComboBox
        Me.ckコンポーネント単位 = New System.Windows.Forms.CheckBox
        Me.GroupBox4 = New System.Windows.Forms.GroupBox
        Me.bt選択損傷 = New System.Windows.Forms.Button
        Me.bt選択戦略 = New System.Windows.Forms.Button
        Me.GroupBox5 = New System.Windows.Forms.GroupBox
        Me.rb予算制約 = New System.Windows.Forms.RadioButton
        Me.bt_gr制約 = New System.Windows.Forms.Button
        Me.rb指定 = New System.Windows.Forms.RadioButton
        Me.tx指定損傷度 = New System.Windows.Forms.TextBox
        Me.Label13 = New System.Windows.Forms.Label
        Me.rb現状維持 = New System.Windows.Forms.RadioButton
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.bt_s_cul = New System.Windows.Forms.Button
        Me.lb_p = New System.Windows.Forms.Label
        Me.lb_penalty = New System.Windows.Forms.Label
        Me.GroupBox12 = New System.Windows.Forms.GroupBox
        Me.rbnew = New System.Windows.Forms.RadioButton
        Me.rbold = New System.Windows.Forms.RadioButton
        Me.GroupBox11 = New System.Windows.Forms.GroupBox
        Me.lbox既存テーブル = New System.Windows.Forms.ListBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.lbox詳細 = New System.Windows.Forms.ListBox
        Me.bt既存読込 = New System.Windows.Forms.Button
        Me.btテーブルの削除 = New System.Windows.Forms.Button
        Me.lbsimname = New System.Windows.Forms.Label
        Me.tbsimname = New System.Windows.Forms.TextBox
        Me.bt結果の保存 = New System.Windows.Forms.Button
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.bt損傷度分布 = New System.Windows.Forms.Button
        Me.bt費用分布 = New System.Windows.Forms.Button
        Me.bt実施状況 = New System.Windows.Forms.Button
        Me.bt会計 = New System.Windows.Forms.Button
        Me.bt優先順位 = New System.Windows.Forms.Button
        Me.GroupBox19 = New System.Windows.Forms.GroupBox
        Me.rb全橋梁 = New System.Windows.Forms.RadioButton
        Me.rb個別橋梁 = New System.Windows.Forms.RadioButton
        Me.rbグループ = New System.Windows.Forms.RadioButton
        Me.GroupBox6 = New System.Windows.Forms.GroupBox
        Me.cb橋梁名 = New System.Windows.Forms.ComboBox
        Me.cb上下 = New System.Windows.Forms.ComboBox
        Me.GroupBox7 = New System.Windows.Forms.GroupBox
        Me.Label14 = New System.Windows.Forms.Label
        Me.cb_group = New System.Windows.Forms.ComboBox
        Me.bt抽出 = New System.Windows.Forms.Button
        Me.ProgressBar1 = New System.Windows.Forms.ProgressBar
        Me.StatusBar1 = New System.Windows.Forms.StatusBar
        Me.stb状態 = New System.Windows.Forms.StatusBarPanel
        Me.ocnグループ = New System.Data.OleDb.OleDbConnection
        Me.odaグループ = New System.Data.OleDb.OleDbDataAdapter
        Me.OleDbSelectCommand2 = New System.Data.OleDb.OleDbCommand
        Me.ocnシミュレーション = New System.Data.OleDb.OleDbConnection
        Me.oda優先 = New System.Data.OleDb.OleDbDataAdapter
        Me.OleDbSelectCommand1 = New System.Data.OleDb.OleDbCommand
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox12.SuspendLayout()
        Me.GroupBox11.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox19.SuspendLayout()
        Me.GroupBox6.SuspendLayout()
        Me.GroupBox7.SuspendLayout()
        CType(Me.stb状態, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.Label3)
        Me.GroupBox3.Controls.Add(Me.tb_term)
        Me.GroupBox3.Controls.Add(Me.Label4)
        Me.GroupBox3.Controls.Add(Me.tb_cycle)
        Me.GroupBox3.Controls.Add(Me.Label2)
        Me.GroupBox3.Controls.Add(Me.tx固定費用)
        Me.GroupBox3.Controls.Add(Me.Label9)
        Me.GroupBox3.Controls.Add(Me.cb_pri)
        Me.GroupBox3.Controls.Add(Me.ckコンポーネント単位)
        Me.GroupBox3.Location = New System.Drawing.Point(8, 8)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(280, 168)
        Me.GroupBox3.TabIndex = 0
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "計算条件"
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(16, 24)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(112, 16)
        Me.Label3.TabIndex = 1
        Me.Label3.Text = "計算期間（年）"
        '
        'tb_term
        '
        Me.tb_term.Location = New System.Drawing.Point(136, 20)
        Me.tb_term.Name = "tb_term"
        Me.tb_term.Size = New System.Drawing.Size(64, 19)
        Me.tb_term.TabIndex = 2
        Me.tb_term.Text = "10"
        '
        'Label4
        '
        Me.Label4.Location = New System.Drawing.Point(16, 52)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(112, 16)
        Me.Label4.TabIndex = 3
        Me.Label4.Text = "試行回数（回）"
        '
        'tb_cycle
        '
        Me.tb_cycle.Location = New System.Drawing.Point(136, 48)
        Me.tb_cycle.Name = "tb_cycle"
        Me.tb_cycle.Size = New System.Drawing.Size(64, 19)
        Me.tb_cycle.TabIndex = 4
        Me.tb_cycle.Text = "3"
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(16, 80)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(112, 16)
        Me.Label2.TabIndex = 5
        Me.Label2.Text = "固定費用（万円）"
        '
        'tx固定費用
        '
        Me.tx固定費用.Location = New System.Drawing.Point(136, 76)
        Me.tx固定費用.Name = "tx固定費用"
        Me.tx固定費用.Size = New System.Drawing.Size(64, 19)
        Me.tx固定費用.TabIndex = 6
        Me.tx固定費用.Text = "0"
        '
        'Label9
        '
        Me.Label9.Location = New System.Drawing.Point(16, 108)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(80, 16)
        Me.Label9.TabIndex = 7
        Me.Label9.Text = "優先順位則"
        '
        'cb_pri
        '
        Me.cb_pri.Location = New System.Drawing.Point(96, 104)
        Me.cb_pri.Name = "cb_pri"
        Me.cb_pri.Size = New System.Drawing.Size(176, 20)
        Me.cb_pri.TabIndex = 8
        '
        'ckコンポーネント単位
        '
        Me.ckコンポーネント単位.Location = New System.Drawing.Point(16, 132)
        Me.ckコンポーネント単位.Name = "ckコンポーネント単位"
        Me.ckコンポーネント単位.Size = New System.Drawing.Size(240, 24)
        Me.ckコンポーネント単位.TabIndex = 9
        Me.ckコンポーネント単位.Text = "上部工と下部工を分けて計算する"
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.bt選択損傷)
        Me.GroupBox4.Controls.Add(Me.bt選択戦略)
        Me.GroupBox4.Location = New System.Drawing.Point(8, 184)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(280, 64)
        Me.GroupBox4.TabIndex = 10
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "損傷形態と補修戦略"
        '
        'bt選択損傷
        '
        Me.bt選択損傷.Location = New System.Drawing.Point(16, 24)
        Me.bt選択損傷.Name = "bt選択損傷"
        Me.bt選択損傷.Size = New System.Drawing.Size(120, 28)
        Me.bt選択損傷.TabIndex = 11
        Me.bt選択損傷.Text = "損傷形態"
        '
        'bt選択戦略
        '
        Me.bt選択戦略.Location = New System.Drawing.Point(144, 24)
        Me.bt選択戦略.Name = "bt選択戦略"
        Me.bt選択戦略.Size = New System.Drawing.Size(120, 28)
        Me.bt選択戦略.TabIndex = 12
        Me.bt選択戦略.Text = "補修戦略"
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.rb予算制約)
        Me.GroupBox5.Controls.Add(Me.bt_gr制約)
        Me.GroupBox5.Controls.Add(Me.rb指定)
        Me.GroupBox5.Controls.Add(Me.tx指定損傷度)
        Me.GroupBox5.Controls.Add(Me.Label13)
        Me.GroupBox5.Controls.Add(Me.rb現状維持)
        Me.GroupBox5.Location = New System.Drawing.Point(8, 256)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(280, 120)
        Me.GroupBox5.TabIndex = 13
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "制約条件"
        '
        'rb予算制約
        '
        Me.rb予算制約.Checked = True
        Me.rb予算制約.Location = New System.Drawing.Point(16, 20)
        Me.rb予算制約.Name = "rb予算制約"
        Me.rb予算制約.Size = New System.Drawing.Size(104, 24)
        Me.rb予算制約.TabIndex = 14
        Me.rb予算制約.TabStop = True
        Me.rb予算制約.Text = "予算制約"
        '
        'bt_gr制約
        '
        Me.bt_gr制約.Location = New System.Drawing.Point(128, 20)
        Me.bt_gr制約.Name = "bt_gr制約"
        Me.bt_gr制約.Size = New System.Drawing.Size(136, 24)
        Me.bt_gr制約.TabIndex = 15
        Me.bt_gr制約.Text = "グループ予算制約"
        '
        'rb指定
        '
        Me.rb指定.Location = New System.Drawing.Point(16, 52)
        Me.rb指定.Name = "rb指定"
        Me.rb指定.Size = New System.Drawing.Size(128, 24)
        Me.rb指定.TabIndex = 16
        Me.rb指定.Text = "平均損傷度の指定"
        '
        'tx指定損傷度
        '
        Me.tx指定損傷度.Location = New System.Drawing.Point(152, 54)
        Me.tx指定損傷度.Name = "tx指定損傷度"
        Me.tx指定損傷度.Size = New System.Drawing.Size(40, 19)
        Me.tx指定損傷度.TabIndex = 17
        Me.tx指定損傷度.Text = ""
        '
        'Label13
        '
        Me.Label13.Location = New System.Drawing.Point(200, 56)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(72, 16)
        Me.Label13.TabIndex = 18
        Me.Label13.Text = "（１～５）"
        '
        'rb現状維持
        '
        Me.rb現状維持.Location = New System.Drawing.Point(16, 84)
        Me.rb現状維持.Name = "rb現状維持"
        Me.rb現状維持.Size = New System.Drawing.Size(128, 24)
        Me.rb現状維持.TabIndex = 19
        Me.rb現状維持.Text = "現状維持"
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.bt_s_cul)
        Me.GroupBox2.Controls.Add(Me.lb_p)
        Me.GroupBox2.Controls.Add(Me.lb_penalty)
        Me.GroupBox2.Location = New System.Drawing.Point(8, 384)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(280, 72)
        Me.GroupBox2.TabIndex = 20
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "計算"
        '
        'bt_s_cul
        '
        Me.bt_s_cul.Location = New System.Drawing.Point(16, 24)
        Me.bt_s_cul.Name = "bt_s_cul"
        Me.bt_s_cul.Size = New System.Drawing.Size(120, 32)
        Me.bt_s_cul.TabIndex = 21
        Me.bt_s_cul.Text = "計算開始"
        '
        'lb_p
        '
        Me.lb_p.Location = New System.Drawing.Point(144, 32)
        Me.lb_p.Name = "lb_p"
        Me.lb_p.Size = New System.Drawing.Size(72, 16)
        Me.lb_p.TabIndex = 22
        Me.lb_p.Text = "ペナルティ"
        '
        'lb_penalty
        '
        Me.lb_penalty.Location = New System.Drawing.Point(216, 32)
        Me.lb_penalty.Name = "lb_penalty"
        Me.lb_penalty.Size = New System.Drawing.Size(56, 16)
        Me.lb_penalty.TabIndex = 23
        Me.lb_penalty.Text = "0"
        '
        'GroupBox12
        '
        Me.GroupBox12.Controls.Add(Me.rbnew)
        Me.GroupBox12.Controls.Add(Me.rbold)
        Me.GroupBox12.Location = New System.Drawing.Point(296, 8)
        Me.GroupBox12.Name = "GroupBox12"
        Me.GroupBox12.Size = New System.Drawing.Size(240, 48)
        Me.GroupBox12.TabIndex = 24
        Me.GroupBox12.TabStop = False
        Me.GroupBox12.Text = "シミュレーション結果"
        '
        'rbnew
        '
        Me.rbnew.Location = New System.Drawing.Point(16, 18)
        Me.rbnew.Name = "rbnew"
        Me.rbnew.Size = New System.Drawing.Size(80, 24)
        Me.rbnew.TabIndex = 25
        Me.rbnew.Text = "新規"
        '
        'rbold
        '
        Me.rbold.Location = New System.Drawing.Point(112, 18)
        Me.rbold.Name = "rbold"
        Me.rbold.Size = New System.Drawing.Size(80, 24)
        Me.rbold.TabIndex = 26
        Me.rbold.Text = "既存"
        '
        'GroupBox11
        '
        Me.GroupBox11.Controls.Add(Me.lbox既存テーブル)
        Me.GroupBox11.Controls.Add(Me.Label5)
        Me.GroupBox11.Controls.Add(Me.lbox詳細)
        Me.GroupBox11.Controls.Add(Me.bt既存読込)
        Me.GroupBox11.Controls.Add(Me.btテーブルの削除)
        Me.GroupBox11.Controls.Add(Me.lbsimname)
        Me.GroupBox11.Controls.Add(Me.tbsimname)
        Me.GroupBox11.Controls.Add(Me.bt結果の保存)
        Me.GroupBox11.Location = New System.Drawing.Point(296, 64)
        Me.GroupBox11.Name = "GroupBox11"
        Me.GroupBox11.Size = New System.Drawing.Size(240, 392)
        Me.GroupBox11.TabIndex = 27
        Me.GroupBox11.TabStop = False
        Me.GroupBox11.Text = "保存した結果"
        '
        'lbox既存テーブル
        '
        Me.lbox既存テーブル.Location = New System.Drawing.Point(16, 24)
        Me.lbox既存テーブル.Name = "lbox既存テーブル"
        Me.lbox既存テーブル.Size = New System.Drawing.Size(208, 100)
        Me.lbox既存テーブル.TabIndex = 28
        '
        'Label5
        '
        Me.Label5.Location = New System.Drawing.Point(16, 136)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(96, 16)
        Me.Label5.TabIndex = 29
        Me.Label5.Text = "詳細"
        '
        'lbox詳細
        '
        Me.lbox詳細.Location = New System.Drawing.Point(16, 156)
        Me.lbox詳細.Name = "lbox詳細"
        Me.lbox詳細.Size = New System.Drawing.Size(208, 148)
        Me.lbox詳細.TabIndex = 30
        '
        'bt既存読込
        '
        Me.bt既存読込.Location = New System.Drawing.Point(16, 312)
        Me.bt既存読込.Name = "bt既存読込"
        Me.bt既存読込.Size = New System.Drawing.Size(96, 28)
        Me.bt既存読込.TabIndex = 31
        Me.bt既存読込.Text = "既存読込"
        '
        'btテーブルの削除
        '
        Me.btテーブルの削除.Location = New System.Drawing.Point(120, 312)
        Me.btテーブルの削除.Name = "btテーブルの削除"
        Me.btテーブルの削除.Size = New System.Drawing.Size(104, 28)
        Me.btテーブルの削除.TabIndex = 32
        Me.btテーブルの削除.Text = "テーブルの削除"
        '
        'lbsimname
        '
        Me.lbsimname.Location = New System.Drawing.Point(16, 356)
        Me.lbsimname.Name = "lbsimname"
        Me.lbsimname.Size = New System.Drawing.Size(40, 16)
        Me.lbsimname.TabIndex = 33
        Me.lbsimname.Text = "名前"
        '
        'tbsimname
        '
        Me.tbsimname.Location = New System.Drawing.Point(56, 352)
        Me.tbsimname.Name = "tbsimname"
        Me.tbsimname.Size = New System.Drawing.Size(88, 19)
        Me.tbsimname.TabIndex = 34
        Me.tbsimname.Text = ""
        '
        'bt結果の保存
        '
        Me.bt結果の保存.Location = New System.Drawing.Point(152, 348)
        Me.bt結果の保存.Name = "bt結果の保存"
        Me.bt結果の保存.Size = New System.Drawing.Size(72, 28)
        Me.bt結果の保存.TabIndex = 35
        Me.bt結果の保存.Text = "結果の保存"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.bt損傷度分布)
        Me.GroupBox1.Controls.Add(Me.bt費用分布)
        Me.GroupBox1.Controls.Add(Me.bt実施状況)
        Me.GroupBox1.Controls.Add(Me.bt会計)
        Me.GroupBox1.Controls.Add(Me.bt優先順位)
        Me.GroupBox1.Location = New System.Drawing.Point(544, 8)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(240, 200)
        Me.GroupBox1.TabIndex = 36
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "結果の表示"
        '
        'bt損傷度分布
        '
        Me.bt損傷度分布.Location = New System.Drawing.Point(16, 24)
        Me.bt損傷度分布.Name = "bt損傷度分布"
        Me.bt損傷度分布.Size = New System.Drawing.Size(208, 28)
        Me.bt損傷度分布.TabIndex = 37
        Me.bt損傷度分布.Text = "損傷度分布"
        '
        'bt費用分布
        '
        Me.bt費用分布.Location = New System.Drawing.Point(16, 58)
        Me.bt費用分布.Name = "bt費用分布"
        Me.bt費用分布.Size = New System.Drawing.Size(208, 28)
        Me.bt費用分布.TabIndex = 38
        Me.bt費用分布.Text = "費用分布"
        '
        'bt実施状況
        '
        Me.bt実施状況.Location = New System.Drawing.Point(16, 92)
        Me.bt実施状況.Name = "bt実施状況"
        Me.bt実施状況.Size = New System.Drawing.Size(208, 28)
        Me.bt実施状況.TabIndex = 39
        Me.bt実施状況.Text = "実施状況"
        '
        'bt会計
        '
        Me.bt会計.Location = New System.Drawing.Point(16, 126)
        Me.bt会計.Name = "bt会計"
        Me.bt会計.Size = New System.Drawing.Size(208, 28)
        Me.bt会計.TabIndex = 40
        Me.bt会計.Text = "会計"
        '
        'bt優先順位
        '
        Me.bt優先順位.Location = New System.Drawing.Point(16, 160)
        Me.bt優先順位.Name = "bt優先順位"
        Me.bt優先順位.Size = New System.Drawing.Size(208, 28)
        Me.bt優先順位.TabIndex = 41
        Me.bt優先順位.Text = "優先順位"
        '
        'GroupBox19
        '
        Me.GroupBox19.Controls.Add(Me.rb全橋梁)
        Me.GroupBox19.Controls.Add(Me.rb個別橋梁)
        Me.GroupBox19.Controls.Add(Me.rbグループ)
        Me.GroupBox19.Controls.Add(Me.GroupBox6)
        Me.GroupBox19.Controls.Add(Me.GroupBox7)
        Me.GroupBox19.Controls.Add(Me.bt抽出)
        Me.GroupBox19.Location = New System.Drawing.Point(544, 216)
        Me.GroupBox19.Name = "GroupBox19"
        Me.GroupBox19.Size = New System.Drawing.Size(240, 240)
        Me.GroupBox19.TabIndex = 42
        Me.GroupBox19.TabStop = False
        Me.GroupBox19.Text = "抽出"
        '
        'rb全橋梁
        '
        Me.rb全橋梁.Checked = True
        Me.rb全橋梁.Location = New System.Drawing.Point(16, 18)
        Me.rb全橋梁.Name = "rb全橋梁"
        Me.rb全橋梁.Size = New System.Drawing.Size(96, 24)
        Me.rb全橋梁.TabIndex = 43
        Me.rb全橋梁.TabStop = True
        Me.rb全橋梁.Text = "全橋梁"
        '
        'rb個別橋梁
        '
        Me.rb個別橋梁.Location = New System.Drawing.Point(16, 42)
        Me.rb個別橋梁.Name = "rb個別橋梁"
        Me.rb個別橋梁.Size = New System.Drawing.Size(96, 24)
        Me.rb個別橋梁.TabIndex = 44
        Me.rb個別橋梁.Text = "個別橋梁"
        '
        'rbグループ
        '
        Me.rbグループ.Location = New System.Drawing.Point(16, 66)
        Me.rbグループ.Name = "rbグループ"
        Me.rbグループ.Size = New System.Drawing.Size(96, 24)
        Me.rbグループ.TabIndex = 45
        Me.rbグループ.Text = "グループ"
        '
        'GroupBox6
        '
        Me.GroupBox6.Controls.Add(Me.cb橋梁名)
        Me.GroupBox6.Controls.Add(Me.cb上下)
        Me.GroupBox6.Location = New System.Drawing.Point(8, 92)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(224, 72)
        Me.GroupBox6.TabIndex = 46
        Me.GroupBox6.TabStop = False
        Me.GroupBox6.Text = "個別橋梁"
        '
        'cb橋梁名
        '
        Me.cb橋梁名.Location = New System.Drawing.Point(8, 18)
        Me.cb橋梁名.Name = "cb橋梁名"
        Me.cb橋梁名.Size = New System.Drawing.Size(208, 20)
        Me.cb橋梁名.TabIndex = 47
        '
        'cb上下
        '
        Me.cb上下.Location = New System.Drawing.Point(8, 44)
        Me.cb上下.Name = "cb上下"
        Me.cb上下.Size = New System.Drawing.Size(208, 20)
        Me.cb上下.TabIndex = 48
        '
        'GroupBox7
        '
        Me.GroupBox7.Controls.Add(Me.Label14)
        Me.GroupBox7.Controls.Add(Me.cb_group)
        Me.GroupBox7.Location = New System.Drawing.Point(8, 164)
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.Size = New System.Drawing.Size(224, 44)
        Me.GroupBox7.TabIndex = 49
        Me.GroupBox7.TabStop = False
        Me.GroupBox7.Text = "グループ"
        '
        'Label14
        '
        Me.Label14.Location = New System.Drawing.Point(8, 20)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(56, 16)
        Me.Label14.TabIndex = 50
        Me.Label14.Text = "グループ"
        '
        'cb_group
        '
        Me.cb_group.Location = New System.Drawing.Point(72, 16)
        Me.cb_group.Name = "cb_group"
        Me.cb_group.Size = New System.Drawing.Size(144, 20)
        Me.cb_group.TabIndex = 51
        '
        'bt抽出
        '
        Me.bt抽出.Location = New System.Drawing.Point(144, 208)
        Me.bt抽出.Name = "bt抽出"
        Me.bt抽出.Size = New System.Drawing.Size(88, 26)
        Me.bt抽出.TabIndex = 52
        Me.bt抽出.Text = "抽出"
        '
        'ProgressBar1
        '
        Me.ProgressBar1.Location = New System.Drawing.Point(8, 464)
        Me.ProgressBar1.Name = "ProgressBar1"
        Me.ProgressBar1.Size = New System.Drawing.Size(776, 16)
        Me.ProgressBar1.TabIndex = 53
        '
        'StatusBar1
        '
        Me.StatusBar1.Location = New System.Drawing.Point(0, 490)
        Me.StatusBar1.Name = "StatusBar1"
        Me.StatusBar1.Panels.AddRange(New System.Windows.Forms.StatusBarPanel() {Me.stb状態})
        Me.StatusBar1.ShowPanels = True
        Me.StatusBar1.Size = New System.Drawing.Size(792, 22)
        Me.StatusBar1.TabIndex = 54
        '
        'stb状態
        '
        Me.stb状態.AutoSize = System.Windows.Forms.StatusBarPanelAutoSize.Spring
        Me.stb状態.Width = 776
        '
        'ocnグループ
        '
        Me.ocnグループ.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\Program Files\BMS_1\data_source\dbams-o.mdb"
        '
        'OleDbSelectCommand2
        '
        Me.OleDbSelectCommand2.CommandText = "SELECT DB管理番号, [グループ], コ下ひび1, コ下ひび2, コ下ひび3, コ下ひび4, コ下総数, コ下長" & _
            "さ, コ下剥離1, コ下剥離2, コ下剥離3, コ下剥離4, コ下面積, コ桁ひび1, コ桁ひび2, コ桁ひび3" & _
            ", コ桁ひび4, コ桁総数, コ桁長さ, コ桁剥離1, コ桁剥離2, コ桁剥離3, コ桁剥離4, コ桁面積, コ" & _
            "床ひび1, コ床ひび2, コ床ひび3, コ床ひび4, コ床総数, コ床長さ, コ床剥離1, コ床剥離2, コ床剥" & _
            "離3, コ床剥離4, コ床面積, コ床遊離1, コ床遊離2, コ床遊離3, コ床遊離4, 橋面積, 橋梁C, 橋梁名" & _
            ", 径間数, 径間番号, 鋼桁亀裂1, 鋼桁亀裂2, 鋼桁亀裂3, 鋼桁亀裂4, 鋼桁総数, 鋼桁長さ, 鋼桁" & _
            "塗装1, 鋼桁塗装2, 鋼桁塗装3, 鋼桁塗装4, 鋼桁腐食1, 鋼桁腐食2, 鋼桁腐食3, 鋼桁腐食4, 鋼桁" & _
            "面積, 再調達価額, 最適化手法, 支承1, 支承2, 支承3, 支承4, 支承総数, 支承長さ, 支承面積, 整" & _
            "理番号１, 整理番号２, 整理番号３, 特記事項, 予備値１, 予備値２, 予備値３, 予備値４, 予備値５ F" & _
            "ROM [グルーピング]"
        Me.OleDbSelectCommand2.Connection = Me.ocnグループ
        '
        'odaグループ
        '
        Me.odaグループ.SelectCommand = Me.OleDbSelectCommand2
        Me.odaグループ.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", "グルーピング")})
        '
        'ocnシミュレーション
        '
        Me.ocnシミュレーション.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\Program Files\BMS_1\data_source\Priority.mdb"
        '
        'OleDbSelectCommand1
        '
        Me.OleDbSelectCommand1.CommandText = "SELECT 年度, 順位, 橋梁コード, 橋梁名, 上下, 径間番号, 判定値, 費用, 補修実施 FROM 優先順位テーブル"
        Me.OleDbSelectCommand1.Connection = Me.ocnシミュレーション
        '
        'oda優先
        '
        Me.oda優先.SelectCommand = Me.OleDbSelectCommand1
        Me.oda優先.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", "優先順位テーブル")})
        '
        'シミュレーション
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 12)
        Me.ClientSize = New System.Drawing.Size(792, 512)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.GroupBox4)
        Me.Controls.Add(Me.GroupBox5)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox12)
        Me.Controls.Add(Me.GroupBox11)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.GroupBox19)
        Me.Controls.Add(Me.ProgressBar1)
        Me.Controls.Add(Me.StatusBar1)
        Me.Name = "シミュレーション"
        Me.Text = "シミュレーション"
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox12.ResumeLayout(False)
        Me.GroupBox11.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox19.ResumeLayout(False)
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox7.ResumeLayout(False)
        CType(Me.stb状態, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
End Class
