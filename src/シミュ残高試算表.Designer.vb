Partial Class シミュ残高試算表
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

    Friend WithEvents pl資産 As System.Windows.Forms.Panel
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents tx不足引当 As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents tx普通引当 As System.Windows.Forms.TextBox
    Friend WithEvents tx固定 As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents tx不足繰入 As System.Windows.Forms.TextBox
    Friend WithEvents tx普通繰入 As System.Windows.Forms.TextBox
    Friend WithEvents btClose As System.Windows.Forms.Button
    Friend WithEvents btDown As System.Windows.Forms.Button
    Friend WithEvents btUp As System.Windows.Forms.Button
    Friend WithEvents lb年 As System.Windows.Forms.Label
    'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタは使用しないでください。
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.pl資産 = New System.Windows.Forms.Panel
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.tx不足引当 = New System.Windows.Forms.TextBox
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.tx普通引当 = New System.Windows.Forms.TextBox
        Me.tx固定 = New System.Windows.Forms.TextBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.GroupBox4 = New System.Windows.Forms.GroupBox
        Me.GroupBox5 = New System.Windows.Forms.GroupBox
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.tx不足繰入 = New System.Windows.Forms.TextBox
        Me.tx普通繰入 = New System.Windows.Forms.TextBox
        Me.btClose = New System.Windows.Forms.Button
        Me.btDown = New System.Windows.Forms.Button
        Me.btUp = New System.Windows.Forms.Button
        Me.lb年 = New System.Windows.Forms.Label
        Me.pl資産.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.SuspendLayout()
        '
        'pl資産
        '
        Me.pl資産.BackColor = System.Drawing.SystemColors.InactiveCaptionText
        Me.pl資産.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.pl資産.Controls.Add(Me.Label8)
        Me.pl資産.Controls.Add(Me.Label6)
        Me.pl資産.Controls.Add(Me.tx不足引当)
        Me.pl資産.Controls.Add(Me.GroupBox3)
        Me.pl資産.Controls.Add(Me.GroupBox1)
        Me.pl資産.Controls.Add(Me.GroupBox4)
        Me.pl資産.Controls.Add(Me.GroupBox5)
        Me.pl資産.Controls.Add(Me.GroupBox2)
        Me.pl資産.Location = New System.Drawing.Point(8, 8)
        Me.pl資産.Name = "pl資産"
        Me.pl資産.Size = New System.Drawing.Size(680, 296)
        Me.pl資産.TabIndex = 130
        '
        'Label8
        '
        Me.Label8.Font = New System.Drawing.Font("MS UI Gothic", 21.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label8.Location = New System.Drawing.Point(32, 8)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(272, 40)
        Me.Label8.TabIndex = 139
        Me.Label8.Text = "残高試算表"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label6
        '
        Me.Label6.Location = New System.Drawing.Point(360, 88)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(144, 23)
        Me.Label6.TabIndex = 133
        Me.Label6.Text = "繰延不足維持補修引当金"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'tx不足引当
        '
        Me.tx不足引当.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.tx不足引当.Location = New System.Drawing.Point(512, 88)
        Me.tx不足引当.Name = "tx不足引当"
        Me.tx不足引当.ReadOnly = True
        Me.tx不足引当.Size = New System.Drawing.Size(128, 19)
        Me.tx不足引当.TabIndex = 132
        Me.tx不足引当.Text = ""
        Me.tx不足引当.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'GroupBox3
        '
        Me.GroupBox3.Location = New System.Drawing.Point(352, 56)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(296, 80)
        Me.GroupBox3.TabIndex = 136
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "負債の部"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.tx普通引当)
        Me.GroupBox1.Controls.Add(Me.tx固定)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Location = New System.Drawing.Point(32, 56)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(304, 104)
        Me.GroupBox1.TabIndex = 134
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "資産の部"
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(8, 24)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(144, 23)
        Me.Label2.TabIndex = 116
        Me.Label2.Text = "固定資産"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(8, 64)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(144, 23)
        Me.Label3.TabIndex = 117
        Me.Label3.Text = "繰延維持補修引当金"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'tx普通引当
        '
        Me.tx普通引当.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.tx普通引当.Location = New System.Drawing.Point(160, 64)
        Me.tx普通引当.Name = "tx普通引当"
        Me.tx普通引当.ReadOnly = True
        Me.tx普通引当.Size = New System.Drawing.Size(128, 19)
        Me.tx普通引当.TabIndex = 112
        Me.tx普通引当.Text = ""
        Me.tx普通引当.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tx固定
        '
        Me.tx固定.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.tx固定.Location = New System.Drawing.Point(160, 24)
        Me.tx固定.Name = "tx固定"
        Me.tx固定.ReadOnly = True
        Me.tx固定.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.tx固定.Size = New System.Drawing.Size(128, 19)
        Me.tx固定.TabIndex = 111
        Me.tx固定.Text = ""
        Me.tx固定.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(16, 24)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(144, 23)
        Me.Label1.TabIndex = 116
        Me.Label1.Text = "固定資産"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'GroupBox4
        '
        Me.GroupBox4.Location = New System.Drawing.Point(352, 152)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(296, 56)
        Me.GroupBox4.TabIndex = 137
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "資本の部"
        '
        'GroupBox5
        '
        Me.GroupBox5.Location = New System.Drawing.Point(352, 224)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(296, 56)
        Me.GroupBox5.TabIndex = 138
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "利益の部"
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.Label4)
        Me.GroupBox2.Controls.Add(Me.Label5)
        Me.GroupBox2.Controls.Add(Me.tx不足繰入)
        Me.GroupBox2.Controls.Add(Me.tx普通繰入)
        Me.GroupBox2.Location = New System.Drawing.Point(32, 176)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(304, 104)
        Me.GroupBox2.TabIndex = 135
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "費用の部"
        '
        'Label4
        '
        Me.Label4.Location = New System.Drawing.Point(8, 24)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(144, 23)
        Me.Label4.TabIndex = 118
        Me.Label4.Text = "繰延維持補修繰入金"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label5
        '
        Me.Label5.Location = New System.Drawing.Point(8, 64)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(144, 23)
        Me.Label5.TabIndex = 119
        Me.Label5.Text = "追加維持補修繰入金"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'tx不足繰入
        '
        Me.tx不足繰入.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.tx不足繰入.Location = New System.Drawing.Point(160, 64)
        Me.tx不足繰入.Name = "tx不足繰入"
        Me.tx不足繰入.ReadOnly = True
        Me.tx不足繰入.Size = New System.Drawing.Size(128, 19)
        Me.tx不足繰入.TabIndex = 119
        Me.tx不足繰入.Text = ""
        Me.tx不足繰入.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tx普通繰入
        '
        Me.tx普通繰入.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.tx普通繰入.Location = New System.Drawing.Point(160, 24)
        Me.tx普通繰入.Name = "tx普通繰入"
        Me.tx普通繰入.ReadOnly = True
        Me.tx普通繰入.Size = New System.Drawing.Size(128, 19)
        Me.tx普通繰入.TabIndex = 118
        Me.tx普通繰入.Text = ""
        Me.tx普通繰入.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'btClose
        '
        Me.btClose.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btClose.Location = New System.Drawing.Point(432, 312)
        Me.btClose.Name = "btClose"
        Me.btClose.Size = New System.Drawing.Size(80, 32)
        Me.btClose.TabIndex = 131
        Me.btClose.Text = "閉じる"
        '
        'btDown
        '
        Me.btDown.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btDown.Location = New System.Drawing.Point(264, 312)
        Me.btDown.Name = "btDown"
        Me.btDown.Size = New System.Drawing.Size(48, 32)
        Me.btDown.TabIndex = 132
        Me.btDown.Text = "<"
        '
        'btUp
        '
        Me.btUp.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btUp.Location = New System.Drawing.Point(328, 312)
        Me.btUp.Name = "btUp"
        Me.btUp.Size = New System.Drawing.Size(48, 32)
        Me.btUp.TabIndex = 133
        Me.btUp.Text = ">"
        '
        'lb年
        '
        Me.lb年.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lb年.Location = New System.Drawing.Point(160, 320)
        Me.lb年.Name = "lb年"
        Me.lb年.Size = New System.Drawing.Size(96, 16)
        Me.lb年.TabIndex = 134
        Me.lb年.Text = "年"
        Me.lb年.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'シミュ残高試算表
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 12)
        Me.ClientSize = New System.Drawing.Size(696, 350)
        Me.Controls.Add(Me.lb年)
        Me.Controls.Add(Me.btUp)
        Me.Controls.Add(Me.btDown)
        Me.Controls.Add(Me.btClose)
        Me.Controls.Add(Me.pl資産)
        Me.Name = "シミュ残高試算表"
        Me.Text = "シミュ残高試算表"
        Me.pl資産.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
