<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class メニュー
    Inherits System.Windows.Forms.Form

#Region " Windows フォーム デザイナで生成されたコード "

    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Panel5 As System.Windows.Forms.Panel
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Panel6 As System.Windows.Forms.Panel
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents btグループ As System.Windows.Forms.Button
    Friend WithEvents bt戦術 As System.Windows.Forms.Button
    Friend WithEvents bt記載 As System.Windows.Forms.Button
    Friend WithEvents bt会計 As System.Windows.Forms.Button
    Friend WithEvents bt諸元 As System.Windows.Forms.Button
    Friend WithEvents bt点検 As System.Windows.Forms.Button
    Friend WithEvents bt工法 As System.Windows.Forms.Button
    Friend WithEvents bt推計 As System.Windows.Forms.Button
    Friend WithEvents bt補修戦略 As System.Windows.Forms.Button
    Friend WithEvents btシミュ As System.Windows.Forms.Button
    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    '注意: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターは使用しないでください。
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.bt補修戦略 = New System.Windows.Forms.Button
        Me.bt推計 = New System.Windows.Forms.Button
        Me.bt工法 = New System.Windows.Forms.Button
        Me.bt点検 = New System.Windows.Forms.Button
        Me.bt諸元 = New System.Windows.Forms.Button
        Me.Label5 = New System.Windows.Forms.Label
        Me.Panel2 = New System.Windows.Forms.Panel
        Me.btシミュ = New System.Windows.Forms.Button
        Me.btグループ = New System.Windows.Forms.Button
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Panel4 = New System.Windows.Forms.Panel
        Me.bt記載 = New System.Windows.Forms.Button
        Me.Label4 = New System.Windows.Forms.Label
        Me.Panel3 = New System.Windows.Forms.Panel
        Me.bt戦術 = New System.Windows.Forms.Button
        Me.Label3 = New System.Windows.Forms.Label
        Me.Panel5 = New System.Windows.Forms.Panel
        Me.Label6 = New System.Windows.Forms.Label
        Me.bt会計 = New System.Windows.Forms.Button
        Me.Panel6 = New System.Windows.Forms.Panel
        Me.Label7 = New System.Windows.Forms.Label
        Me.Panel1.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.Panel4.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.Panel5.SuspendLayout()
        Me.SuspendLayout()
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.MistyRose
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel1.Controls.Add(Me.bt補修戦略)
        Me.Panel1.Controls.Add(Me.bt推計)
        Me.Panel1.Controls.Add(Me.bt工法)
        Me.Panel1.Controls.Add(Me.bt点検)
        Me.Panel1.Controls.Add(Me.bt諸元)
        Me.Panel1.Controls.Add(Me.Label5)
        Me.Panel1.Location = New System.Drawing.Point(136, 120)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(192, 320)
        Me.Panel1.TabIndex = 0
        '
        'bt補修戦略
        '
        Me.bt補修戦略.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.bt補修戦略.Location = New System.Drawing.Point(16, 264)
        Me.bt補修戦略.Name = "bt補修戦略"
        Me.bt補修戦略.Size = New System.Drawing.Size(160, 32)
        Me.bt補修戦略.TabIndex = 10
        Me.bt補修戦略.Text = "補修戦略データ"
        '
        'bt推計
        '
        Me.bt推計.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.bt推計.Location = New System.Drawing.Point(16, 208)
        Me.bt推計.Name = "bt推計"
        Me.bt推計.Size = New System.Drawing.Size(160, 32)
        Me.bt推計.TabIndex = 9
        Me.bt推計.Text = "劣化推移確率データ"
        '
        'bt工法
        '
        Me.bt工法.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.bt工法.Location = New System.Drawing.Point(16, 152)
        Me.bt工法.Name = "bt工法"
        Me.bt工法.Size = New System.Drawing.Size(160, 32)
        Me.bt工法.TabIndex = 8
        Me.bt工法.Text = "補修工法データ"
        '
        'bt点検
        '
        Me.bt点検.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.bt点検.Location = New System.Drawing.Point(16, 96)
        Me.bt点検.Name = "bt点検"
        Me.bt点検.Size = New System.Drawing.Size(160, 32)
        Me.bt点検.TabIndex = 7
        Me.bt点検.Text = "点検データ"
        '
        'bt諸元
        '
        Me.bt諸元.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.bt諸元.Location = New System.Drawing.Point(16, 40)
        Me.bt諸元.Name = "bt諸元"
        Me.bt諸元.Size = New System.Drawing.Size(160, 32)
        Me.bt諸元.TabIndex = 6
        Me.bt諸元.Text = "諸元データ"
        '
        'Label5
        '
        Me.Label5.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label5.Location = New System.Drawing.Point(8, 8)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(112, 24)
        Me.Label5.TabIndex = 5
        Me.Label5.Text = "【データベース】"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.Ivory
        Me.Panel2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel2.Controls.Add(Me.btシミュ)
        Me.Panel2.Controls.Add(Me.btグループ)
        Me.Panel2.Controls.Add(Me.Label1)
        Me.Panel2.Controls.Add(Me.Label2)
        Me.Panel2.Controls.Add(Me.Panel4)
        Me.Panel2.Controls.Add(Me.Panel3)
        Me.Panel2.Location = New System.Drawing.Point(360, 120)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(472, 256)
        Me.Panel2.TabIndex = 1
        '
        'btシミュ
        '
        Me.btシミュ.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btシミュ.Location = New System.Drawing.Point(40, 168)
        Me.btシミュ.Name = "btシミュ"
        Me.btシミュ.Size = New System.Drawing.Size(160, 32)
        Me.btシミュ.TabIndex = 6
        Me.btシミュ.Text = "シミュレーション"
        '
        'btグループ
        '
        Me.btグループ.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btグループ.Location = New System.Drawing.Point(40, 96)
        Me.btグループ.Name = "btグループ"
        Me.btグループ.Size = New System.Drawing.Size(160, 32)
        Me.btグループ.TabIndex = 5
        Me.btグループ.Text = "グルーピング"
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label1.Location = New System.Drawing.Point(16, 8)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(224, 24)
        Me.Label1.TabIndex = 4
        Me.Label1.Text = "【アセットマネジメントシステム】"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.Ivory
        Me.Label2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label2.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label2.Location = New System.Drawing.Point(16, 40)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(128, 24)
        Me.Label2.TabIndex = 0
        Me.Label2.Text = "戦略レベル"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel4
        '
        Me.Panel4.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.Panel4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel4.Controls.Add(Me.bt記載)
        Me.Panel4.Controls.Add(Me.Label4)
        Me.Panel4.Location = New System.Drawing.Point(256, 128)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(184, 96)
        Me.Panel4.TabIndex = 3
        '
        'bt記載
        '
        Me.bt記載.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.bt記載.Location = New System.Drawing.Point(16, 48)
        Me.bt記載.Name = "bt記載"
        Me.bt記載.Size = New System.Drawing.Size(160, 32)
        Me.bt記載.TabIndex = 6
        Me.bt記載.Text = "補修記載"
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.Label4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label4.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.Black
        Me.Label4.Location = New System.Drawing.Point(16, 16)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(120, 24)
        Me.Label4.TabIndex = 0
        Me.Label4.Text = "維持補修レベル"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel3
        '
        Me.Panel3.BackColor = System.Drawing.Color.LightYellow
        Me.Panel3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel3.Controls.Add(Me.bt戦術)
        Me.Panel3.Controls.Add(Me.Label3)
        Me.Panel3.Location = New System.Drawing.Point(240, 24)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(216, 216)
        Me.Panel3.TabIndex = 2
        '
        'bt戦術
        '
        Me.bt戦術.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.bt戦術.Location = New System.Drawing.Point(32, 56)
        Me.bt戦術.Name = "bt戦術"
        Me.bt戦術.Size = New System.Drawing.Size(160, 32)
        Me.bt戦術.TabIndex = 6
        Me.bt戦術.Text = "中期優先順位"
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.LightYellow
        Me.Label3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label3.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label3.Location = New System.Drawing.Point(16, 16)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(128, 24)
        Me.Label3.TabIndex = 0
        Me.Label3.Text = "戦術レベル"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel5
        '
        Me.Panel5.BackColor = System.Drawing.Color.AliceBlue
        Me.Panel5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel5.Controls.Add(Me.Label6)
        Me.Panel5.Controls.Add(Me.bt会計)
        Me.Panel5.Location = New System.Drawing.Point(360, 408)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(240, 80)
        Me.Panel5.TabIndex = 2
        '
        'Label6
        '
        Me.Label6.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label6.Location = New System.Drawing.Point(8, 8)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(144, 24)
        Me.Label6.TabIndex = 5
        Me.Label6.Text = "【管理会計システム】"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'bt会計
        '
        Me.bt会計.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.bt会計.Location = New System.Drawing.Point(40, 40)
        Me.bt会計.Name = "bt会計"
        Me.bt会計.Size = New System.Drawing.Size(160, 32)
        Me.bt会計.TabIndex = 7
        Me.bt会計.Text = "管理会計"
        '
        'Panel6
        '
        Me.Panel6.BackColor = System.Drawing.Color.Honeydew
        Me.Panel6.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel6.Location = New System.Drawing.Point(120, 88)
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Size = New System.Drawing.Size(744, 416)
        Me.Panel6.TabIndex = 3
        '
        'Label7
        '
        Me.Label7.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label7.Font = New System.Drawing.Font("HG創英角ﾎﾟｯﾌﾟ体", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label7.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Label7.Location = New System.Drawing.Point(216, 40)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(536, 32)
        Me.Label7.TabIndex = 6
        Me.Label7.Text = "ＢＭＳ　Ｖｅｒ．２　　メニューリスト"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'メニュー
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 12)
        Me.ClientSize = New System.Drawing.Size(1028, 746)
        Me.Controls.Add(Me.Panel5)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.Panel6)
        Me.Controls.Add(Me.Label7)
        Me.Name = "メニュー"
        Me.Text = "メニュー"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.Panel1.ResumeLayout(False)
        Me.Panel2.ResumeLayout(False)
        Me.Panel4.ResumeLayout(False)
        Me.Panel3.ResumeLayout(False)
        Me.Panel5.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

#End Region

End Class
