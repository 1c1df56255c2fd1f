Partial Class 選択戦略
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

    'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    Friend WithEvents GroupBox6 As System.Windows.Forms.GroupBox
    Friend WithEvents cb戦コ桁 As System.Windows.Forms.ComboBox
    Friend WithEvents GroupBox7 As System.Windows.Forms.GroupBox
    Friend WithEvents cb戦鋼桁 As System.Windows.Forms.ComboBox
    Friend WithEvents GroupBox8 As System.Windows.Forms.GroupBox
    Friend WithEvents cb戦コ床 As System.Windows.Forms.ComboBox
    Friend WithEvents GroupBox9 As System.Windows.Forms.GroupBox
    Friend WithEvents cb戦コ下 As System.Windows.Forms.ComboBox
    Friend WithEvents GroupBox10 As System.Windows.Forms.GroupBox
    Friend WithEvents cb戦支承 As System.Windows.Forms.ComboBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents ck同期化 As System.Windows.Forms.CheckBox
    Friend WithEvents cb_gr As System.Windows.Forms.ComboBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.GroupBox6 = New System.Windows.Forms.GroupBox
        Me.cb戦コ桁 = New System.Windows.Forms.ComboBox
        Me.GroupBox7 = New System.Windows.Forms.GroupBox
        Me.cb戦鋼桁 = New System.Windows.Forms.ComboBox
        Me.GroupBox8 = New System.Windows.Forms.GroupBox
        Me.cb戦コ床 = New System.Windows.Forms.ComboBox
        Me.GroupBox9 = New System.Windows.Forms.GroupBox
        Me.cb戦コ下 = New System.Windows.Forms.ComboBox
        Me.GroupBox10 = New System.Windows.Forms.GroupBox
        Me.cb戦支承 = New System.Windows.Forms.ComboBox
        Me.Button1 = New System.Windows.Forms.Button
        Me.ck同期化 = New System.Windows.Forms.CheckBox
        Me.cb_gr = New System.Windows.Forms.ComboBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.GroupBox6.SuspendLayout()
        Me.GroupBox7.SuspendLayout()
        Me.GroupBox8.SuspendLayout()
        Me.GroupBox9.SuspendLayout()
        Me.GroupBox10.SuspendLayout()
        Me.SuspendLayout()
        '
        'GroupBox6
        '
        Me.GroupBox6.Controls.Add(Me.cb戦コ桁)
        Me.GroupBox6.Location = New System.Drawing.Point(24, 176)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(168, 48)
        Me.GroupBox6.TabIndex = 28
        Me.GroupBox6.TabStop = False
        Me.GroupBox6.Text = "コンクリート桁"
        '
        'cb戦コ桁
        '
        Me.cb戦コ桁.Location = New System.Drawing.Point(16, 14)
        Me.cb戦コ桁.Name = "cb戦コ桁"
        Me.cb戦コ桁.Size = New System.Drawing.Size(144, 20)
        Me.cb戦コ桁.TabIndex = 1
        Me.cb戦コ桁.Text = "ComboBox3"
        '
        'GroupBox7
        '
        Me.GroupBox7.Controls.Add(Me.cb戦鋼桁)
        Me.GroupBox7.Location = New System.Drawing.Point(24, 224)
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.Size = New System.Drawing.Size(168, 48)
        Me.GroupBox7.TabIndex = 29
        Me.GroupBox7.TabStop = False
        Me.GroupBox7.Text = "鋼桁"
        '
        'cb戦鋼桁
        '
        Me.cb戦鋼桁.Location = New System.Drawing.Point(16, 14)
        Me.cb戦鋼桁.Name = "cb戦鋼桁"
        Me.cb戦鋼桁.Size = New System.Drawing.Size(144, 20)
        Me.cb戦鋼桁.TabIndex = 1
        Me.cb戦鋼桁.Text = "ComboBox4"
        '
        'GroupBox8
        '
        Me.GroupBox8.Controls.Add(Me.cb戦コ床)
        Me.GroupBox8.Location = New System.Drawing.Point(24, 80)
        Me.GroupBox8.Name = "GroupBox8"
        Me.GroupBox8.Size = New System.Drawing.Size(168, 48)
        Me.GroupBox8.TabIndex = 26
        Me.GroupBox8.TabStop = False
        Me.GroupBox8.Text = "コンクリート床版"
        '
        'cb戦コ床
        '
        Me.cb戦コ床.Location = New System.Drawing.Point(16, 16)
        Me.cb戦コ床.Name = "cb戦コ床"
        Me.cb戦コ床.Size = New System.Drawing.Size(144, 20)
        Me.cb戦コ床.TabIndex = 0
        Me.cb戦コ床.Text = "ComboBox1"
        '
        'GroupBox9
        '
        Me.GroupBox9.Controls.Add(Me.cb戦コ下)
        Me.GroupBox9.Location = New System.Drawing.Point(24, 128)
        Me.GroupBox9.Name = "GroupBox9"
        Me.GroupBox9.Size = New System.Drawing.Size(168, 48)
        Me.GroupBox9.TabIndex = 27
        Me.GroupBox9.TabStop = False
        Me.GroupBox9.Text = "コンクリート下部工"
        '
        'cb戦コ下
        '
        Me.cb戦コ下.Location = New System.Drawing.Point(16, 14)
        Me.cb戦コ下.Name = "cb戦コ下"
        Me.cb戦コ下.Size = New System.Drawing.Size(144, 20)
        Me.cb戦コ下.TabIndex = 1
        Me.cb戦コ下.Text = "ComboBox2"
        '
        'GroupBox10
        '
        Me.GroupBox10.Controls.Add(Me.cb戦支承)
        Me.GroupBox10.Location = New System.Drawing.Point(24, 272)
        Me.GroupBox10.Name = "GroupBox10"
        Me.GroupBox10.Size = New System.Drawing.Size(168, 48)
        Me.GroupBox10.TabIndex = 30
        Me.GroupBox10.TabStop = False
        Me.GroupBox10.Text = "支承"
        '
        'cb戦支承
        '
        Me.cb戦支承.Location = New System.Drawing.Point(16, 14)
        Me.cb戦支承.Name = "cb戦支承"
        Me.cb戦支承.Size = New System.Drawing.Size(144, 20)
        Me.cb戦支承.TabIndex = 1
        Me.cb戦支承.Text = "ComboBox5"
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(64, 368)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(80, 24)
        Me.Button1.TabIndex = 31
        Me.Button1.Text = "完了"
        '
        'ck同期化
        '
        Me.ck同期化.Location = New System.Drawing.Point(40, 328)
        Me.ck同期化.Name = "ck同期化"
        Me.ck同期化.Size = New System.Drawing.Size(136, 32)
        Me.ck同期化.TabIndex = 32
        Me.ck同期化.Text = "補修の同期化"
        '
        'cb_gr
        '
        Me.cb_gr.Location = New System.Drawing.Point(40, 32)
        Me.cb_gr.Name = "cb_gr"
        Me.cb_gr.Size = New System.Drawing.Size(144, 20)
        Me.cb_gr.TabIndex = 0
        Me.cb_gr.Text = "グループ名"
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(24, 8)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(136, 23)
        Me.Label1.TabIndex = 33
        Me.Label1.Text = "グループを選択してください"
        '
        '選択戦略
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 12)
        Me.ClientSize = New System.Drawing.Size(216, 406)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.ck同期化)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.GroupBox6)
        Me.Controls.Add(Me.GroupBox7)
        Me.Controls.Add(Me.GroupBox8)
        Me.Controls.Add(Me.GroupBox9)
        Me.Controls.Add(Me.GroupBox10)
        Me.Controls.Add(Me.cb_gr)
        Me.Name = "選択戦略"
        Me.Text = "選択戦略"
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox7.ResumeLayout(False)
        Me.GroupBox8.ResumeLayout(False)
        Me.GroupBox9.ResumeLayout(False)
        Me.GroupBox10.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
