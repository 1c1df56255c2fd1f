Partial Public Class 点検履歴ペア
    Inherits System.Windows.Forms.Form

#Region " Windows フォーム デザイナで生成されたコード "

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
    Friend WithEvents DataGrid2 As System.Windows.Forms.DataGrid
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents lb_data As System.Windows.Forms.Label
    Friend WithEvents cb部材 As System.Windows.Forms.ComboBox
    Friend WithEvents cb損傷 As System.Windows.Forms.ComboBox
    Friend WithEvents btclose As System.Windows.Forms.Button
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.DataGrid2 = New System.Windows.Forms.DataGrid
        Me.cb部材 = New System.Windows.Forms.ComboBox
        Me.cb損傷 = New System.Windows.Forms.ComboBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.lb_data = New System.Windows.Forms.Label
        Me.btclose = New System.Windows.Forms.Button
        CType(Me.DataGrid2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'DataGrid2
        '
        Me.DataGrid2.DataMember = ""
        Me.DataGrid2.HeaderForeColor = System.Drawing.SystemColors.ControlText
        Me.DataGrid2.Location = New System.Drawing.Point(40, 88)
        Me.DataGrid2.Name = "DataGrid2"
        Me.DataGrid2.Size = New System.Drawing.Size(384, 264)
        Me.DataGrid2.TabIndex = 1
        ' Not a tab stop: under Mono a DataGrid that loses the focus before it has a DataSource throws
        ' (DataGrid.OnLeave), as after Cancel on replacing 仮点検履歴.
        Me.DataGrid2.TabStop = False
        '
        'cb部材
        '
        Me.cb部材.Location = New System.Drawing.Point(100, 400)
        Me.cb部材.Name = "cb部材"
        Me.cb部材.Size = New System.Drawing.Size(112, 20)
        Me.cb部材.TabIndex = 2
        Me.cb部材.Text = "ComboBox1"
        '
        'cb損傷
        '
        Me.cb損傷.Location = New System.Drawing.Point(252, 400)
        Me.cb損傷.Name = "cb損傷"
        Me.cb損傷.Size = New System.Drawing.Size(112, 20)
        Me.cb損傷.TabIndex = 3
        Me.cb損傷.Text = "ComboBox2"
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(128, 376)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(64, 16)
        Me.Label1.TabIndex = 5
        Me.Label1.Text = "部材"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(272, 376)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(64, 16)
        Me.Label2.TabIndex = 6
        Me.Label2.Text = "損傷形態"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label3
        '
        Me.Label3.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label3.Location = New System.Drawing.Point(112, 40)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(96, 24)
        Me.Label3.TabIndex = 7
        Me.Label3.Text = "履歴ペア数"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lb_data
        '
        Me.lb_data.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.lb_data.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lb_data.Location = New System.Drawing.Point(248, 40)
        Me.lb_data.Name = "lb_data"
        Me.lb_data.Size = New System.Drawing.Size(80, 24)
        Me.lb_data.TabIndex = 8
        Me.lb_data.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'btclose
        '
        Me.btclose.Location = New System.Drawing.Point(192, 440)
        Me.btclose.Name = "btclose"
        Me.btclose.TabIndex = 9
        Me.btclose.Text = "閉じる"
        '
        '点検履歴ペア
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 12)
        Me.ClientSize = New System.Drawing.Size(464, 486)
        Me.Controls.Add(Me.btclose)
        Me.Controls.Add(Me.lb_data)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.cb損傷)
        Me.Controls.Add(Me.cb部材)
        Me.Controls.Add(Me.DataGrid2)
        Me.Name = "点検履歴ペア"
        Me.Text = "点検履歴"
        CType(Me.DataGrid2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

#End Region

End Class
