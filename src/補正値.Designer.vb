Partial Class 補正値
    Inherits System.Windows.Forms.Form

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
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

    Friend WithEvents GroupBox6 As System.Windows.Forms.GroupBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents ck部分更新 As System.Windows.Forms.CheckBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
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
    Friend WithEvents Label3 As System.Windows.Forms.Label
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
    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Friend WithEvents t_5_1_4 As System.Windows.Forms.TextBox
    Friend WithEvents t_5_1_3 As System.Windows.Forms.TextBox
    Friend WithEvents t_5_1_2 As System.Windows.Forms.TextBox
    Friend WithEvents t_5_1_1 As System.Windows.Forms.TextBox
    Friend WithEvents Label41 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents ck支承 As System.Windows.Forms.CheckBox
    Friend WithEvents ck橋面積 As System.Windows.Forms.CheckBox
    Friend WithEvents ck径間数 As System.Windows.Forms.CheckBox
    Friend WithEvents tx7_6 As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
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
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents GroupBox7 As System.Windows.Forms.GroupBox
    Friend WithEvents pl総数 As System.Windows.Forms.Panel
    Friend WithEvents pl総数2 As System.Windows.Forms.Panel

    'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更してください。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.GroupBox6 = New System.Windows.Forms.GroupBox
        Me.Button1 = New System.Windows.Forms.Button
        Me.Button2 = New System.Windows.Forms.Button
        Me.ck部分更新 = New System.Windows.Forms.CheckBox
        Me.Label10 = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label11 = New System.Windows.Forms.Label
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
        Me.Label3 = New System.Windows.Forms.Label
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
        Me.GroupBox5 = New System.Windows.Forms.GroupBox
        Me.t_5_1_4 = New System.Windows.Forms.TextBox
        Me.t_5_1_3 = New System.Windows.Forms.TextBox
        Me.t_5_1_2 = New System.Windows.Forms.TextBox
        Me.t_5_1_1 = New System.Windows.Forms.TextBox
        Me.Label41 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.ck支承 = New System.Windows.Forms.CheckBox
        Me.ck橋面積 = New System.Windows.Forms.CheckBox
        Me.ck径間数 = New System.Windows.Forms.CheckBox
        Me.tx7_6 = New System.Windows.Forms.TextBox
        Me.Label1 = New System.Windows.Forms.Label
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
        Me.Label6 = New System.Windows.Forms.Label
        Me.GroupBox7 = New System.Windows.Forms.GroupBox
        Me.pl総数 = New System.Windows.Forms.Panel
        Me.pl総数2 = New System.Windows.Forms.Panel
        Me.GroupBox6.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        Me.pl総数.SuspendLayout()
        Me.SuspendLayout()
        '
        'GroupBox6
        '
        Me.GroupBox6.Controls.Add(Me.Button1)
        Me.GroupBox6.Controls.Add(Me.Button2)
        Me.GroupBox6.Controls.Add(Me.ck部分更新)
        Me.GroupBox6.Location = New System.Drawing.Point(16, 288)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(360, 64)
        Me.GroupBox6.TabIndex = 183
        Me.GroupBox6.TabStop = False
        Me.GroupBox6.Text = "実行"
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(152, 16)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(88, 32)
        Me.Button1.TabIndex = 104
        Me.Button1.Text = "決定"
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(248, 16)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(88, 32)
        Me.Button2.TabIndex = 109
        Me.Button2.Text = "キャンセル"
        '
        'ck部分更新
        '
        Me.ck部分更新.Checked = True
        Me.ck部分更新.CheckState = System.Windows.Forms.CheckState.Checked
        Me.ck部分更新.Location = New System.Drawing.Point(16, 16)
        Me.ck部分更新.Name = "ck部分更新"
        Me.ck部分更新.Size = New System.Drawing.Size(128, 32)
        Me.ck部分更新.TabIndex = 110
        Me.ck部分更新.Text = "点検データのみ更新"
        '
        'Label10
        '
        Me.Label10.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label10.Location = New System.Drawing.Point(752, 24)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(40, 19)
        Me.Label10.TabIndex = 182
        Me.Label10.Text = "１"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label9
        '
        Me.Label9.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label9.Location = New System.Drawing.Point(688, 24)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(40, 19)
        Me.Label9.TabIndex = 181
        Me.Label9.Text = "２"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label8
        '
        Me.Label8.BackColor = System.Drawing.Color.Yellow
        Me.Label8.Location = New System.Drawing.Point(624, 24)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(40, 19)
        Me.Label8.TabIndex = 180
        Me.Label8.Text = "３"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label7
        '
        Me.Label7.BackColor = System.Drawing.Color.Lime
        Me.Label7.Location = New System.Drawing.Point(560, 24)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(40, 19)
        Me.Label7.TabIndex = 179
        Me.Label7.Text = "４"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label11
        '
        Me.Label11.Location = New System.Drawing.Point(464, 24)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(56, 20)
        Me.Label11.TabIndex = 178
        Me.Label11.Text = "健全度"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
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
        Me.GroupBox4.Location = New System.Drawing.Point(408, 328)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(400, 96)
        Me.GroupBox4.TabIndex = 177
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
        Me.GroupBox3.Location = New System.Drawing.Point(408, 248)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(400, 72)
        Me.GroupBox3.TabIndex = 175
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
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Location = New System.Drawing.Point(408, 56)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(400, 104)
        Me.GroupBox1.TabIndex = 173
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
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.OldLace
        Me.Label3.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label3.Location = New System.Drawing.Point(24, 16)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(112, 19)
        Me.Label3.TabIndex = 70
        Me.Label3.Text = "床版ひびわれ"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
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
        Me.GroupBox2.Location = New System.Drawing.Point(408, 168)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(400, 72)
        Me.GroupBox2.TabIndex = 174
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
        'GroupBox5
        '
        Me.GroupBox5.BackColor = System.Drawing.Color.OldLace
        Me.GroupBox5.Controls.Add(Me.t_5_1_4)
        Me.GroupBox5.Controls.Add(Me.t_5_1_3)
        Me.GroupBox5.Controls.Add(Me.t_5_1_2)
        Me.GroupBox5.Controls.Add(Me.t_5_1_1)
        Me.GroupBox5.Controls.Add(Me.Label41)
        Me.GroupBox5.Location = New System.Drawing.Point(408, 432)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(400, 40)
        Me.GroupBox5.TabIndex = 176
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
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.SystemColors.InactiveCaptionText
        Me.Label2.Location = New System.Drawing.Point(212, 48)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(104, 16)
        Me.Label2.TabIndex = 125
        Me.Label2.Text = "オプション"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ck支承
        '
        Me.ck支承.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.ck支承.Location = New System.Drawing.Point(212, 200)
        Me.ck支承.Name = "ck支承"
        Me.ck支承.Size = New System.Drawing.Size(160, 19)
        Me.ck支承.TabIndex = 124
        Me.ck支承.Text = "下部工の数量あたりに変更"
        '
        'ck橋面積
        '
        Me.ck橋面積.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.ck橋面積.Location = New System.Drawing.Point(212, 72)
        Me.ck橋面積.Name = "ck橋面積"
        Me.ck橋面積.Size = New System.Drawing.Size(168, 19)
        Me.ck橋面積.TabIndex = 123
        Me.ck橋面積.Text = "１部材あたりの面積に変換"
        '
        'ck径間数
        '
        Me.ck径間数.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.ck径間数.Location = New System.Drawing.Point(212, 136)
        Me.ck径間数.Name = "ck径間数"
        Me.ck径間数.Size = New System.Drawing.Size(96, 19)
        Me.ck径間数.TabIndex = 122
        Me.ck径間数.Text = "径間数+1"
        '
        'tx7_6
        '
        Me.tx7_6.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.tx7_6.Location = New System.Drawing.Point(140, 232)
        Me.tx7_6.Name = "tx7_6"
        Me.tx7_6.Size = New System.Drawing.Size(56, 19)
        Me.tx7_6.TabIndex = 121
        Me.tx7_6.Text = ""
        Me.tx7_6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label1.Location = New System.Drawing.Point(12, 232)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(120, 19)
        Me.Label1.TabIndex = 120
        Me.Label1.Text = "橋面積"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'tx7_1
        '
        Me.tx7_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.tx7_1.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.tx7_1.Location = New System.Drawing.Point(140, 72)
        Me.tx7_1.Name = "tx7_1"
        Me.tx7_1.Size = New System.Drawing.Size(56, 19)
        Me.tx7_1.TabIndex = 119
        Me.tx7_1.Text = ""
        Me.tx7_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label46
        '
        Me.Label46.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label46.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label46.Location = New System.Drawing.Point(12, 72)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(120, 19)
        Me.Label46.TabIndex = 118
        Me.Label46.Text = "コンクリート床版"
        Me.Label46.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'tx7_5
        '
        Me.tx7_5.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tx7_5.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.tx7_5.Location = New System.Drawing.Point(140, 200)
        Me.tx7_5.Name = "tx7_5"
        Me.tx7_5.Size = New System.Drawing.Size(56, 19)
        Me.tx7_5.TabIndex = 117
        Me.tx7_5.Text = ""
        Me.tx7_5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tx7_4
        '
        Me.tx7_4.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.tx7_4.Location = New System.Drawing.Point(140, 168)
        Me.tx7_4.Name = "tx7_4"
        Me.tx7_4.Size = New System.Drawing.Size(56, 19)
        Me.tx7_4.TabIndex = 116
        Me.tx7_4.Text = ""
        Me.tx7_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label44
        '
        Me.Label44.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label44.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label44.Location = New System.Drawing.Point(12, 200)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(120, 19)
        Me.Label44.TabIndex = 115
        Me.Label44.Text = "支承"
        Me.Label44.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label45
        '
        Me.Label45.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label45.Location = New System.Drawing.Point(12, 168)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(120, 19)
        Me.Label45.TabIndex = 114
        Me.Label45.Text = "鋼桁"
        Me.Label45.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'tx7_3
        '
        Me.tx7_3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.tx7_3.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.tx7_3.Location = New System.Drawing.Point(140, 136)
        Me.tx7_3.Name = "tx7_3"
        Me.tx7_3.Size = New System.Drawing.Size(56, 19)
        Me.tx7_3.TabIndex = 113
        Me.tx7_3.Text = ""
        Me.tx7_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tx7_2
        '
        Me.tx7_2.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.tx7_2.Location = New System.Drawing.Point(140, 104)
        Me.tx7_2.Name = "tx7_2"
        Me.tx7_2.Size = New System.Drawing.Size(56, 19)
        Me.tx7_2.TabIndex = 112
        Me.tx7_2.Text = ""
        Me.tx7_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label12
        '
        Me.Label12.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label12.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label12.Location = New System.Drawing.Point(12, 136)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(120, 19)
        Me.Label12.TabIndex = 111
        Me.Label12.Text = "コンクリート下部工"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label43
        '
        Me.Label43.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label43.Location = New System.Drawing.Point(12, 104)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(120, 19)
        Me.Label43.TabIndex = 110
        Me.Label43.Text = "コンクリート桁"
        Me.Label43.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label6.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label6.Location = New System.Drawing.Point(36, 16)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(336, 24)
        Me.Label6.TabIndex = 109
        Me.Label6.Text = "１径間あたりの平均的な部材数を決定してください。"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'GroupBox7
        '
        Me.GroupBox7.Location = New System.Drawing.Point(392, 8)
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.Size = New System.Drawing.Size(424, 472)
        Me.GroupBox7.TabIndex = 184
        Me.GroupBox7.TabStop = False
        Me.GroupBox7.Text = "劣化分布補正"
        '
        'pl総数
        '
        Me.pl総数.Controls.Add(Me.GroupBox6)
        Me.pl総数.Controls.Add(Me.Label10)
        Me.pl総数.Controls.Add(Me.Label9)
        Me.pl総数.Controls.Add(Me.Label8)
        Me.pl総数.Controls.Add(Me.Label7)
        Me.pl総数.Controls.Add(Me.Label11)
        Me.pl総数.Controls.Add(Me.GroupBox4)
        Me.pl総数.Controls.Add(Me.GroupBox3)
        Me.pl総数.Controls.Add(Me.GroupBox1)
        Me.pl総数.Controls.Add(Me.GroupBox2)
        Me.pl総数.Controls.Add(Me.GroupBox5)
        Me.pl総数.Controls.Add(Me.Label2)
        Me.pl総数.Controls.Add(Me.ck支承)
        Me.pl総数.Controls.Add(Me.ck橋面積)
        Me.pl総数.Controls.Add(Me.ck径間数)
        Me.pl総数.Controls.Add(Me.tx7_6)
        Me.pl総数.Controls.Add(Me.Label1)
        Me.pl総数.Controls.Add(Me.tx7_1)
        Me.pl総数.Controls.Add(Me.Label46)
        Me.pl総数.Controls.Add(Me.tx7_5)
        Me.pl総数.Controls.Add(Me.tx7_4)
        Me.pl総数.Controls.Add(Me.Label44)
        Me.pl総数.Controls.Add(Me.Label45)
        Me.pl総数.Controls.Add(Me.tx7_3)
        Me.pl総数.Controls.Add(Me.tx7_2)
        Me.pl総数.Controls.Add(Me.Label12)
        Me.pl総数.Controls.Add(Me.Label43)
        Me.pl総数.Controls.Add(Me.Label6)
        Me.pl総数.Controls.Add(Me.GroupBox7)
        Me.pl総数.Controls.Add(Me.pl総数2)
        Me.pl総数.Location = New System.Drawing.Point(16, 8)
        Me.pl総数.Name = "pl総数"
        Me.pl総数.Size = New System.Drawing.Size(824, 488)
        Me.pl総数.TabIndex = 111
        '
        'pl総数2
        '
        Me.pl総数2.Location = New System.Drawing.Point(8, 8)
        Me.pl総数2.Name = "pl総数2"
        Me.pl総数2.Size = New System.Drawing.Size(384, 272)
        Me.pl総数2.TabIndex = 185
        '
        '補正値
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 12)
        Me.ClientSize = New System.Drawing.Size(864, 502)
        Me.Controls.Add(Me.pl総数)
        Me.Name = "補正値"
        Me.Text = "補正値"
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox5.ResumeLayout(False)
        Me.pl総数.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
