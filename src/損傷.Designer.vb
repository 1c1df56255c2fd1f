<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class 損傷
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

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.rbコ床ひび = New System.Windows.Forms.RadioButton()
        Me.rbコ床遊離 = New System.Windows.Forms.RadioButton()
        Me.rbコ床剥離 = New System.Windows.Forms.RadioButton()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.rbコ桁ひび = New System.Windows.Forms.RadioButton()
        Me.rbコ桁剥離 = New System.Windows.Forms.RadioButton()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.rbコ下ひび = New System.Windows.Forms.RadioButton()
        Me.rbコ下剥離 = New System.Windows.Forms.RadioButton()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.rb鋼桁塗装 = New System.Windows.Forms.RadioButton()
        Me.rb鋼桁腐食 = New System.Windows.Forms.RadioButton()
        Me.rb鋼桁亀裂 = New System.Windows.Forms.RadioButton()
        Me.GroupBox5 = New System.Windows.Forms.GroupBox()
        Me.rb全形態 = New System.Windows.Forms.RadioButton()
        Me.bt終了 = New System.Windows.Forms.Button()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        Me.SuspendLayout()
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.rbコ床ひび)
        Me.GroupBox1.Controls.Add(Me.rbコ床遊離)
        Me.GroupBox1.Controls.Add(Me.rbコ床剥離)
        Me.GroupBox1.Location = New System.Drawing.Point(40, 24)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(424, 56)
        Me.GroupBox1.TabIndex = 13
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "コンクリート床版"
        '
        'rbコ床ひび
        '
        Me.rbコ床ひび.Checked = True
        Me.rbコ床ひび.Location = New System.Drawing.Point(24, 24)
        Me.rbコ床ひび.Name = "rbコ床ひび"
        Me.rbコ床ひび.Size = New System.Drawing.Size(128, 24)
        Me.rbコ床ひび.TabIndex = 14
        Me.rbコ床ひび.TabStop = True
        Me.rbコ床ひび.Text = "床版ひびわれ"
        '
        'rbコ床遊離
        '
        Me.rbコ床遊離.Location = New System.Drawing.Point(152, 24)
        Me.rbコ床遊離.Name = "rbコ床遊離"
        Me.rbコ床遊離.Size = New System.Drawing.Size(128, 24)
        Me.rbコ床遊離.TabIndex = 15
        Me.rbコ床遊離.Text = "遊離石灰"
        '
        'rbコ床剥離
        '
        Me.rbコ床剥離.Location = New System.Drawing.Point(280, 24)
        Me.rbコ床剥離.Name = "rbコ床剥離"
        Me.rbコ床剥離.Size = New System.Drawing.Size(128, 24)
        Me.rbコ床剥離.TabIndex = 16
        Me.rbコ床剥離.Text = "剥離・鉄筋露出"
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.rbコ桁ひび)
        Me.GroupBox2.Controls.Add(Me.rbコ桁剥離)
        Me.GroupBox2.Location = New System.Drawing.Point(40, 96)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(296, 56)
        Me.GroupBox2.TabIndex = 17
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "コンクリート桁"
        '
        'rbコ桁ひび
        '
        Me.rbコ桁ひび.Checked = True
        Me.rbコ桁ひび.Location = New System.Drawing.Point(24, 24)
        Me.rbコ桁ひび.Name = "rbコ桁ひび"
        Me.rbコ桁ひび.Size = New System.Drawing.Size(128, 24)
        Me.rbコ桁ひび.TabIndex = 14
        Me.rbコ桁ひび.TabStop = True
        Me.rbコ桁ひび.Text = "ひびわれ"
        '
        'rbコ桁剥離
        '
        Me.rbコ桁剥離.Location = New System.Drawing.Point(152, 24)
        Me.rbコ桁剥離.Name = "rbコ桁剥離"
        Me.rbコ桁剥離.Size = New System.Drawing.Size(128, 24)
        Me.rbコ桁剥離.TabIndex = 16
        Me.rbコ桁剥離.Text = "剥離・鉄筋露出"
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.rbコ下ひび)
        Me.GroupBox3.Controls.Add(Me.rbコ下剥離)
        Me.GroupBox3.Location = New System.Drawing.Point(40, 168)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(296, 56)
        Me.GroupBox3.TabIndex = 18
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "コンクリート下部工"
        '
        'rbコ下ひび
        '
        Me.rbコ下ひび.Checked = True
        Me.rbコ下ひび.Location = New System.Drawing.Point(24, 24)
        Me.rbコ下ひび.Name = "rbコ下ひび"
        Me.rbコ下ひび.Size = New System.Drawing.Size(128, 24)
        Me.rbコ下ひび.TabIndex = 14
        Me.rbコ下ひび.TabStop = True
        Me.rbコ下ひび.Text = "ひびわれ"
        '
        'rbコ下剥離
        '
        Me.rbコ下剥離.Location = New System.Drawing.Point(152, 24)
        Me.rbコ下剥離.Name = "rbコ下剥離"
        Me.rbコ下剥離.Size = New System.Drawing.Size(128, 24)
        Me.rbコ下剥離.TabIndex = 16
        Me.rbコ下剥離.Text = "剥離・鉄筋露出"
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.rb鋼桁塗装)
        Me.GroupBox4.Controls.Add(Me.rb鋼桁腐食)
        Me.GroupBox4.Controls.Add(Me.rb鋼桁亀裂)
        Me.GroupBox4.Location = New System.Drawing.Point(40, 240)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(424, 56)
        Me.GroupBox4.TabIndex = 19
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "鋼桁"
        '
        'rb鋼桁塗装
        '
        Me.rb鋼桁塗装.Checked = True
        Me.rb鋼桁塗装.Location = New System.Drawing.Point(24, 24)
        Me.rb鋼桁塗装.Name = "rb鋼桁塗装"
        Me.rb鋼桁塗装.Size = New System.Drawing.Size(128, 24)
        Me.rb鋼桁塗装.TabIndex = 14
        Me.rb鋼桁塗装.TabStop = True
        Me.rb鋼桁塗装.Text = "塗装劣化"
        '
        'rb鋼桁腐食
        '
        Me.rb鋼桁腐食.Location = New System.Drawing.Point(152, 24)
        Me.rb鋼桁腐食.Name = "rb鋼桁腐食"
        Me.rb鋼桁腐食.Size = New System.Drawing.Size(128, 24)
        Me.rb鋼桁腐食.TabIndex = 15
        Me.rb鋼桁腐食.Text = "腐食"
        '
        'rb鋼桁亀裂
        '
        Me.rb鋼桁亀裂.Location = New System.Drawing.Point(280, 24)
        Me.rb鋼桁亀裂.Name = "rb鋼桁亀裂"
        Me.rb鋼桁亀裂.Size = New System.Drawing.Size(128, 24)
        Me.rb鋼桁亀裂.TabIndex = 16
        Me.rb鋼桁亀裂.Text = "亀裂"
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.rb全形態)
        Me.GroupBox5.Location = New System.Drawing.Point(40, 312)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(168, 56)
        Me.GroupBox5.TabIndex = 20
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "支承"
        '
        'rb全形態
        '
        Me.rb全形態.Checked = True
        Me.rb全形態.Location = New System.Drawing.Point(24, 24)
        Me.rb全形態.Name = "rb全形態"
        Me.rb全形態.Size = New System.Drawing.Size(128, 24)
        Me.rb全形態.TabIndex = 14
        Me.rb全形態.TabStop = True
        Me.rb全形態.Text = "全形態"
        '
        'bt終了
        '
        Me.bt終了.Font = New System.Drawing.Font("ＭＳ 明朝", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.bt終了.Location = New System.Drawing.Point(320, 328)
        Me.bt終了.Name = "bt終了"
        Me.bt終了.Size = New System.Drawing.Size(80, 32)
        Me.bt終了.TabIndex = 21
        Me.bt終了.Text = "決定"
        '
        '損傷
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 12)
        Me.ClientSize = New System.Drawing.Size(504, 422)
        Me.Controls.Add(Me.bt終了)
        Me.Controls.Add(Me.GroupBox4)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox5)
        Me.Name = "損傷"
        Me.Text = "損傷形態の選択"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox5.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Friend WithEvents rbコ床剥離 As System.Windows.Forms.RadioButton
    Friend WithEvents rbコ床遊離 As System.Windows.Forms.RadioButton
    Friend WithEvents rbコ床ひび As System.Windows.Forms.RadioButton
    Friend WithEvents rbコ桁ひび As System.Windows.Forms.RadioButton
    Friend WithEvents rbコ桁剥離 As System.Windows.Forms.RadioButton
    Friend WithEvents rbコ下ひび As System.Windows.Forms.RadioButton
    Friend WithEvents rbコ下剥離 As System.Windows.Forms.RadioButton
    Friend WithEvents rb鋼桁塗装 As System.Windows.Forms.RadioButton
    Friend WithEvents rb鋼桁腐食 As System.Windows.Forms.RadioButton
    Friend WithEvents rb鋼桁亀裂 As System.Windows.Forms.RadioButton
    Friend WithEvents rb全形態 As System.Windows.Forms.RadioButton
    Friend WithEvents bt終了 As System.Windows.Forms.Button
End Class
