Partial Public Class frmヘロン詳細設定
    Inherits System.Windows.Forms.Form

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
        Me.Label42.Text = "図面番号"
        Me.Label40.ForeColor = System.Drawing.Color.Black
        Me.Label40.Location = New System.Drawing.Point(16, 112)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(68, 16)
        Me.Label40.TabIndex = 13
        Me.Label40.Text = "図 面 種 類"
        Me.Label39.ForeColor = System.Drawing.Color.Black
        Me.Label39.Location = New System.Drawing.Point(16, 88)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(68, 16)
        Me.Label39.TabIndex = 12
        Me.Label39.Text = "施工箇所名"
        Me.Label38.ForeColor = System.Drawing.Color.Black
        Me.Label38.Location = New System.Drawing.Point(16, 64)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(68, 16)
        Me.Label38.TabIndex = 11
        Me.Label38.Text = "工 事 名 ３"
        Me.Label37.ForeColor = System.Drawing.Color.Black
        Me.Label37.Location = New System.Drawing.Point(16, 40)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(64, 16)
        Me.Label37.TabIndex = 10
        Me.Label37.Text = "工 事 名 ２"
        Me.Label36.ForeColor = System.Drawing.Color.Black
        Me.Label36.Location = New System.Drawing.Point(16, 24)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(68, 16)
        Me.Label36.TabIndex = 9
        Me.Label36.Text = "工 事 名 １"
        Me.TextBox15.ForeColor = System.Drawing.Color.Black
        Me.TextBox15.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.TextBox15.Location = New System.Drawing.Point(96, 168)
        Me.TextBox15.Name = "TextBox15"
        Me.TextBox15.Size = New System.Drawing.Size(220, 19)
        Me.TextBox15.TabIndex = 6
        Me.TextBox15.Text = "○○県△△土木事務所"
        Me.TextBox13.ForeColor = System.Drawing.Color.Black
        Me.TextBox13.Location = New System.Drawing.Point(200, 144)
        Me.TextBox13.Name = "TextBox13"
        Me.TextBox13.Size = New System.Drawing.Size(40, 19)
        Me.TextBox13.TabIndex = 5
        Me.TextBox13.Text = "１"
        Me.TextBox12.ForeColor = System.Drawing.Color.Black
        Me.TextBox12.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.TextBox12.Location = New System.Drawing.Point(92, 116)
        Me.TextBox12.Name = "TextBox12"
        Me.TextBox12.Size = New System.Drawing.Size(220, 19)
        Me.TextBox12.TabIndex = 4
        Me.TextBox12.Text = "面積展開図"
        Me.TextBox11.ForeColor = System.Drawing.Color.Black
        Me.TextBox11.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.TextBox11.Location = New System.Drawing.Point(92, 88)
        Me.TextBox11.Name = "TextBox11"
        Me.TextBox11.Size = New System.Drawing.Size(220, 19)
        Me.TextBox11.TabIndex = 3
        Me.TextBox11.Text = "○○市□□地内"
        Me.TextBox10.ForeColor = System.Drawing.Color.Black
        Me.TextBox10.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.TextBox10.Location = New System.Drawing.Point(92, 60)
        Me.TextBox10.Name = "TextBox10"
        Me.TextBox10.Size = New System.Drawing.Size(220, 19)
        Me.TextBox10.TabIndex = 2
        Me.TextBox10.Text = "切削オーバーレイ工"
        Me.TextBox9.ForeColor = System.Drawing.Color.Black
        Me.TextBox9.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.TextBox9.Location = New System.Drawing.Point(92, 40)
        Me.TextBox9.Name = "TextBox9"
        Me.TextBox9.Size = New System.Drawing.Size(220, 19)
        Me.TextBox9.TabIndex = 1
        Me.TextBox9.Text = "舗装修繕工事"
        Me.TextBox8.ForeColor = System.Drawing.Color.Black
        Me.TextBox8.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.TextBox8.Location = New System.Drawing.Point(92, 20)
        Me.TextBox8.Name = "TextBox8"
        Me.TextBox8.Size = New System.Drawing.Size(220, 19)
        Me.TextBox8.TabIndex = 0
        Me.TextBox8.Text = "平成○○年度　△△△△線　　"
        Me.Label47.ForeColor = System.Drawing.Color.Black
        Me.Label47.Location = New System.Drawing.Point(248, 144)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(24, 16)
        Me.Label47.TabIndex = 16
        Me.Label47.Text = "／"
        '
        'TabPage5
        '
        Me.TabPage5.Controls.Add(Me.GroupBox1)
        Me.TabPage5.Controls.Add(Me.GroupBox39)
        Me.TabPage5.Controls.Add(Me.btn標準設定HO1)
        Me.TabPage5.Controls.Add(Me.GroupBox74)
        Me.TabPage5.Location = New System.Drawing.Point(4, 22)
        Me.TabPage5.Name = "TabPage5"
        Me.TabPage5.Size = New System.Drawing.Size(606, 326)
        Me.TabPage5.TabIndex = 4
        Me.TabPage5.Text = "（ヘロン）HO_CAD"
        '
        'GroupBox1
        '
        Me.GroupBox1.BackColor = System.Drawing.Color.White
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Controls.Add(Me.Label51)
        Me.GroupBox1.Controls.Add(Me.Label71)
        Me.GroupBox1.Controls.Add(Me.Label54)
        Me.GroupBox1.Controls.Add(Me.Label60)
        Me.GroupBox1.Controls.Add(Me.Label61)
        Me.GroupBox1.Controls.Add(Me.Label62)
        Me.GroupBox1.Controls.Add(Me.Label63)
        Me.GroupBox1.Controls.Add(Me.Label64)
        Me.GroupBox1.Controls.Add(Me.Label67)
        Me.GroupBox1.Controls.Add(Me.Label70)
        Me.GroupBox1.Controls.Add(Me.Label72)
        Me.GroupBox1.Controls.Add(Me.Label73)
        Me.GroupBox1.Controls.Add(Me.Label74)
        Me.GroupBox1.Controls.Add(Me.Label75)
        Me.GroupBox1.Controls.Add(Me.Label76)
        Me.GroupBox1.Controls.Add(Me.Label77)
        Me.GroupBox1.Controls.Add(Me.Label78)
        Me.GroupBox1.Controls.Add(Me.Label79)
        Me.GroupBox1.Controls.Add(Me.Label80)
        Me.GroupBox1.Controls.Add(Me.Label174)
        Me.GroupBox1.Controls.Add(Me.Label175)
        Me.GroupBox1.Controls.Add(Me.Label176)
        Me.GroupBox1.Controls.Add(Me.Label177)
        Me.GroupBox1.Controls.Add(Me.Label178)
        Me.GroupBox1.ForeColor = System.Drawing.Color.Blue
        Me.GroupBox1.Location = New System.Drawing.Point(228, 9)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(331, 152)
        Me.GroupBox1.TabIndex = 31
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "ペン色と線の太さ(標準)        　  線　　　種　"
        '
        'Label1
        '
        Me.Label1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label1.ForeColor = System.Drawing.Color.Black
        Me.Label1.Location = New System.Drawing.Point(66, 75)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(49, 16)
        Me.Label1.TabIndex = 25
        Me.Label1.Text = "0.35mm"
        '
        'Label2
        '
        Me.Label2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label2.ForeColor = System.Drawing.Color.Black
        Me.Label2.Location = New System.Drawing.Point(66, 58)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(49, 16)
        Me.Label2.TabIndex = 24
        Me.Label2.Text = "0.25mm"
        '
        'Label3
        '
        Me.Label3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label3.ForeColor = System.Drawing.Color.Black
        Me.Label3.Location = New System.Drawing.Point(66, 41)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(49, 16)
        Me.Label3.TabIndex = 23
        Me.Label3.Text = "0.18mm"
        '
        'Label4
        '
        Me.Label4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label4.ForeColor = System.Drawing.Color.Black
        Me.Label4.Location = New System.Drawing.Point(66, 24)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(49, 16)
        Me.Label4.TabIndex = 22
        Me.Label4.Text = "0.13mm"
        '
        'Label51
        '
        Me.Label51.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label51.ForeColor = System.Drawing.Color.Black
        Me.Label51.Location = New System.Drawing.Point(66, 109)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(49, 16)
        Me.Label51.TabIndex = 27
        Me.Label51.Text = "0.18mm"
        '
        'Label71
        '
        Me.Label71.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label71.ForeColor = System.Drawing.Color.Black
        Me.Label71.Location = New System.Drawing.Point(66, 92)
        Me.Label71.Name = "Label71"
        Me.Label71.Size = New System.Drawing.Size(49, 16)
        Me.Label71.TabIndex = 26
        Me.Label71.Text = "0.50mm"
        '
        'Label54
        '
        Me.Label54.ForeColor = System.Drawing.Color.Black
        Me.Label54.Location = New System.Drawing.Point(152, 132)
        Me.Label54.Name = "Label54"
        Me.Label54.Size = New System.Drawing.Size(84, 16)
        Me.Label54.TabIndex = 13
        Me.Label54.Text = "８　―・・―・・―"
        '
        'Label60
        '
        Me.Label60.ForeColor = System.Drawing.Color.Black
        Me.Label60.Location = New System.Drawing.Point(152, 116)
        Me.Label60.Name = "Label60"
        Me.Label60.Size = New System.Drawing.Size(84, 16)
        Me.Label60.TabIndex = 12
        Me.Label60.Text = "７　-・・-・・-・・"
        '
        'Label61
        '
        Me.Label61.ForeColor = System.Drawing.Color.Black
        Me.Label61.Location = New System.Drawing.Point(152, 100)
        Me.Label61.Name = "Label61"
        Me.Label61.Size = New System.Drawing.Size(84, 16)
        Me.Label61.TabIndex = 11
        Me.Label61.Text = "６　―・―・―・"
        '
        'Label62
        '
        Me.Label62.ForeColor = System.Drawing.Color.Black
        Me.Label62.Location = New System.Drawing.Point(152, 84)
        Me.Label62.Name = "Label62"
        Me.Label62.Size = New System.Drawing.Size(84, 16)
        Me.Label62.TabIndex = 10
        Me.Label62.Text = "５　-・-・-・-・-"
        '
        'Label63
        '
        Me.Label63.ForeColor = System.Drawing.Color.Black
        Me.Label63.Location = New System.Drawing.Point(152, 68)
        Me.Label63.Name = "Label63"
        Me.Label63.Size = New System.Drawing.Size(84, 16)
        Me.Label63.TabIndex = 9
        Me.Label63.Text = "４　・ ・ ・ ・ ・ ・"
        '
        'Label64
        '
        Me.Label64.ForeColor = System.Drawing.Color.Black
        Me.Label64.Location = New System.Drawing.Point(152, 52)
        Me.Label64.Name = "Label64"
        Me.Label64.Size = New System.Drawing.Size(84, 16)
        Me.Label64.TabIndex = 8
        Me.Label64.Text = "３　- - - - - -"
        '
        'Label67
        '
        Me.Label67.ForeColor = System.Drawing.Color.Black
        Me.Label67.Location = New System.Drawing.Point(152, 36)
        Me.Label67.Name = "Label67"
        Me.Label67.Size = New System.Drawing.Size(84, 16)
        Me.Label67.TabIndex = 7
        Me.Label67.Text = "２　・・・・・・・・・"
        '
        'Label70
        '
        Me.Label70.ForeColor = System.Drawing.Color.Black
        Me.Label70.Location = New System.Drawing.Point(152, 20)
        Me.Label70.Name = "Label70"
        Me.Label70.Size = New System.Drawing.Size(84, 16)
        Me.Label70.TabIndex = 6
        Me.Label70.Text = "１　―――――"
        '
        'Label72
        '
        Me.Label72.ForeColor = System.Drawing.Color.Black
        Me.Label72.Location = New System.Drawing.Point(242, 68)
        Me.Label72.Name = "Label72"
        Me.Label72.Size = New System.Drawing.Size(75, 16)
        Me.Label72.TabIndex = 17
        Me.Label72.Text = "鎖線（粗）"
        '
        'Label73
        '
        Me.Label73.ForeColor = System.Drawing.Color.Black
        Me.Label73.Location = New System.Drawing.Point(242, 52)
        Me.Label73.Name = "Label73"
        Me.Label73.Size = New System.Drawing.Size(75, 16)
        Me.Label73.TabIndex = 16
        Me.Label73.Text = "点　線"
        '
        'Label74
        '
        Me.Label74.ForeColor = System.Drawing.Color.Black
        Me.Label74.Location = New System.Drawing.Point(242, 36)
        Me.Label74.Name = "Label74"
        Me.Label74.Size = New System.Drawing.Size(75, 16)
        Me.Label74.TabIndex = 15
        Me.Label74.Text = "鎖線（密）"
        '
        'Label75
        '
        Me.Label75.ForeColor = System.Drawing.Color.Black
        Me.Label75.Location = New System.Drawing.Point(242, 20)
        Me.Label75.Name = "Label75"
        Me.Label75.Size = New System.Drawing.Size(75, 16)
        Me.Label75.TabIndex = 14
        Me.Label75.Text = "実　線"
        '
        'Label76
        '
        Me.Label76.ForeColor = System.Drawing.Color.Black
        Me.Label76.Location = New System.Drawing.Point(242, 100)
        Me.Label76.Name = "Label76"
        Me.Label76.Size = New System.Drawing.Size(75, 16)
        Me.Label76.TabIndex = 19
        Me.Label76.Text = "１点鎖線（粗）"
        '
        'Label77
        '
        Me.Label77.ForeColor = System.Drawing.Color.Black
        Me.Label77.Location = New System.Drawing.Point(242, 116)
        Me.Label77.Name = "Label77"
        Me.Label77.Size = New System.Drawing.Size(75, 16)
        Me.Label77.TabIndex = 20
        Me.Label77.Text = "２点鎖線（密）"
        '
        'Label78
        '
        Me.Label78.ForeColor = System.Drawing.Color.Black
        Me.Label78.Location = New System.Drawing.Point(242, 132)
        Me.Label78.Name = "Label78"
        Me.Label78.Size = New System.Drawing.Size(75, 16)
        Me.Label78.TabIndex = 21
        Me.Label78.Text = "２点鎖線（粗）"
        '
        'Label79
        '
        Me.Label79.ForeColor = System.Drawing.Color.Black
        Me.Label79.Location = New System.Drawing.Point(242, 84)
        Me.Label79.Name = "Label79"
        Me.Label79.Size = New System.Drawing.Size(75, 16)
        Me.Label79.TabIndex = 18
        Me.Label79.Text = "１点鎖線（密）"
        '
        'Label80
        '
        Me.Label80.BackColor = System.Drawing.Color.DarkKhaki
        Me.Label80.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label80.ForeColor = System.Drawing.Color.Black
        Me.Label80.Location = New System.Drawing.Point(12, 75)
        Me.Label80.Name = "Label80"
        Me.Label80.Size = New System.Drawing.Size(48, 16)
        Me.Label80.TabIndex = 3
        Me.Label80.Text = "　　４"
        '
        'Label174
        '
        Me.Label174.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label174.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label174.ForeColor = System.Drawing.Color.Black
        Me.Label174.Location = New System.Drawing.Point(12, 92)
        Me.Label174.Name = "Label174"
        Me.Label174.Size = New System.Drawing.Size(48, 16)
        Me.Label174.TabIndex = 4
        Me.Label174.Text = "　　５"
        '
        'Label175
        '
        Me.Label175.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label175.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label175.ForeColor = System.Drawing.Color.Black
        Me.Label175.Location = New System.Drawing.Point(12, 109)
        Me.Label175.Name = "Label175"
        Me.Label175.Size = New System.Drawing.Size(48, 16)
        Me.Label175.TabIndex = 5
        Me.Label175.Text = "　　６"
        '
        'Label176
        '
        Me.Label176.BackColor = System.Drawing.Color.Blue
        Me.Label176.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label176.ForeColor = System.Drawing.Color.White
        Me.Label176.Location = New System.Drawing.Point(12, 24)
        Me.Label176.Name = "Label176"
        Me.Label176.Size = New System.Drawing.Size(48, 16)
        Me.Label176.TabIndex = 0
        Me.Label176.Text = "　　１"
        '
        'Label177
        '
        Me.Label177.BackColor = System.Drawing.Color.Black
        Me.Label177.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label177.ForeColor = System.Drawing.Color.White
        Me.Label177.Location = New System.Drawing.Point(12, 41)
        Me.Label177.Name = "Label177"
        Me.Label177.Size = New System.Drawing.Size(48, 16)
        Me.Label177.TabIndex = 1
        Me.Label177.Text = "　　２"
        '
        'Label178
        '
        Me.Label178.BackColor = System.Drawing.Color.Lime
        Me.Label178.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label178.ForeColor = System.Drawing.Color.Black
        Me.Label178.Location = New System.Drawing.Point(12, 58)
        Me.Label178.Name = "Label178"
        Me.Label178.Size = New System.Drawing.Size(48, 16)
        Me.Label178.TabIndex = 2
        Me.Label178.Text = "　　３"
        '
        'GroupBox39
        '
        Me.GroupBox39.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.GroupBox39.Controls.Add(Me.ComboBoxH9)
        Me.GroupBox39.Controls.Add(Me.ComboBoxH13)
        Me.GroupBox39.Controls.Add(Me.ComboBoxH12)
        Me.GroupBox39.Controls.Add(Me.ComboBoxH11)
        Me.GroupBox39.Controls.Add(Me.ComboBoxH10)
        Me.GroupBox39.Controls.Add(Me.NUpDownH9)
        Me.GroupBox39.Controls.Add(Me.NUpDownH10)
        Me.GroupBox39.Controls.Add(Me.NUpDownH7)
        Me.GroupBox39.Controls.Add(Me.NUpDownH8)
        Me.GroupBox39.Controls.Add(Me.NUpDownH5)
        Me.GroupBox39.Controls.Add(Me.NUpDownH6)
        Me.GroupBox39.Controls.Add(Me.NUpDownH3)
        Me.GroupBox39.Controls.Add(Me.NUpDownH4)
        Me.GroupBox39.Controls.Add(Me.Label15)
        Me.GroupBox39.Controls.Add(Me.Label16)
        Me.GroupBox39.Controls.Add(Me.Label17)
        Me.GroupBox39.Controls.Add(Me.Label18)
        Me.GroupBox39.Controls.Add(Me.Label19)
        Me.GroupBox39.Controls.Add(Me.Label20)
        Me.GroupBox39.Controls.Add(Me.NUpDownH1)
        Me.GroupBox39.Controls.Add(Me.NUpDownH2)
        Me.GroupBox39.ForeColor = System.Drawing.Color.Blue
        Me.GroupBox39.Location = New System.Drawing.Point(96, 173)
        Me.GroupBox39.Name = "GroupBox39"
        Me.GroupBox39.Size = New System.Drawing.Size(248, 144)
        Me.GroupBox39.TabIndex = 30
        Me.GroupBox39.TabStop = False
        Me.GroupBox39.Text = "文字色・文字寸法の設定(mm)"
        '
        'ComboBoxH9
        '
        Me.ComboBoxH9.ForeColor = System.Drawing.Color.Black
        Me.ComboBoxH9.ItemHeight = 12
        Me.ComboBoxH9.Items.AddRange(New Object() {"1", "2", "3", "4", "5", "6"})
        Me.ComboBoxH9.Location = New System.Drawing.Point(96, 32)
        Me.ComboBoxH9.Name = "ComboBoxH9"
        Me.ComboBoxH9.Size = New System.Drawing.Size(40, 20)
        Me.ComboBoxH9.TabIndex = 51
        Me.ComboBoxH9.Text = "2"
        '
        'ComboBoxH13
        '
        Me.ComboBoxH13.ForeColor = System.Drawing.Color.Black
        Me.ComboBoxH13.ItemHeight = 12
        Me.ComboBoxH13.Items.AddRange(New Object() {"1", "2", "3", "4", "5", "6"})
        Me.ComboBoxH13.Location = New System.Drawing.Point(96, 112)
        Me.ComboBoxH13.Name = "ComboBoxH13"
        Me.ComboBoxH13.Size = New System.Drawing.Size(40, 20)
        Me.ComboBoxH13.TabIndex = 50
        Me.ComboBoxH13.Text = "2"
        '
        'ComboBoxH12
        '
        Me.ComboBoxH12.ForeColor = System.Drawing.Color.Black
        Me.ComboBoxH12.ItemHeight = 12
        Me.ComboBoxH12.Items.AddRange(New Object() {"1", "2", "3", "4", "5", "6"})
        Me.ComboBoxH12.Location = New System.Drawing.Point(96, 92)
        Me.ComboBoxH12.Name = "ComboBoxH12"
        Me.ComboBoxH12.Size = New System.Drawing.Size(40, 20)
        Me.ComboBoxH12.TabIndex = 49
        Me.ComboBoxH12.Text = "2"
        '
        'ComboBoxH11
        '
        Me.ComboBoxH11.ForeColor = System.Drawing.Color.Black
        Me.ComboBoxH11.ItemHeight = 12
        Me.ComboBoxH11.Items.AddRange(New Object() {"1", "2", "3", "4", "5", "6"})
        Me.ComboBoxH11.Location = New System.Drawing.Point(96, 72)
        Me.ComboBoxH11.Name = "ComboBoxH11"
        Me.ComboBoxH11.Size = New System.Drawing.Size(40, 20)
        Me.ComboBoxH11.TabIndex = 48
        Me.ComboBoxH11.Text = "2"
        '
        'ComboBoxH10
        '
        Me.ComboBoxH10.ForeColor = System.Drawing.Color.Black
        Me.ComboBoxH10.ItemHeight = 12
        Me.ComboBoxH10.Items.AddRange(New Object() {"1", "2", "3", "4", "5", "6"})
        Me.ComboBoxH10.Location = New System.Drawing.Point(96, 52)
        Me.ComboBoxH10.Name = "ComboBoxH10"
        Me.ComboBoxH10.Size = New System.Drawing.Size(40, 20)
        Me.ComboBoxH10.TabIndex = 47
        Me.ComboBoxH10.Text = "2"
        '
        'NUpDownH9
        '
        Me.NUpDownH9.DecimalPlaces = 1
        Me.NUpDownH9.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.NUpDownH9.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NUpDownH9.Location = New System.Drawing.Point(138, 112)
        Me.NUpDownH9.Maximum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.NUpDownH9.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NUpDownH9.Name = "NUpDownH9"
        Me.NUpDownH9.Size = New System.Drawing.Size(48, 20)
        Me.NUpDownH9.TabIndex = 42
        Me.NUpDownH9.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NUpDownH9.Value = New Decimal(New Integer() {40, 0, 0, 65536})
        '
        'NUpDownH10
        '
        Me.NUpDownH10.DecimalPlaces = 1
        Me.NUpDownH10.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.NUpDownH10.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NUpDownH10.Location = New System.Drawing.Point(186, 112)
        Me.NUpDownH10.Maximum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.NUpDownH10.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NUpDownH10.Name = "NUpDownH10"
        Me.NUpDownH10.Size = New System.Drawing.Size(48, 20)
        Me.NUpDownH10.TabIndex = 43
        Me.NUpDownH10.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NUpDownH10.Value = New Decimal(New Integer() {40, 0, 0, 65536})
        '
        'NUpDownH7
        '
        Me.NUpDownH7.DecimalPlaces = 1
        Me.NUpDownH7.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.NUpDownH7.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NUpDownH7.Location = New System.Drawing.Point(138, 92)
        Me.NUpDownH7.Maximum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.NUpDownH7.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NUpDownH7.Name = "NUpDownH7"
        Me.NUpDownH7.Size = New System.Drawing.Size(48, 20)
        Me.NUpDownH7.TabIndex = 40
        Me.NUpDownH7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NUpDownH7.Value = New Decimal(New Integer() {80, 0, 0, 65536})
        '
        'NUpDownH8
        '
        Me.NUpDownH8.DecimalPlaces = 1
        Me.NUpDownH8.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.NUpDownH8.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NUpDownH8.Location = New System.Drawing.Point(186, 92)
        Me.NUpDownH8.Maximum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.NUpDownH8.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NUpDownH8.Name = "NUpDownH8"
        Me.NUpDownH8.Size = New System.Drawing.Size(48, 20)
        Me.NUpDownH8.TabIndex = 41
        Me.NUpDownH8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NUpDownH8.Value = New Decimal(New Integer() {80, 0, 0, 65536})
        '
        'NUpDownH5
        '
        Me.NUpDownH5.DecimalPlaces = 1
        Me.NUpDownH5.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.NUpDownH5.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NUpDownH5.Location = New System.Drawing.Point(138, 72)
        Me.NUpDownH5.Maximum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.NUpDownH5.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NUpDownH5.Name = "NUpDownH5"
        Me.NUpDownH5.Size = New System.Drawing.Size(48, 20)
        Me.NUpDownH5.TabIndex = 38
        Me.NUpDownH5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NUpDownH5.Value = New Decimal(New Integer() {35, 0, 0, 65536})
        '
        'NUpDownH6
        '
        Me.NUpDownH6.DecimalPlaces = 1
        Me.NUpDownH6.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.NUpDownH6.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NUpDownH6.Location = New System.Drawing.Point(186, 72)
        Me.NUpDownH6.Maximum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.NUpDownH6.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NUpDownH6.Name = "NUpDownH6"
        Me.NUpDownH6.Size = New System.Drawing.Size(48, 20)
        Me.NUpDownH6.TabIndex = 39
        Me.NUpDownH6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NUpDownH6.Value = New Decimal(New Integer() {35, 0, 0, 65536})
        '
        'NUpDownH3
        '
        Me.NUpDownH3.DecimalPlaces = 1
        Me.NUpDownH3.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.NUpDownH3.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NUpDownH3.Location = New System.Drawing.Point(138, 52)
        Me.NUpDownH3.Maximum = New Decimal(New Integer() {15, 0, 0, 0})
        Me.NUpDownH3.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NUpDownH3.Name = "NUpDownH3"
        Me.NUpDownH3.Size = New System.Drawing.Size(48, 20)
        Me.NUpDownH3.TabIndex = 36
        Me.NUpDownH3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NUpDownH3.Value = New Decimal(New Integer() {30, 0, 0, 65536})
        '
        'NUpDownH4
        '
        Me.NUpDownH4.DecimalPlaces = 1
        Me.NUpDownH4.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.NUpDownH4.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NUpDownH4.Location = New System.Drawing.Point(186, 52)
        Me.NUpDownH4.Maximum = New Decimal(New Integer() {15, 0, 0, 0})
        Me.NUpDownH4.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NUpDownH4.Name = "NUpDownH4"
        Me.NUpDownH4.Size = New System.Drawing.Size(48, 20)
        Me.NUpDownH4.TabIndex = 37
        Me.NUpDownH4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NUpDownH4.Value = New Decimal(New Integer() {30, 0, 0, 65536})
        '
        'Label15
        '
        Me.Label15.ForeColor = System.Drawing.Color.Black
        Me.Label15.Location = New System.Drawing.Point(98, 18)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(136, 14)
        Me.Label15.TabIndex = 34
        Me.Label15.Text = "文字色　文字高　文字幅"
        '
        'Label16
        '
        Me.Label16.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label16.Location = New System.Drawing.Point(10, 114)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(82, 16)
        Me.Label16.TabIndex = 27
        Me.Label16.Text = "表題文字"
        '
        'Label17
        '
        Me.Label17.ForeColor = System.Drawing.Color.Black
        Me.Label17.Location = New System.Drawing.Point(8, 54)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(86, 14)
        Me.Label17.TabIndex = 23
        Me.Label17.Text = "数量表文字"
        '
        'Label18
        '
        Me.Label18.ForeColor = System.Drawing.Color.Black
        Me.Label18.Location = New System.Drawing.Point(8, 34)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(84, 14)
        Me.Label18.TabIndex = 22
        Me.Label18.Text = "展開図文字"
        '
        'Label19
        '
        Me.Label19.ForeColor = System.Drawing.Color.Black
        Me.Label19.Location = New System.Drawing.Point(8, 74)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(84, 14)
        Me.Label19.TabIndex = 3
        Me.Label19.Text = "数量表タイトル文字"
        '
        'Label20
        '
        Me.Label20.ForeColor = System.Drawing.Color.Black
        Me.Label20.Location = New System.Drawing.Point(10, 94)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(84, 14)
        Me.Label20.TabIndex = 1
        Me.Label20.Text = "タイトル文字"
        '
        'NUpDownH1
        '
        Me.NUpDownH1.DecimalPlaces = 1
        Me.NUpDownH1.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.NUpDownH1.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NUpDownH1.Location = New System.Drawing.Point(138, 32)
        Me.NUpDownH1.Maximum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.NUpDownH1.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NUpDownH1.Name = "NUpDownH1"
        Me.NUpDownH1.Size = New System.Drawing.Size(48, 20)
        Me.NUpDownH1.TabIndex = 14
        Me.NUpDownH1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NUpDownH1.Value = New Decimal(New Integer() {30, 0, 0, 65536})
        '
        'NUpDownH2
        '
        Me.NUpDownH2.DecimalPlaces = 1
        Me.NUpDownH2.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.NUpDownH2.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NUpDownH2.Location = New System.Drawing.Point(186, 32)
        Me.NUpDownH2.Maximum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.NUpDownH2.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NUpDownH2.Name = "NUpDownH2"
        Me.NUpDownH2.Size = New System.Drawing.Size(48, 20)
        Me.NUpDownH2.TabIndex = 15
        Me.NUpDownH2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NUpDownH2.Value = New Decimal(New Integer() {30, 0, 0, 65536})
        '
        'btn標準設定HO1
        '
        Me.btn標準設定HO1.Location = New System.Drawing.Point(424, 248)
        Me.btn標準設定HO1.Name = "btn標準設定HO1"
        Me.btn標準設定HO1.Size = New System.Drawing.Size(104, 24)
        Me.btn標準設定HO1.TabIndex = 28
        Me.btn標準設定HO1.Text = "標準設定に戻す"
        '
        'GroupBox74
        '
        Me.GroupBox74.Controls.Add(Me.Label147)
        Me.GroupBox74.Controls.Add(Me.ComboBoxH8)
        Me.GroupBox74.Controls.Add(Me.ComboBoxH7)
        Me.GroupBox74.Controls.Add(Me.Label143)
        Me.GroupBox74.Controls.Add(Me.Label144)
        Me.GroupBox74.Controls.Add(Me.ComboBoxH6)
        Me.GroupBox74.Controls.Add(Me.ComboBoxH5)
        Me.GroupBox74.Controls.Add(Me.ComboBoxH4)
        Me.GroupBox74.Controls.Add(Me.ComboBoxH3)
        Me.GroupBox74.Controls.Add(Me.ComboBoxH2)
        Me.GroupBox74.Controls.Add(Me.ComboBoxH1)
        Me.GroupBox74.Controls.Add(Me.Label145)
        Me.GroupBox74.Controls.Add(Me.Label146)
        Me.GroupBox74.ForeColor = System.Drawing.Color.Blue
        Me.GroupBox74.Location = New System.Drawing.Point(21, 9)
        Me.GroupBox74.Name = "GroupBox74"
        Me.GroupBox74.Size = New System.Drawing.Size(184, 135)
        Me.GroupBox74.TabIndex = 26
        Me.GroupBox74.TabStop = False
        Me.GroupBox74.Text = "線の詳細設定"
        '
        'Label147
        '
        Me.Label147.ForeColor = System.Drawing.Color.Black
        Me.Label147.Location = New System.Drawing.Point(8, 108)
        Me.Label147.Name = "Label147"
        Me.Label147.Size = New System.Drawing.Size(56, 16)
        Me.Label147.TabIndex = 13
        Me.Label147.Text = "図面枠線"
        '
        'ComboBoxH8
        '
        Me.ComboBoxH8.ForeColor = System.Drawing.Color.Black
        Me.ComboBoxH8.ItemHeight = 12
        Me.ComboBoxH8.Items.AddRange(New Object() {"1", "2", "3", "4", "5", "6", "7", "8"})
        Me.ComboBoxH8.Location = New System.Drawing.Point(120, 104)
        Me.ComboBoxH8.Name = "ComboBoxH8"
        Me.ComboBoxH8.Size = New System.Drawing.Size(44, 20)
        Me.ComboBoxH8.TabIndex = 12
        Me.ComboBoxH8.Text = "1"
        '
        'ComboBoxH7
        '
        Me.ComboBoxH7.ForeColor = System.Drawing.Color.Black
        Me.ComboBoxH7.ItemHeight = 12
        Me.ComboBoxH7.Items.AddRange(New Object() {"1", "2", "3", "4", "5", "6"})
        Me.ComboBoxH7.Location = New System.Drawing.Point(68, 104)
        Me.ComboBoxH7.Name = "ComboBoxH7"
        Me.ComboBoxH7.Size = New System.Drawing.Size(44, 20)
        Me.ComboBoxH7.TabIndex = 11
        Me.ComboBoxH7.Text = "3"
        '
        'Label143
        '
        Me.Label143.ForeColor = System.Drawing.Color.Black
        Me.Label143.Location = New System.Drawing.Point(8, 84)
        Me.Label143.Name = "Label143"
        Me.Label143.Size = New System.Drawing.Size(56, 16)
        Me.Label143.TabIndex = 10
        Me.Label143.Text = "数量表線"
        '
        'Label144
        '
        Me.Label144.ForeColor = System.Drawing.Color.Black
        Me.Label144.Location = New System.Drawing.Point(8, 60)
        Me.Label144.Name = "Label144"
        Me.Label144.Size = New System.Drawing.Size(56, 16)
        Me.Label144.TabIndex = 9
        Me.Label144.Text = "記号線"
        '
        'ComboBoxH6
        '
        Me.ComboBoxH6.ForeColor = System.Drawing.Color.Black
        Me.ComboBoxH6.ItemHeight = 12
        Me.ComboBoxH6.Items.AddRange(New Object() {"1", "2", "3", "4", "5", "6", "7", "8"})
        Me.ComboBoxH6.Location = New System.Drawing.Point(120, 80)
        Me.ComboBoxH6.Name = "ComboBoxH6"
        Me.ComboBoxH6.Size = New System.Drawing.Size(44, 20)
        Me.ComboBoxH6.TabIndex = 8
        Me.ComboBoxH6.Text = "1"
        '
        'ComboBoxH5
        '
        Me.ComboBoxH5.ForeColor = System.Drawing.Color.Black
        Me.ComboBoxH5.ItemHeight = 12
        Me.ComboBoxH5.Items.AddRange(New Object() {"1", "2", "3", "4", "5", "6"})
        Me.ComboBoxH5.Location = New System.Drawing.Point(68, 80)
        Me.ComboBoxH5.Name = "ComboBoxH5"
        Me.ComboBoxH5.Size = New System.Drawing.Size(44, 20)
        Me.ComboBoxH5.TabIndex = 7
        Me.ComboBoxH5.Text = "2"
        '
        'ComboBoxH4
        '
        Me.ComboBoxH4.ForeColor = System.Drawing.Color.Black
        Me.ComboBoxH4.ItemHeight = 12
        Me.ComboBoxH4.Items.AddRange(New Object() {"1", "2", "3", "4", "5", "6", "7", "8"})
        Me.ComboBoxH4.Location = New System.Drawing.Point(120, 56)
        Me.ComboBoxH4.Name = "ComboBoxH4"
        Me.ComboBoxH4.Size = New System.Drawing.Size(44, 20)
        Me.ComboBoxH4.TabIndex = 6
        Me.ComboBoxH4.Text = "1"
        '
        'ComboBoxH3
        '
        Me.ComboBoxH3.ForeColor = System.Drawing.Color.Black
        Me.ComboBoxH3.ItemHeight = 12
        Me.ComboBoxH3.Items.AddRange(New Object() {"1", "2", "3", "4", "5", "6"})
        Me.ComboBoxH3.Location = New System.Drawing.Point(68, 56)
        Me.ComboBoxH3.Name = "ComboBoxH3"
        Me.ComboBoxH3.Size = New System.Drawing.Size(44, 20)
        Me.ComboBoxH3.TabIndex = 5
        Me.ComboBoxH3.Text = "2"
        '
        'ComboBoxH2
        '
        Me.ComboBoxH2.ForeColor = System.Drawing.Color.Black
        Me.ComboBoxH2.ItemHeight = 12
        Me.ComboBoxH2.Items.AddRange(New Object() {"1", "2", "3", "4", "5", "6", "7", "8"})
        Me.ComboBoxH2.Location = New System.Drawing.Point(120, 32)
        Me.ComboBoxH2.Name = "ComboBoxH2"
        Me.ComboBoxH2.Size = New System.Drawing.Size(44, 20)
        Me.ComboBoxH2.TabIndex = 4
        Me.ComboBoxH2.Text = "1"
        '
        'ComboBoxH1
        '
        Me.ComboBoxH1.ForeColor = System.Drawing.Color.Black
        Me.ComboBoxH1.ItemHeight = 12
        Me.ComboBoxH1.Items.AddRange(New Object() {"1", "2", "3", "4", "5", "6"})
        Me.ComboBoxH1.Location = New System.Drawing.Point(68, 32)
        Me.ComboBoxH1.Name = "ComboBoxH1"
        Me.ComboBoxH1.Size = New System.Drawing.Size(44, 20)
        Me.ComboBoxH1.TabIndex = 3
        Me.ComboBoxH1.Text = "2"
        '
        'Label145
        '
        Me.Label145.ForeColor = System.Drawing.Color.Black
        Me.Label145.Location = New System.Drawing.Point(56, 16)
        Me.Label145.Name = "Label145"
        Me.Label145.Size = New System.Drawing.Size(116, 16)
        Me.Label145.TabIndex = 1
        Me.Label145.Text = "ﾍﾟﾝ（線太さ）  線　種"
        '
        'Label146
        '
        Me.Label146.ForeColor = System.Drawing.Color.Black
        Me.Label146.Location = New System.Drawing.Point(8, 36)
        Me.Label146.Name = "Label146"
        Me.Label146.Size = New System.Drawing.Size(56, 16)
        Me.Label146.TabIndex = 0
        Me.Label146.Text = "展開図線"
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.GroupBox30)
        Me.TabPage1.Controls.Add(Me.GroupBox4)
        Me.TabPage1.Controls.Add(Me.btn標準設定HO２)
        Me.TabPage1.Controls.Add(Me.GroupBox3)
        Me.TabPage1.Location = New System.Drawing.Point(4, 22)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Size = New System.Drawing.Size(606, 326)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "（平積）HO_CAD"
        Me.TabPage1.Visible = False
        '
        'GroupBox30
        '
        Me.GroupBox30.BackColor = System.Drawing.Color.White
        Me.GroupBox30.Controls.Add(Me.Label21)
        Me.GroupBox30.Controls.Add(Me.Label22)
        Me.GroupBox30.Controls.Add(Me.Label23)
        Me.GroupBox30.Controls.Add(Me.Label24)
        Me.GroupBox30.Controls.Add(Me.Label59)
        Me.GroupBox30.Controls.Add(Me.Label25)
        Me.GroupBox30.Controls.Add(Me.Label26)
        Me.GroupBox30.Controls.Add(Me.Label27)
        Me.GroupBox30.Controls.Add(Me.Label28)
        Me.GroupBox30.Controls.Add(Me.Label32)
        Me.GroupBox30.Controls.Add(Me.Label33)
        Me.GroupBox30.Controls.Add(Me.Label34)
        Me.GroupBox30.Controls.Add(Me.Label57)
        Me.GroupBox30.Controls.Add(Me.Label58)
        Me.GroupBox30.Controls.Add(Me.Label83)
        Me.GroupBox30.Controls.Add(Me.Label119)
        Me.GroupBox30.Controls.Add(Me.Label121)
        Me.GroupBox30.Controls.Add(Me.Label122)
        Me.GroupBox30.Controls.Add(Me.Label124)
        Me.GroupBox30.Controls.Add(Me.Label138)
        Me.GroupBox30.Controls.Add(Me.Label139)
        Me.GroupBox30.Controls.Add(Me.Label140)
        Me.GroupBox30.Controls.Add(Me.Label179)
        Me.GroupBox30.Controls.Add(Me.Label180)
        Me.GroupBox30.Controls.Add(Me.Label181)
        Me.GroupBox30.Controls.Add(Me.Label182)
        Me.GroupBox30.Controls.Add(Me.Label183)
        Me.GroupBox30.Controls.Add(Me.Label184)
        Me.GroupBox30.ForeColor = System.Drawing.Color.Blue
        Me.GroupBox30.Location = New System.Drawing.Point(234, 13)
        Me.GroupBox30.Name = "GroupBox30"
        Me.GroupBox30.Size = New System.Drawing.Size(331, 152)
        Me.GroupBox30.TabIndex = 32
        Me.GroupBox30.TabStop = False
        Me.GroupBox30.Text = "ペン色と線の太さ(標準)        　  線　　　種　"
        '
        'Label21
        '
        Me.Label21.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label21.ForeColor = System.Drawing.Color.Black
        Me.Label21.Location = New System.Drawing.Point(66, 75)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(49, 16)
        Me.Label21.TabIndex = 25
        Me.Label21.Text = "0.35mm"
        '
        'Label22
        '
        Me.Label22.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label22.ForeColor = System.Drawing.Color.Black
        Me.Label22.Location = New System.Drawing.Point(66, 58)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(49, 16)
        Me.Label22.TabIndex = 24
        Me.Label22.Text = "0.25mm"
        '
        'Label23
        '
        Me.Label23.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label23.ForeColor = System.Drawing.Color.Black
        Me.Label23.Location = New System.Drawing.Point(66, 41)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(49, 16)
        Me.Label23.TabIndex = 23
        Me.Label23.Text = "0.18mm"
        '
        'Label24
        '
        Me.Label24.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label24.ForeColor = System.Drawing.Color.Black
        Me.Label24.Location = New System.Drawing.Point(66, 24)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(49, 16)
        Me.Label24.TabIndex = 22
        Me.Label24.Text = "0.13mm"
        '
        'Label59
        '
        Me.Label59.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label59.ForeColor = System.Drawing.Color.Black
        Me.Label59.Location = New System.Drawing.Point(66, 109)
        Me.Label59.Name = "Label59"
        Me.Label59.Size = New System.Drawing.Size(49, 16)
        Me.Label59.TabIndex = 27
        Me.Label59.Text = "0.18mm"
        '
        'Label25
        '
        Me.Label25.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label25.ForeColor = System.Drawing.Color.Black
        Me.Label25.Location = New System.Drawing.Point(66, 92)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(49, 16)
        Me.Label25.TabIndex = 26
        Me.Label25.Text = "0.50mm"
        '
        'Label26
        '
        Me.Label26.ForeColor = System.Drawing.Color.Black
        Me.Label26.Location = New System.Drawing.Point(152, 132)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(84, 16)
        Me.Label26.TabIndex = 13
        Me.Label26.Text = "８　―・・―・・―"
        '
        'Label27
        '
        Me.Label27.ForeColor = System.Drawing.Color.Black
    End Sub

End Class
