<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class 点検手動入力
    Inherits System.Windows.Forms.Form

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.cb_br = New System.Windows.Forms.ComboBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.bt終了 = New System.Windows.Forms.Button
        Me.bt更新 = New System.Windows.Forms.Button
        Me.bt選択 = New System.Windows.Forms.Button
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
        Me.tx7_6 = New System.Windows.Forms.TextBox
        Me.Label48 = New System.Windows.Forms.Label
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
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
        Me.t_1_1_4 = New System.Windows.Forms.TextBox
        Me.t_1_1_3 = New System.Windows.Forms.TextBox
        Me.t_1_1_2 = New System.Windows.Forms.TextBox
        Me.t_1_1_1 = New System.Windows.Forms.TextBox
        Me.Label6 = New System.Windows.Forms.Label
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.t_2_2_4 = New System.Windows.Forms.TextBox
        Me.t_2_2_3 = New System.Windows.Forms.TextBox
        Me.t_2_2_2 = New System.Windows.Forms.TextBox
        Me.t_2_2_1 = New System.Windows.Forms.TextBox
        Me.t_2_1_4 = New System.Windows.Forms.TextBox
        Me.t_2_1_3 = New System.Windows.Forms.TextBox
        Me.t_2_1_2 = New System.Windows.Forms.TextBox
        Me.t_2_1_1 = New System.Windows.Forms.TextBox
        Me.Label14 = New System.Windows.Forms.Label
        Me.Label25 = New System.Windows.Forms.Label
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.t_3_2_4 = New System.Windows.Forms.TextBox
        Me.t_3_2_3 = New System.Windows.Forms.TextBox
        Me.t_3_2_2 = New System.Windows.Forms.TextBox
        Me.t_3_2_1 = New System.Windows.Forms.TextBox
        Me.t_3_1_4 = New System.Windows.Forms.TextBox
        Me.t_3_1_3 = New System.Windows.Forms.TextBox
        Me.t_3_1_2 = New System.Windows.Forms.TextBox
        Me.t_3_1_1 = New System.Windows.Forms.TextBox
        Me.Label18 = New System.Windows.Forms.Label
        Me.Label27 = New System.Windows.Forms.Label
        Me.GroupBox4 = New System.Windows.Forms.GroupBox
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
        Me.Label28 = New System.Windows.Forms.Label
        Me.Label29 = New System.Windows.Forms.Label
        Me.Label34 = New System.Windows.Forms.Label
        Me.GroupBox5 = New System.Windows.Forms.GroupBox
        Me.t_5_1_4 = New System.Windows.Forms.TextBox
        Me.t_5_1_3 = New System.Windows.Forms.TextBox
        Me.t_5_1_2 = New System.Windows.Forms.TextBox
        Me.t_5_1_1 = New System.Windows.Forms.TextBox
        Me.Label41 = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.Label11 = New System.Windows.Forms.Label
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'cb_br
        '
        Me.cb_br.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cb_br.ItemHeight = 12
        Me.cb_br.Location = New System.Drawing.Point(232, 24)
        Me.cb_br.Name = "cb_br"
        Me.cb_br.Size = New System.Drawing.Size(160, 20)
        Me.cb_br.TabIndex = 150
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(152, 24)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(56, 20)
        Me.Label1.TabIndex = 149
        Me.Label1.Text = "橋梁名"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'bt終了
        '
        Me.bt終了.Location = New System.Drawing.Point(552, 24)
        Me.bt終了.Name = "bt終了"
        Me.bt終了.Size = New System.Drawing.Size(64, 23)
        Me.bt終了.TabIndex = 154
        Me.bt終了.Text = "閉じる"
        '
        'bt更新
        '
        Me.bt更新.Location = New System.Drawing.Point(480, 24)
        Me.bt更新.Name = "bt更新"
        Me.bt更新.Size = New System.Drawing.Size(64, 23)
        Me.bt更新.TabIndex = 153
        Me.bt更新.Text = "更新"
        '
        'bt選択
        '
        Me.bt選択.Location = New System.Drawing.Point(408, 24)
        Me.bt選択.Name = "bt選択"
        Me.bt選択.Size = New System.Drawing.Size(64, 23)
        Me.bt選択.TabIndex = 155
        Me.bt選択.Text = "選択"
        '
        'tx7_1
        '
        Me.tx7_1.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.tx7_1.Location = New System.Drawing.Point(176, 96)
        Me.tx7_1.Name = "tx7_1"
        Me.tx7_1.Size = New System.Drawing.Size(56, 19)
        Me.tx7_1.TabIndex = 166
        Me.tx7_1.Text = ""
        Me.tx7_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label46
        '
        Me.Label46.BackColor = System.Drawing.Color.OldLace
        Me.Label46.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label46.Location = New System.Drawing.Point(40, 96)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(120, 19)
        Me.Label46.TabIndex = 165
        Me.Label46.Text = "コンクリート床版"
        Me.Label46.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'tx7_5
        '
        Me.tx7_5.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.tx7_5.Location = New System.Drawing.Point(176, 256)
        Me.tx7_5.Name = "tx7_5"
        Me.tx7_5.Size = New System.Drawing.Size(56, 19)
        Me.tx7_5.TabIndex = 164
        Me.tx7_5.Text = ""
        Me.tx7_5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tx7_4
        '
        Me.tx7_4.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.tx7_4.Location = New System.Drawing.Point(176, 216)
        Me.tx7_4.Name = "tx7_4"
        Me.tx7_4.Size = New System.Drawing.Size(56, 19)
        Me.tx7_4.TabIndex = 163
        Me.tx7_4.Text = ""
        Me.tx7_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label44
        '
        Me.Label44.BackColor = System.Drawing.Color.OldLace
        Me.Label44.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label44.Location = New System.Drawing.Point(40, 256)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(120, 19)
        Me.Label44.TabIndex = 162
        Me.Label44.Text = "支承"
        Me.Label44.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label45
        '
        Me.Label45.BackColor = System.Drawing.Color.OldLace
        Me.Label45.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label45.Location = New System.Drawing.Point(40, 216)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(120, 19)
        Me.Label45.TabIndex = 161
        Me.Label45.Text = "鋼桁"
        Me.Label45.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'tx7_3
        '
        Me.tx7_3.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.tx7_3.Location = New System.Drawing.Point(176, 176)
        Me.tx7_3.Name = "tx7_3"
        Me.tx7_3.Size = New System.Drawing.Size(56, 19)
        Me.tx7_3.TabIndex = 160
        Me.tx7_3.Text = ""
        Me.tx7_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tx7_2
        '
        Me.tx7_2.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.tx7_2.Location = New System.Drawing.Point(176, 136)
        Me.tx7_2.Name = "tx7_2"
        Me.tx7_2.Size = New System.Drawing.Size(56, 19)
        Me.tx7_2.TabIndex = 159
        Me.tx7_2.Text = ""
        Me.tx7_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label12
        '
        Me.Label12.BackColor = System.Drawing.Color.OldLace
        Me.Label12.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label12.Location = New System.Drawing.Point(40, 176)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(120, 19)
        Me.Label12.TabIndex = 158
        Me.Label12.Text = "コンクリート下部工"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label43
        '
        Me.Label43.BackColor = System.Drawing.Color.OldLace
        Me.Label43.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label43.Location = New System.Drawing.Point(40, 136)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(120, 19)
        Me.Label43.TabIndex = 157
        Me.Label43.Text = "コンクリート桁"
        Me.Label43.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'tx7_6
        '
        Me.tx7_6.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.tx7_6.Location = New System.Drawing.Point(176, 296)
        Me.tx7_6.Name = "tx7_6"
        Me.tx7_6.Size = New System.Drawing.Size(56, 19)
        Me.tx7_6.TabIndex = 168
        Me.tx7_6.Text = ""
        Me.tx7_6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label48
        '
        Me.Label48.BackColor = System.Drawing.Color.OldLace
        Me.Label48.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label48.Location = New System.Drawing.Point(40, 296)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(120, 19)
        Me.Label48.TabIndex = 167
        Me.Label48.Text = "橋面積"
        Me.Label48.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'GroupBox1
        '
        Me.GroupBox1.BackColor = System.Drawing.Color.OldLace
        Me.GroupBox1.Controls.Add(Me.Label5)
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Controls.Add(Me.t_1_3_4)
        Me.GroupBox1.Controls.Add(Me.t_1_3_3)
        Me.GroupBox1.Controls.Add(Me.t_1_3_2)
        Me.GroupBox1.Controls.Add(Me.t_1_3_1)
        Me.GroupBox1.Controls.Add(Me.t_1_2_4)
        Me.GroupBox1.Controls.Add(Me.t_1_2_3)
        Me.GroupBox1.Controls.Add(Me.t_1_2_2)
        Me.GroupBox1.Controls.Add(Me.t_1_2_1)
        Me.GroupBox1.Controls.Add(Me.t_1_1_4)
        Me.GroupBox1.Controls.Add(Me.t_1_1_3)
        Me.GroupBox1.Controls.Add(Me.t_1_1_2)
        Me.GroupBox1.Controls.Add(Me.t_1_1_1)
        Me.GroupBox1.Controls.Add(Me.Label6)
        Me.GroupBox1.Location = New System.Drawing.Point(272, 88)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(400, 104)
        Me.GroupBox1.TabIndex = 169
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "コンクリート床版"
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.Color.OldLace
        Me.Label5.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label5.Location = New System.Drawing.Point(24, 80)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(112, 19)
        Me.Label5.TabIndex = 84
        Me.Label5.Text = "剥離・鉄筋露出"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.OldLace
        Me.Label4.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label4.Location = New System.Drawing.Point(24, 48)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(112, 19)
        Me.Label4.TabIndex = 83
        Me.Label4.Text = "遊離石灰"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        't_1_3_4
        '
        Me.t_1_3_4.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.t_1_3_4.Location = New System.Drawing.Point(344, 80)
        Me.t_1_3_4.Name = "t_1_3_4"
        Me.t_1_3_4.Size = New System.Drawing.Size(40, 19)
        Me.t_1_3_4.TabIndex = 82
        Me.t_1_3_4.Text = ""
        Me.t_1_3_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        't_1_3_3
        '
        Me.t_1_3_3.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.t_1_3_3.Location = New System.Drawing.Point(280, 80)
        Me.t_1_3_3.Name = "t_1_3_3"
        Me.t_1_3_3.Size = New System.Drawing.Size(40, 19)
        Me.t_1_3_3.TabIndex = 81
        Me.t_1_3_3.Text = ""
        Me.t_1_3_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        't_1_3_2
        '
        Me.t_1_3_2.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.t_1_3_2.Location = New System.Drawing.Point(216, 80)
        Me.t_1_3_2.Name = "t_1_3_2"
        Me.t_1_3_2.Size = New System.Drawing.Size(40, 19)
        Me.t_1_3_2.TabIndex = 80
        Me.t_1_3_2.Text = ""
        Me.t_1_3_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        't_1_3_1
        '
        Me.t_1_3_1.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.t_1_3_1.Location = New System.Drawing.Point(152, 80)
        Me.t_1_3_1.Name = "t_1_3_1"
        Me.t_1_3_1.Size = New System.Drawing.Size(40, 19)
        Me.t_1_3_1.TabIndex = 79
        Me.t_1_3_1.Text = ""
        Me.t_1_3_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        't_1_2_4
        '
        Me.t_1_2_4.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.t_1_2_4.Location = New System.Drawing.Point(344, 48)
        Me.t_1_2_4.Name = "t_1_2_4"
        Me.t_1_2_4.Size = New System.Drawing.Size(40, 19)
        Me.t_1_2_4.TabIndex = 78
        Me.t_1_2_4.Text = ""
        Me.t_1_2_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        't_1_2_3
        '
        Me.t_1_2_3.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.t_1_2_3.Location = New System.Drawing.Point(280, 48)
        Me.t_1_2_3.Name = "t_1_2_3"
        Me.t_1_2_3.Size = New System.Drawing.Size(40, 19)
        Me.t_1_2_3.TabIndex = 77
        Me.t_1_2_3.Text = ""
        Me.t_1_2_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        't_1_2_2
        '
        Me.t_1_2_2.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.t_1_2_2.Location = New System.Drawing.Point(216, 48)
        Me.t_1_2_2.Name = "t_1_2_2"
        Me.t_1_2_2.Size = New System.Drawing.Size(40, 19)
        Me.t_1_2_2.TabIndex = 76
        Me.t_1_2_2.Text = ""
        Me.t_1_2_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        't_1_2_1
        '
        Me.t_1_2_1.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.t_1_2_1.Location = New System.Drawing.Point(152, 48)
        Me.t_1_2_1.Name = "t_1_2_1"
        Me.t_1_2_1.Size = New System.Drawing.Size(40, 19)
        Me.t_1_2_1.TabIndex = 75
        Me.t_1_2_1.Text = ""
        Me.t_1_2_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        't_1_1_4
        '
        Me.t_1_1_4.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.t_1_1_4.Location = New System.Drawing.Point(344, 16)
        Me.t_1_1_4.Name = "t_1_1_4"
        Me.t_1_1_4.Size = New System.Drawing.Size(40, 19)
        Me.t_1_1_4.TabIndex = 74
        Me.t_1_1_4.Text = ""
        Me.t_1_1_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        't_1_1_3
        '
        Me.t_1_1_3.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.t_1_1_3.Location = New System.Drawing.Point(280, 16)
        Me.t_1_1_3.Name = "t_1_1_3"
        Me.t_1_1_3.Size = New System.Drawing.Size(40, 19)
        Me.t_1_1_3.TabIndex = 73
        Me.t_1_1_3.Text = ""
        Me.t_1_1_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        't_1_1_2
        '
        Me.t_1_1_2.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.t_1_1_2.Location = New System.Drawing.Point(216, 16)
        Me.t_1_1_2.Name = "t_1_1_2"
        Me.t_1_1_2.Size = New System.Drawing.Size(40, 19)
        Me.t_1_1_2.TabIndex = 72
        Me.t_1_1_2.Text = ""
        Me.t_1_1_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        't_1_1_1
        '
        Me.t_1_1_1.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.t_1_1_1.Location = New System.Drawing.Point(152, 16)
        Me.t_1_1_1.Name = "t_1_1_1"
        Me.t_1_1_1.Size = New System.Drawing.Size(40, 19)
        Me.t_1_1_1.TabIndex = 71
        Me.t_1_1_1.Text = ""
        Me.t_1_1_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.Color.OldLace
        Me.Label6.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label6.Location = New System.Drawing.Point(24, 16)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(112, 19)
        Me.Label6.TabIndex = 70
        Me.Label6.Text = "床版ひびわれ"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'GroupBox2
        '
        Me.GroupBox2.BackColor = System.Drawing.Color.OldLace
        Me.GroupBox2.Controls.Add(Me.t_2_2_4)
        Me.GroupBox2.Controls.Add(Me.t_2_2_3)
        Me.GroupBox2.Controls.Add(Me.t_2_2_2)
        Me.GroupBox2.Controls.Add(Me.t_2_2_1)
        Me.GroupBox2.Controls.Add(Me.t_2_1_4)
        Me.GroupBox2.Controls.Add(Me.t_2_1_3)
        Me.GroupBox2.Controls.Add(Me.t_2_1_2)
        Me.GroupBox2.Controls.Add(Me.t_2_1_1)
        Me.GroupBox2.Controls.Add(Me.Label14)
        Me.GroupBox2.Controls.Add(Me.Label25)
        Me.GroupBox2.Location = New System.Drawing.Point(272, 200)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(400, 72)
        Me.GroupBox2.TabIndex = 170
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "コンクリート桁"
        '
        't_2_2_4
        '
        Me.t_2_2_4.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.t_2_2_4.Location = New System.Drawing.Point(344, 48)
        Me.t_2_2_4.Name = "t_2_2_4"
        Me.t_2_2_4.Size = New System.Drawing.Size(40, 19)
        Me.t_2_2_4.TabIndex = 96
        Me.t_2_2_4.Text = ""
        Me.t_2_2_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        't_2_2_3
        '
        Me.t_2_2_3.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.t_2_2_3.Location = New System.Drawing.Point(280, 48)
        Me.t_2_2_3.Name = "t_2_2_3"
        Me.t_2_2_3.Size = New System.Drawing.Size(40, 19)
        Me.t_2_2_3.TabIndex = 95
        Me.t_2_2_3.Text = ""
        Me.t_2_2_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        't_2_2_2
        '
        Me.t_2_2_2.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.t_2_2_2.Location = New System.Drawing.Point(216, 48)
        Me.t_2_2_2.Name = "t_2_2_2"
        Me.t_2_2_2.Size = New System.Drawing.Size(40, 19)
        Me.t_2_2_2.TabIndex = 94
        Me.t_2_2_2.Text = ""
        Me.t_2_2_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        't_2_2_1
        '
        Me.t_2_2_1.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.t_2_2_1.Location = New System.Drawing.Point(152, 48)
        Me.t_2_2_1.Name = "t_2_2_1"
        Me.t_2_2_1.Size = New System.Drawing.Size(40, 19)
        Me.t_2_2_1.TabIndex = 93
        Me.t_2_2_1.Text = ""
        Me.t_2_2_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        't_2_1_4
        '
        Me.t_2_1_4.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.t_2_1_4.Location = New System.Drawing.Point(344, 16)
        Me.t_2_1_4.Name = "t_2_1_4"
        Me.t_2_1_4.Size = New System.Drawing.Size(40, 19)
        Me.t_2_1_4.TabIndex = 92
        Me.t_2_1_4.Text = ""
        Me.t_2_1_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        't_2_1_3
        '
        Me.t_2_1_3.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.t_2_1_3.Location = New System.Drawing.Point(280, 16)
        Me.t_2_1_3.Name = "t_2_1_3"
        Me.t_2_1_3.Size = New System.Drawing.Size(40, 19)
        Me.t_2_1_3.TabIndex = 91
        Me.t_2_1_3.Text = ""
        Me.t_2_1_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        't_2_1_2
        '
        Me.t_2_1_2.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.t_2_1_2.Location = New System.Drawing.Point(216, 16)
        Me.t_2_1_2.Name = "t_2_1_2"
        Me.t_2_1_2.Size = New System.Drawing.Size(40, 19)
        Me.t_2_1_2.TabIndex = 90
        Me.t_2_1_2.Text = ""
        Me.t_2_1_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        't_2_1_1
        '
        Me.t_2_1_1.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.t_2_1_1.Location = New System.Drawing.Point(152, 16)
        Me.t_2_1_1.Name = "t_2_1_1"
        Me.t_2_1_1.Size = New System.Drawing.Size(40, 19)
        Me.t_2_1_1.TabIndex = 89
        Me.t_2_1_1.Text = ""
        Me.t_2_1_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label14
        '
        Me.Label14.BackColor = System.Drawing.Color.OldLace
        Me.Label14.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label14.Location = New System.Drawing.Point(24, 48)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(112, 19)
        Me.Label14.TabIndex = 86
        Me.Label14.Text = "剥離・鉄筋露出"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label25
        '
        Me.Label25.BackColor = System.Drawing.Color.OldLace
        Me.Label25.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label25.Location = New System.Drawing.Point(24, 16)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(112, 19)
        Me.Label25.TabIndex = 85
        Me.Label25.Text = "ひびわれ"
        Me.Label25.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'GroupBox3
        '
        Me.GroupBox3.BackColor = System.Drawing.Color.OldLace
        Me.GroupBox3.Controls.Add(Me.t_3_2_4)
        Me.GroupBox3.Controls.Add(Me.t_3_2_3)
        Me.GroupBox3.Controls.Add(Me.t_3_2_2)
        Me.GroupBox3.Controls.Add(Me.t_3_2_1)
        Me.GroupBox3.Controls.Add(Me.t_3_1_4)
        Me.GroupBox3.Controls.Add(Me.t_3_1_3)
        Me.GroupBox3.Controls.Add(Me.t_3_1_2)
        Me.GroupBox3.Controls.Add(Me.t_3_1_1)
        Me.GroupBox3.Controls.Add(Me.Label18)
        Me.GroupBox3.Controls.Add(Me.Label27)
        Me.GroupBox3.Location = New System.Drawing.Point(272, 280)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(400, 72)
        Me.GroupBox3.TabIndex = 171
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "コンクリート桁"
        '
        't_3_2_4
        '
        Me.t_3_2_4.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.t_3_2_4.Location = New System.Drawing.Point(344, 48)
        Me.t_3_2_4.Name = "t_3_2_4"
        Me.t_3_2_4.Size = New System.Drawing.Size(40, 19)
        Me.t_3_2_4.TabIndex = 90
        Me.t_3_2_4.Text = ""
        Me.t_3_2_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        't_3_2_3
        '
        Me.t_3_2_3.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.t_3_2_3.Location = New System.Drawing.Point(280, 48)
        Me.t_3_2_3.Name = "t_3_2_3"
        Me.t_3_2_3.Size = New System.Drawing.Size(40, 19)
        Me.t_3_2_3.TabIndex = 89
        Me.t_3_2_3.Text = ""
        Me.t_3_2_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        't_3_2_2
        '
        Me.t_3_2_2.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.t_3_2_2.Location = New System.Drawing.Point(216, 48)
        Me.t_3_2_2.Name = "t_3_2_2"
        Me.t_3_2_2.Size = New System.Drawing.Size(40, 19)
        Me.t_3_2_2.TabIndex = 88
        Me.t_3_2_2.Text = ""
        Me.t_3_2_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        't_3_2_1
        '
        Me.t_3_2_1.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.t_3_2_1.Location = New System.Drawing.Point(152, 48)
        Me.t_3_2_1.Name = "t_3_2_1"
        Me.t_3_2_1.Size = New System.Drawing.Size(40, 19)
        Me.t_3_2_1.TabIndex = 87
        Me.t_3_2_1.Text = ""
        Me.t_3_2_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        't_3_1_4
        '
        Me.t_3_1_4.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.t_3_1_4.Location = New System.Drawing.Point(344, 16)
        Me.t_3_1_4.Name = "t_3_1_4"
        Me.t_3_1_4.Size = New System.Drawing.Size(40, 19)
        Me.t_3_1_4.TabIndex = 86
        Me.t_3_1_4.Text = ""
        Me.t_3_1_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        't_3_1_3
        '
        Me.t_3_1_3.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.t_3_1_3.Location = New System.Drawing.Point(280, 16)
        Me.t_3_1_3.Name = "t_3_1_3"
        Me.t_3_1_3.Size = New System.Drawing.Size(40, 19)
        Me.t_3_1_3.TabIndex = 85
        Me.t_3_1_3.Text = ""
        Me.t_3_1_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        't_3_1_2
        '
        Me.t_3_1_2.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.t_3_1_2.Location = New System.Drawing.Point(216, 16)
        Me.t_3_1_2.Name = "t_3_1_2"
        Me.t_3_1_2.Size = New System.Drawing.Size(40, 19)
        Me.t_3_1_2.TabIndex = 84
        Me.t_3_1_2.Text = ""
        Me.t_3_1_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        't_3_1_1
        '
        Me.t_3_1_1.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.t_3_1_1.Location = New System.Drawing.Point(152, 16)
        Me.t_3_1_1.Name = "t_3_1_1"
        Me.t_3_1_1.Size = New System.Drawing.Size(40, 19)
        Me.t_3_1_1.TabIndex = 83
        Me.t_3_1_1.Text = ""
        Me.t_3_1_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label18
        '
        Me.Label18.BackColor = System.Drawing.Color.OldLace
        Me.Label18.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label18.Location = New System.Drawing.Point(24, 48)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(112, 19)
        Me.Label18.TabIndex = 82
        Me.Label18.Text = "剥離・鉄筋露出"
        Me.Label18.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label27
        '
        Me.Label27.BackColor = System.Drawing.Color.OldLace
        Me.Label27.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label27.Location = New System.Drawing.Point(24, 16)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(112, 19)
        Me.Label27.TabIndex = 81
        Me.Label27.Text = "ひびわれ"
        Me.Label27.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'GroupBox4
        '
        Me.GroupBox4.BackColor = System.Drawing.Color.OldLace
        Me.GroupBox4.Controls.Add(Me.t_4_3_4)
        Me.GroupBox4.Controls.Add(Me.t_4_3_3)
        Me.GroupBox4.Controls.Add(Me.t_4_3_2)
        Me.GroupBox4.Controls.Add(Me.t_4_3_1)
        Me.GroupBox4.Controls.Add(Me.t_4_2_4)
        Me.GroupBox4.Controls.Add(Me.t_4_2_3)
        Me.GroupBox4.Controls.Add(Me.t_4_2_2)
        Me.GroupBox4.Controls.Add(Me.t_4_2_1)
        Me.GroupBox4.Controls.Add(Me.t_4_1_4)
        Me.GroupBox4.Controls.Add(Me.t_4_1_3)
        Me.GroupBox4.Controls.Add(Me.t_4_1_2)
        Me.GroupBox4.Controls.Add(Me.t_4_1_1)
        Me.GroupBox4.Controls.Add(Me.Label28)
        Me.GroupBox4.Controls.Add(Me.Label29)
        Me.GroupBox4.Controls.Add(Me.Label34)
        Me.GroupBox4.Location = New System.Drawing.Point(272, 360)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(400, 96)
        Me.GroupBox4.TabIndex = 172
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "鋼桁"
        '
        't_4_3_4
        '
        Me.t_4_3_4.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.t_4_3_4.Location = New System.Drawing.Point(344, 75)
        Me.t_4_3_4.Name = "t_4_3_4"
        Me.t_4_3_4.Size = New System.Drawing.Size(40, 19)
        Me.t_4_3_4.TabIndex = 103
        Me.t_4_3_4.Text = ""
        Me.t_4_3_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        't_4_3_3
        '
        Me.t_4_3_3.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.t_4_3_3.Location = New System.Drawing.Point(280, 72)
        Me.t_4_3_3.Name = "t_4_3_3"
        Me.t_4_3_3.Size = New System.Drawing.Size(40, 19)
        Me.t_4_3_3.TabIndex = 102
        Me.t_4_3_3.Text = ""
        Me.t_4_3_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        't_4_3_2
        '
        Me.t_4_3_2.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.t_4_3_2.Location = New System.Drawing.Point(216, 72)
        Me.t_4_3_2.Name = "t_4_3_2"
        Me.t_4_3_2.Size = New System.Drawing.Size(40, 19)
        Me.t_4_3_2.TabIndex = 101
        Me.t_4_3_2.Text = ""
        Me.t_4_3_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        't_4_3_1
        '
        Me.t_4_3_1.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.t_4_3_1.Location = New System.Drawing.Point(152, 72)
        Me.t_4_3_1.Name = "t_4_3_1"
        Me.t_4_3_1.Size = New System.Drawing.Size(40, 19)
        Me.t_4_3_1.TabIndex = 100
        Me.t_4_3_1.Text = ""
        Me.t_4_3_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        't_4_2_4
        '
        Me.t_4_2_4.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.t_4_2_4.Location = New System.Drawing.Point(344, 43)
        Me.t_4_2_4.Name = "t_4_2_4"
        Me.t_4_2_4.Size = New System.Drawing.Size(40, 19)
        Me.t_4_2_4.TabIndex = 99
        Me.t_4_2_4.Text = ""
        Me.t_4_2_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        't_4_2_3
        '
        Me.t_4_2_3.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.t_4_2_3.Location = New System.Drawing.Point(280, 43)
        Me.t_4_2_3.Name = "t_4_2_3"
        Me.t_4_2_3.Size = New System.Drawing.Size(40, 19)
        Me.t_4_2_3.TabIndex = 98
        Me.t_4_2_3.Text = ""
        Me.t_4_2_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        't_4_2_2
        '
        Me.t_4_2_2.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.t_4_2_2.Location = New System.Drawing.Point(216, 43)
        Me.t_4_2_2.Name = "t_4_2_2"
        Me.t_4_2_2.Size = New System.Drawing.Size(40, 19)
        Me.t_4_2_2.TabIndex = 97
        Me.t_4_2_2.Text = ""
        Me.t_4_2_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        't_4_2_1
        '
        Me.t_4_2_1.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.t_4_2_1.Location = New System.Drawing.Point(152, 43)
        Me.t_4_2_1.Name = "t_4_2_1"
        Me.t_4_2_1.Size = New System.Drawing.Size(40, 19)
        Me.t_4_2_1.TabIndex = 96
        Me.t_4_2_1.Text = ""
        Me.t_4_2_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        't_4_1_4
        '
        Me.t_4_1_4.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.t_4_1_4.Location = New System.Drawing.Point(344, 16)
        Me.t_4_1_4.Name = "t_4_1_4"
        Me.t_4_1_4.Size = New System.Drawing.Size(40, 19)
        Me.t_4_1_4.TabIndex = 95
        Me.t_4_1_4.Text = ""
        Me.t_4_1_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        't_4_1_3
        '
        Me.t_4_1_3.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.t_4_1_3.Location = New System.Drawing.Point(280, 16)
        Me.t_4_1_3.Name = "t_4_1_3"
        Me.t_4_1_3.Size = New System.Drawing.Size(40, 19)
        Me.t_4_1_3.TabIndex = 94
        Me.t_4_1_3.Text = ""
        Me.t_4_1_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        't_4_1_2
        '
        Me.t_4_1_2.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.t_4_1_2.Location = New System.Drawing.Point(216, 16)
        Me.t_4_1_2.Name = "t_4_1_2"
        Me.t_4_1_2.Size = New System.Drawing.Size(40, 19)
        Me.t_4_1_2.TabIndex = 93
        Me.t_4_1_2.Text = ""
        Me.t_4_1_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        't_4_1_1
        '
        Me.t_4_1_1.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.t_4_1_1.Location = New System.Drawing.Point(152, 16)
        Me.t_4_1_1.Name = "t_4_1_1"
        Me.t_4_1_1.Size = New System.Drawing.Size(40, 19)
        Me.t_4_1_1.TabIndex = 92
        Me.t_4_1_1.Text = ""
        Me.t_4_1_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label28
        '
        Me.Label28.BackColor = System.Drawing.Color.OldLace
        Me.Label28.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label28.Location = New System.Drawing.Point(24, 72)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(112, 19)
        Me.Label28.TabIndex = 91
        Me.Label28.Text = "亀裂"
        Me.Label28.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label29
        '
        Me.Label29.BackColor = System.Drawing.Color.OldLace
        Me.Label29.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label29.Location = New System.Drawing.Point(24, 43)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(112, 19)
        Me.Label29.TabIndex = 90
        Me.Label29.Text = "腐食"
        Me.Label29.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label34
        '
        Me.Label34.BackColor = System.Drawing.Color.OldLace
        Me.Label34.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label34.Location = New System.Drawing.Point(24, 16)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(112, 19)
        Me.Label34.TabIndex = 89
        Me.Label34.Text = "塗装劣化"
        Me.Label34.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'GroupBox5
        '
        Me.GroupBox5.BackColor = System.Drawing.Color.OldLace
        Me.GroupBox5.Controls.Add(Me.t_5_1_4)
        Me.GroupBox5.Controls.Add(Me.t_5_1_3)
        Me.GroupBox5.Controls.Add(Me.t_5_1_2)
        Me.GroupBox5.Controls.Add(Me.t_5_1_1)
        Me.GroupBox5.Controls.Add(Me.Label41)
        Me.GroupBox5.Location = New System.Drawing.Point(272, 464)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(400, 40)
        Me.GroupBox5.TabIndex = 172
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "支承"
        '
        't_5_1_4
        '
        Me.t_5_1_4.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.t_5_1_4.Location = New System.Drawing.Point(344, 15)
        Me.t_5_1_4.Name = "t_5_1_4"
        Me.t_5_1_4.Size = New System.Drawing.Size(40, 19)
        Me.t_5_1_4.TabIndex = 80
        Me.t_5_1_4.Text = ""
        Me.t_5_1_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        't_5_1_3
        '
        Me.t_5_1_3.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.t_5_1_3.Location = New System.Drawing.Point(280, 15)
        Me.t_5_1_3.Name = "t_5_1_3"
        Me.t_5_1_3.Size = New System.Drawing.Size(40, 19)
        Me.t_5_1_3.TabIndex = 79
        Me.t_5_1_3.Text = ""
        Me.t_5_1_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        't_5_1_2
        '
        Me.t_5_1_2.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.t_5_1_2.Location = New System.Drawing.Point(216, 15)
        Me.t_5_1_2.Name = "t_5_1_2"
        Me.t_5_1_2.Size = New System.Drawing.Size(40, 19)
        Me.t_5_1_2.TabIndex = 78
        Me.t_5_1_2.Text = ""
        Me.t_5_1_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        't_5_1_1
        '
        Me.t_5_1_1.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.t_5_1_1.Location = New System.Drawing.Point(152, 15)
        Me.t_5_1_1.Name = "t_5_1_1"
        Me.t_5_1_1.Size = New System.Drawing.Size(40, 19)
        Me.t_5_1_1.TabIndex = 77
        Me.t_5_1_1.Text = ""
        Me.t_5_1_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label41
        '
        Me.Label41.BackColor = System.Drawing.Color.OldLace
        Me.Label41.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label41.Location = New System.Drawing.Point(24, 15)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(112, 19)
        Me.Label41.TabIndex = 76
        Me.Label41.Text = "全形態"
        Me.Label41.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label10
        '
        Me.Label10.BackColor = System.Drawing.Color.FromArgb(CType(255, Byte), CType(128, Byte), CType(128, Byte))
        Me.Label10.Location = New System.Drawing.Point(616, 64)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(40, 19)
        Me.Label10.TabIndex = 176
        Me.Label10.Text = "１"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label9
        '
        Me.Label9.BackColor = System.Drawing.Color.FromArgb(CType(255, Byte), CType(128, Byte), CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(552, 64)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(40, 19)
        Me.Label9.TabIndex = 175
        Me.Label9.Text = "２"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label8
        '
        Me.Label8.BackColor = System.Drawing.Color.Yellow
        Me.Label8.Location = New System.Drawing.Point(488, 64)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(40, 19)
        Me.Label8.TabIndex = 174
        Me.Label8.Text = "３"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label7
        '
        Me.Label7.BackColor = System.Drawing.Color.Lime
        Me.Label7.Location = New System.Drawing.Point(424, 64)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(40, 19)
        Me.Label7.TabIndex = 173
        Me.Label7.Text = "４"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.FromArgb(CType(128, Byte), CType(128, Byte), CType(255, Byte))
        Me.Label3.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label3.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label3.Location = New System.Drawing.Point(80, 64)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(120, 19)
        Me.Label3.TabIndex = 177
        Me.Label3.Text = "総数"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.OldLace
        Me.Panel1.Controls.Add(Me.Label11)
        Me.Panel1.Location = New System.Drawing.Point(24, 56)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(656, 456)
        Me.Panel1.TabIndex = 178
        '
        'Label11
        '
        Me.Label11.Location = New System.Drawing.Point(296, 8)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(56, 20)
        Me.Label11.TabIndex = 152
        Me.Label11.Text = "健全度"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        '点検手動入力
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 12)
        Me.ClientSize = New System.Drawing.Size(696, 518)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.GroupBox4)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.tx7_6)
        Me.Controls.Add(Me.Label48)
        Me.Controls.Add(Me.tx7_1)
        Me.Controls.Add(Me.Label46)
        Me.Controls.Add(Me.tx7_5)
        Me.Controls.Add(Me.tx7_4)
        Me.Controls.Add(Me.Label44)
        Me.Controls.Add(Me.Label45)
        Me.Controls.Add(Me.tx7_3)
        Me.Controls.Add(Me.tx7_2)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.Label43)
        Me.Controls.Add(Me.bt選択)
        Me.Controls.Add(Me.bt終了)
        Me.Controls.Add(Me.bt更新)
        Me.Controls.Add(Me.cb_br)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox5)
        Me.Controls.Add(Me.Panel1)
        Me.Name = "点検手動入力"
        Me.Text = "点検手動入力"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox5.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents cb_br As System.Windows.Forms.ComboBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents bt終了 As System.Windows.Forms.Button
    Friend WithEvents bt更新 As System.Windows.Forms.Button
    Friend WithEvents bt選択 As System.Windows.Forms.Button
    Friend WithEvents tx7_1 As System.Windows.Forms.TextBox
    Friend WithEvents Label46 As System.Windows.Forms.Label
    Friend WithEvents tx7_5 As System.Windows.Forms.TextBox
    Friend WithEvents tx7_4 As System.Windows.Forms.TextBox
    Friend WithEvents Label44 As System.Windows.Forms.Label
    Friend WithEvents Label45 As System.Windows.Forms.Label
    Friend WithEvents tx7_3 As System.Windows.Forms.TextBox
    Friend WithEvents tx7_2 As System.Windows.Forms.TextBox
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label43 As System.Windows.Forms.Label
    Friend WithEvents tx7_6 As System.Windows.Forms.TextBox
    Friend WithEvents Label48 As System.Windows.Forms.Label
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents t_1_3_4 As System.Windows.Forms.TextBox
    Friend WithEvents t_1_3_3 As System.Windows.Forms.TextBox
    Friend WithEvents t_1_3_2 As System.Windows.Forms.TextBox
    Friend WithEvents t_1_3_1 As System.Windows.Forms.TextBox
    Friend WithEvents t_1_2_4 As System.Windows.Forms.TextBox
    Friend WithEvents t_1_2_3 As System.Windows.Forms.TextBox
    Friend WithEvents t_1_2_2 As System.Windows.Forms.TextBox
    Friend WithEvents t_1_2_1 As System.Windows.Forms.TextBox
    Friend WithEvents t_1_1_4 As System.Windows.Forms.TextBox
    Friend WithEvents t_1_1_3 As System.Windows.Forms.TextBox
    Friend WithEvents t_1_1_2 As System.Windows.Forms.TextBox
    Friend WithEvents t_1_1_1 As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents t_2_2_4 As System.Windows.Forms.TextBox
    Friend WithEvents t_2_2_3 As System.Windows.Forms.TextBox
    Friend WithEvents t_2_2_2 As System.Windows.Forms.TextBox
    Friend WithEvents t_2_2_1 As System.Windows.Forms.TextBox
    Friend WithEvents t_2_1_4 As System.Windows.Forms.TextBox
    Friend WithEvents t_2_1_3 As System.Windows.Forms.TextBox
    Friend WithEvents t_2_1_2 As System.Windows.Forms.TextBox
    Friend WithEvents t_2_1_1 As System.Windows.Forms.TextBox
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents t_3_2_4 As System.Windows.Forms.TextBox
    Friend WithEvents t_3_2_3 As System.Windows.Forms.TextBox
    Friend WithEvents t_3_2_2 As System.Windows.Forms.TextBox
    Friend WithEvents t_3_2_1 As System.Windows.Forms.TextBox
    Friend WithEvents t_3_1_4 As System.Windows.Forms.TextBox
    Friend WithEvents t_3_1_3 As System.Windows.Forms.TextBox
    Friend WithEvents t_3_1_2 As System.Windows.Forms.TextBox
    Friend WithEvents t_3_1_1 As System.Windows.Forms.TextBox
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents t_4_3_4 As System.Windows.Forms.TextBox
    Friend WithEvents t_4_3_3 As System.Windows.Forms.TextBox
    Friend WithEvents t_4_3_2 As System.Windows.Forms.TextBox
    Friend WithEvents t_4_3_1 As System.Windows.Forms.TextBox
    Friend WithEvents t_4_2_4 As System.Windows.Forms.TextBox
    Friend WithEvents t_4_2_3 As System.Windows.Forms.TextBox
    Friend WithEvents t_4_2_2 As System.Windows.Forms.TextBox
    Friend WithEvents t_4_2_1 As System.Windows.Forms.TextBox
    Friend WithEvents t_4_1_4 As System.Windows.Forms.TextBox
    Friend WithEvents t_4_1_3 As System.Windows.Forms.TextBox
    Friend WithEvents t_4_1_2 As System.Windows.Forms.TextBox
    Friend WithEvents t_4_1_1 As System.Windows.Forms.TextBox
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents Label34 As System.Windows.Forms.Label
    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Friend WithEvents t_5_1_4 As System.Windows.Forms.TextBox
    Friend WithEvents t_5_1_3 As System.Windows.Forms.TextBox
    Friend WithEvents t_5_1_2 As System.Windows.Forms.TextBox
    Friend WithEvents t_5_1_1 As System.Windows.Forms.TextBox
    Friend WithEvents Label41 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Label11 As System.Windows.Forms.Label
End Class
