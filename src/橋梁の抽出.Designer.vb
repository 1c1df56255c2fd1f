<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class 橋梁の抽出
    Inherits System.Windows.Forms.Form

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Windows フォーム デザイナで必要です。
    Private components As System.ComponentModel.IContainer
    Friend WithEvents lb出張所 As System.Windows.Forms.ListBox
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents lb起点 As System.Windows.Forms.ListBox
    Friend WithEvents lb終点 As System.Windows.Forms.ListBox
    Friend WithEvents lb示方書 As System.Windows.Forms.ListBox
    Friend WithEvents cb出張所 As System.Windows.Forms.CheckBox
    Friend WithEvents cb起点 As System.Windows.Forms.CheckBox
    Friend WithEvents bt中止 As System.Windows.Forms.Button
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents cb終点 As System.Windows.Forms.CheckBox
    Friend WithEvents cb竣工年 As System.Windows.Forms.CheckBox
    Friend WithEvents cb示方書 As System.Windows.Forms.CheckBox
    Friend WithEvents comb後竣工 As System.Windows.Forms.ComboBox
    Friend WithEvents comb前竣工 As System.Windows.Forms.ComboBox
    Friend WithEvents bt抽出 As System.Windows.Forms.Button
    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.lb出張所 = New System.Windows.Forms.ListBox
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.cb出張所 = New System.Windows.Forms.CheckBox
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.lb起点 = New System.Windows.Forms.ListBox
        Me.cb起点 = New System.Windows.Forms.CheckBox
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.lb終点 = New System.Windows.Forms.ListBox
        Me.cb終点 = New System.Windows.Forms.CheckBox
        Me.GroupBox4 = New System.Windows.Forms.GroupBox
        Me.comb後竣工 = New System.Windows.Forms.ComboBox
        Me.comb前竣工 = New System.Windows.Forms.ComboBox
        Me.cb竣工年 = New System.Windows.Forms.CheckBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.GroupBox5 = New System.Windows.Forms.GroupBox
        Me.lb示方書 = New System.Windows.Forms.ListBox
        Me.cb示方書 = New System.Windows.Forms.CheckBox
        Me.bt抽出 = New System.Windows.Forms.Button
        Me.bt中止 = New System.Windows.Forms.Button
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        Me.SuspendLayout()
        '
        'lb出張所
        '
        Me.lb出張所.DisplayMember = "出張所"
        Me.lb出張所.HorizontalScrollbar = True
        Me.lb出張所.ItemHeight = 12
        Me.lb出張所.Location = New System.Drawing.Point(44, 44)
        Me.lb出張所.Name = "lb出張所"
        Me.lb出張所.Size = New System.Drawing.Size(120, 100)
        Me.lb出張所.TabIndex = 0
        Me.lb出張所.ValueMember = "出張所"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.lb出張所)
        Me.GroupBox1.Controls.Add(Me.cb出張所)
        Me.GroupBox1.Location = New System.Drawing.Point(16, 40)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(208, 160)
        Me.GroupBox1.TabIndex = 3
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "【出張所】"
        '
        'cb出張所
        '
        Me.cb出張所.Location = New System.Drawing.Point(43, 15)
        Me.cb出張所.Name = "cb出張所"
        Me.cb出張所.Size = New System.Drawing.Size(69, 24)
        Me.cb出張所.TabIndex = 6
        Me.cb出張所.Text = "　　ＡＬＬ"
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.lb起点)
        Me.GroupBox2.Controls.Add(Me.cb起点)
        Me.GroupBox2.Location = New System.Drawing.Point(230, 40)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(208, 160)
        Me.GroupBox2.TabIndex = 4
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "【起点側所在地】"
        '
        'lb起点
        '
        Me.lb起点.HorizontalScrollbar = True
        Me.lb起点.ItemHeight = 12
        Me.lb起点.Location = New System.Drawing.Point(44, 44)
        Me.lb起点.Name = "lb起点"
        Me.lb起点.Size = New System.Drawing.Size(120, 100)
        Me.lb起点.TabIndex = 0
        '
        'cb起点
        '
        Me.cb起点.Location = New System.Drawing.Point(41, 16)
        Me.cb起点.Name = "cb起点"
        Me.cb起点.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cb起点.Size = New System.Drawing.Size(71, 24)
        Me.cb起点.TabIndex = 7
        Me.cb起点.Text = "　　ＡＬＬ"
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.lb終点)
        Me.GroupBox3.Controls.Add(Me.cb終点)
        Me.GroupBox3.Location = New System.Drawing.Point(445, 40)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(184, 160)
        Me.GroupBox3.TabIndex = 5
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "【終点側所在地】"
        '
        'lb終点
        '
        Me.lb終点.HorizontalScrollbar = True
        Me.lb終点.ItemHeight = 12
        Me.lb終点.Location = New System.Drawing.Point(32, 44)
        Me.lb終点.Name = "lb終点"
        Me.lb終点.Size = New System.Drawing.Size(120, 100)
        Me.lb終点.TabIndex = 0
        '
        'cb終点
        '
        Me.cb終点.Location = New System.Drawing.Point(42, 14)
        Me.cb終点.Name = "cb終点"
        Me.cb終点.Size = New System.Drawing.Size(70, 24)
        Me.cb終点.TabIndex = 7
        Me.cb終点.Text = "　　ＡＬＬ"
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.comb後竣工)
        Me.GroupBox4.Controls.Add(Me.comb前竣工)
        Me.GroupBox4.Controls.Add(Me.cb竣工年)
        Me.GroupBox4.Controls.Add(Me.Label1)
        Me.GroupBox4.Location = New System.Drawing.Point(16, 200)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(400, 48)
        Me.GroupBox4.TabIndex = 6
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "【架設竣工年】"
        '
        'comb後竣工
        '
        Me.comb後竣工.Location = New System.Drawing.Point(280, 16)
        Me.comb後竣工.Name = "comb後竣工"
        Me.comb後竣工.Size = New System.Drawing.Size(96, 20)
        Me.comb後竣工.TabIndex = 8
        Me.comb後竣工.Text = "ComboBox2"
        '
        'comb前竣工
        '
        Me.comb前竣工.Location = New System.Drawing.Point(136, 16)
        Me.comb前竣工.Name = "comb前竣工"
        Me.comb前竣工.Size = New System.Drawing.Size(96, 20)
        Me.comb前竣工.TabIndex = 7
        Me.comb前竣工.Text = "ComboBox1"
        '
        'cb竣工年
        '
        Me.cb竣工年.Location = New System.Drawing.Point(43, 15)
        Me.cb竣工年.Name = "cb竣工年"
        Me.cb竣工年.Size = New System.Drawing.Size(69, 24)
        Me.cb竣工年.TabIndex = 6
        Me.cb竣工年.Text = "　　ＡＬＬ"
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(240, 24)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(32, 8)
        Me.Label1.TabIndex = 10
        Me.Label1.Text = "～"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.lb示方書)
        Me.GroupBox5.Controls.Add(Me.cb示方書)
        Me.GroupBox5.Location = New System.Drawing.Point(638, 40)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(194, 160)
        Me.GroupBox5.TabIndex = 7
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "【適用示方書】"
        '
        'lb示方書
        '
        Me.lb示方書.HorizontalScrollbar = True
        Me.lb示方書.ItemHeight = 12
        Me.lb示方書.Location = New System.Drawing.Point(35, 44)
        Me.lb示方書.Name = "lb示方書"
        Me.lb示方書.Size = New System.Drawing.Size(120, 100)
        Me.lb示方書.TabIndex = 0
        '
        'cb示方書
        '
        Me.cb示方書.Location = New System.Drawing.Point(41, 16)
        Me.cb示方書.Name = "cb示方書"
        Me.cb示方書.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cb示方書.Size = New System.Drawing.Size(71, 24)
        Me.cb示方書.TabIndex = 7
        Me.cb示方書.Text = "　　ＡＬＬ"
        '
        'bt抽出
        '
        Me.bt抽出.Location = New System.Drawing.Point(568, 216)
        Me.bt抽出.Name = "bt抽出"
        Me.bt抽出.Size = New System.Drawing.Size(75, 32)
        Me.bt抽出.TabIndex = 8
        Me.bt抽出.Text = "抽出"
        '
        'bt中止
        '
        Me.bt中止.Location = New System.Drawing.Point(664, 216)
        Me.bt中止.Name = "bt中止"
        Me.bt中止.Size = New System.Drawing.Size(75, 32)
        Me.bt中止.TabIndex = 9
        Me.bt中止.Text = "閉じる"
        '
        '橋梁の抽出
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 12)
        Me.ClientSize = New System.Drawing.Size(896, 286)
        Me.Controls.Add(Me.bt中止)
        Me.Controls.Add(Me.bt抽出)
        Me.Controls.Add(Me.GroupBox4)
        Me.Controls.Add(Me.GroupBox5)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.GroupBox2)
        Me.Name = "橋梁の抽出"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "【抽出条件】"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox5.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
End Class
