Partial Public Class 点検
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart2()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(点検))
        t_3_1_1.Size = New System.Drawing.Size(40, 19)
        t_3_1_1.TabIndex = 73
        t_3_1_1.Text = ""
        t_3_1_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        lbコ下t.Font = New System.Drawing.Font("MS UI Gothic", 21.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        lbコ下t.Location = New System.Drawing.Point(296, 192)
        lbコ下t.Name = "lbコ下t"
        lbコ下t.Size = New System.Drawing.Size(112, 48)
        lbコ下t.TabIndex = 71
        lbコ下t.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Label15.Font = New System.Drawing.Font("MS UI Gothic", 21.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Label15.Location = New System.Drawing.Point(184, 192)
        Label15.Name = "Label15"
        Label15.Size = New System.Drawing.Size(112, 48)
        Label15.TabIndex = 70
        Label15.Text = "総数"
        Label15.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Label18.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Label18.Location = New System.Drawing.Point(56, 136)
        Label18.Name = "Label18"
        Label18.Size = New System.Drawing.Size(112, 19)
        Label18.TabIndex = 69
        Label18.Text = "剥離・鉄筋露出"
        Label18.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Label19.BackColor = System.Drawing.Color.Bisque
        Label19.Location = New System.Drawing.Point(472, 48)
        Label19.Name = "Label19"
        Label19.Size = New System.Drawing.Size(40, 19)
        Label19.TabIndex = 52
        Label19.Text = "１"
        Label19.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Label20.BackColor = System.Drawing.Color.Bisque
        Label20.Location = New System.Drawing.Point(384, 48)
        Label20.Name = "Label20"
        Label20.Size = New System.Drawing.Size(40, 19)
        Label20.TabIndex = 51
        Label20.Text = "２"
        Label20.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Label21.BackColor = System.Drawing.Color.Bisque
        Label21.Location = New System.Drawing.Point(296, 48)
        Label21.Name = "Label21"
        Label21.Size = New System.Drawing.Size(40, 19)
        Label21.TabIndex = 50
        Label21.Text = "３"
        Label21.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Label22.BackColor = System.Drawing.Color.Bisque
        Label22.Location = New System.Drawing.Point(208, 48)
        Label22.Name = "Label22"
        Label22.Size = New System.Drawing.Size(40, 19)
        Label22.TabIndex = 49
        Label22.Text = "４"
        Label22.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Label27.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Label27.Location = New System.Drawing.Point(56, 88)
        Label27.Name = "Label27"
        Label27.Size = New System.Drawing.Size(112, 19)
        Label27.TabIndex = 31
        Label27.Text = "ひびわれ"
        Label27.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        TabPage6.Controls.Add(Me.t_2_2_4)
        TabPage6.Controls.Add(Me.t_2_2_3)
        TabPage6.Controls.Add(Me.t_2_2_2)
        TabPage6.Controls.Add(Me.t_2_2_1)
        TabPage6.Controls.Add(Me.t_2_1_4)
        TabPage6.Controls.Add(Me.t_2_1_3)
        TabPage6.Controls.Add(Me.t_2_1_2)
        TabPage6.Controls.Add(Me.t_2_1_1)
        TabPage6.Controls.Add(Me.lbコ桁t)
        TabPage6.Controls.Add(Me.Label13)
        TabPage6.Controls.Add(Me.Label14)
        TabPage6.Controls.Add(Me.Label16)
        TabPage6.Controls.Add(Me.Label17)
        TabPage6.Controls.Add(Me.Label23)
        TabPage6.Controls.Add(Me.Label24)
        TabPage6.Controls.Add(Me.Label25)
        TabPage6.Location = New System.Drawing.Point(4, 21)
        TabPage6.Name = "TabPage6"
        TabPage6.Size = New System.Drawing.Size(576, 247)
        TabPage6.TabIndex = 5
        TabPage6.Text = "コンクリート桁"
        t_2_2_4.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        t_2_2_4.Location = New System.Drawing.Point(472, 136)
        t_2_2_4.Name = "t_2_2_4"
        t_2_2_4.ReadOnly = True
        t_2_2_4.Size = New System.Drawing.Size(40, 19)
        t_2_2_4.TabIndex = 84
        t_2_2_4.Text = ""
        t_2_2_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        t_2_2_3.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        t_2_2_3.Location = New System.Drawing.Point(384, 136)
        t_2_2_3.Name = "t_2_2_3"
        t_2_2_3.ReadOnly = True
        t_2_2_3.Size = New System.Drawing.Size(40, 19)
        t_2_2_3.TabIndex = 83
        t_2_2_3.Text = ""
        t_2_2_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        t_2_2_2.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        t_2_2_2.Location = New System.Drawing.Point(296, 136)
        t_2_2_2.Name = "t_2_2_2"
        t_2_2_2.ReadOnly = True
        t_2_2_2.Size = New System.Drawing.Size(40, 19)
        t_2_2_2.TabIndex = 82
        t_2_2_2.Text = ""
        t_2_2_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        t_2_2_1.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        t_2_2_1.Location = New System.Drawing.Point(208, 136)
        t_2_2_1.Name = "t_2_2_1"
        t_2_2_1.ReadOnly = True
        t_2_2_1.Size = New System.Drawing.Size(40, 19)
        t_2_2_1.TabIndex = 81
        t_2_2_1.Text = ""
        t_2_2_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        t_2_1_4.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        t_2_1_4.Location = New System.Drawing.Point(472, 88)
        t_2_1_4.Name = "t_2_1_4"
        t_2_1_4.ReadOnly = True
        t_2_1_4.Size = New System.Drawing.Size(40, 19)
        t_2_1_4.TabIndex = 80
        t_2_1_4.Text = ""
        t_2_1_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        t_2_1_3.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        t_2_1_3.Location = New System.Drawing.Point(384, 88)
        t_2_1_3.Name = "t_2_1_3"
        t_2_1_3.ReadOnly = True
        t_2_1_3.Size = New System.Drawing.Size(40, 19)
        t_2_1_3.TabIndex = 79
        t_2_1_3.Text = ""
        t_2_1_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        t_2_1_2.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        t_2_1_2.Location = New System.Drawing.Point(296, 88)
        t_2_1_2.Name = "t_2_1_2"
        t_2_1_2.ReadOnly = True
        t_2_1_2.Size = New System.Drawing.Size(40, 19)
        t_2_1_2.TabIndex = 78
        t_2_1_2.Text = ""
        t_2_1_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        t_2_1_1.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        t_2_1_1.Location = New System.Drawing.Point(208, 88)
        t_2_1_1.Name = "t_2_1_1"
        t_2_1_1.ReadOnly = True
        t_2_1_1.Size = New System.Drawing.Size(40, 19)
        t_2_1_1.TabIndex = 77
        t_2_1_1.Text = ""
        t_2_1_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        lbコ桁t.Font = New System.Drawing.Font("MS UI Gothic", 21.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        lbコ桁t.Location = New System.Drawing.Point(296, 192)
        lbコ桁t.Name = "lbコ桁t"
        lbコ桁t.Size = New System.Drawing.Size(112, 48)
        lbコ桁t.TabIndex = 71
        lbコ桁t.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Label13.Font = New System.Drawing.Font("MS UI Gothic", 21.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Label13.Location = New System.Drawing.Point(184, 192)
        Label13.Name = "Label13"
        Label13.Size = New System.Drawing.Size(112, 48)
        Label13.TabIndex = 70
        Label13.Text = "総数"
        Label13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Label14.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Label14.Location = New System.Drawing.Point(56, 136)
        Label14.Name = "Label14"
        Label14.Size = New System.Drawing.Size(112, 19)
        Label14.TabIndex = 69
        Label14.Text = "剥離・鉄筋露出"
        Label14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Label16.BackColor = System.Drawing.Color.Bisque
        Label16.Location = New System.Drawing.Point(472, 48)
        Label16.Name = "Label16"
        Label16.Size = New System.Drawing.Size(40, 19)
        Label16.TabIndex = 52
        Label16.Text = "１"
        Label16.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Label17.BackColor = System.Drawing.Color.Bisque
        Label17.Location = New System.Drawing.Point(384, 48)
        Label17.Name = "Label17"
        Label17.Size = New System.Drawing.Size(40, 19)
        Label17.TabIndex = 51
        Label17.Text = "２"
        Label17.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Label23.BackColor = System.Drawing.Color.Bisque
        Label23.Location = New System.Drawing.Point(296, 48)
        Label23.Name = "Label23"
        Label23.Size = New System.Drawing.Size(40, 19)
        Label23.TabIndex = 50
        Label23.Text = "３"
        Label23.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Label24.BackColor = System.Drawing.Color.Bisque
        Label24.Location = New System.Drawing.Point(208, 48)
        Label24.Name = "Label24"
        Label24.Size = New System.Drawing.Size(40, 19)
        Label24.TabIndex = 49
        Label24.Text = "４"
        Label24.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Label25.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Label25.Location = New System.Drawing.Point(56, 88)
        Label25.Name = "Label25"
        Label25.Size = New System.Drawing.Size(112, 19)
        Label25.TabIndex = 31
        Label25.Text = "ひびわれ"
        Label25.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        TabPage3.Controls.Add(Me.t_4_3_4)
        TabPage3.Controls.Add(Me.t_4_3_3)
        TabPage3.Controls.Add(Me.t_4_3_2)
        TabPage3.Controls.Add(Me.t_4_3_1)
        TabPage3.Controls.Add(Me.t_4_2_4)
        TabPage3.Controls.Add(Me.t_4_2_3)
        TabPage3.Controls.Add(Me.t_4_2_2)
        TabPage3.Controls.Add(Me.t_4_2_1)
        TabPage3.Controls.Add(Me.t_4_1_4)
        TabPage3.Controls.Add(Me.t_4_1_3)
        TabPage3.Controls.Add(Me.t_4_1_2)
        TabPage3.Controls.Add(Me.t_4_1_1)
        TabPage3.Controls.Add(Me.lb鋼桁t)
        TabPage3.Controls.Add(Me.Label26)
        TabPage3.Controls.Add(Me.Label28)
        TabPage3.Controls.Add(Me.Label29)
        TabPage3.Controls.Add(Me.Label30)
        TabPage3.Controls.Add(Me.Label31)
        TabPage3.Controls.Add(Me.Label32)
        TabPage3.Controls.Add(Me.Label33)
        TabPage3.Controls.Add(Me.Label34)
        TabPage3.Location = New System.Drawing.Point(4, 21)
        TabPage3.Name = "TabPage3"
        TabPage3.Size = New System.Drawing.Size(576, 247)
        TabPage3.TabIndex = 7
        TabPage3.Text = "鋼桁"
        t_4_3_4.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        t_4_3_4.Location = New System.Drawing.Point(472, 152)
        t_4_3_4.Name = "t_4_3_4"
        t_4_3_4.ReadOnly = True
        t_4_3_4.Size = New System.Drawing.Size(40, 19)
        t_4_3_4.TabIndex = 88
        t_4_3_4.Text = ""
        t_4_3_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        t_4_3_3.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        t_4_3_3.Location = New System.Drawing.Point(384, 152)
        t_4_3_3.Name = "t_4_3_3"
        t_4_3_3.ReadOnly = True
        t_4_3_3.Size = New System.Drawing.Size(40, 19)
        t_4_3_3.TabIndex = 87
        t_4_3_3.Text = ""
        t_4_3_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        t_4_3_2.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        t_4_3_2.Location = New System.Drawing.Point(296, 152)
        t_4_3_2.Name = "t_4_3_2"
        t_4_3_2.ReadOnly = True
        t_4_3_2.Size = New System.Drawing.Size(40, 19)
        t_4_3_2.TabIndex = 86
        t_4_3_2.Text = ""
        t_4_3_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        t_4_3_1.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        t_4_3_1.Location = New System.Drawing.Point(208, 152)
        t_4_3_1.Name = "t_4_3_1"
        t_4_3_1.ReadOnly = True
        t_4_3_1.Size = New System.Drawing.Size(40, 19)
        t_4_3_1.TabIndex = 85
        t_4_3_1.Text = ""
        t_4_3_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        t_4_2_4.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        t_4_2_4.Location = New System.Drawing.Point(472, 120)
        t_4_2_4.Name = "t_4_2_4"
        t_4_2_4.ReadOnly = True
        t_4_2_4.Size = New System.Drawing.Size(40, 19)
        t_4_2_4.TabIndex = 84
        t_4_2_4.Text = ""
        t_4_2_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        t_4_2_3.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        t_4_2_3.Location = New System.Drawing.Point(384, 120)
        t_4_2_3.Name = "t_4_2_3"
        t_4_2_3.ReadOnly = True
        t_4_2_3.Size = New System.Drawing.Size(40, 19)
        t_4_2_3.TabIndex = 83
        t_4_2_3.Text = ""
        t_4_2_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        t_4_2_2.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        t_4_2_2.Location = New System.Drawing.Point(296, 120)
        t_4_2_2.Name = "t_4_2_2"
        t_4_2_2.ReadOnly = True
        t_4_2_2.Size = New System.Drawing.Size(40, 19)
        t_4_2_2.TabIndex = 82
        t_4_2_2.Text = ""
        t_4_2_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        t_4_2_1.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        t_4_2_1.Location = New System.Drawing.Point(208, 120)
        t_4_2_1.Name = "t_4_2_1"
        t_4_2_1.ReadOnly = True
        t_4_2_1.Size = New System.Drawing.Size(40, 19)
        t_4_2_1.TabIndex = 81
        t_4_2_1.Text = ""
        t_4_2_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        t_4_1_4.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        t_4_1_4.Location = New System.Drawing.Point(472, 88)
        t_4_1_4.Name = "t_4_1_4"
        t_4_1_4.ReadOnly = True
        t_4_1_4.Size = New System.Drawing.Size(40, 19)
        t_4_1_4.TabIndex = 80
        t_4_1_4.Text = ""
        t_4_1_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        t_4_1_3.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        t_4_1_3.Location = New System.Drawing.Point(384, 88)
        t_4_1_3.Name = "t_4_1_3"
        t_4_1_3.ReadOnly = True
        t_4_1_3.Size = New System.Drawing.Size(40, 19)
        t_4_1_3.TabIndex = 79
        t_4_1_3.Text = ""
        t_4_1_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        t_4_1_2.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        t_4_1_2.Location = New System.Drawing.Point(296, 88)
        t_4_1_2.Name = "t_4_1_2"
        t_4_1_2.ReadOnly = True
        t_4_1_2.Size = New System.Drawing.Size(40, 19)
        t_4_1_2.TabIndex = 78
        t_4_1_2.Text = ""
        t_4_1_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        t_4_1_1.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        t_4_1_1.Location = New System.Drawing.Point(208, 88)
        t_4_1_1.Name = "t_4_1_1"
        t_4_1_1.ReadOnly = True
        t_4_1_1.Size = New System.Drawing.Size(40, 19)
        t_4_1_1.TabIndex = 77
        t_4_1_1.Text = ""
        t_4_1_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        lb鋼桁t.Font = New System.Drawing.Font("MS UI Gothic", 21.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        lb鋼桁t.Location = New System.Drawing.Point(296, 192)
        lb鋼桁t.Name = "lb鋼桁t"
        lb鋼桁t.Size = New System.Drawing.Size(112, 48)
        lb鋼桁t.TabIndex = 71
        lb鋼桁t.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Label26.Font = New System.Drawing.Font("MS UI Gothic", 21.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Label26.Location = New System.Drawing.Point(184, 192)
        Label26.Name = "Label26"
        Label26.Size = New System.Drawing.Size(112, 48)
        Label26.TabIndex = 70
        Label26.Text = "総数"
        Label26.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Label28.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Label28.Location = New System.Drawing.Point(56, 152)
        Label28.Name = "Label28"
        Label28.Size = New System.Drawing.Size(112, 19)
        Label28.TabIndex = 69
        Label28.Text = "亀裂"
        Label28.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Label29.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Label29.Location = New System.Drawing.Point(56, 120)
        Label29.Name = "Label29"
        Label29.Size = New System.Drawing.Size(112, 19)
        Label29.TabIndex = 68
        Label29.Text = "腐食"
        Label29.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Label30.BackColor = System.Drawing.Color.Bisque
        Label30.Location = New System.Drawing.Point(472, 48)
        Label30.Name = "Label30"
        Label30.Size = New System.Drawing.Size(40, 19)
        Label30.TabIndex = 52
        Label30.Text = "１"
        Label30.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Label31.BackColor = System.Drawing.Color.Bisque
        Label31.Location = New System.Drawing.Point(384, 48)
        Label31.Name = "Label31"
        Label31.Size = New System.Drawing.Size(40, 19)
        Label31.TabIndex = 51
        Label31.Text = "２"
        Label31.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Label32.BackColor = System.Drawing.Color.Bisque
        Label32.Location = New System.Drawing.Point(296, 48)
        Label32.Name = "Label32"
        Label32.Size = New System.Drawing.Size(40, 19)
        Label32.TabIndex = 50
        Label32.Text = "３"
        Label32.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Label33.BackColor = System.Drawing.Color.Bisque
        Label33.Location = New System.Drawing.Point(208, 48)
        Label33.Name = "Label33"
        Label33.Size = New System.Drawing.Size(40, 19)
        Label33.TabIndex = 49
        Label33.Text = "４"
        Label33.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Label34.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Label34.Location = New System.Drawing.Point(56, 88)
        Label34.Name = "Label34"
        Label34.Size = New System.Drawing.Size(112, 19)
        Label34.TabIndex = 31
        Label34.Text = "塗装劣化"
        Label34.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        TabPage4.Controls.Add(Me.t_5_1_4)
        TabPage4.Controls.Add(Me.t_5_1_3)
        TabPage4.Controls.Add(Me.t_5_1_2)
        TabPage4.Controls.Add(Me.t_5_1_1)
        TabPage4.Controls.Add(Me.lb支承t)
        TabPage4.Controls.Add(Me.Label35)
        TabPage4.Controls.Add(Me.Label37)
        TabPage4.Controls.Add(Me.Label38)
        TabPage4.Controls.Add(Me.Label39)
        TabPage4.Controls.Add(Me.Label40)
        TabPage4.Controls.Add(Me.Label41)
        TabPage4.Location = New System.Drawing.Point(4, 21)
        TabPage4.Name = "TabPage4"
        TabPage4.Size = New System.Drawing.Size(576, 247)
        TabPage4.TabIndex = 8
        TabPage4.Text = "支承"
        t_5_1_4.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        t_5_1_4.Location = New System.Drawing.Point(472, 104)
        t_5_1_4.Name = "t_5_1_4"
        t_5_1_4.ReadOnly = True
        t_5_1_4.Size = New System.Drawing.Size(40, 19)
        t_5_1_4.TabIndex = 75
        t_5_1_4.Text = ""
        t_5_1_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        t_5_1_3.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        t_5_1_3.Location = New System.Drawing.Point(384, 104)
        t_5_1_3.Name = "t_5_1_3"
        t_5_1_3.ReadOnly = True
        t_5_1_3.Size = New System.Drawing.Size(40, 19)
        t_5_1_3.TabIndex = 74
        t_5_1_3.Text = ""
        t_5_1_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        t_5_1_2.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        t_5_1_2.Location = New System.Drawing.Point(296, 104)
        t_5_1_2.Name = "t_5_1_2"
        t_5_1_2.ReadOnly = True
        t_5_1_2.Size = New System.Drawing.Size(40, 19)
        t_5_1_2.TabIndex = 73
        t_5_1_2.Text = ""
        t_5_1_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        t_5_1_1.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        t_5_1_1.Location = New System.Drawing.Point(208, 104)
        t_5_1_1.Name = "t_5_1_1"
        t_5_1_1.ReadOnly = True
        t_5_1_1.Size = New System.Drawing.Size(40, 19)
        t_5_1_1.TabIndex = 72
        t_5_1_1.Text = ""
        t_5_1_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        lb支承t.Font = New System.Drawing.Font("MS UI Gothic", 21.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        lb支承t.Location = New System.Drawing.Point(296, 192)
        lb支承t.Name = "lb支承t"
        lb支承t.Size = New System.Drawing.Size(112, 48)
        lb支承t.TabIndex = 71
        lb支承t.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Label35.Font = New System.Drawing.Font("MS UI Gothic", 21.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Label35.Location = New System.Drawing.Point(184, 192)
        Label35.Name = "Label35"
        Label35.Size = New System.Drawing.Size(112, 48)
        Label35.TabIndex = 70
        Label35.Text = "総数"
        Label35.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Label37.BackColor = System.Drawing.Color.Bisque
        Label37.Location = New System.Drawing.Point(472, 48)
        Label37.Name = "Label37"
        Label37.Size = New System.Drawing.Size(40, 19)
        Label37.TabIndex = 52
        Label37.Text = "１"
        Label37.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Label38.BackColor = System.Drawing.Color.Bisque
        Label38.Location = New System.Drawing.Point(384, 48)
        Label38.Name = "Label38"
        Label38.Size = New System.Drawing.Size(40, 19)
        Label38.TabIndex = 51
        Label38.Text = "２"
        Label38.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Label39.BackColor = System.Drawing.Color.Bisque
        Label39.Location = New System.Drawing.Point(296, 48)
        Label39.Name = "Label39"
        Label39.Size = New System.Drawing.Size(40, 19)
        Label39.TabIndex = 50
        Label39.Text = "３"
        Label39.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Label40.BackColor = System.Drawing.Color.Bisque
        Label40.Location = New System.Drawing.Point(208, 48)
        Label40.Name = "Label40"
        Label40.Size = New System.Drawing.Size(40, 19)
        Label40.TabIndex = 49
        Label40.Text = "４"
        Label40.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Label41.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Label41.Location = New System.Drawing.Point(56, 104)
        Label41.Name = "Label41"
        Label41.Size = New System.Drawing.Size(112, 19)
        Label41.TabIndex = 31
        Label41.Text = "全形態"
        Label41.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        tb分布.Controls.Add(Me.ch分布)
        tb分布.Controls.Add(Me.gp11)
        tb分布.Location = New System.Drawing.Point(4, 21)
        tb分布.Name = "tb分布"
        tb分布.Size = New System.Drawing.Size(576, 247)
        tb分布.TabIndex = 11
        tb分布.Text = "分布図"
        ch分布.ContainingControl = Me
        ch分布.DataSource = Nothing
        ch分布.Location = New System.Drawing.Point(216, 24)
        ch分布.Name = "ch分布"
        ch分布.OcxState = CType(resources.GetObject("ch分布.OcxState"), System.Windows.Forms.AxHost.State)
        ch分布.Size = New System.Drawing.Size(344, 208)
        ch分布.TabIndex = 1
        gp11.Controls.Add(Me.bt表示)
        gp11.Controls.Add(Me.cb要因)
        gp11.Controls.Add(Me.Label42)
        gp11.Controls.Add(Me.cb部材タブ)
        gp11.Controls.Add(Me.Label36)
        gp11.Location = New System.Drawing.Point(24, 16)
        gp11.Name = "gp11"
        gp11.Size = New System.Drawing.Size(176, 224)
        gp11.TabIndex = 0
        gp11.TabStop = False
        gp11.Text = "表示概要"
        bt表示.Location = New System.Drawing.Point(40, 176)
        bt表示.Name = "bt表示"
        bt表示.Size = New System.Drawing.Size(104, 23)
        bt表示.TabIndex = 153
        bt表示.Text = "表示"
        cb要因.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        cb要因.ItemHeight = 12
        cb要因.Location = New System.Drawing.Point(40, 128)
        cb要因.Name = "cb要因"
        cb要因.Size = New System.Drawing.Size(120, 20)
        cb要因.TabIndex = 152
        Label42.Location = New System.Drawing.Point(8, 96)
        Label42.Name = "Label42"
        Label42.Size = New System.Drawing.Size(56, 20)
        Label42.TabIndex = 151
        Label42.Text = "損傷要因"
    End Sub

End Class
