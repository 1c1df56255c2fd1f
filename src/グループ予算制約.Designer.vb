Partial Class グループ予算制約
    Inherits System.Windows.Forms.Form

#Region " Windows フォーム デザイナで生成されたコード "

    Public Sub New()
        MyBase.New()

        InitializeComponent()

    End Sub

    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    Private components As System.ComponentModel.IContainer

    'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    Friend WithEvents dg As System.Windows.Forms.DataGrid
    Friend WithEvents bt_pre As System.Windows.Forms.Button
    Friend WithEvents bt_next As System.Windows.Forms.Button
    Friend WithEvents lb_inf As System.Windows.Forms.Label
    Friend WithEvents lt年 As System.Windows.Forms.ListBox
    Friend WithEvents ltグループ As System.Windows.Forms.ListBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents bt_up As System.Windows.Forms.Button
    Friend WithEvents tx_in As System.Windows.Forms.TextBox
    Friend WithEvents lb_unit As System.Windows.Forms.Label
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.dg = New System.Windows.Forms.DataGrid()
        Me.bt_pre = New System.Windows.Forms.Button()
        Me.bt_next = New System.Windows.Forms.Button()
        Me.lb_inf = New System.Windows.Forms.Label()
        Me.lt年 = New System.Windows.Forms.ListBox()
        Me.ltグループ = New System.Windows.Forms.ListBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.bt_up = New System.Windows.Forms.Button()
        Me.tx_in = New System.Windows.Forms.TextBox()
        Me.lb_unit = New System.Windows.Forms.Label()
        CType(Me.dg, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'dg
        '
        Me.dg.DataMember = ""
        Me.dg.Enabled = False
        Me.dg.HeaderForeColor = System.Drawing.SystemColors.ControlText
        Me.dg.Location = New System.Drawing.Point(16, 8)
        Me.dg.Name = "dg"
        Me.dg.Size = New System.Drawing.Size(304, 264)
        Me.dg.TabIndex = 2
        '
        'bt_pre
        '
        Me.bt_pre.Location = New System.Drawing.Point(456, 240)
        Me.bt_pre.Name = "bt_pre"
        Me.bt_pre.Size = New System.Drawing.Size(64, 24)
        Me.bt_pre.TabIndex = 5
        Me.bt_pre.Text = "Button1"
        '
        'bt_next
        '
        Me.bt_next.Location = New System.Drawing.Point(600, 240)
        Me.bt_next.Name = "bt_next"
        Me.bt_next.Size = New System.Drawing.Size(64, 24)
        Me.bt_next.TabIndex = 6
        Me.bt_next.Text = "Button2"
        '
        'lb_inf
        '
        Me.lb_inf.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lb_inf.Location = New System.Drawing.Point(336, 16)
        Me.lb_inf.Name = "lb_inf"
        Me.lb_inf.Size = New System.Drawing.Size(320, 24)
        Me.lb_inf.TabIndex = 7
        Me.lb_inf.Text = "Step1 毎年の全補修予算を入力してください"
        Me.lb_inf.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lt年
        '
        Me.lt年.ItemHeight = 12
        Me.lt年.Location = New System.Drawing.Point(368, 72)
        Me.lt年.Name = "lt年"
        Me.lt年.SelectionMode = System.Windows.Forms.SelectionMode.MultiExtended
        Me.lt年.Size = New System.Drawing.Size(88, 124)
        Me.lt年.TabIndex = 10
        '
        'ltグループ
        '
        Me.ltグループ.ItemHeight = 12
        Me.ltグループ.Location = New System.Drawing.Point(480, 72)
        Me.ltグループ.Name = "ltグループ"
        Me.ltグループ.Size = New System.Drawing.Size(152, 124)
        Me.ltグループ.TabIndex = 11
        '
        'Label4
        '
        Me.Label4.Location = New System.Drawing.Point(368, 48)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(32, 16)
        Me.Label4.TabIndex = 12
        Me.Label4.Text = "年次"
        '
        'Label5
        '
        Me.Label5.Location = New System.Drawing.Point(480, 48)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(56, 16)
        Me.Label5.TabIndex = 13
        Me.Label5.Text = "グループ名"
        '
        'bt_up
        '
        Me.bt_up.Location = New System.Drawing.Point(528, 240)
        Me.bt_up.Name = "bt_up"
        Me.bt_up.Size = New System.Drawing.Size(64, 24)
        Me.bt_up.TabIndex = 14
        Me.bt_up.Text = "更新"
        '
        'tx_in
        '
        Me.tx_in.Location = New System.Drawing.Point(416, 208)
        Me.tx_in.Name = "tx_in"
        Me.tx_in.Size = New System.Drawing.Size(152, 19)
        Me.tx_in.TabIndex = 15
        Me.tx_in.Text = "TextBox1"
        '
        'lb_unit
        '
        Me.lb_unit.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lb_unit.Location = New System.Drawing.Point(584, 208)
        Me.lb_unit.Name = "lb_unit"
        Me.lb_unit.Size = New System.Drawing.Size(40, 16)
        Me.lb_unit.TabIndex = 16
        Me.lb_unit.Text = "(万円)"
        '
        'グループ予算制約
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 12)
        Me.ClientSize = New System.Drawing.Size(680, 294)
        Me.Controls.Add(Me.lb_unit)
        Me.Controls.Add(Me.tx_in)
        Me.Controls.Add(Me.bt_up)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.ltグループ)
        Me.Controls.Add(Me.lt年)
        Me.Controls.Add(Me.lb_inf)
        Me.Controls.Add(Me.bt_next)
        Me.Controls.Add(Me.bt_pre)
        Me.Controls.Add(Me.dg)
        Me.Name = "グループ予算制約"
        Me.Text = "グループ制約"
        CType(Me.dg, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

#End Region

End Class
