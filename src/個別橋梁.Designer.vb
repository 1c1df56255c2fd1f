Partial Class 個別橋梁
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.TabControl1 = New System.Windows.Forms.TabControl
        Me.TabPage1 = New System.Windows.Forms.TabPage
        Me.GroupBox11 = New System.Windows.Forms.GroupBox
        Me.Label53 = New System.Windows.Forms.Label
        Me.TextBox33 = New System.Windows.Forms.TextBox
        Me.Label52 = New System.Windows.Forms.Label
        Me.TextBox32 = New System.Windows.Forms.TextBox
        Me.Label51 = New System.Windows.Forms.Label
        Me.TextBox31 = New System.Windows.Forms.TextBox
        Me.Label50 = New System.Windows.Forms.Label
        Me.TextBox30 = New System.Windows.Forms.TextBox
        Me.Label36 = New System.Windows.Forms.Label
        Me.ListBox5 = New System.Windows.Forms.ListBox
        Me.GroupBox8 = New System.Windows.Forms.GroupBox
        Me.Label46 = New System.Windows.Forms.Label
        Me.Label45 = New System.Windows.Forms.Label
        Me.TextBox26 = New System.Windows.Forms.TextBox
        Me.TextBox25 = New System.Windows.Forms.TextBox
        Me.Label35 = New System.Windows.Forms.Label
        Me.ListBox4 = New System.Windows.Forms.ListBox
        Me.GroupBox7 = New System.Windows.Forms.GroupBox
        Me.GroupBox9 = New System.Windows.Forms.GroupBox
        Me.Label38 = New System.Windows.Forms.Label
        Me.Label37 = New System.Windows.Forms.Label
        Me.TextBox18 = New System.Windows.Forms.TextBox
        Me.TextBox17 = New System.Windows.Forms.TextBox
        Me.GroupBox12 = New System.Windows.Forms.GroupBox
        Me.Label40 = New System.Windows.Forms.Label
        Me.TextBox20 = New System.Windows.Forms.TextBox
        Me.Label39 = New System.Windows.Forms.Label
        Me.TextBox19 = New System.Windows.Forms.TextBox
        Me.Label49 = New System.Windows.Forms.Label
        Me.TextBox29 = New System.Windows.Forms.TextBox
        Me.Label48 = New System.Windows.Forms.Label
        Me.TextBox28 = New System.Windows.Forms.TextBox
        Me.Label47 = New System.Windows.Forms.Label
        Me.TextBox27 = New System.Windows.Forms.TextBox
        Me.Label34 = New System.Windows.Forms.Label
        Me.ListBox3 = New System.Windows.Forms.ListBox
        Me.GroupBox6 = New System.Windows.Forms.GroupBox
        Me.Label33 = New System.Windows.Forms.Label
        Me.TextBox16 = New System.Windows.Forms.TextBox
        Me.Label30 = New System.Windows.Forms.Label
        Me.TextBox13 = New System.Windows.Forms.TextBox
        Me.Label31 = New System.Windows.Forms.Label
        Me.TextBox14 = New System.Windows.Forms.TextBox
        Me.Label29 = New System.Windows.Forms.Label
        Me.TextBox12 = New System.Windows.Forms.TextBox
        Me.Label28 = New System.Windows.Forms.Label
        Me.TextBox11 = New System.Windows.Forms.TextBox
        Me.GroupBox5 = New System.Windows.Forms.GroupBox
        Me.Label77 = New System.Windows.Forms.Label
        Me.Label76 = New System.Windows.Forms.Label
        Me.Label75 = New System.Windows.Forms.Label
        Me.Label55 = New System.Windows.Forms.Label
        Me.Label32 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.TextBox58 = New System.Windows.Forms.TextBox
        Me.TextBox59 = New System.Windows.Forms.TextBox
        Me.TextBox60 = New System.Windows.Forms.TextBox
        Me.TextBox61 = New System.Windows.Forms.TextBox
        Me.TextBox62 = New System.Windows.Forms.TextBox
        Me.TextBox63 = New System.Windows.Forms.TextBox
        Me.TextBox57 = New System.Windows.Forms.TextBox
        Me.TextBox56 = New System.Windows.Forms.TextBox
        Me.TextBox55 = New System.Windows.Forms.TextBox
        Me.TextBox54 = New System.Windows.Forms.TextBox
        Me.TextBox53 = New System.Windows.Forms.TextBox
        Me.TextBox52 = New System.Windows.Forms.TextBox
        Me.Label27 = New System.Windows.Forms.Label
        Me.Label26 = New System.Windows.Forms.Label
        Me.Label25 = New System.Windows.Forms.Label
        Me.TextBox10 = New System.Windows.Forms.TextBox
        Me.Label24 = New System.Windows.Forms.Label
        Me.TextBox9 = New System.Windows.Forms.TextBox
        Me.Label23 = New System.Windows.Forms.Label
        Me.Label22 = New System.Windows.Forms.Label
        Me.TextBox8 = New System.Windows.Forms.TextBox
        Me.TextBox7 = New System.Windows.Forms.TextBox
        Me.Label20 = New System.Windows.Forms.Label
        Me.Label21 = New System.Windows.Forms.Label
        Me.GroupBox10 = New System.Windows.Forms.GroupBox
        Me.GroupBox13 = New System.Windows.Forms.GroupBox
        Me.Label44 = New System.Windows.Forms.Label
        Me.TextBox24 = New System.Windows.Forms.TextBox
        Me.Label43 = New System.Windows.Forms.Label
        Me.TextBox23 = New System.Windows.Forms.TextBox
        Me.Label42 = New System.Windows.Forms.Label
        Me.TextBox22 = New System.Windows.Forms.TextBox
        Me.Label41 = New System.Windows.Forms.Label
        Me.TextBox21 = New System.Windows.Forms.TextBox
        Me.TabPage2 = New System.Windows.Forms.TabPage
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.ListBox1 = New System.Windows.Forms.ListBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.TextBox1 = New System.Windows.Forms.TextBox
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.Label14 = New System.Windows.Forms.Label
        Me.Label11 = New System.Windows.Forms.Label
        Me.Label12 = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.DataGrid1 = New System.Windows.Forms.DataGrid
        Me.TextBox66 = New System.Windows.Forms.TextBox
        Me.TextBox69 = New System.Windows.Forms.TextBox
        Me.TextBox68 = New System.Windows.Forms.TextBox
        Me.TextBox67 = New System.Windows.Forms.TextBox
        Me.TextBox65 = New System.Windows.Forms.TextBox
        Me.TextBox64 = New System.Windows.Forms.TextBox
        Me.TabPage3 = New System.Windows.Forms.TabPage
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.Label82 = New System.Windows.Forms.Label
        Me.Label81 = New System.Windows.Forms.Label
        Me.Label80 = New System.Windows.Forms.Label
        Me.Label79 = New System.Windows.Forms.Label
        Me.Label78 = New System.Windows.Forms.Label
        Me.Label56 = New System.Windows.Forms.Label
        Me.Label57 = New System.Windows.Forms.Label
        Me.GroupBox15 = New System.Windows.Forms.GroupBox
        Me.GroupBox22 = New System.Windows.Forms.GroupBox
        Me.Label70 = New System.Windows.Forms.Label
        Me.TextBox47 = New System.Windows.Forms.TextBox
        Me.GroupBox21 = New System.Windows.Forms.GroupBox
        Me.Label72 = New System.Windows.Forms.Label
        Me.TextBox49 = New System.Windows.Forms.TextBox
        Me.Label71 = New System.Windows.Forms.Label
        Me.TextBox48 = New System.Windows.Forms.TextBox
        Me.GroupBox14 = New System.Windows.Forms.GroupBox
        Me.GroupBox18 = New System.Windows.Forms.GroupBox
        Me.GroupBox19 = New System.Windows.Forms.GroupBox
        Me.Label64 = New System.Windows.Forms.Label
        Me.TextBox41 = New System.Windows.Forms.TextBox
        Me.Label65 = New System.Windows.Forms.Label
        Me.TextBox42 = New System.Windows.Forms.TextBox
        Me.Label62 = New System.Windows.Forms.Label
        Me.TextBox39 = New System.Windows.Forms.TextBox
        Me.Label63 = New System.Windows.Forms.Label
        Me.TextBox40 = New System.Windows.Forms.TextBox
        Me.GroupBox20 = New System.Windows.Forms.GroupBox
        Me.Label66 = New System.Windows.Forms.Label
        Me.TextBox43 = New System.Windows.Forms.TextBox
        Me.Label67 = New System.Windows.Forms.Label
        Me.TextBox44 = New System.Windows.Forms.TextBox
        Me.Label68 = New System.Windows.Forms.Label
        Me.TextBox45 = New System.Windows.Forms.TextBox
        Me.Label69 = New System.Windows.Forms.Label
        Me.TextBox46 = New System.Windows.Forms.TextBox
        Me.GroupBox17 = New System.Windows.Forms.GroupBox
        Me.Label61 = New System.Windows.Forms.Label
        Me.TextBox38 = New System.Windows.Forms.TextBox
        Me.Label60 = New System.Windows.Forms.Label
        Me.TextBox37 = New System.Windows.Forms.TextBox
        Me.GroupBox16 = New System.Windows.Forms.GroupBox
        Me.TextBox36 = New System.Windows.Forms.TextBox
        Me.Label59 = New System.Windows.Forms.Label
        Me.TextBox35 = New System.Windows.Forms.TextBox
        Me.Label58 = New System.Windows.Forms.Label
        Me.Label54 = New System.Windows.Forms.Label
        Me.TextBox34 = New System.Windows.Forms.TextBox
        Me.ComboBox1 = New System.Windows.Forms.ComboBox
        Me.Button1 = New System.Windows.Forms.Button
        Me.GroupBox1.SuspendLayout()
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.GroupBox11.SuspendLayout()
        Me.GroupBox8.SuspendLayout()
        Me.GroupBox7.SuspendLayout()
        Me.GroupBox9.SuspendLayout()
        Me.GroupBox12.SuspendLayout()
        Me.GroupBox6.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        Me.GroupBox10.SuspendLayout()
        Me.GroupBox13.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        CType(Me.DataGrid1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage3.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox15.SuspendLayout()
        Me.GroupBox22.SuspendLayout()
        Me.GroupBox21.SuspendLayout()
        Me.GroupBox14.SuspendLayout()
        Me.GroupBox18.SuspendLayout()
        Me.GroupBox19.SuspendLayout()
        Me.GroupBox20.SuspendLayout()
        Me.GroupBox17.SuspendLayout()
        Me.GroupBox16.SuspendLayout()
        Me.SuspendLayout()
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.GroupBox1.Location = New System.Drawing.Point(10, 8)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(726, 80)
        Me.GroupBox1.TabIndex = 2
        Me.GroupBox1.TabStop = False
        '
        'Label3
        '
        Me.Label3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label3.Font = New System.Drawing.Font("HG正楷書体-PRO", 24.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label3.Location = New System.Drawing.Point(432, 14)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(280, 56)
        Me.Label3.TabIndex = 4
        Me.Label3.Text = "Label3"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label1
        '
        Me.Label1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label1.Font = New System.Drawing.Font("HG正楷書体-PRO", 24.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label1.Location = New System.Drawing.Point(16, 14)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(402, 56)
        Me.Label1.TabIndex = 3
        Me.Label1.Text = "Label1"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TabControl1
        '
        Me.TabControl1.Appearance = System.Windows.Forms.TabAppearance.Buttons
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Controls.Add(Me.TabPage3)
        Me.TabControl1.Location = New System.Drawing.Point(8, 96)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(992, 560)
        Me.TabControl1.TabIndex = 4
        '
        'TabPage1
        '
        Me.TabPage1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.TabPage1.Controls.Add(Me.GroupBox11)
        Me.TabPage1.Controls.Add(Me.GroupBox8)
        Me.TabPage1.Controls.Add(Me.GroupBox7)
        Me.TabPage1.Controls.Add(Me.GroupBox6)
        Me.TabPage1.Controls.Add(Me.GroupBox5)
        Me.TabPage1.Controls.Add(Me.Label20)
        Me.TabPage1.Controls.Add(Me.Label21)
        Me.TabPage1.Controls.Add(Me.GroupBox10)
        Me.TabPage1.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TabPage1.Location = New System.Drawing.Point(4, 24)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Size = New System.Drawing.Size(984, 532)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "構造形式"
        '
        'GroupBox11
        '
        Me.GroupBox11.Controls.Add(Me.Label53)
        Me.GroupBox11.Controls.Add(Me.TextBox33)
        Me.GroupBox11.Controls.Add(Me.Label52)
        Me.GroupBox11.Controls.Add(Me.TextBox32)
        Me.GroupBox11.Controls.Add(Me.Label51)
        Me.GroupBox11.Controls.Add(Me.TextBox31)
        Me.GroupBox11.Controls.Add(Me.Label50)
        Me.GroupBox11.Controls.Add(Me.TextBox30)
        Me.GroupBox11.Controls.Add(Me.Label36)
        Me.GroupBox11.Controls.Add(Me.ListBox5)
        Me.GroupBox11.Location = New System.Drawing.Point(512, 344)
        Me.GroupBox11.Name = "GroupBox11"
        Me.GroupBox11.Size = New System.Drawing.Size(456, 168)
        Me.GroupBox11.TabIndex = 19
        Me.GroupBox11.TabStop = False
        Me.GroupBox11.Text = "高欄防護柵（分割区分+高欄防護柵設置位置）"
        '
        'Label53
        '
        Me.Label53.Location = New System.Drawing.Point(296, 98)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(112, 16)
        Me.Label53.TabIndex = 39
        Me.Label53.Text = "防護柵設計種別"
        Me.Label53.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TextBox33
        '
        Me.TextBox33.Location = New System.Drawing.Point(296, 125)
        Me.TextBox33.Name = "TextBox33"
        Me.TextBox33.Size = New System.Drawing.Size(112, 19)
        Me.TextBox33.TabIndex = 38
        Me.TextBox33.Text = "TextBox33"
        '
        'Label52
        '
        Me.Label52.Location = New System.Drawing.Point(136, 98)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(112, 16)
        Me.Label52.TabIndex = 37
        Me.Label52.Text = "高欄防護柵形式"
        Me.Label52.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TextBox32
        '
        Me.TextBox32.Location = New System.Drawing.Point(136, 125)
        Me.TextBox32.Name = "TextBox32"
        Me.TextBox32.Size = New System.Drawing.Size(112, 19)
        Me.TextBox32.TabIndex = 36
        Me.TextBox32.Text = "TextBox32"
        '
        'Label51
        '
        Me.Label51.Location = New System.Drawing.Point(286, 41)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(128, 16)
        Me.Label51.TabIndex = 35
        Me.Label51.Text = "高欄防護柵材質材料"
        Me.Label51.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TextBox31
        '
        Me.TextBox31.Location = New System.Drawing.Point(293, 65)
        Me.TextBox31.Name = "TextBox31"
        Me.TextBox31.Size = New System.Drawing.Size(112, 19)
        Me.TextBox31.TabIndex = 34
        Me.TextBox31.Text = "TextBox31"
        '
        'Label50
        '
        Me.Label50.Location = New System.Drawing.Point(136, 41)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(112, 16)
        Me.Label50.TabIndex = 33
        Me.Label50.Text = "高欄防護柵別"
        Me.Label50.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TextBox30
        '
        Me.TextBox30.Location = New System.Drawing.Point(136, 65)
        Me.TextBox30.Name = "TextBox30"
        Me.TextBox30.Size = New System.Drawing.Size(112, 19)
        Me.TextBox30.TabIndex = 32
        Me.TextBox30.Text = "TextBox30"
        '
        'Label36
        '
        Me.Label36.Location = New System.Drawing.Point(25, 29)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(75, 24)
        Me.Label36.TabIndex = 22
        Me.Label36.Text = "高欄防護柵設置位置"
        Me.Label36.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ListBox5
        '
        Me.ListBox5.ItemHeight = 12
        Me.ListBox5.Location = New System.Drawing.Point(16, 67)
        Me.ListBox5.Name = "ListBox5"
        Me.ListBox5.Size = New System.Drawing.Size(96, 76)
        Me.ListBox5.TabIndex = 1
        '
        'GroupBox8
        '
        Me.GroupBox8.Controls.Add(Me.Label46)
        Me.GroupBox8.Controls.Add(Me.Label45)
        Me.GroupBox8.Controls.Add(Me.TextBox26)
        Me.GroupBox8.Controls.Add(Me.TextBox25)
        Me.GroupBox8.Controls.Add(Me.Label35)
        Me.GroupBox8.Controls.Add(Me.ListBox4)
        Me.GroupBox8.Location = New System.Drawing.Point(760, 10)
        Me.GroupBox8.Name = "GroupBox8"
        Me.GroupBox8.Size = New System.Drawing.Size(216, 198)
        Me.GroupBox8.TabIndex = 16
        Me.GroupBox8.TabStop = False
        Me.GroupBox8.Text = "下部工（分割区分+躯体番号）"
        '
        'Label46
        '
        Me.Label46.Location = New System.Drawing.Point(113, 114)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(56, 16)
        Me.Label46.TabIndex = 26
        Me.Label46.Text = "基礎形式"
        Me.Label46.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label45
        '
        Me.Label45.Location = New System.Drawing.Point(86, 48)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(112, 16)
        Me.Label45.TabIndex = 25
        Me.Label45.Text = "橋台橋脚構造形式"
        Me.Label45.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TextBox26
        '
        Me.TextBox26.Location = New System.Drawing.Point(86, 137)
        Me.TextBox26.Name = "TextBox26"
        Me.TextBox26.Size = New System.Drawing.Size(112, 19)
        Me.TextBox26.TabIndex = 24
        Me.TextBox26.Text = "TextBox26"
        '
        'TextBox25
        '
        Me.TextBox25.Location = New System.Drawing.Point(86, 70)
        Me.TextBox25.Name = "TextBox25"
        Me.TextBox25.Size = New System.Drawing.Size(112, 19)
        Me.TextBox25.TabIndex = 23
        Me.TextBox25.Text = "TextBox25"
        '
        'Label35
        '
        Me.Label35.Location = New System.Drawing.Point(8, 18)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(69, 23)
        Me.Label35.TabIndex = 22
        Me.Label35.Text = "躯体番号"
        Me.Label35.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ListBox4
        '
        Me.ListBox4.ItemHeight = 12
        Me.ListBox4.Location = New System.Drawing.Point(10, 49)
        Me.ListBox4.Name = "ListBox4"
        Me.ListBox4.Size = New System.Drawing.Size(56, 136)
        Me.ListBox4.TabIndex = 1
        '
        'GroupBox7
        '
        Me.GroupBox7.BackColor = System.Drawing.SystemColors.Control
        Me.GroupBox7.Controls.Add(Me.GroupBox9)
        Me.GroupBox7.Controls.Add(Me.Label49)
        Me.GroupBox7.Controls.Add(Me.TextBox29)
        Me.GroupBox7.Controls.Add(Me.Label48)
        Me.GroupBox7.Controls.Add(Me.TextBox28)
        Me.GroupBox7.Controls.Add(Me.Label47)
        Me.GroupBox7.Controls.Add(Me.TextBox27)
        Me.GroupBox7.Controls.Add(Me.Label34)
        Me.GroupBox7.Controls.Add(Me.ListBox3)
        Me.GroupBox7.Location = New System.Drawing.Point(505, 10)
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.Size = New System.Drawing.Size(247, 318)
        Me.GroupBox7.TabIndex = 15
        Me.GroupBox7.TabStop = False
        Me.GroupBox7.Text = "上部工（分割区分+構造体番号）"
        '
        'GroupBox9
        '
        Me.GroupBox9.Controls.Add(Me.Label38)
        Me.GroupBox9.Controls.Add(Me.Label37)
        Me.GroupBox9.Controls.Add(Me.TextBox18)
        Me.GroupBox9.Controls.Add(Me.TextBox17)
        Me.GroupBox9.Controls.Add(Me.GroupBox12)
        Me.GroupBox9.Location = New System.Drawing.Point(15, 200)
        Me.GroupBox9.Name = "GroupBox9"
        Me.GroupBox9.Size = New System.Drawing.Size(216, 112)
        Me.GroupBox9.TabIndex = 32
        Me.GroupBox9.TabStop = False
        Me.GroupBox9.Text = "床版"
        '
        'Label38
        '
        Me.Label38.Location = New System.Drawing.Point(110, 22)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(38, 23)
        Me.Label38.TabIndex = 23
        Me.Label38.Text = "厚さ"
        Me.Label38.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label37
        '
        Me.Label37.Location = New System.Drawing.Point(7, 22)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(38, 23)
        Me.Label37.TabIndex = 22
        Me.Label37.Text = "材料"
        Me.Label37.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TextBox18
        '
        Me.TextBox18.Location = New System.Drawing.Point(144, 22)
        Me.TextBox18.Name = "TextBox18"
        Me.TextBox18.Size = New System.Drawing.Size(56, 19)
        Me.TextBox18.TabIndex = 1
        Me.TextBox18.Text = "Box18"
        '
        'TextBox17
        '
        Me.TextBox17.Location = New System.Drawing.Point(48, 22)
        Me.TextBox17.Name = "TextBox17"
        Me.TextBox17.Size = New System.Drawing.Size(57, 19)
        Me.TextBox17.TabIndex = 0
        Me.TextBox17.Text = "Box17"
        '
        'GroupBox12
        '
        Me.GroupBox12.Controls.Add(Me.Label40)
        Me.GroupBox12.Controls.Add(Me.TextBox20)
        Me.GroupBox12.Controls.Add(Me.Label39)
        Me.GroupBox12.Controls.Add(Me.TextBox19)
        Me.GroupBox12.Location = New System.Drawing.Point(10, 50)
        Me.GroupBox12.Name = "GroupBox12"
        Me.GroupBox12.Size = New System.Drawing.Size(200, 54)
        Me.GroupBox12.TabIndex = 24
        Me.GroupBox12.TabStop = False
        Me.GroupBox12.Text = "防水工"
        '
        'Label40
        '
        Me.Label40.Location = New System.Drawing.Point(99, 21)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(38, 23)
        Me.Label40.TabIndex = 24
        Me.Label40.Text = "面積"
        Me.Label40.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TextBox20
        '
        Me.TextBox20.Location = New System.Drawing.Point(138, 24)
        Me.TextBox20.Name = "TextBox20"
        Me.TextBox20.Size = New System.Drawing.Size(48, 19)
        Me.TextBox20.TabIndex = 23
        Me.TextBox20.Text = "Box20"
        '
        'Label39
        '
        Me.Label39.Location = New System.Drawing.Point(8, 21)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(38, 23)
        Me.Label39.TabIndex = 26
        Me.Label39.Text = "種別"
        Me.Label39.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TextBox19
        '
        Me.TextBox19.Location = New System.Drawing.Point(45, 24)
        Me.TextBox19.Name = "TextBox19"
        Me.TextBox19.Size = New System.Drawing.Size(56, 19)
        Me.TextBox19.TabIndex = 25
        Me.TextBox19.Text = "Box19"
        '
        'Label49
        '
        Me.Label49.Location = New System.Drawing.Point(88, 136)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(112, 16)
        Me.Label49.TabIndex = 31
        Me.Label49.Text = "構造形式"
        Me.Label49.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TextBox29
        '
        Me.TextBox29.Location = New System.Drawing.Point(88, 160)
        Me.TextBox29.Name = "TextBox29"
        Me.TextBox29.Size = New System.Drawing.Size(112, 19)
        Me.TextBox29.TabIndex = 30
        Me.TextBox29.Text = "TextBox29"
        '
        'Label48
        '
        Me.Label48.Location = New System.Drawing.Point(88, 83)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(112, 16)
        Me.Label48.TabIndex = 29
        Me.Label48.Text = "桁形式区分"
        Me.Label48.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TextBox28
        '
        Me.TextBox28.Location = New System.Drawing.Point(88, 105)
        Me.TextBox28.Name = "TextBox28"
        Me.TextBox28.Size = New System.Drawing.Size(112, 19)
        Me.TextBox28.TabIndex = 28
        Me.TextBox28.Text = "TextBox28"
        '
        'Label47
        '
        Me.Label47.Location = New System.Drawing.Point(88, 27)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(112, 16)
        Me.Label47.TabIndex = 27
        Me.Label47.Text = "材料区分"
        Me.Label47.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TextBox27
        '
        Me.TextBox27.Location = New System.Drawing.Point(88, 51)
        Me.TextBox27.Name = "TextBox27"
        Me.TextBox27.Size = New System.Drawing.Size(112, 19)
        Me.TextBox27.TabIndex = 26
        Me.TextBox27.Text = "TextBox27"
        '
        'Label34
        '
        Me.Label34.Location = New System.Drawing.Point(6, 18)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(69, 23)
        Me.Label34.TabIndex = 21
        Me.Label34.Text = "構造体番号"
        Me.Label34.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ListBox3
        '
        Me.ListBox3.ItemHeight = 12
        Me.ListBox3.Location = New System.Drawing.Point(11, 49)
        Me.ListBox3.Name = "ListBox3"
        Me.ListBox3.Size = New System.Drawing.Size(56, 136)
        Me.ListBox3.TabIndex = 0
        '
        'GroupBox6
        '
        Me.GroupBox6.Controls.Add(Me.Label33)
        Me.GroupBox6.Controls.Add(Me.TextBox16)
        Me.GroupBox6.Controls.Add(Me.Label30)
        Me.GroupBox6.Controls.Add(Me.TextBox13)
        Me.GroupBox6.Controls.Add(Me.Label31)
        Me.GroupBox6.Controls.Add(Me.TextBox14)
        Me.GroupBox6.Controls.Add(Me.Label29)
        Me.GroupBox6.Controls.Add(Me.TextBox12)
        Me.GroupBox6.Controls.Add(Me.Label28)
        Me.GroupBox6.Controls.Add(Me.TextBox11)
        Me.GroupBox6.Location = New System.Drawing.Point(16, 328)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(464, 128)
        Me.GroupBox6.TabIndex = 14
        Me.GroupBox6.TabStop = False
        Me.GroupBox6.Text = "諸々（分割区分）"
        '
        'Label33
        '
        Me.Label33.Location = New System.Drawing.Point(14, 95)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(69, 23)
        Me.Label33.TabIndex = 28
        Me.Label33.Text = "縦断勾配"
        Me.Label33.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TextBox16
        '
        Me.TextBox16.Location = New System.Drawing.Point(94, 95)
        Me.TextBox16.Name = "TextBox16"
        Me.TextBox16.TabIndex = 27
        Me.TextBox16.Text = "TextBox16"
        '
        'Label30
        '
        Me.Label30.BackColor = System.Drawing.SystemColors.Control
        Me.Label30.Location = New System.Drawing.Point(226, 56)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(69, 23)
        Me.Label30.TabIndex = 26
        Me.Label30.Text = "平面形状"
        Me.Label30.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TextBox13
        '
        Me.TextBox13.Location = New System.Drawing.Point(306, 56)
        Me.TextBox13.Name = "TextBox13"
        Me.TextBox13.TabIndex = 25
        Me.TextBox13.Text = "TextBox13"
        '
        'Label31
        '
        Me.Label31.Location = New System.Drawing.Point(14, 56)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(69, 23)
        Me.Label31.TabIndex = 24
        Me.Label31.Text = "昇降形式"
        Me.Label31.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TextBox14
        '
        Me.TextBox14.Location = New System.Drawing.Point(94, 56)
        Me.TextBox14.Name = "TextBox14"
        Me.TextBox14.TabIndex = 23
        Me.TextBox14.Text = "TextBox14"
        '
        'Label29
        '
        Me.Label29.Location = New System.Drawing.Point(226, 22)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(69, 23)
        Me.Label29.TabIndex = 22
        Me.Label29.Text = "橋面積"
        Me.Label29.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TextBox12
        '
        Me.TextBox12.Location = New System.Drawing.Point(306, 22)
        Me.TextBox12.Name = "TextBox12"
        Me.TextBox12.TabIndex = 21
        Me.TextBox12.Text = "TextBox12"
        '
        'Label28
        '
        Me.Label28.Location = New System.Drawing.Point(14, 22)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(69, 23)
        Me.Label28.TabIndex = 20
        Me.Label28.Text = "橋長"
        Me.Label28.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TextBox11
        '
        Me.TextBox11.Location = New System.Drawing.Point(94, 22)
        Me.TextBox11.Name = "TextBox11"
        Me.TextBox11.TabIndex = 19
        Me.TextBox11.Text = "TextBox11"
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.Label77)
        Me.GroupBox5.Controls.Add(Me.Label76)
        Me.GroupBox5.Controls.Add(Me.Label75)
        Me.GroupBox5.Controls.Add(Me.Label55)
        Me.GroupBox5.Controls.Add(Me.Label32)
        Me.GroupBox5.Controls.Add(Me.Label2)
        Me.GroupBox5.Controls.Add(Me.TextBox58)
        Me.GroupBox5.Controls.Add(Me.TextBox59)
        Me.GroupBox5.Controls.Add(Me.TextBox60)
        Me.GroupBox5.Controls.Add(Me.TextBox61)
        Me.GroupBox5.Controls.Add(Me.TextBox62)
        Me.GroupBox5.Controls.Add(Me.TextBox63)
        Me.GroupBox5.Controls.Add(Me.TextBox57)
        Me.GroupBox5.Controls.Add(Me.TextBox56)
        Me.GroupBox5.Controls.Add(Me.TextBox55)
        Me.GroupBox5.Controls.Add(Me.TextBox54)
        Me.GroupBox5.Controls.Add(Me.TextBox53)
        Me.GroupBox5.Controls.Add(Me.TextBox52)
        Me.GroupBox5.Controls.Add(Me.Label27)
        Me.GroupBox5.Controls.Add(Me.Label26)
        Me.GroupBox5.Controls.Add(Me.Label25)
        Me.GroupBox5.Controls.Add(Me.TextBox10)
        Me.GroupBox5.Controls.Add(Me.Label24)
        Me.GroupBox5.Controls.Add(Me.TextBox9)
        Me.GroupBox5.Controls.Add(Me.Label23)
        Me.GroupBox5.Controls.Add(Me.Label22)
        Me.GroupBox5.Controls.Add(Me.TextBox8)
        Me.GroupBox5.Controls.Add(Me.TextBox7)
        Me.GroupBox5.Location = New System.Drawing.Point(16, 56)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(464, 232)
        Me.GroupBox5.TabIndex = 13
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "幅員（分割区分）"
        '
        'Label77
        '
        Me.Label77.Location = New System.Drawing.Point(392, 128)
        Me.Label77.Name = "Label77"
        Me.Label77.Size = New System.Drawing.Size(48, 16)
        Me.Label77.TabIndex = 43
        Me.Label77.Text = "車線数"
        Me.Label77.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label76
        '
        Me.Label76.Location = New System.Drawing.Point(328, 128)
        Me.Label76.Name = "Label76"
        Me.Label76.Size = New System.Drawing.Size(48, 16)
        Me.Label76.TabIndex = 42
        Me.Label76.Text = "車道幅"
        Me.Label76.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label75
        '
        Me.Label75.Location = New System.Drawing.Point(264, 128)
        Me.Label75.Name = "Label75"
        Me.Label75.Size = New System.Drawing.Size(48, 16)
        Me.Label75.TabIndex = 41
        Me.Label75.Text = "路肩幅"
        Me.Label75.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label55
        '
        Me.Label55.Location = New System.Drawing.Point(208, 128)
        Me.Label55.Name = "Label55"
        Me.Label55.Size = New System.Drawing.Size(48, 16)
        Me.Label55.TabIndex = 40
        Me.Label55.Text = "歩道幅"
        Me.Label55.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label32
        '
        Me.Label32.Location = New System.Drawing.Point(152, 128)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(48, 16)
        Me.Label32.TabIndex = 39
        Me.Label32.Text = "地覆高"
        Me.Label32.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(88, 128)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(48, 16)
        Me.Label2.TabIndex = 38
        Me.Label2.Text = "地覆幅"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TextBox58
        '
        Me.TextBox58.Location = New System.Drawing.Point(388, 192)
        Me.TextBox58.Name = "TextBox58"
        Me.TextBox58.Size = New System.Drawing.Size(48, 19)
        Me.TextBox58.TabIndex = 37
        Me.TextBox58.Text = "TextBox58"
        '
        'TextBox59
        '
        Me.TextBox59.Location = New System.Drawing.Point(328, 192)
        Me.TextBox59.Name = "TextBox59"
        Me.TextBox59.Size = New System.Drawing.Size(48, 19)
        Me.TextBox59.TabIndex = 36
        Me.TextBox59.Text = "TextBox59"
        '
        'TextBox60
        '
        Me.TextBox60.Location = New System.Drawing.Point(268, 192)
        Me.TextBox60.Name = "TextBox60"
        Me.TextBox60.Size = New System.Drawing.Size(48, 19)
        Me.TextBox60.TabIndex = 35
        Me.TextBox60.Text = "TextBox60"
        '
        'TextBox61
        '
        Me.TextBox61.Location = New System.Drawing.Point(208, 192)
        Me.TextBox61.Name = "TextBox61"
        Me.TextBox61.Size = New System.Drawing.Size(48, 19)
        Me.TextBox61.TabIndex = 34
        Me.TextBox61.Text = "TextBox61"
        '
        'TextBox62
        '
        Me.TextBox62.Location = New System.Drawing.Point(148, 192)
        Me.TextBox62.Name = "TextBox62"
        Me.TextBox62.Size = New System.Drawing.Size(48, 19)
        Me.TextBox62.TabIndex = 33
        Me.TextBox62.Text = "TextBox62"
        '
        'TextBox63
        '
        Me.TextBox63.Location = New System.Drawing.Point(88, 192)
        Me.TextBox63.Name = "TextBox63"
        Me.TextBox63.Size = New System.Drawing.Size(48, 19)
        Me.TextBox63.TabIndex = 32
        Me.TextBox63.Text = "TextBox63"
        '
        'TextBox57
        '
        Me.TextBox57.Location = New System.Drawing.Point(388, 152)
        Me.TextBox57.Name = "TextBox57"
        Me.TextBox57.Size = New System.Drawing.Size(48, 19)
        Me.TextBox57.TabIndex = 31
        Me.TextBox57.Text = "TextBox57"
        '
        'TextBox56
        '
        Me.TextBox56.Location = New System.Drawing.Point(328, 152)
        Me.TextBox56.Name = "TextBox56"
        Me.TextBox56.Size = New System.Drawing.Size(48, 19)
        Me.TextBox56.TabIndex = 30
        Me.TextBox56.Text = "TextBox56"
        '
        'TextBox55
        '
        Me.TextBox55.Location = New System.Drawing.Point(268, 152)
        Me.TextBox55.Name = "TextBox55"
        Me.TextBox55.Size = New System.Drawing.Size(48, 19)
        Me.TextBox55.TabIndex = 29
        Me.TextBox55.Text = "TextBox55"
        '
        'TextBox54
        '
        Me.TextBox54.Location = New System.Drawing.Point(208, 152)
        Me.TextBox54.Name = "TextBox54"
        Me.TextBox54.Size = New System.Drawing.Size(48, 19)
        Me.TextBox54.TabIndex = 28
        Me.TextBox54.Text = "TextBox54"
        '
        'TextBox53
        '
        Me.TextBox53.Location = New System.Drawing.Point(148, 152)
        Me.TextBox53.Name = "TextBox53"
        Me.TextBox53.Size = New System.Drawing.Size(48, 19)
        Me.TextBox53.TabIndex = 27
        Me.TextBox53.Text = "TextBox53"
        '
        'TextBox52
        '
        Me.TextBox52.Location = New System.Drawing.Point(88, 152)
        Me.TextBox52.Name = "TextBox52"
        Me.TextBox52.Size = New System.Drawing.Size(48, 19)
        Me.TextBox52.TabIndex = 26
        Me.TextBox52.Text = "TextBox52"
        '
        'Label27
        '
        Me.Label27.Location = New System.Drawing.Point(16, 192)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(64, 24)
        Me.Label27.TabIndex = 24
        Me.Label27.Text = "右側車線（起点より）"
        Me.Label27.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label26
        '
        Me.Label26.Location = New System.Drawing.Point(16, 152)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(64, 24)
        Me.Label26.TabIndex = 23
        Me.Label26.Text = "左側車線（起点より）"
        Me.Label26.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label25
        '
        Me.Label25.Location = New System.Drawing.Point(229, 63)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(69, 23)
        Me.Label25.TabIndex = 20
        Me.Label25.Text = "中央分離帯"
        Me.Label25.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TextBox10
        '
        Me.TextBox10.Location = New System.Drawing.Point(309, 63)
        Me.TextBox10.Name = "TextBox10"
        Me.TextBox10.TabIndex = 19
        Me.TextBox10.Text = "TextBox10"
        '
        'Label24
        '
        Me.Label24.Location = New System.Drawing.Point(11, 63)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(69, 23)
        Me.Label24.TabIndex = 18
        Me.Label24.Text = "中央帯"
        Me.Label24.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TextBox9
        '
        Me.TextBox9.Location = New System.Drawing.Point(91, 63)
        Me.TextBox9.Name = "TextBox9"
        Me.TextBox9.TabIndex = 17
        Me.TextBox9.Text = "TextBox9"
        '
        'Label23
        '
        Me.Label23.Location = New System.Drawing.Point(232, 23)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(69, 23)
        Me.Label23.TabIndex = 16
        Me.Label23.Text = "有効幅員"
        Me.Label23.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label22
        '
        Me.Label22.Location = New System.Drawing.Point(12, 24)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(69, 23)
        Me.Label22.TabIndex = 15
        Me.Label22.Text = "全幅員"
        Me.Label22.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TextBox8
        '
        Me.TextBox8.Location = New System.Drawing.Point(311, 23)
        Me.TextBox8.Name = "TextBox8"
        Me.TextBox8.TabIndex = 1
        Me.TextBox8.Text = "TextBox8"
        '
        'TextBox7
        '
        Me.TextBox7.Location = New System.Drawing.Point(92, 24)
        Me.TextBox7.Name = "TextBox7"
        Me.TextBox7.TabIndex = 0
        Me.TextBox7.Text = "TextBox7"
        '
        'Label20
        '
        Me.Label20.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label20.Font = New System.Drawing.Font("HG正楷書体-PRO", 15.75!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label20.Location = New System.Drawing.Point(247, 15)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(142, 24)
        Me.Label20.TabIndex = 11
        Me.Label20.Text = "Label20"
        Me.Label20.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label21
        '
        Me.Label21.Font = New System.Drawing.Font("HG正楷書体-PRO", 15.75!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label21.Location = New System.Drawing.Point(95, 15)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(152, 24)
        Me.Label21.TabIndex = 10
        Me.Label21.Text = "分割区分"
        Me.Label21.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'GroupBox10
        '
        Me.GroupBox10.Controls.Add(Me.GroupBox13)
        Me.GroupBox10.Controls.Add(Me.Label42)
        Me.GroupBox10.Controls.Add(Me.TextBox22)
        Me.GroupBox10.Controls.Add(Me.Label41)
        Me.GroupBox10.Controls.Add(Me.TextBox21)
        Me.GroupBox10.Location = New System.Drawing.Point(760, 216)
        Me.GroupBox10.Name = "GroupBox10"
        Me.GroupBox10.Size = New System.Drawing.Size(216, 112)
        Me.GroupBox10.TabIndex = 18
        Me.GroupBox10.TabStop = False
        Me.GroupBox10.Text = "舗装（分割区分）"
        '
        'GroupBox13
        '
        Me.GroupBox13.Controls.Add(Me.Label44)
        Me.GroupBox13.Controls.Add(Me.TextBox24)
        Me.GroupBox13.Controls.Add(Me.Label43)
        Me.GroupBox13.Controls.Add(Me.TextBox23)
        Me.GroupBox13.Location = New System.Drawing.Point(10, 54)
        Me.GroupBox13.Name = "GroupBox13"
        Me.GroupBox13.Size = New System.Drawing.Size(200, 48)
        Me.GroupBox13.TabIndex = 27
        Me.GroupBox13.TabStop = False
        Me.GroupBox13.Text = "厚さ"
        '
        'Label44
        '
        Me.Label44.Location = New System.Drawing.Point(7, 17)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(38, 23)
        Me.Label44.TabIndex = 26
        Me.Label44.Text = "上層"
        Me.Label44.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TextBox24
        '
        Me.TextBox24.Location = New System.Drawing.Point(47, 17)
        Me.TextBox24.Name = "TextBox24"
        Me.TextBox24.Size = New System.Drawing.Size(48, 19)
        Me.TextBox24.TabIndex = 25
        Me.TextBox24.Text = "Box24"
        '
        'Label43
        '
        Me.Label43.Location = New System.Drawing.Point(98, 17)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(38, 23)
        Me.Label43.TabIndex = 24
        Me.Label43.Text = "下層"
        Me.Label43.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TextBox23
        '
        Me.TextBox23.Location = New System.Drawing.Point(138, 17)
        Me.TextBox23.Name = "TextBox23"
        Me.TextBox23.Size = New System.Drawing.Size(48, 19)
        Me.TextBox23.TabIndex = 23
        Me.TextBox23.Text = "Box23"
        '
        'Label42
        '
        Me.Label42.Location = New System.Drawing.Point(106, 21)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(38, 23)
        Me.Label42.TabIndex = 26
        Me.Label42.Text = "面積"
        Me.Label42.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TextBox22
        '
        Me.TextBox22.Location = New System.Drawing.Point(144, 21)
        Me.TextBox22.Name = "TextBox22"
        Me.TextBox22.Size = New System.Drawing.Size(56, 19)
        Me.TextBox22.TabIndex = 25
        Me.TextBox22.Text = "Box22"
        '
        'Label41
        '
        Me.Label41.Location = New System.Drawing.Point(8, 21)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(38, 23)
        Me.Label41.TabIndex = 24
        Me.Label41.Text = "種別"
        Me.Label41.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TextBox21
        '
        Me.TextBox21.Location = New System.Drawing.Point(47, 21)
        Me.TextBox21.Name = "TextBox21"
        Me.TextBox21.Size = New System.Drawing.Size(57, 19)
        Me.TextBox21.TabIndex = 23
        Me.TextBox21.Text = "Box21"
        '
        'TabPage2
        '
        Me.TabPage2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.TabPage2.Controls.Add(Me.Label8)
        Me.TabPage2.Controls.Add(Me.Label7)
        Me.TabPage2.Controls.Add(Me.Label6)
        Me.TabPage2.Controls.Add(Me.ListBox1)
        Me.TabPage2.Controls.Add(Me.Label4)
        Me.TabPage2.Controls.Add(Me.Label5)
        Me.TabPage2.Controls.Add(Me.Label9)
        Me.TabPage2.Controls.Add(Me.TextBox1)
        Me.TabPage2.Controls.Add(Me.GroupBox3)
        Me.TabPage2.Location = New System.Drawing.Point(4, 24)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Size = New System.Drawing.Size(984, 532)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "構成部材・損傷"
        '
        'Label8
        '
        Me.Label8.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label8.Font = New System.Drawing.Font("HG正楷書体-PRO", 15.75!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label8.Location = New System.Drawing.Point(733, 12)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(142, 24)
        Me.Label8.TabIndex = 9
        Me.Label8.Text = "L8"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label7
        '
        Me.Label7.Font = New System.Drawing.Font("HG正楷書体-PRO", 15.75!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label7.Location = New System.Drawing.Point(581, 12)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(152, 24)
        Me.Label7.TabIndex = 8
        Me.Label7.Text = "分割区分"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label6
        '
        Me.Label6.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label6.Font = New System.Drawing.Font("HG正楷書体-PRO", 15.75!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label6.Location = New System.Drawing.Point(399, 12)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(56, 24)
        Me.Label6.TabIndex = 7
        Me.Label6.Text = "L6"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ListBox1
        '
        Me.ListBox1.ItemHeight = 12
        Me.ListBox1.Location = New System.Drawing.Point(16, 48)
        Me.ListBox1.Name = "ListBox1"
        Me.ListBox1.Size = New System.Drawing.Size(104, 280)
        Me.ListBox1.TabIndex = 0
        '
        'Label4
        '
        Me.Label4.Location = New System.Drawing.Point(28, 14)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(80, 23)
        Me.Label4.TabIndex = 5
        Me.Label4.Text = "径間番号"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label5
        '
        Me.Label5.Font = New System.Drawing.Font("HG正楷書体-PRO", 15.75!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label5.Location = New System.Drawing.Point(239, 12)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(152, 24)
        Me.Label5.TabIndex = 5
        Me.Label5.Text = "径間番号"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label9
        '
        Me.Label9.Location = New System.Drawing.Point(40, 368)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(52, 23)
        Me.Label9.TabIndex = 10
        Me.Label9.Text = "支間長"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TextBox1
        '
        Me.TextBox1.Location = New System.Drawing.Point(48, 400)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(64, 19)
        Me.TextBox1.TabIndex = 0
        Me.TextBox1.Text = "TextBox1"
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.Label14)
        Me.GroupBox3.Controls.Add(Me.Label11)
        Me.GroupBox3.Controls.Add(Me.Label12)
        Me.GroupBox3.Controls.Add(Me.Label10)
        Me.GroupBox3.Controls.Add(Me.DataGrid1)
        Me.GroupBox3.Controls.Add(Me.TextBox66)
        Me.GroupBox3.Controls.Add(Me.TextBox69)
        Me.GroupBox3.Controls.Add(Me.TextBox68)
        Me.GroupBox3.Controls.Add(Me.TextBox67)
        Me.GroupBox3.Controls.Add(Me.TextBox65)
        Me.GroupBox3.Controls.Add(Me.TextBox64)
        Me.GroupBox3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.GroupBox3.Location = New System.Drawing.Point(272, 72)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(584, 408)
        Me.GroupBox3.TabIndex = 19
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "管理情報"
        '
        'Label14
        '
        Me.Label14.Location = New System.Drawing.Point(16, 128)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(61, 23)
        Me.Label14.TabIndex = 20
        Me.Label14.Text = "路面位置"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label11
        '
        Me.Label11.Location = New System.Drawing.Point(12, 48)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(69, 23)
        Me.Label11.TabIndex = 14
        Me.Label11.Text = "構造体番号"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label12
        '
        Me.Label12.Location = New System.Drawing.Point(16, 88)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(56, 23)
        Me.Label12.TabIndex = 16
        Me.Label12.Text = "桁形式"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label10
        '
        Me.Label10.Location = New System.Drawing.Point(72, 200)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(80, 23)
        Me.Label10.TabIndex = 12
        Me.Label10.Text = "適用示方書"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'DataGrid1
        '
        Me.DataGrid1.DataMember = ""
        Me.DataGrid1.HeaderForeColor = System.Drawing.SystemColors.ControlText
        Me.DataGrid1.Location = New System.Drawing.Point(272, 32)
        Me.DataGrid1.Name = "DataGrid1"
        Me.DataGrid1.ReadOnly = True
        Me.DataGrid1.Size = New System.Drawing.Size(288, 352)
        Me.DataGrid1.TabIndex = 20
        '
        'TextBox66
        '
        Me.TextBox66.Location = New System.Drawing.Point(112, 128)
        Me.TextBox66.Name = "TextBox66"
        Me.TextBox66.TabIndex = 26
        Me.TextBox66.Text = "TextBox66"
        '
        'TextBox69
        '
        Me.TextBox69.Location = New System.Drawing.Point(16, 304)
        Me.TextBox69.Name = "TextBox69"
        Me.TextBox69.Size = New System.Drawing.Size(240, 19)
        Me.TextBox69.TabIndex = 29
        Me.TextBox69.Text = "TextBox69"
        '
        'TextBox68
        '
        Me.TextBox68.Location = New System.Drawing.Point(16, 268)
        Me.TextBox68.Name = "TextBox68"
        Me.TextBox68.Size = New System.Drawing.Size(240, 19)
        Me.TextBox68.TabIndex = 28
        Me.TextBox68.Text = "TextBox68"
        '
        'TextBox67
        '
        Me.TextBox67.Location = New System.Drawing.Point(16, 232)
        Me.TextBox67.Name = "TextBox67"
        Me.TextBox67.Size = New System.Drawing.Size(240, 19)
        Me.TextBox67.TabIndex = 27
        Me.TextBox67.Text = "TextBox67"
        '
        'TextBox65
        '
        Me.TextBox65.Location = New System.Drawing.Point(112, 88)
        Me.TextBox65.Name = "TextBox65"
        Me.TextBox65.TabIndex = 25
        Me.TextBox65.Text = "TextBox65"
        '
        'TextBox64
        '
        Me.TextBox64.Location = New System.Drawing.Point(112, 48)
        Me.TextBox64.Name = "TextBox64"
        Me.TextBox64.TabIndex = 24
        Me.TextBox64.Text = "TextBox64"
        '
        'TabPage3
        '
        Me.TabPage3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.TabPage3.Controls.Add(Me.GroupBox2)
        Me.TabPage3.Controls.Add(Me.Label56)
        Me.TabPage3.Controls.Add(Me.Label57)
        Me.TabPage3.Controls.Add(Me.GroupBox15)
        Me.TabPage3.Controls.Add(Me.GroupBox14)
        Me.TabPage3.Location = New System.Drawing.Point(4, 24)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Size = New System.Drawing.Size(984, 532)
        Me.TabPage3.TabIndex = 2
        Me.TabPage3.Text = "管理・環境"
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.Label82)
        Me.GroupBox2.Controls.Add(Me.Label81)
        Me.GroupBox2.Controls.Add(Me.Label80)
        Me.GroupBox2.Controls.Add(Me.Label79)
        Me.GroupBox2.Controls.Add(Me.Label78)
        Me.GroupBox2.Location = New System.Drawing.Point(640, 216)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(280, 144)
        Me.GroupBox2.TabIndex = 14
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "管理エレメント数"
        '
        'Label82
        '
        Me.Label82.Location = New System.Drawing.Point(152, 72)
        Me.Label82.Name = "Label82"
        Me.Label82.Size = New System.Drawing.Size(88, 23)
        Me.Label82.TabIndex = 12
        Me.Label82.Text = "Label82"
        '
        'Label81
        '
        Me.Label81.Location = New System.Drawing.Point(152, 40)
        Me.Label81.Name = "Label81"
        Me.Label81.Size = New System.Drawing.Size(88, 23)
        Me.Label81.TabIndex = 11
        Me.Label81.Text = "Label81"
        '
        'Label80
        '
        Me.Label80.Location = New System.Drawing.Point(40, 104)
        Me.Label80.Name = "Label80"
        Me.Label80.Size = New System.Drawing.Size(88, 23)
        Me.Label80.TabIndex = 10
        Me.Label80.Text = "Label80"
        '
        'Label79
        '
        Me.Label79.Location = New System.Drawing.Point(40, 72)
        Me.Label79.Name = "Label79"
        Me.Label79.Size = New System.Drawing.Size(88, 23)
        Me.Label79.TabIndex = 9
        Me.Label79.Text = "Label79"
        '
        'Label78
        '
        Me.Label78.Location = New System.Drawing.Point(40, 40)
        Me.Label78.Name = "Label78"
        Me.Label78.Size = New System.Drawing.Size(88, 23)
        Me.Label78.TabIndex = 8
        Me.Label78.Text = "Label78"
        '
        'Label56
        '
        Me.Label56.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label56.Font = New System.Drawing.Font("HG正楷書体-PRO", 15.75!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label56.Location = New System.Drawing.Point(242, 17)
        Me.Label56.Name = "Label56"
        Me.Label56.Size = New System.Drawing.Size(142, 24)
        Me.Label56.TabIndex = 13
        Me.Label56.Text = "Label56"
        Me.Label56.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label57
        '
        Me.Label57.Font = New System.Drawing.Font("HG正楷書体-PRO", 15.75!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label57.Location = New System.Drawing.Point(90, 17)
        Me.Label57.Name = "Label57"
        Me.Label57.Size = New System.Drawing.Size(152, 24)
        Me.Label57.TabIndex = 12
        Me.Label57.Text = "分割区分"
        Me.Label57.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'GroupBox15
        '
        Me.GroupBox15.Controls.Add(Me.GroupBox22)
        Me.GroupBox15.Controls.Add(Me.GroupBox21)
        Me.GroupBox15.Location = New System.Drawing.Point(624, 17)
        Me.GroupBox15.Name = "GroupBox15"
        Me.GroupBox15.Size = New System.Drawing.Size(336, 167)
        Me.GroupBox15.TabIndex = 1
        Me.GroupBox15.TabStop = False
        Me.GroupBox15.Text = "環境（分割区分）"
        '
        'GroupBox22
        '
        Me.GroupBox22.Controls.Add(Me.Label70)
        Me.GroupBox22.Controls.Add(Me.TextBox47)
        Me.GroupBox22.Location = New System.Drawing.Point(15, 104)
        Me.GroupBox22.Name = "GroupBox22"
        Me.GroupBox22.Size = New System.Drawing.Size(232, 48)
        Me.GroupBox22.TabIndex = 1
        Me.GroupBox22.TabStop = False
        Me.GroupBox22.Text = "対策（凍結防止剤）"
        '
        'Label70
        '
        Me.Label70.Location = New System.Drawing.Point(11, 15)
        Me.Label70.Name = "Label70"
        Me.Label70.Size = New System.Drawing.Size(69, 23)
        Me.Label70.TabIndex = 21
        Me.Label70.Text = "散布回数"
        Me.Label70.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TextBox47
        '
        Me.TextBox47.Location = New System.Drawing.Point(96, 15)
        Me.TextBox47.Name = "TextBox47"
        Me.TextBox47.Size = New System.Drawing.Size(119, 19)
        Me.TextBox47.TabIndex = 20
        Me.TextBox47.Text = "TextBox47"
        '
        'GroupBox21
        '
        Me.GroupBox21.Controls.Add(Me.Label72)
        Me.GroupBox21.Controls.Add(Me.TextBox49)
        Me.GroupBox21.Controls.Add(Me.Label71)
        Me.GroupBox21.Controls.Add(Me.TextBox48)
        Me.GroupBox21.Location = New System.Drawing.Point(14, 20)
        Me.GroupBox21.Name = "GroupBox21"
        Me.GroupBox21.Size = New System.Drawing.Size(274, 68)
        Me.GroupBox21.TabIndex = 0
        Me.GroupBox21.TabStop = False
        Me.GroupBox21.Text = "塩害"
        '
        'Label72
        '
        Me.Label72.Location = New System.Drawing.Point(40, 40)
        Me.Label72.Name = "Label72"
        Me.Label72.Size = New System.Drawing.Size(69, 23)
        Me.Label72.TabIndex = 25
        Me.Label72.Text = "地域距離"
        Me.Label72.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TextBox49
        '
        Me.TextBox49.Location = New System.Drawing.Point(120, 40)
        Me.TextBox49.Name = "TextBox49"
        Me.TextBox49.TabIndex = 24
        Me.TextBox49.Text = "TextBox49"
        '
        'Label71
        '
        Me.Label71.Location = New System.Drawing.Point(39, 12)
        Me.Label71.Name = "Label71"
        Me.Label71.Size = New System.Drawing.Size(69, 23)
        Me.Label71.TabIndex = 23
        Me.Label71.Text = "地域区分"
        Me.Label71.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TextBox48
        '
        Me.TextBox48.Location = New System.Drawing.Point(119, 12)
        Me.TextBox48.Name = "TextBox48"
        Me.TextBox48.TabIndex = 22
        Me.TextBox48.Text = "TextBox48"
        '
        'GroupBox14
        '
        Me.GroupBox14.Controls.Add(Me.GroupBox18)
        Me.GroupBox14.Controls.Add(Me.GroupBox17)
        Me.GroupBox14.Controls.Add(Me.GroupBox16)
        Me.GroupBox14.Controls.Add(Me.Label54)
        Me.GroupBox14.Controls.Add(Me.TextBox34)
        Me.GroupBox14.Location = New System.Drawing.Point(16, 59)
        Me.GroupBox14.Name = "GroupBox14"
        Me.GroupBox14.Size = New System.Drawing.Size(592, 373)
        Me.GroupBox14.TabIndex = 0
        Me.GroupBox14.TabStop = False
        Me.GroupBox14.Text = "管理（分割区分）"
        '
        'GroupBox18
        '
        Me.GroupBox18.Controls.Add(Me.GroupBox19)
        Me.GroupBox18.Controls.Add(Me.GroupBox20)
        Me.GroupBox18.Location = New System.Drawing.Point(8, 148)
        Me.GroupBox18.Name = "GroupBox18"
        Me.GroupBox18.Size = New System.Drawing.Size(560, 200)
        Me.GroupBox18.TabIndex = 21
        Me.GroupBox18.TabStop = False
        Me.GroupBox18.Text = "橋梁接続"
        '
        'GroupBox19
        '
        Me.GroupBox19.Controls.Add(Me.Label64)
        Me.GroupBox19.Controls.Add(Me.TextBox41)
        Me.GroupBox19.Controls.Add(Me.Label65)
        Me.GroupBox19.Controls.Add(Me.TextBox42)
        Me.GroupBox19.Controls.Add(Me.Label62)
        Me.GroupBox19.Controls.Add(Me.TextBox39)
        Me.GroupBox19.Controls.Add(Me.Label63)
        Me.GroupBox19.Controls.Add(Me.TextBox40)
        Me.GroupBox19.Location = New System.Drawing.Point(11, 16)
        Me.GroupBox19.Name = "GroupBox19"
        Me.GroupBox19.Size = New System.Drawing.Size(525, 80)
        Me.GroupBox19.TabIndex = 0
        Me.GroupBox19.TabStop = False
        Me.GroupBox19.Text = "起点側"
        '
        'Label64
        '
        Me.Label64.Location = New System.Drawing.Point(269, 52)
        Me.Label64.Name = "Label64"
        Me.Label64.Size = New System.Drawing.Size(69, 23)
        Me.Label64.TabIndex = 27
        Me.Label64.Text = "出張所"
        Me.Label64.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TextBox41
        '
        Me.TextBox41.Location = New System.Drawing.Point(349, 52)
        Me.TextBox41.Name = "TextBox41"
        Me.TextBox41.Size = New System.Drawing.Size(162, 19)
        Me.TextBox41.TabIndex = 26
        Me.TextBox41.Text = "TextBox41"
        '
        'Label65
        '
        Me.Label65.Location = New System.Drawing.Point(269, 19)
        Me.Label65.Name = "Label65"
        Me.Label65.Size = New System.Drawing.Size(69, 23)
        Me.Label65.TabIndex = 25
        Me.Label65.Text = "橋梁種別"
        Me.Label65.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TextBox42
        '
        Me.TextBox42.Location = New System.Drawing.Point(349, 19)
        Me.TextBox42.Name = "TextBox42"
        Me.TextBox42.Size = New System.Drawing.Size(162, 19)
        Me.TextBox42.TabIndex = 24
        Me.TextBox42.Text = "TextBox42"
        '
        'Label62
        '
        Me.Label62.Location = New System.Drawing.Point(6, 52)
        Me.Label62.Name = "Label62"
        Me.Label62.Size = New System.Drawing.Size(69, 23)
        Me.Label62.TabIndex = 23
        Me.Label62.Text = "事務所"
        Me.Label62.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TextBox39
        '
        Me.TextBox39.Location = New System.Drawing.Point(86, 52)
        Me.TextBox39.Name = "TextBox39"
        Me.TextBox39.Size = New System.Drawing.Size(162, 19)
        Me.TextBox39.TabIndex = 22
        Me.TextBox39.Text = "TextBox39"
        '
        'Label63
        '
        Me.Label63.Location = New System.Drawing.Point(6, 19)
        Me.Label63.Name = "Label63"
        Me.Label63.Size = New System.Drawing.Size(69, 23)
        Me.Label63.TabIndex = 21
        Me.Label63.Text = "市区町村"
        Me.Label63.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TextBox40
        '
        Me.TextBox40.Location = New System.Drawing.Point(86, 19)
        Me.TextBox40.Name = "TextBox40"
        Me.TextBox40.Size = New System.Drawing.Size(162, 19)
        Me.TextBox40.TabIndex = 20
        Me.TextBox40.Text = "TextBox40"
        '
        'GroupBox20
        '
        Me.GroupBox20.Controls.Add(Me.Label66)
        Me.GroupBox20.Controls.Add(Me.TextBox43)
        Me.GroupBox20.Controls.Add(Me.Label67)
        Me.GroupBox20.Controls.Add(Me.TextBox44)
        Me.GroupBox20.Controls.Add(Me.Label68)
        Me.GroupBox20.Controls.Add(Me.TextBox45)
        Me.GroupBox20.Controls.Add(Me.Label69)
        Me.GroupBox20.Controls.Add(Me.TextBox46)
        Me.GroupBox20.Location = New System.Drawing.Point(13, 107)
        Me.GroupBox20.Name = "GroupBox20"
        Me.GroupBox20.Size = New System.Drawing.Size(523, 80)
        Me.GroupBox20.TabIndex = 1
        Me.GroupBox20.TabStop = False
        Me.GroupBox20.Text = "終点側"
        '
        'Label66
        '
        Me.Label66.Location = New System.Drawing.Point(272, 45)
        Me.Label66.Name = "Label66"
        Me.Label66.Size = New System.Drawing.Size(69, 23)
        Me.Label66.TabIndex = 35
        Me.Label66.Text = "出張所"
        Me.Label66.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TextBox43
        '
        Me.TextBox43.Location = New System.Drawing.Point(352, 45)
        Me.TextBox43.Name = "TextBox43"
        Me.TextBox43.Size = New System.Drawing.Size(162, 19)
        Me.TextBox43.TabIndex = 34
        Me.TextBox43.Text = "TextBox43"
        '
        'Label67
        '
        Me.Label67.Location = New System.Drawing.Point(272, 12)
        Me.Label67.Name = "Label67"
        Me.Label67.Size = New System.Drawing.Size(69, 23)
        Me.Label67.TabIndex = 33
        Me.Label67.Text = "橋梁種別"
        Me.Label67.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TextBox44
        '
        Me.TextBox44.Location = New System.Drawing.Point(352, 12)
        Me.TextBox44.Name = "TextBox44"
        Me.TextBox44.Size = New System.Drawing.Size(162, 19)
        Me.TextBox44.TabIndex = 32
        Me.TextBox44.Text = "TextBox44"
        '
        'Label68
        '
        Me.Label68.Location = New System.Drawing.Point(9, 45)
        Me.Label68.Name = "Label68"
        Me.Label68.Size = New System.Drawing.Size(69, 23)
        Me.Label68.TabIndex = 31
        Me.Label68.Text = "事務所"
        Me.Label68.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TextBox45
        '
        Me.TextBox45.Location = New System.Drawing.Point(89, 45)
        Me.TextBox45.Name = "TextBox45"
        Me.TextBox45.Size = New System.Drawing.Size(162, 19)
        Me.TextBox45.TabIndex = 30
        Me.TextBox45.Text = "TextBox45"
        '
        'Label69
        '
        Me.Label69.Location = New System.Drawing.Point(9, 12)
        Me.Label69.Name = "Label69"
        Me.Label69.Size = New System.Drawing.Size(69, 23)
        Me.Label69.TabIndex = 29
        Me.Label69.Text = "市区町村"
        Me.Label69.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TextBox46
        '
        Me.TextBox46.Location = New System.Drawing.Point(89, 12)
        Me.TextBox46.Name = "TextBox46"
        Me.TextBox46.Size = New System.Drawing.Size(162, 19)
        Me.TextBox46.TabIndex = 28
        Me.TextBox46.Text = "TextBox46"
        '
        'GroupBox17
        '
        Me.GroupBox17.Controls.Add(Me.Label61)
        Me.GroupBox17.Controls.Add(Me.TextBox38)
        Me.GroupBox17.Controls.Add(Me.Label60)
        Me.GroupBox17.Controls.Add(Me.TextBox37)
        Me.GroupBox17.Location = New System.Drawing.Point(368, 16)
        Me.GroupBox17.Name = "GroupBox17"
        Me.GroupBox17.Size = New System.Drawing.Size(200, 128)
        Me.GroupBox17.TabIndex = 20
        Me.GroupBox17.TabStop = False
        Me.GroupBox17.Text = "管轄"
        '
        'Label61
        '
        Me.Label61.Location = New System.Drawing.Point(11, 83)
        Me.Label61.Name = "Label61"
        Me.Label61.Size = New System.Drawing.Size(69, 23)
        Me.Label61.TabIndex = 19
        Me.Label61.Text = "事務所"
        Me.Label61.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TextBox38
        '
        Me.TextBox38.Location = New System.Drawing.Point(89, 83)
        Me.TextBox38.Name = "TextBox38"
        Me.TextBox38.TabIndex = 18
        Me.TextBox38.Text = "TextBox38"
        '
        'Label60
        '
        Me.Label60.Location = New System.Drawing.Point(10, 32)
        Me.Label60.Name = "Label60"
        Me.Label60.Size = New System.Drawing.Size(69, 23)
        Me.Label60.TabIndex = 17
        Me.Label60.Text = "地建"
        Me.Label60.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TextBox37
        '
        Me.TextBox37.Location = New System.Drawing.Point(88, 32)
        Me.TextBox37.Name = "TextBox37"
        Me.TextBox37.TabIndex = 0
        Me.TextBox37.Text = "TextBox37"
        '
        'GroupBox16
        '
        Me.GroupBox16.Controls.Add(Me.TextBox36)
        Me.GroupBox16.Controls.Add(Me.Label59)
        Me.GroupBox16.Controls.Add(Me.TextBox35)
        Me.GroupBox16.Controls.Add(Me.Label58)
        Me.GroupBox16.Location = New System.Drawing.Point(8, 56)
        Me.GroupBox16.Name = "GroupBox16"
        Me.GroupBox16.Size = New System.Drawing.Size(344, 88)
        Me.GroupBox16.TabIndex = 19
        Me.GroupBox16.TabStop = False
        Me.GroupBox16.Text = "所在地"
        '
        'TextBox36
        '
        Me.TextBox36.Location = New System.Drawing.Point(88, 56)
        Me.TextBox36.Name = "TextBox36"
        Me.TextBox36.Size = New System.Drawing.Size(243, 19)
        Me.TextBox36.TabIndex = 19
        Me.TextBox36.Text = "TextBox36"
        '
        'Label59
        '
        Me.Label59.Location = New System.Drawing.Point(5, 56)
        Me.Label59.Name = "Label59"
        Me.Label59.Size = New System.Drawing.Size(69, 23)
        Me.Label59.TabIndex = 20
        Me.Label59.Text = "至"
        Me.Label59.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TextBox35
        '
        Me.TextBox35.Location = New System.Drawing.Point(88, 16)
        Me.TextBox35.Name = "TextBox35"
        Me.TextBox35.Size = New System.Drawing.Size(243, 19)
        Me.TextBox35.TabIndex = 17
        Me.TextBox35.Text = "TextBox35"
        '
        'Label58
        '
        Me.Label58.Location = New System.Drawing.Point(5, 16)
        Me.Label58.Name = "Label58"
        Me.Label58.Size = New System.Drawing.Size(69, 23)
        Me.Label58.TabIndex = 18
        Me.Label58.Text = "自"
        Me.Label58.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label54
        '
        Me.Label54.Location = New System.Drawing.Point(6, 24)
        Me.Label54.Name = "Label54"
        Me.Label54.Size = New System.Drawing.Size(69, 23)
        Me.Label54.TabIndex = 16
        Me.Label54.Text = "路線名"
        Me.Label54.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TextBox34
        '
        Me.TextBox34.Location = New System.Drawing.Point(86, 24)
        Me.TextBox34.Name = "TextBox34"
        Me.TextBox34.Size = New System.Drawing.Size(160, 19)
        Me.TextBox34.TabIndex = 0
        Me.TextBox34.Text = "TextBox34"
        '
        'ComboBox1
        '
        Me.ComboBox1.Location = New System.Drawing.Point(768, 24)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(192, 20)
        Me.ComboBox1.TabIndex = 5
        Me.ComboBox1.Text = "ComboBox1"
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(832, 56)
        Me.Button1.Name = "Button1"
        Me.Button1.TabIndex = 6
        Me.Button1.Text = "表示"
        '
        '個別橋梁
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 12)
        Me.ClientSize = New System.Drawing.Size(1028, 725)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.ComboBox1)
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.GroupBox1)
        Me.Name = "個別橋梁"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "【個別橋梁】"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.GroupBox1.ResumeLayout(False)
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.GroupBox11.ResumeLayout(False)
        Me.GroupBox8.ResumeLayout(False)
        Me.GroupBox7.ResumeLayout(False)
        Me.GroupBox9.ResumeLayout(False)
        Me.GroupBox12.ResumeLayout(False)
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox10.ResumeLayout(False)
        Me.GroupBox13.ResumeLayout(False)
        Me.TabPage2.ResumeLayout(False)
        Me.GroupBox3.ResumeLayout(False)
        CType(Me.DataGrid1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage3.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox15.ResumeLayout(False)
        Me.GroupBox22.ResumeLayout(False)
        Me.GroupBox21.ResumeLayout(False)
        Me.GroupBox14.ResumeLayout(False)
        Me.GroupBox18.ResumeLayout(False)
        Me.GroupBox19.ResumeLayout(False)
        Me.GroupBox20.ResumeLayout(False)
        Me.GroupBox17.ResumeLayout(False)
        Me.GroupBox16.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
