Partial Class frmヘロン詳細設定
    Inherits System.Windows.Forms.Form

    '注意: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()

        Me.GroupBox26.Text = "GroupBox26"
        '
        'GroupBox22
        '
        Me.GroupBox22.BackColor = System.Drawing.Color.Black
        Me.GroupBox22.Location = New System.Drawing.Point(152, 120)
        Me.GroupBox22.Name = "GroupBox22"
        Me.GroupBox22.Size = New System.Drawing.Size(1, 30)
        Me.GroupBox22.TabIndex = 14
        Me.GroupBox22.TabStop = False
        Me.GroupBox22.Text = "GroupBox22"
        '
        'GroupBox11
        '
        Me.GroupBox11.BackColor = System.Drawing.Color.Black
        Me.GroupBox11.ForeColor = System.Drawing.Color.Transparent
        Me.GroupBox11.Location = New System.Drawing.Point(8, 8)
        Me.GroupBox11.Name = "GroupBox11"
        Me.GroupBox11.Size = New System.Drawing.Size(2, 148)
        Me.GroupBox11.TabIndex = 3
        Me.GroupBox11.TabStop = False
        Me.GroupBox11.Text = "GroupBox11"
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.CheckH7)
        Me.GroupBox5.Controls.Add(Me.CheckH6)
        Me.GroupBox5.Controls.Add(Me.CheckH3)
        Me.GroupBox5.Controls.Add(Me.CheckH2)
        Me.GroupBox5.Controls.Add(Me.CheckH1)
        Me.GroupBox5.ForeColor = System.Drawing.Color.Blue
        Me.GroupBox5.Location = New System.Drawing.Point(3, 12)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(159, 136)
        Me.GroupBox5.TabIndex = 0
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "作図詳細（線・文字）"
        '
        'CheckH7
        '
        Me.CheckH7.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CheckH7.ForeColor = System.Drawing.Color.Green
        Me.CheckH7.Location = New System.Drawing.Point(12, 104)
        Me.CheckH7.Name = "CheckH7"
        Me.CheckH7.Size = New System.Drawing.Size(142, 16)
        Me.CheckH7.TabIndex = 12
        Me.CheckH7.Text = "ヘロン計算書（S欄）"
        '
        'CheckH6
        '
        Me.CheckH6.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CheckH6.ForeColor = System.Drawing.Color.Black
        Me.CheckH6.Location = New System.Drawing.Point(12, 82)
        Me.CheckH6.Name = "CheckH6"
        Me.CheckH6.Size = New System.Drawing.Size(132, 16)
        Me.CheckH6.TabIndex = 11
        Me.CheckH6.Text = "記号の○囲み"
        '
        'CheckH3
        '
        Me.CheckH3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CheckH3.ForeColor = System.Drawing.Color.Black
        Me.CheckH3.Location = New System.Drawing.Point(12, 60)
        Me.CheckH3.Name = "CheckH3"
        Me.CheckH3.Size = New System.Drawing.Size(132, 16)
        Me.CheckH3.TabIndex = 7
        Me.CheckH3.Text = "図面タイトル　文字"
        '
        'CheckH2
        '
        Me.CheckH2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CheckH2.ForeColor = System.Drawing.Color.Black
        Me.CheckH2.Location = New System.Drawing.Point(12, 40)
        Me.CheckH2.Name = "CheckH2"
        Me.CheckH2.Size = New System.Drawing.Size(132, 16)
        Me.CheckH2.TabIndex = 6
        Me.CheckH2.Text = "図面表題（線・文字）"
        '
        'CheckH1
        '
        Me.CheckH1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CheckH1.ForeColor = System.Drawing.Color.Black
        Me.CheckH1.Location = New System.Drawing.Point(12, 20)
        Me.CheckH1.Name = "CheckH1"
        Me.CheckH1.Size = New System.Drawing.Size(132, 16)
        Me.CheckH1.TabIndex = 5
        Me.CheckH1.Text = "図面枠線"
        '
        'GroupBox31
        '
        Me.GroupBox31.BackColor = System.Drawing.Color.Gray
        Me.GroupBox31.Controls.Add(Me.CheckH5)
        Me.GroupBox31.ForeColor = System.Drawing.Color.White
        Me.GroupBox31.Location = New System.Drawing.Point(32, 248)
        Me.GroupBox31.Name = "GroupBox31"
        Me.GroupBox31.Size = New System.Drawing.Size(100, 40)
        Me.GroupBox31.TabIndex = 50
        Me.GroupBox31.TabStop = False
        Me.GroupBox31.Text = "グリッド表示"
        '
        'CheckH5
        '
        Me.CheckH5.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CheckH5.Location = New System.Drawing.Point(12, 16)
        Me.CheckH5.Name = "CheckH5"
        Me.CheckH5.Size = New System.Drawing.Size(84, 20)
        Me.CheckH5.TabIndex = 0
        Me.CheckH5.Text = "グリッド有り"
        '
        'TabPage4
        '
        Me.TabPage4.Controls.Add(Me.GroupBox8)
        Me.TabPage4.Controls.Add(Me.GroupBox65)
        Me.TabPage4.Controls.Add(Me.GroupBox70)
        Me.TabPage4.Controls.Add(Me.GroupBox69)
        Me.TabPage4.Controls.Add(Me.GroupBox67)
        Me.TabPage4.Controls.Add(Me.btnM標準設定)
        Me.TabPage4.Controls.Add(Me.Panel2)
        Me.TabPage4.Controls.Add(Me.GroupBox64)
        Me.TabPage4.Location = New System.Drawing.Point(4, 22)
        Me.TabPage4.Name = "TabPage4"
        Me.TabPage4.Size = New System.Drawing.Size(606, 326)
        Me.TabPage4.TabIndex = 3
        Me.TabPage4.Text = "平積作図設定"
        '
        'GroupBox8
        '
        Me.GroupBox8.BackColor = System.Drawing.Color.White
        Me.GroupBox8.Controls.Add(Me.Label45)
        Me.GroupBox8.Controls.Add(Me.Label152)
        Me.GroupBox8.Controls.Add(Me.Label153)
        Me.GroupBox8.Controls.Add(Me.Label154)
        Me.GroupBox8.Controls.Add(Me.Label155)
        Me.GroupBox8.Controls.Add(Me.Label156)
        Me.GroupBox8.Controls.Add(Me.Label157)
        Me.GroupBox8.Controls.Add(Me.Label158)
        Me.GroupBox8.Controls.Add(Me.Label159)
        Me.GroupBox8.Controls.Add(Me.Label160)
        Me.GroupBox8.Controls.Add(Me.Label161)
        Me.GroupBox8.Controls.Add(Me.Label162)
        Me.GroupBox8.ForeColor = System.Drawing.Color.Blue
        Me.GroupBox8.Location = New System.Drawing.Point(502, 54)
        Me.GroupBox8.Name = "GroupBox8"
        Me.GroupBox8.Size = New System.Drawing.Size(84, 226)
        Me.GroupBox8.TabIndex = 57
        Me.GroupBox8.TabStop = False
        Me.GroupBox8.Text = "背景色番号　"
        '
        'Label45
        '
        Me.Label45.BackColor = System.Drawing.Color.Azure
        Me.Label45.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label45.ForeColor = System.Drawing.Color.Black
        Me.Label45.Location = New System.Drawing.Point(20, 99)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(48, 16)
        Me.Label45.TabIndex = 53
        Me.Label45.Text = "　　６"
        '
        'Label152
        '
        Me.Label152.BackColor = System.Drawing.Color.Gainsboro
        Me.Label152.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label152.ForeColor = System.Drawing.Color.Black
        Me.Label152.Location = New System.Drawing.Point(20, 48)
        Me.Label152.Name = "Label152"
        Me.Label152.Size = New System.Drawing.Size(48, 16)
        Me.Label152.TabIndex = 3
        Me.Label152.Text = "　　３"
        '
        'Label153
        '
        Me.Label153.BackColor = System.Drawing.Color.Silver
        Me.Label153.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label153.ForeColor = System.Drawing.Color.White
        Me.Label153.Location = New System.Drawing.Point(20, 31)
        Me.Label153.Name = "Label153"
        Me.Label153.Size = New System.Drawing.Size(48, 16)
        Me.Label153.TabIndex = 2
        Me.Label153.Text = "　　２"
        '
        'Label154
        '
        Me.Label154.BackColor = System.Drawing.Color.LemonChiffon
        Me.Label154.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label154.ForeColor = System.Drawing.Color.Black
        Me.Label154.Location = New System.Drawing.Point(20, 184)
        Me.Label154.Name = "Label154"
        Me.Label154.Size = New System.Drawing.Size(48, 16)
        Me.Label154.TabIndex = 52
        Me.Label154.Text = "　１１"
        '
        'Label155
        '
        Me.Label155.BackColor = System.Drawing.Color.SkyBlue
        Me.Label155.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label155.ForeColor = System.Drawing.Color.White
        Me.Label155.Location = New System.Drawing.Point(20, 65)
        Me.Label155.Name = "Label155"
        Me.Label155.Size = New System.Drawing.Size(48, 16)
        Me.Label155.TabIndex = 22
        Me.Label155.Text = "　　４"
        '
        'Label156
        '
        Me.Label156.BackColor = System.Drawing.Color.LightCyan
        Me.Label156.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label156.ForeColor = System.Drawing.Color.Black
        Me.Label156.Location = New System.Drawing.Point(20, 82)
        Me.Label156.Name = "Label156"
        Me.Label156.Size = New System.Drawing.Size(48, 16)
        Me.Label156.TabIndex = 50
        Me.Label156.Text = "　　５"
        '
        'Label157
        '
        Me.Label157.BackColor = System.Drawing.Color.Green
        Me.Label157.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label157.ForeColor = System.Drawing.Color.White
        Me.Label157.Location = New System.Drawing.Point(20, 116)
        Me.Label157.Name = "Label157"
        Me.Label157.Size = New System.Drawing.Size(48, 16)
        Me.Label157.TabIndex = 23
        Me.Label157.Text = "　　７"
        '
        'Label158
        '
        Me.Label158.BackColor = System.Drawing.Color.LightGreen
        Me.Label158.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label158.ForeColor = System.Drawing.Color.Black
        Me.Label158.Location = New System.Drawing.Point(20, 133)
        Me.Label158.Name = "Label158"
        Me.Label158.Size = New System.Drawing.Size(48, 16)
        Me.Label158.TabIndex = 24
        Me.Label158.Text = "　　８"
        '
        'Label159
        '
        Me.Label159.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.Label159.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label159.ForeColor = System.Drawing.Color.Black
        Me.Label159.Location = New System.Drawing.Point(20, 167)
        Me.Label159.Name = "Label159"
        Me.Label159.Size = New System.Drawing.Size(48, 16)
        Me.Label159.TabIndex = 49
        Me.Label159.Text = "　１０"
        '
        'Label160
        '
        Me.Label160.BackColor = System.Drawing.Color.RosyBrown
        Me.Label160.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label160.ForeColor = System.Drawing.Color.White
        Me.Label160.Location = New System.Drawing.Point(20, 150)
        Me.Label160.Name = "Label160"
        Me.Label160.Size = New System.Drawing.Size(48, 16)
        Me.Label160.TabIndex = 48
        Me.Label160.Text = "　　９"
        '
        'Label161
        '
        Me.Label161.BackColor = System.Drawing.Color.Thistle
        Me.Label161.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label161.ForeColor = System.Drawing.Color.Black
        Me.Label161.Location = New System.Drawing.Point(20, 201)
        Me.Label161.Name = "Label161"
        Me.Label161.Size = New System.Drawing.Size(48, 16)
        Me.Label161.TabIndex = 51
        Me.Label161.Text = "　１２"
        '
        'Label162
        '
        Me.Label162.BackColor = System.Drawing.Color.White
        Me.Label162.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label162.ForeColor = System.Drawing.Color.Black
        Me.Label162.Location = New System.Drawing.Point(20, 14)
        Me.Label162.Name = "Label162"
        Me.Label162.Size = New System.Drawing.Size(48, 16)
        Me.Label162.TabIndex = 0
        Me.Label162.Text = "    １"
        '
        'GroupBox65
        '
        Me.GroupBox65.BackColor = System.Drawing.Color.White
        Me.GroupBox65.Controls.Add(Me.Label163)
        Me.GroupBox65.Controls.Add(Me.Label164)
        Me.GroupBox65.Controls.Add(Me.Label165)
        Me.GroupBox65.Controls.Add(Me.Label166)
        Me.GroupBox65.Controls.Add(Me.Label167)
        Me.GroupBox65.Controls.Add(Me.Label168)
        Me.GroupBox65.Controls.Add(Me.Label169)
        Me.GroupBox65.Controls.Add(Me.Label170)
        Me.GroupBox65.Controls.Add(Me.Label171)
        Me.GroupBox65.Controls.Add(Me.Label172)
        Me.GroupBox65.Controls.Add(Me.Label173)
        Me.GroupBox65.ForeColor = System.Drawing.Color.Blue
        Me.GroupBox65.Location = New System.Drawing.Point(422, 12)
        Me.GroupBox65.Name = "GroupBox65"
        Me.GroupBox65.Size = New System.Drawing.Size(72, 212)
        Me.GroupBox65.TabIndex = 56
        Me.GroupBox65.TabStop = False
        Me.GroupBox65.Text = "色 番 号　"
        '
        'Label163
        '
        Me.Label163.BackColor = System.Drawing.Color.White
        Me.Label163.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label163.ForeColor = System.Drawing.Color.Black
        Me.Label163.Location = New System.Drawing.Point(12, 190)
        Me.Label163.Name = "Label163"
        Me.Label163.Size = New System.Drawing.Size(48, 16)
        Me.Label163.TabIndex = 30
        Me.Label163.Text = "  １１"
        '
        'Label164
        '
        Me.Label164.BackColor = System.Drawing.Color.DarkGray
        Me.Label164.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label164.ForeColor = System.Drawing.Color.White
        Me.Label164.Location = New System.Drawing.Point(12, 139)
        Me.Label164.Name = "Label164"
        Me.Label164.Size = New System.Drawing.Size(48, 16)
        Me.Label164.TabIndex = 29
        Me.Label164.Text = "　　８"
        '
        'Label165
        '
        Me.Label165.BackColor = System.Drawing.Color.Aqua
        Me.Label165.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label165.ForeColor = System.Drawing.Color.Black
        Me.Label165.Location = New System.Drawing.Point(12, 173)
        Me.Label165.Name = "Label165"
        Me.Label165.Size = New System.Drawing.Size(48, 16)
        Me.Label165.TabIndex = 24
        Me.Label165.Text = "　１０"
        '
        'Label166
        '
        Me.Label166.BackColor = System.Drawing.Color.Gold
        Me.Label166.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label166.ForeColor = System.Drawing.Color.Black
        Me.Label166.Location = New System.Drawing.Point(12, 156)
        Me.Label166.Name = "Label166"
        Me.Label166.Size = New System.Drawing.Size(48, 16)
        Me.Label166.TabIndex = 23
        Me.Label166.Text = "　　９"
        '
        'Label167
        '
        Me.Label167.BackColor = System.Drawing.Color.DarkViolet
        Me.Label167.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label167.ForeColor = System.Drawing.Color.White
        Me.Label167.Location = New System.Drawing.Point(12, 122)
        Me.Label167.Name = "Label167"
        Me.Label167.Size = New System.Drawing.Size(48, 16)
        Me.Label167.TabIndex = 22
        Me.Label167.Text = "　　７"
        '
        'Label168
        '
        Me.Label168.BackColor = System.Drawing.Color.Yellow
        Me.Label168.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label168.ForeColor = System.Drawing.Color.Black
        Me.Label168.Location = New System.Drawing.Point(12, 71)
        Me.Label168.Name = "Label168"
        Me.Label168.Size = New System.Drawing.Size(48, 16)
        Me.Label168.TabIndex = 3
        Me.Label168.Text = "　　４"
        '
        'Label169
        '
        Me.Label169.BackColor = System.Drawing.Color.Green
        Me.Label169.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label169.ForeColor = System.Drawing.Color.White
        Me.Label169.Location = New System.Drawing.Point(12, 88)
        Me.Label169.Name = "Label169"
        Me.Label169.Size = New System.Drawing.Size(48, 16)
        Me.Label169.TabIndex = 4
        Me.Label169.Text = "　　５"
        '
        'Label170
        '
        Me.Label170.BackColor = System.Drawing.Color.Brown
        Me.Label170.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label170.ForeColor = System.Drawing.Color.White
        Me.Label170.Location = New System.Drawing.Point(12, 105)
        Me.Label170.Name = "Label170"
        Me.Label170.Size = New System.Drawing.Size(48, 16)
        Me.Label170.TabIndex = 5
        Me.Label170.Text = "　　６"
        '
        'Label171
        '
        Me.Label171.BackColor = System.Drawing.Color.Black
        Me.Label171.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label171.ForeColor = System.Drawing.Color.White
        Me.Label171.Location = New System.Drawing.Point(12, 20)
        Me.Label171.Name = "Label171"
        Me.Label171.Size = New System.Drawing.Size(48, 16)
        Me.Label171.TabIndex = 0
        Me.Label171.Text = "　　１"
        '
        'Label172
        '
        Me.Label172.BackColor = System.Drawing.Color.Red
        Me.Label172.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label172.ForeColor = System.Drawing.Color.White
        Me.Label172.Location = New System.Drawing.Point(12, 37)
        Me.Label172.Name = "Label172"
        Me.Label172.Size = New System.Drawing.Size(48, 16)
        Me.Label172.TabIndex = 1
        Me.Label172.Text = "　　２"
        '
        'Label173
        '
        Me.Label173.BackColor = System.Drawing.Color.Blue
        Me.Label173.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label173.ForeColor = System.Drawing.Color.White
        Me.Label173.Location = New System.Drawing.Point(12, 54)
        Me.Label173.Name = "Label173"
        Me.Label173.Size = New System.Drawing.Size(48, 16)
        Me.Label173.TabIndex = 2
        Me.Label173.Text = "　　３"
        '
        'GroupBox70
        '
        Me.GroupBox70.BackColor = System.Drawing.Color.Gray
        Me.GroupBox70.Controls.Add(Me.CheckM9)
        Me.GroupBox70.ForeColor = System.Drawing.Color.White
        Me.GroupBox70.Location = New System.Drawing.Point(32, 248)
        Me.GroupBox70.Name = "GroupBox70"
        Me.GroupBox70.Size = New System.Drawing.Size(100, 40)
        Me.GroupBox70.TabIndex = 51
        Me.GroupBox70.TabStop = False
        Me.GroupBox70.Text = "グリッド表示"
        '
        'CheckM9
        '
        Me.CheckM9.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CheckM9.Location = New System.Drawing.Point(12, 16)
        Me.CheckM9.Name = "CheckM9"
        Me.CheckM9.Size = New System.Drawing.Size(84, 20)
        Me.CheckM9.TabIndex = 0
        Me.CheckM9.Text = "グリッド有り"
        '
        'GroupBox69
        '
        Me.GroupBox69.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.GroupBox69.Controls.Add(Me.ComboM4)
        Me.GroupBox69.Controls.Add(Me.Label118)
        Me.GroupBox69.ForeColor = System.Drawing.Color.Red
        Me.GroupBox69.Location = New System.Drawing.Point(502, 12)
        Me.GroupBox69.Name = "GroupBox69"
        Me.GroupBox69.Size = New System.Drawing.Size(96, 40)
        Me.GroupBox69.TabIndex = 48
        Me.GroupBox69.TabStop = False
        Me.GroupBox69.Text = "背景色"
        '
        'ComboM4
        '
        Me.ComboM4.Items.AddRange(New Object() {"1", "2", "3", "4", "5", "6", "7", "8", "9", "10", "11", "12"})
        Me.ComboM4.Location = New System.Drawing.Point(48, 12)
        Me.ComboM4.MaxDropDownItems = 20
        Me.ComboM4.Name = "ComboM4"
        Me.ComboM4.Size = New System.Drawing.Size(40, 20)
        Me.ComboM4.TabIndex = 33
        Me.ComboM4.Text = "1"
        '
        'Label118
        '
        Me.Label118.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label118.ForeColor = System.Drawing.Color.Black
        Me.Label118.Location = New System.Drawing.Point(4, 16)
        Me.Label118.Name = "Label118"
        Me.Label118.Size = New System.Drawing.Size(48, 16)
        Me.Label118.TabIndex = 34
        Me.Label118.Text = "背景色"
        '
        'GroupBox67
        '
        Me.GroupBox67.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.GroupBox67.Controls.Add(Me.ComboM1)
        Me.GroupBox67.Controls.Add(Me.ComboM2)
        Me.GroupBox67.Controls.Add(Me.Label103)
        Me.GroupBox67.Controls.Add(Me.Label104)
        Me.GroupBox67.Controls.Add(Me.ComboM3)
        Me.GroupBox67.Controls.Add(Me.Label105)
        Me.GroupBox67.ForeColor = System.Drawing.Color.White
        Me.GroupBox67.Location = New System.Drawing.Point(298, 12)
        Me.GroupBox67.Name = "GroupBox67"
        Me.GroupBox67.Size = New System.Drawing.Size(118, 84)
        Me.GroupBox67.TabIndex = 44
        Me.GroupBox67.TabStop = False
        Me.GroupBox67.Text = "線　色 "
        '
        'ComboM1
        '
        Me.ComboM1.Items.AddRange(New Object() {"1", "2", "3", "4", "5", "6", "7", "8", "9", "10", "11"})
        Me.ComboM1.Location = New System.Drawing.Point(72, 20)
        Me.ComboM1.MaxDropDownItems = 20
        Me.ComboM1.Name = "ComboM1"
        Me.ComboM1.Size = New System.Drawing.Size(36, 20)
        Me.ComboM1.TabIndex = 45
        Me.ComboM1.Text = "1"
        '
        'ComboM2
        '
        Me.ComboM2.Items.AddRange(New Object() {"1", "2", "3", "4", "5", "6", "7", "8", "9", "10", "11"})
        Me.ComboM2.Location = New System.Drawing.Point(72, 40)
        Me.ComboM2.MaxDropDownItems = 20
        Me.ComboM2.Name = "ComboM2"
        Me.ComboM2.Size = New System.Drawing.Size(36, 20)
        Me.ComboM2.TabIndex = 44
        Me.ComboM2.Text = "1"
        '
        'Label103
        '
        Me.Label103.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label103.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label103.Location = New System.Drawing.Point(2, 42)
        Me.Label103.Name = "Label103"
        Me.Label103.Size = New System.Drawing.Size(66, 14)
        Me.Label103.TabIndex = 42
        Me.Label103.Text = "数量表線色"
        '
        'Label104
        '
        Me.Label104.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label104.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label104.Location = New System.Drawing.Point(4, 24)
        Me.Label104.Name = "Label104"
        Me.Label104.Size = New System.Drawing.Size(66, 14)
        Me.Label104.TabIndex = 36
        Me.Label104.Text = "展開図線色"
        '
        'ComboM3
        '
        Me.ComboM3.Items.AddRange(New Object() {"1", "2", "3", "4", "5", "6", "7", "8", "9", "10", "11"})
        Me.ComboM3.Location = New System.Drawing.Point(72, 58)
        Me.ComboM3.MaxDropDownItems = 20
        Me.ComboM3.Name = "ComboM3"
        Me.ComboM3.Size = New System.Drawing.Size(36, 20)
        Me.ComboM3.TabIndex = 46
        Me.ComboM3.Text = "5"
        '
        'Label105
        '
        Me.Label105.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label105.ForeColor = System.Drawing.Color.Black
        Me.Label105.Location = New System.Drawing.Point(4, 62)
        Me.Label105.Name = "Label105"
        Me.Label105.Size = New System.Drawing.Size(66, 16)
        Me.Label105.TabIndex = 37
        Me.Label105.Text = "図面枠線色"
        '
        'btnM標準設定
        '
        Me.btnM標準設定.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnM標準設定.Location = New System.Drawing.Point(436, 284)
        Me.btnM標準設定.Name = "btnM標準設定"
        Me.btnM標準設定.Size = New System.Drawing.Size(104, 28)
        Me.btnM標準設定.TabIndex = 37
        Me.btnM標準設定.Text = "標準設定に戻す"
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.White
        Me.Panel2.Controls.Add(Me.Label81)
        Me.Panel2.Controls.Add(Me.Label84)
        Me.Panel2.Controls.Add(Me.Label85)
        Me.Panel2.Controls.Add(Me.Label86)
        Me.Panel2.Controls.Add(Me.Label87)
        Me.Panel2.Controls.Add(Me.Label88)
        Me.Panel2.Controls.Add(Me.Label89)
        Me.Panel2.Controls.Add(Me.Label90)
        Me.Panel2.Controls.Add(Me.GroupBox38)
        Me.Panel2.Controls.Add(Me.GroupBox37)
        Me.Panel2.Controls.Add(Me.GroupBox36)
        Me.Panel2.Controls.Add(Me.Label91)
        Me.Panel2.Controls.Add(Me.GroupBox32)
        Me.Panel2.Controls.Add(Me.GroupBox33)
        Me.Panel2.Controls.Add(Me.GroupBox34)
        Me.Panel2.Controls.Add(Me.GroupBox35)
        Me.Panel2.Controls.Add(Me.GroupBox41)
        Me.Panel2.Controls.Add(Me.GroupBox42)
        Me.Panel2.Controls.Add(Me.GroupBox43)
        Me.Panel2.Controls.Add(Me.GroupBox44)
        Me.Panel2.Controls.Add(Me.GroupBox45)
        Me.Panel2.Controls.Add(Me.GroupBox46)
        Me.Panel2.Controls.Add(Me.GroupBox47)
        Me.Panel2.Controls.Add(Me.GroupBox48)
        Me.Panel2.Controls.Add(Me.GroupBox49)
        Me.Panel2.Controls.Add(Me.GroupBox50)
        Me.Panel2.Controls.Add(Me.GroupBox51)
        Me.Panel2.Controls.Add(Me.GroupBox52)
        Me.Panel2.Controls.Add(Me.GroupBox53)
        Me.Panel2.Controls.Add(Me.GroupBox54)
        Me.Panel2.Controls.Add(Me.GroupBox55)
        Me.Panel2.Controls.Add(Me.GroupBox56)
        Me.Panel2.Controls.Add(Me.GroupBox57)
        Me.Panel2.Controls.Add(Me.GroupBox58)
        Me.Panel2.Controls.Add(Me.GroupBox59)
        Me.Panel2.Controls.Add(Me.GroupBox60)
        Me.Panel2.Controls.Add(Me.GroupBox61)
        Me.Panel2.Controls.Add(Me.GroupBox62)
        Me.Panel2.Controls.Add(Me.GroupBox63)
        Me.Panel2.ForeColor = System.Drawing.Color.Transparent
        Me.Panel2.Location = New System.Drawing.Point(168, 116)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(248, 164)
        Me.Panel2.TabIndex = 35
        '
        'Label81
        '
        Me.Label81.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label81.ForeColor = System.Drawing.Color.Red
        Me.Label81.Location = New System.Drawing.Point(120, 60)
        Me.Label81.Name = "Label81"
        Me.Label81.Size = New System.Drawing.Size(24, 8)
        Me.Label81.TabIndex = 39
        Me.Label81.Text = "20.1"
        '
        'Label84
        '
        Me.Label84.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label84.ForeColor = System.Drawing.Color.Black
        Me.Label84.Location = New System.Drawing.Point(120, 72)
        Me.Label84.Name = "Label84"
        Me.Label84.Size = New System.Drawing.Size(28, 8)
        Me.Label84.TabIndex = 38
        Me.Label84.Text = "20.0"
        '
        'Label85
        '
        Me.Label85.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label85.ForeColor = System.Drawing.Color.Red
        Me.Label85.Location = New System.Drawing.Point(100, 60)
        Me.Label85.Name = "Label85"
        Me.Label85.Size = New System.Drawing.Size(12, 20)
        Me.Label85.TabIndex = 37
        Me.Label85.Text = "9.2"
        '
        'Label86
        '
        Me.Label86.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label86.ForeColor = System.Drawing.Color.Red
        Me.Label86.Location = New System.Drawing.Point(64, 72)
        Me.Label86.Name = "Label86"
        Me.Label86.Size = New System.Drawing.Size(12, 20)
        Me.Label86.TabIndex = 36
        Me.Label86.Text = "4.6"
        '
        'Label87
        '
        Me.Label87.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label87.ForeColor = System.Drawing.Color.Red
        Me.Label87.Location = New System.Drawing.Point(64, 48)
        Me.Label87.Name = "Label87"
        Me.Label87.Size = New System.Drawing.Size(12, 20)
        Me.Label87.TabIndex = 35
        Me.Label87.Text = "5.1"
        '
        'Label88
        '
        Me.Label88.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label88.ForeColor = System.Drawing.Color.Black
        Me.Label88.Location = New System.Drawing.Point(88, 60)
        Me.Label88.Name = "Label88"
        Me.Label88.Size = New System.Drawing.Size(12, 20)
        Me.Label88.TabIndex = 34
        Me.Label88.Text = "9.0"
        '
        'Label89
        '
        Me.Label89.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label89.ForeColor = System.Drawing.Color.Black
        Me.Label89.Location = New System.Drawing.Point(56, 72)
        Me.Label89.Name = "Label89"
        Me.Label89.Size = New System.Drawing.Size(12, 20)
        Me.Label89.TabIndex = 33
        Me.Label89.Text = "4.5"
        '
        'Label90
        '
        Me.Label90.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label90.ForeColor = System.Drawing.Color.Black
        Me.Label90.Location = New System.Drawing.Point(56, 48)
        Me.Label90.Name = "Label90"
        Me.Label90.Size = New System.Drawing.Size(12, 20)
        Me.Label90.TabIndex = 32
        Me.Label90.Text = "5.0"
        '
        'GroupBox38
        '
        Me.GroupBox38.BackColor = System.Drawing.Color.Black
        Me.GroupBox38.Location = New System.Drawing.Point(24, 92)
        Me.GroupBox38.Name = "GroupBox38"
        Me.GroupBox38.Size = New System.Drawing.Size(196, 1)
        Me.GroupBox38.TabIndex = 31
        Me.GroupBox38.TabStop = False
        Me.GroupBox38.Text = "GroupBox38"
        '
        'GroupBox37
        '
        Me.GroupBox37.BackColor = System.Drawing.Color.Black
        Me.GroupBox37.Location = New System.Drawing.Point(24, 68)
        Me.GroupBox37.Name = "GroupBox37"
        Me.GroupBox37.Size = New System.Drawing.Size(196, 1)
        Me.GroupBox37.TabIndex = 30
        Me.GroupBox37.TabStop = False
        Me.GroupBox37.Text = "GroupBox37"
        '
        'GroupBox36
        '
        Me.GroupBox36.BackColor = System.Drawing.Color.Black
        Me.GroupBox36.Location = New System.Drawing.Point(24, 44)
        Me.GroupBox36.Name = "GroupBox36"
        Me.GroupBox36.Size = New System.Drawing.Size(196, 1)
        Me.GroupBox36.TabIndex = 29
        Me.GroupBox36.TabStop = False
        Me.GroupBox36.Text = "GroupBox36"
        '
        'Label91
        '
        Me.Label91.ForeColor = System.Drawing.Color.Black
        Me.Label91.Location = New System.Drawing.Point(88, 16)
        Me.Label91.Name = "Label91"
        Me.Label91.Size = New System.Drawing.Size(60, 16)
        Me.Label91.TabIndex = 28
        Me.Label91.Text = "展　開　図"
        '
        'GroupBox32
        '
        Me.GroupBox32.BackColor = System.Drawing.Color.Black
        Me.GroupBox32.Location = New System.Drawing.Point(24, 140)
        Me.GroupBox32.Name = "GroupBox32"
        Me.GroupBox32.Size = New System.Drawing.Size(128, 1)
        Me.GroupBox32.TabIndex = 19
        Me.GroupBox32.TabStop = False
        Me.GroupBox32.Text = "GroupBox27"
        '
        'GroupBox33
        '
        Me.GroupBox33.BackColor = System.Drawing.Color.Black
        Me.GroupBox33.Location = New System.Drawing.Point(148, 44)
        Me.GroupBox33.Name = "GroupBox33"
        Me.GroupBox33.Size = New System.Drawing.Size(1, 50)
        Me.GroupBox33.TabIndex = 25
        Me.GroupBox33.TabStop = False
        Me.GroupBox33.Text = "GroupBox33"
        '
        'GroupBox34
        '
        Me.GroupBox34.BackColor = System.Drawing.Color.Black
        Me.GroupBox34.Location = New System.Drawing.Point(200, 144)
        Me.GroupBox34.Name = "GroupBox34"
        Me.GroupBox34.Size = New System.Drawing.Size(36, 1)
        Me.GroupBox34.TabIndex = 10
        Me.GroupBox34.TabStop = False
        Me.GroupBox34.Text = "GroupBox18"
        '
        'GroupBox35
        '
        Me.GroupBox35.BackColor = System.Drawing.Color.Black
        Me.GroupBox35.Location = New System.Drawing.Point(24, 148)
        Me.GroupBox35.Name = "GroupBox35"
        Me.GroupBox35.Size = New System.Drawing.Size(128, 1)
        Me.GroupBox35.TabIndex = 12
        Me.GroupBox35.TabStop = False
        Me.GroupBox35.Text = "GroupBox20"
        '
        'GroupBox41
        '
        Me.GroupBox41.BackColor = System.Drawing.Color.Black
        Me.GroupBox41.Location = New System.Drawing.Point(200, 128)
        Me.GroupBox41.Name = "GroupBox41"
        Me.GroupBox41.Size = New System.Drawing.Size(2, 24)
        Me.GroupBox41.TabIndex = 5
        Me.GroupBox41.TabStop = False
        Me.GroupBox41.Text = "GroupBox13"
        '
        'GroupBox42
        '
        Me.GroupBox42.BackColor = System.Drawing.Color.Black
        Me.GroupBox42.Location = New System.Drawing.Point(24, 44)
        Me.GroupBox42.Name = "GroupBox42"
        Me.GroupBox42.Size = New System.Drawing.Size(1, 50)
        Me.GroupBox42.TabIndex = 21
        Me.GroupBox42.TabStop = False
        Me.GroupBox42.Text = "GroupBox29"
        '
        'GroupBox43
        '
        Me.GroupBox43.BackColor = System.Drawing.Color.Black
        Me.GroupBox43.Location = New System.Drawing.Point(24, 120)
        Me.GroupBox43.Name = "GroupBox43"
        Me.GroupBox43.Size = New System.Drawing.Size(1, 30)
        Me.GroupBox43.TabIndex = 13
        Me.GroupBox43.TabStop = False
        Me.GroupBox43.Text = "GroupBox21"
        '
        'GroupBox44
        '
        Me.GroupBox44.BackColor = System.Drawing.Color.Black
        Me.GroupBox44.Location = New System.Drawing.Point(220, 44)
        Me.GroupBox44.Name = "GroupBox44"
        Me.GroupBox44.Size = New System.Drawing.Size(1, 50)
        Me.GroupBox44.TabIndex = 27
        Me.GroupBox44.TabStop = False
        Me.GroupBox44.Text = "GroupBox35"
        '
        'GroupBox45
        '
        Me.GroupBox45.BackColor = System.Drawing.Color.Black
        Me.GroupBox45.Location = New System.Drawing.Point(120, 120)
        Me.GroupBox45.Name = "GroupBox45"
        Me.GroupBox45.Size = New System.Drawing.Size(1, 30)
        Me.GroupBox45.TabIndex = 17
        Me.GroupBox45.TabStop = False
        Me.GroupBox45.Text = "GroupBox25"
        '
        'GroupBox46
        '
        Me.GroupBox46.BackColor = System.Drawing.Color.Black
        Me.GroupBox46.Location = New System.Drawing.Point(180, 44)
        Me.GroupBox46.Name = "GroupBox46"
        Me.GroupBox46.Size = New System.Drawing.Size(1, 50)
        Me.GroupBox46.TabIndex = 26
        Me.GroupBox46.TabStop = False
        Me.GroupBox46.Text = "GroupBox34"
        '
        'GroupBox47
        '
        Me.GroupBox47.BackColor = System.Drawing.Color.Black
        Me.GroupBox47.Location = New System.Drawing.Point(200, 136)
        Me.GroupBox47.Name = "GroupBox47"
        Me.GroupBox47.Size = New System.Drawing.Size(36, 1)
        Me.GroupBox47.TabIndex = 9
        Me.GroupBox47.TabStop = False
        Me.GroupBox47.Text = "GroupBox17"
        '
        'GroupBox48
        '
        Me.GroupBox48.BackColor = System.Drawing.Color.Black
        Me.GroupBox48.Location = New System.Drawing.Point(52, 44)
        Me.GroupBox48.Name = "GroupBox48"
        Me.GroupBox48.Size = New System.Drawing.Size(1, 50)
        Me.GroupBox48.TabIndex = 22
        Me.GroupBox48.TabStop = False
        Me.GroupBox48.Text = "GroupBox30"
        '
        'GroupBox49
        '
        Me.GroupBox49.BackColor = System.Drawing.Color.Black
        Me.GroupBox49.ForeColor = System.Drawing.Color.Transparent
        Me.GroupBox49.Location = New System.Drawing.Point(240, 8)
        Me.GroupBox49.Name = "GroupBox49"
        Me.GroupBox49.Size = New System.Drawing.Size(2, 148)
        Me.GroupBox49.TabIndex = 4
        Me.GroupBox49.TabStop = False
        Me.GroupBox49.Text = "GroupBox12"
        '
        'GroupBox50
        '
        Me.GroupBox50.BackColor = System.Drawing.Color.Black
        Me.GroupBox50.Location = New System.Drawing.Point(56, 120)
        Me.GroupBox50.Name = "GroupBox50"
        Me.GroupBox50.Size = New System.Drawing.Size(1, 30)
        Me.GroupBox50.TabIndex = 15
        Me.GroupBox50.TabStop = False
        Me.GroupBox50.Text = "GroupBox23"
        '
        'GroupBox51
        '
        Me.GroupBox51.BackColor = System.Drawing.Color.Black
        Me.GroupBox51.ForeColor = System.Drawing.Color.Transparent
        Me.GroupBox51.Location = New System.Drawing.Point(8, 156)
        Me.GroupBox51.Name = "GroupBox51"
        Me.GroupBox51.Size = New System.Drawing.Size(234, 2)
        Me.GroupBox51.TabIndex = 2
        Me.GroupBox51.TabStop = False
        Me.GroupBox51.Text = "GroupBox10"
        '
        'GroupBox52
        '
        Me.GroupBox52.BackColor = System.Drawing.Color.Black
        Me.GroupBox52.Location = New System.Drawing.Point(84, 44)
        Me.GroupBox52.Name = "GroupBox52"
        Me.GroupBox52.Size = New System.Drawing.Size(1, 50)
        Me.GroupBox52.TabIndex = 23
        Me.GroupBox52.TabStop = False
        Me.GroupBox52.Text = "GroupBox31"
        '
        'GroupBox53
        '
        Me.GroupBox53.BackColor = System.Drawing.Color.Black
        Me.GroupBox53.Location = New System.Drawing.Point(236, 128)
        Me.GroupBox53.Name = "GroupBox53"
        Me.GroupBox53.Size = New System.Drawing.Size(2, 24)
        Me.GroupBox53.TabIndex = 6
        Me.GroupBox53.TabStop = False
        Me.GroupBox53.Text = "GroupBox14"
        '
        'GroupBox54
        '
        Me.GroupBox54.BackColor = System.Drawing.Color.Black
        Me.GroupBox54.Location = New System.Drawing.Point(88, 120)
        Me.GroupBox54.Name = "GroupBox54"
        Me.GroupBox54.Size = New System.Drawing.Size(1, 30)
        Me.GroupBox54.TabIndex = 16
        Me.GroupBox54.TabStop = False
        Me.GroupBox54.Text = "GroupBox24"
        '
        'GroupBox55
        '
        Me.GroupBox55.BackColor = System.Drawing.Color.Black
        Me.GroupBox55.ForeColor = System.Drawing.Color.Transparent
        Me.GroupBox55.Location = New System.Drawing.Point(8, 8)
        Me.GroupBox55.Name = "GroupBox55"
        Me.GroupBox55.Size = New System.Drawing.Size(232, 2)
        Me.GroupBox55.TabIndex = 1
        Me.GroupBox55.TabStop = False
        Me.GroupBox55.Text = "GroupBox9"
        '
        'GroupBox56
        '
        Me.GroupBox56.BackColor = System.Drawing.Color.Black
        Me.GroupBox56.Location = New System.Drawing.Point(24, 120)
        Me.GroupBox56.Name = "GroupBox56"
        Me.GroupBox56.Size = New System.Drawing.Size(128, 1)
        Me.GroupBox56.TabIndex = 11
        Me.GroupBox56.TabStop = False
        Me.GroupBox56.Text = "GroupBox19"
        '
        'GroupBox57
        '
        Me.GroupBox57.BackColor = System.Drawing.Color.Black
        Me.GroupBox57.Location = New System.Drawing.Point(116, 44)
        Me.GroupBox57.Name = "GroupBox57"
        Me.GroupBox57.Size = New System.Drawing.Size(1, 50)
        Me.GroupBox57.TabIndex = 24
        Me.GroupBox57.TabStop = False
        Me.GroupBox57.Text = "GroupBox32"
        '
        'GroupBox58
        '
        Me.GroupBox58.BackColor = System.Drawing.Color.Black
        Me.GroupBox58.Location = New System.Drawing.Point(200, 152)
        Me.GroupBox58.Name = "GroupBox58"
        Me.GroupBox58.Size = New System.Drawing.Size(38, 2)
        Me.GroupBox58.TabIndex = 8
        Me.GroupBox58.TabStop = False
        Me.GroupBox58.Text = "GroupBox16"
        '
        'GroupBox59
        '
        Me.GroupBox59.BackColor = System.Drawing.Color.Black
        Me.GroupBox59.Location = New System.Drawing.Point(24, 124)
        Me.GroupBox59.Name = "GroupBox59"
        Me.GroupBox59.Size = New System.Drawing.Size(128, 1)
        Me.GroupBox59.TabIndex = 20
        Me.GroupBox59.TabStop = False
        Me.GroupBox59.Text = "GroupBox28"
        '
        'GroupBox60
        '
        Me.GroupBox60.BackColor = System.Drawing.Color.Black
        Me.GroupBox60.Location = New System.Drawing.Point(200, 128)
        Me.GroupBox60.Name = "GroupBox60"
        Me.GroupBox60.Size = New System.Drawing.Size(36, 2)
        Me.GroupBox60.TabIndex = 7
        Me.GroupBox60.TabStop = False
        Me.GroupBox60.Text = "GroupBox15"
        '
        'GroupBox61
        '
        Me.GroupBox61.BackColor = System.Drawing.Color.Black
        Me.GroupBox61.Location = New System.Drawing.Point(24, 132)
        Me.GroupBox61.Name = "GroupBox61"
        Me.GroupBox61.Size = New System.Drawing.Size(128, 1)
        Me.GroupBox61.TabIndex = 18
        Me.GroupBox61.TabStop = False
        Me.GroupBox61.Text = "GroupBox26"
        '
        'GroupBox62
        '
        Me.GroupBox62.BackColor = System.Drawing.Color.Black
        Me.GroupBox62.Location = New System.Drawing.Point(152, 120)
        Me.GroupBox62.Name = "GroupBox62"
        Me.GroupBox62.Size = New System.Drawing.Size(1, 30)
        Me.GroupBox62.TabIndex = 14
        Me.GroupBox62.TabStop = False
        Me.GroupBox62.Text = "GroupBox22"
        '
        'GroupBox63
        '
        Me.GroupBox63.BackColor = System.Drawing.Color.Black
        Me.GroupBox63.ForeColor = System.Drawing.Color.Transparent
        Me.GroupBox63.Location = New System.Drawing.Point(8, 8)
        Me.GroupBox63.Name = "GroupBox63"
        Me.GroupBox63.Size = New System.Drawing.Size(2, 148)
        Me.GroupBox63.TabIndex = 3
        Me.GroupBox63.TabStop = False
        Me.GroupBox63.Text = "GroupBox11"
        '
        'GroupBox64
        '
        Me.GroupBox64.Controls.Add(Me.CheckM4)
        Me.GroupBox64.Controls.Add(Me.CheckM3)
        Me.GroupBox64.Controls.Add(Me.CheckM2)
        Me.GroupBox64.Controls.Add(Me.CheckM7)
        Me.GroupBox64.Controls.Add(Me.CheckM6)
        Me.GroupBox64.Controls.Add(Me.CheckM5)
        Me.GroupBox64.Controls.Add(Me.CheckM1)
        Me.GroupBox64.ForeColor = System.Drawing.Color.Blue
        Me.GroupBox64.Location = New System.Drawing.Point(8, 12)
        Me.GroupBox64.Name = "GroupBox64"
        Me.GroupBox64.Size = New System.Drawing.Size(152, 172)
        Me.GroupBox64.TabIndex = 33
        Me.GroupBox64.TabStop = False
        Me.GroupBox64.Text = "作図詳細（線・文字）"
        '
        'CheckM4
        '
        Me.CheckM4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CheckM4.ForeColor = System.Drawing.Color.Green
        Me.CheckM4.Location = New System.Drawing.Point(8, 84)
        Me.CheckM4.Name = "CheckM4"
        Me.CheckM4.Size = New System.Drawing.Size(132, 16)
        Me.CheckM4.TabIndex = 7
        Me.CheckM4.Text = "図面タイトル　　文字"
        '
        'CheckM3
        '
        Me.CheckM3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CheckM3.ForeColor = System.Drawing.Color.Black
        Me.CheckM3.Location = New System.Drawing.Point(8, 64)
        Me.CheckM3.Name = "CheckM3"
        Me.CheckM3.Size = New System.Drawing.Size(132, 16)
        Me.CheckM3.TabIndex = 6
        Me.CheckM3.Text = "図面表題（線・文字）"
        '
        'CheckM2
        '
        Me.CheckM2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CheckM2.ForeColor = System.Drawing.Color.Black
        Me.CheckM2.Location = New System.Drawing.Point(8, 44)
        Me.CheckM2.Name = "CheckM2"
        Me.CheckM2.Size = New System.Drawing.Size(132, 16)
        Me.CheckM2.TabIndex = 5
        Me.CheckM2.Text = "図面枠線"
        '
        'CheckM7
        '
        Me.CheckM7.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CheckM7.ForeColor = System.Drawing.Color.Green
        Me.CheckM7.Location = New System.Drawing.Point(8, 144)
        Me.CheckM7.Name = "CheckM7"
        Me.CheckM7.Size = New System.Drawing.Size(132, 16)
        Me.CheckM7.TabIndex = 3
        Me.CheckM7.Text = "全　幅　員　    文字"
        '
        'CheckM6
        '
        Me.CheckM6.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CheckM6.ForeColor = System.Drawing.Color.Green
        Me.CheckM6.Location = New System.Drawing.Point(8, 124)
        Me.CheckM6.Name = "CheckM6"
        Me.CheckM6.Size = New System.Drawing.Size(132, 16)
        Me.CheckM6.TabIndex = 2
        Me.CheckM6.Text = "幅員（左・右）   文字"
        '
        'CheckM5
        '
        Me.CheckM5.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CheckM5.ForeColor = System.Drawing.Color.Green
        Me.CheckM5.Location = New System.Drawing.Point(8, 104)
        Me.CheckM5.Name = "CheckM5"
        Me.CheckM5.Size = New System.Drawing.Size(132, 16)
        Me.CheckM5.TabIndex = 1
        Me.CheckM5.Text = "延長（単距離）  文字"
        '
        'CheckM1
        '
        Me.CheckM1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CheckM1.ForeColor = System.Drawing.Color.Black
        Me.CheckM1.Location = New System.Drawing.Point(8, 24)
        Me.CheckM1.Name = "CheckM1"
        Me.CheckM1.Size = New System.Drawing.Size(132, 16)
        Me.CheckM1.TabIndex = 0
        Me.CheckM1.Text = "中心（センター）線"
        '
        'TabPage3
        '
        Me.TabPage3.Controls.Add(Me.Label41)
        Me.TabPage3.Controls.Add(Me.GroupBox7)
        Me.TabPage3.Controls.Add(Me.GroupBox6)
        Me.TabPage3.Location = New System.Drawing.Point(4, 22)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Size = New System.Drawing.Size(606, 326)
        Me.TabPage3.TabIndex = 2
        Me.TabPage3.Text = "タイトル表題"
        Me.TabPage3.Visible = False
        '
        'Label41
        '
        Me.Label41.Location = New System.Drawing.Point(40, 288)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(346, 24)
        Me.Label41.TabIndex = 121
        Me.Label41.Text = "個々のデータ入力後は【Enter】キーで確定（カーソル移動）して下さい。　　　（【Tab】キーは不可）"
        '
        'GroupBox7
        '
        Me.GroupBox7.Controls.Add(Me.TextBox7)
        Me.GroupBox7.ForeColor = System.Drawing.Color.Blue
        Me.GroupBox7.Location = New System.Drawing.Point(64, 16)
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.Size = New System.Drawing.Size(332, 44)
        Me.GroupBox7.TabIndex = 3
        Me.GroupBox7.TabStop = False
        Me.GroupBox7.Text = "展開図タイトル"
        '
        'TextBox7
        '
        Me.TextBox7.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.TextBox7.Location = New System.Drawing.Point(8, 16)
        Me.TextBox7.Name = "TextBox7"
        Me.TextBox7.Size = New System.Drawing.Size(316, 19)
        Me.TextBox7.TabIndex = 2
        Me.TextBox7.Text = "面　積　展　開　図"
        '
        'GroupBox6
        '
        Me.GroupBox6.Controls.Add(Me.TextBox14)
        Me.GroupBox6.Controls.Add(Me.Label46)
        Me.GroupBox6.Controls.Add(Me.Label43)
        Me.GroupBox6.Controls.Add(Me.Label42)
        Me.GroupBox6.Controls.Add(Me.Label40)
        Me.GroupBox6.Controls.Add(Me.Label39)
        Me.GroupBox6.Controls.Add(Me.Label38)
        Me.GroupBox6.Controls.Add(Me.Label37)
        Me.GroupBox6.Controls.Add(Me.Label36)
        Me.GroupBox6.Controls.Add(Me.TextBox15)
        Me.GroupBox6.Controls.Add(Me.TextBox13)
        Me.GroupBox6.Controls.Add(Me.TextBox12)
        Me.GroupBox6.Controls.Add(Me.TextBox11)
        Me.GroupBox6.Controls.Add(Me.TextBox10)
        Me.GroupBox6.Controls.Add(Me.TextBox9)
        Me.GroupBox6.Controls.Add(Me.TextBox8)
        Me.GroupBox6.Controls.Add(Me.Label47)
        Me.GroupBox6.ForeColor = System.Drawing.Color.Blue
        Me.GroupBox6.Location = New System.Drawing.Point(64, 72)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(332, 200)
        Me.GroupBox6.TabIndex = 1
        Me.GroupBox6.TabStop = False
        Me.GroupBox6.Text = "図面表題"
        '
        'TextBox14
        '
        Me.TextBox14.ForeColor = System.Drawing.Color.Black
        Me.TextBox14.Location = New System.Drawing.Point(272, 144)
        Me.TextBox14.Name = "TextBox14"
        Me.TextBox14.Size = New System.Drawing.Size(40, 19)
        Me.TextBox14.TabIndex = 20
        Me.TextBox14.Text = "１"
        '
        'Label46
        '
        Me.Label46.ForeColor = System.Drawing.Color.Black
        Me.Label46.Location = New System.Drawing.Point(16, 144)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(104, 16)
        Me.Label46.TabIndex = 19
        Me.Label46.Text = "縮尺  図　示"
        '
        'Label43
        '
        Me.Label43.ForeColor = System.Drawing.Color.Black
        Me.Label43.Location = New System.Drawing.Point(16, 168)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(68, 16)
        Me.Label43.TabIndex = 16
        Me.Label43.Text = "事 務 所 名"
        '
        'Label42
        '
        Me.Label42.ForeColor = System.Drawing.Color.Black
        Me.Label42.Location = New System.Drawing.Point(144, 144)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(56, 16)
        Me.Label42.TabIndex = 15
    End Sub

End Class
