Partial Public Class frmヘロン詳細設定
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmヘロン詳細設定))
        '
        'Label27
        '
        Me.Label27.Location = New System.Drawing.Point(152, 116)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(84, 16)
        Me.Label27.TabIndex = 12
        Me.Label27.Text = "７　-・・-・・-・・"
        '
        'Label28
        '
        Me.Label28.ForeColor = System.Drawing.Color.Black
        Me.Label28.Location = New System.Drawing.Point(152, 100)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(84, 16)
        Me.Label28.TabIndex = 11
        Me.Label28.Text = "６　―・―・―・"
        '
        'Label32
        '
        Me.Label32.ForeColor = System.Drawing.Color.Black
        Me.Label32.Location = New System.Drawing.Point(152, 84)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(84, 16)
        Me.Label32.TabIndex = 10
        Me.Label32.Text = "５　-・-・-・-・-"
        '
        'Label33
        '
        Me.Label33.ForeColor = System.Drawing.Color.Black
        Me.Label33.Location = New System.Drawing.Point(152, 68)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(84, 16)
        Me.Label33.TabIndex = 9
        Me.Label33.Text = "４　・ ・ ・ ・ ・ ・"
        '
        'Label34
        '
        Me.Label34.ForeColor = System.Drawing.Color.Black
        Me.Label34.Location = New System.Drawing.Point(152, 52)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(84, 16)
        Me.Label34.TabIndex = 8
        Me.Label34.Text = "３　- - - - - -"
        '
        'Label57
        '
        Me.Label57.ForeColor = System.Drawing.Color.Black
        Me.Label57.Location = New System.Drawing.Point(152, 36)
        Me.Label57.Name = "Label57"
        Me.Label57.Size = New System.Drawing.Size(84, 16)
        Me.Label57.TabIndex = 7
        Me.Label57.Text = "２　・・・・・・・・・"
        '
        'Label58
        '
        Me.Label58.ForeColor = System.Drawing.Color.Black
        Me.Label58.Location = New System.Drawing.Point(152, 20)
        Me.Label58.Name = "Label58"
        Me.Label58.Size = New System.Drawing.Size(84, 16)
        Me.Label58.TabIndex = 6
        Me.Label58.Text = "１　―――――"
        '
        'Label83
        '
        Me.Label83.ForeColor = System.Drawing.Color.Black
        Me.Label83.Location = New System.Drawing.Point(242, 68)
        Me.Label83.Name = "Label83"
        Me.Label83.Size = New System.Drawing.Size(75, 16)
        Me.Label83.TabIndex = 17
        Me.Label83.Text = "鎖線（粗）"
        '
        'Label119
        '
        Me.Label119.ForeColor = System.Drawing.Color.Black
        Me.Label119.Location = New System.Drawing.Point(242, 52)
        Me.Label119.Name = "Label119"
        Me.Label119.Size = New System.Drawing.Size(75, 16)
        Me.Label119.TabIndex = 16
        Me.Label119.Text = "点　線"
        '
        'Label121
        '
        Me.Label121.ForeColor = System.Drawing.Color.Black
        Me.Label121.Location = New System.Drawing.Point(242, 36)
        Me.Label121.Name = "Label121"
        Me.Label121.Size = New System.Drawing.Size(75, 16)
        Me.Label121.TabIndex = 15
        Me.Label121.Text = "鎖線（密）"
        '
        'Label122
        '
        Me.Label122.ForeColor = System.Drawing.Color.Black
        Me.Label122.Location = New System.Drawing.Point(242, 20)
        Me.Label122.Name = "Label122"
        Me.Label122.Size = New System.Drawing.Size(75, 16)
        Me.Label122.TabIndex = 14
        Me.Label122.Text = "実　線"
        '
        'Label124
        '
        Me.Label124.ForeColor = System.Drawing.Color.Black
        Me.Label124.Location = New System.Drawing.Point(242, 100)
        Me.Label124.Name = "Label124"
        Me.Label124.Size = New System.Drawing.Size(75, 16)
        Me.Label124.TabIndex = 19
        Me.Label124.Text = "１点鎖線（粗）"
        '
        'Label138
        '
        Me.Label138.ForeColor = System.Drawing.Color.Black
        Me.Label138.Location = New System.Drawing.Point(242, 116)
        Me.Label138.Name = "Label138"
        Me.Label138.Size = New System.Drawing.Size(75, 16)
        Me.Label138.TabIndex = 20
        Me.Label138.Text = "２点鎖線（密）"
        '
        'Label139
        '
        Me.Label139.ForeColor = System.Drawing.Color.Black
        Me.Label139.Location = New System.Drawing.Point(242, 132)
        Me.Label139.Name = "Label139"
        Me.Label139.Size = New System.Drawing.Size(75, 16)
        Me.Label139.TabIndex = 21
        Me.Label139.Text = "２点鎖線（粗）"
        '
        'Label140
        '
        Me.Label140.ForeColor = System.Drawing.Color.Black
        Me.Label140.Location = New System.Drawing.Point(242, 84)
        Me.Label140.Name = "Label140"
        Me.Label140.Size = New System.Drawing.Size(75, 16)
        Me.Label140.TabIndex = 18
        Me.Label140.Text = "１点鎖線（密）"
        '
        'Label179
        '
        Me.Label179.BackColor = System.Drawing.Color.DarkKhaki
        Me.Label179.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label179.ForeColor = System.Drawing.Color.Black
        Me.Label179.Location = New System.Drawing.Point(12, 75)
        Me.Label179.Name = "Label179"
        Me.Label179.Size = New System.Drawing.Size(48, 16)
        Me.Label179.TabIndex = 3
        Me.Label179.Text = "　　４"
        '
        'Label180
        '
        Me.Label180.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label180.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label180.ForeColor = System.Drawing.Color.Black
        Me.Label180.Location = New System.Drawing.Point(12, 92)
        Me.Label180.Name = "Label180"
        Me.Label180.Size = New System.Drawing.Size(48, 16)
        Me.Label180.TabIndex = 4
        Me.Label180.Text = "　　５"
        '
        'Label181
        '
        Me.Label181.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label181.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label181.ForeColor = System.Drawing.Color.Black
        Me.Label181.Location = New System.Drawing.Point(12, 109)
        Me.Label181.Name = "Label181"
        Me.Label181.Size = New System.Drawing.Size(48, 16)
        Me.Label181.TabIndex = 5
        Me.Label181.Text = "　　６"
        '
        'Label182
        '
        Me.Label182.BackColor = System.Drawing.Color.Blue
        Me.Label182.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label182.ForeColor = System.Drawing.Color.White
        Me.Label182.Location = New System.Drawing.Point(12, 24)
        Me.Label182.Name = "Label182"
        Me.Label182.Size = New System.Drawing.Size(48, 16)
        Me.Label182.TabIndex = 0
        Me.Label182.Text = "　　１"
        '
        'Label183
        '
        Me.Label183.BackColor = System.Drawing.Color.Black
        Me.Label183.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label183.ForeColor = System.Drawing.Color.White
        Me.Label183.Location = New System.Drawing.Point(12, 41)
        Me.Label183.Name = "Label183"
        Me.Label183.Size = New System.Drawing.Size(48, 16)
        Me.Label183.TabIndex = 1
        Me.Label183.Text = "　　２"
        '
        'Label184
        '
        Me.Label184.BackColor = System.Drawing.Color.Lime
        Me.Label184.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label184.ForeColor = System.Drawing.Color.Black
        Me.Label184.Location = New System.Drawing.Point(12, 58)
        Me.Label184.Name = "Label184"
        Me.Label184.Size = New System.Drawing.Size(48, 16)
        Me.Label184.TabIndex = 2
        Me.Label184.Text = "　　３"
        '
        'GroupBox4
        '
        Me.GroupBox4.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.GroupBox4.Controls.Add(Me.ComboBoxM11)
        Me.GroupBox4.Controls.Add(Me.ComboBoxM15)
        Me.GroupBox4.Controls.Add(Me.ComboBoxM14)
        Me.GroupBox4.Controls.Add(Me.ComboBoxM13)
        Me.GroupBox4.Controls.Add(Me.ComboBoxM12)
        Me.GroupBox4.Controls.Add(Me.NUpDownM9)
        Me.GroupBox4.Controls.Add(Me.NUpDownM10)
        Me.GroupBox4.Controls.Add(Me.NUpDownM7)
        Me.GroupBox4.Controls.Add(Me.NUpDownM8)
        Me.GroupBox4.Controls.Add(Me.NUpDownM5)
        Me.GroupBox4.Controls.Add(Me.NUpDownM6)
        Me.GroupBox4.Controls.Add(Me.NUpDownM3)
        Me.GroupBox4.Controls.Add(Me.NUpDownM4)
        Me.GroupBox4.Controls.Add(Me.Label5)
        Me.GroupBox4.Controls.Add(Me.Label6)
        Me.GroupBox4.Controls.Add(Me.Label148)
        Me.GroupBox4.Controls.Add(Me.Label149)
        Me.GroupBox4.Controls.Add(Me.Label150)
        Me.GroupBox4.Controls.Add(Me.Label151)
        Me.GroupBox4.Controls.Add(Me.NUpDownM1)
        Me.GroupBox4.Controls.Add(Me.NUpDownM2)
        Me.GroupBox4.ForeColor = System.Drawing.Color.Blue
        Me.GroupBox4.Location = New System.Drawing.Point(96, 173)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(248, 144)
        Me.GroupBox4.TabIndex = 31
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "文字色・文字寸法の設定(mm)"
        '
        'ComboBoxM11
        '
        Me.ComboBoxM11.ForeColor = System.Drawing.Color.Black
        Me.ComboBoxM11.ItemHeight = 12
        Me.ComboBoxM11.Items.AddRange(New Object() {"1", "2", "3", "4", "5", "6"})
        Me.ComboBoxM11.Location = New System.Drawing.Point(96, 32)
        Me.ComboBoxM11.Name = "ComboBoxM11"
        Me.ComboBoxM11.Size = New System.Drawing.Size(40, 20)
        Me.ComboBoxM11.TabIndex = 51
        Me.ComboBoxM11.Text = "2"
        '
        'ComboBoxM15
        '
        Me.ComboBoxM15.ForeColor = System.Drawing.Color.Black
        Me.ComboBoxM15.ItemHeight = 12
        Me.ComboBoxM15.Items.AddRange(New Object() {"1", "2", "3", "4", "5", "6"})
        Me.ComboBoxM15.Location = New System.Drawing.Point(96, 112)
        Me.ComboBoxM15.Name = "ComboBoxM15"
        Me.ComboBoxM15.Size = New System.Drawing.Size(40, 20)
        Me.ComboBoxM15.TabIndex = 50
        Me.ComboBoxM15.Text = "2"
        '
        'ComboBoxM14
        '
        Me.ComboBoxM14.ForeColor = System.Drawing.Color.Black
        Me.ComboBoxM14.ItemHeight = 12
        Me.ComboBoxM14.Items.AddRange(New Object() {"1", "2", "3", "4", "5", "6"})
        Me.ComboBoxM14.Location = New System.Drawing.Point(96, 92)
        Me.ComboBoxM14.Name = "ComboBoxM14"
        Me.ComboBoxM14.Size = New System.Drawing.Size(40, 20)
        Me.ComboBoxM14.TabIndex = 49
        Me.ComboBoxM14.Text = "2"
        '
        'ComboBoxM13
        '
        Me.ComboBoxM13.ForeColor = System.Drawing.Color.Black
        Me.ComboBoxM13.ItemHeight = 12
        Me.ComboBoxM13.Items.AddRange(New Object() {"1", "2", "3", "4", "5", "6"})
        Me.ComboBoxM13.Location = New System.Drawing.Point(96, 72)
        Me.ComboBoxM13.Name = "ComboBoxM13"
        Me.ComboBoxM13.Size = New System.Drawing.Size(40, 20)
        Me.ComboBoxM13.TabIndex = 48
        Me.ComboBoxM13.Text = "2"
        '
        'ComboBoxM12
        '
        Me.ComboBoxM12.ForeColor = System.Drawing.Color.Black
        Me.ComboBoxM12.ItemHeight = 12
        Me.ComboBoxM12.Items.AddRange(New Object() {"1", "2", "3", "4", "5", "6"})
        Me.ComboBoxM12.Location = New System.Drawing.Point(96, 52)
        Me.ComboBoxM12.Name = "ComboBoxM12"
        Me.ComboBoxM12.Size = New System.Drawing.Size(40, 20)
        Me.ComboBoxM12.TabIndex = 47
        Me.ComboBoxM12.Text = "2"
        '
        'NUpDownM9
        '
        Me.NUpDownM9.DecimalPlaces = 1
        Me.NUpDownM9.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.NUpDownM9.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NUpDownM9.Location = New System.Drawing.Point(138, 112)
        Me.NUpDownM9.Maximum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.NUpDownM9.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NUpDownM9.Name = "NUpDownM9"
        Me.NUpDownM9.Size = New System.Drawing.Size(48, 20)
        Me.NUpDownM9.TabIndex = 42
        Me.NUpDownM9.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NUpDownM9.Value = New Decimal(New Integer() {40, 0, 0, 65536})
        '
        'NUpDownM10
        '
        Me.NUpDownM10.DecimalPlaces = 1
        Me.NUpDownM10.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.NUpDownM10.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NUpDownM10.Location = New System.Drawing.Point(186, 112)
        Me.NUpDownM10.Maximum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.NUpDownM10.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NUpDownM10.Name = "NUpDownM10"
        Me.NUpDownM10.Size = New System.Drawing.Size(48, 20)
        Me.NUpDownM10.TabIndex = 43
        Me.NUpDownM10.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NUpDownM10.Value = New Decimal(New Integer() {40, 0, 0, 65536})
        '
        'NUpDownM7
        '
        Me.NUpDownM7.DecimalPlaces = 1
        Me.NUpDownM7.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.NUpDownM7.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NUpDownM7.Location = New System.Drawing.Point(138, 92)
        Me.NUpDownM7.Maximum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.NUpDownM7.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NUpDownM7.Name = "NUpDownM7"
        Me.NUpDownM7.Size = New System.Drawing.Size(48, 20)
        Me.NUpDownM7.TabIndex = 40
        Me.NUpDownM7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NUpDownM7.Value = New Decimal(New Integer() {80, 0, 0, 65536})
        '
        'NUpDownM8
        '
        Me.NUpDownM8.DecimalPlaces = 1
        Me.NUpDownM8.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.NUpDownM8.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NUpDownM8.Location = New System.Drawing.Point(186, 92)
        Me.NUpDownM8.Maximum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.NUpDownM8.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NUpDownM8.Name = "NUpDownM8"
        Me.NUpDownM8.Size = New System.Drawing.Size(48, 20)
        Me.NUpDownM8.TabIndex = 41
        Me.NUpDownM8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NUpDownM8.Value = New Decimal(New Integer() {80, 0, 0, 65536})
        '
        'NUpDownM5
        '
        Me.NUpDownM5.DecimalPlaces = 1
        Me.NUpDownM5.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.NUpDownM5.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NUpDownM5.Location = New System.Drawing.Point(138, 72)
        Me.NUpDownM5.Maximum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.NUpDownM5.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NUpDownM5.Name = "NUpDownM5"
        Me.NUpDownM5.Size = New System.Drawing.Size(48, 20)
        Me.NUpDownM5.TabIndex = 38
        Me.NUpDownM5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NUpDownM5.Value = New Decimal(New Integer() {35, 0, 0, 65536})
        '
        'NUpDownM6
        '
        Me.NUpDownM6.DecimalPlaces = 1
        Me.NUpDownM6.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.NUpDownM6.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NUpDownM6.Location = New System.Drawing.Point(186, 72)
        Me.NUpDownM6.Maximum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.NUpDownM6.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NUpDownM6.Name = "NUpDownM6"
        Me.NUpDownM6.Size = New System.Drawing.Size(48, 20)
        Me.NUpDownM6.TabIndex = 39
        Me.NUpDownM6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NUpDownM6.Value = New Decimal(New Integer() {35, 0, 0, 65536})
        '
        'NUpDownM3
        '
        Me.NUpDownM3.DecimalPlaces = 1
        Me.NUpDownM3.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.NUpDownM3.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NUpDownM3.Location = New System.Drawing.Point(138, 52)
        Me.NUpDownM3.Maximum = New Decimal(New Integer() {15, 0, 0, 0})
        Me.NUpDownM3.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NUpDownM3.Name = "NUpDownM3"
        Me.NUpDownM3.Size = New System.Drawing.Size(48, 20)
        Me.NUpDownM3.TabIndex = 36
        Me.NUpDownM3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NUpDownM3.Value = New Decimal(New Integer() {30, 0, 0, 65536})
        '
        'NUpDownM4
        '
        Me.NUpDownM4.DecimalPlaces = 1
        Me.NUpDownM4.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.NUpDownM4.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NUpDownM4.Location = New System.Drawing.Point(186, 52)
        Me.NUpDownM4.Maximum = New Decimal(New Integer() {15, 0, 0, 0})
        Me.NUpDownM4.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NUpDownM4.Name = "NUpDownM4"
        Me.NUpDownM4.Size = New System.Drawing.Size(48, 20)
        Me.NUpDownM4.TabIndex = 37
        Me.NUpDownM4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NUpDownM4.Value = New Decimal(New Integer() {30, 0, 0, 65536})
        '
        'Label5
        '
        Me.Label5.ForeColor = System.Drawing.Color.Black
        Me.Label5.Location = New System.Drawing.Point(98, 18)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(136, 14)
        Me.Label5.TabIndex = 34
        Me.Label5.Text = "文字色　文字高　文字幅"
        '
        'Label6
        '
        Me.Label6.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label6.Location = New System.Drawing.Point(10, 114)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(82, 16)
        Me.Label6.TabIndex = 27
        Me.Label6.Text = "表題文字"
        '
        'Label148
        '
        Me.Label148.ForeColor = System.Drawing.Color.Black
        Me.Label148.Location = New System.Drawing.Point(8, 54)
        Me.Label148.Name = "Label148"
        Me.Label148.Size = New System.Drawing.Size(86, 14)
        Me.Label148.TabIndex = 23
        Me.Label148.Text = "数量表文字"
        '
        'Label149
        '
        Me.Label149.ForeColor = System.Drawing.Color.Black
        Me.Label149.Location = New System.Drawing.Point(8, 34)
        Me.Label149.Name = "Label149"
        Me.Label149.Size = New System.Drawing.Size(84, 14)
        Me.Label149.TabIndex = 22
        Me.Label149.Text = "展開図文字"
        '
        'Label150
        '
        Me.Label150.ForeColor = System.Drawing.Color.Black
        Me.Label150.Location = New System.Drawing.Point(8, 74)
        Me.Label150.Name = "Label150"
        Me.Label150.Size = New System.Drawing.Size(84, 14)
        Me.Label150.TabIndex = 3
        Me.Label150.Text = "数量表タイトル文字"
        '
        'Label151
        '
        Me.Label151.ForeColor = System.Drawing.Color.Black
        Me.Label151.Location = New System.Drawing.Point(10, 94)
        Me.Label151.Name = "Label151"
        Me.Label151.Size = New System.Drawing.Size(84, 14)
        Me.Label151.TabIndex = 1
        Me.Label151.Text = "タイトル文字"
        '
        'NUpDownM1
        '
        Me.NUpDownM1.DecimalPlaces = 1
        Me.NUpDownM1.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.NUpDownM1.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NUpDownM1.Location = New System.Drawing.Point(138, 32)
        Me.NUpDownM1.Maximum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.NUpDownM1.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NUpDownM1.Name = "NUpDownM1"
        Me.NUpDownM1.Size = New System.Drawing.Size(48, 20)
        Me.NUpDownM1.TabIndex = 14
        Me.NUpDownM1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NUpDownM1.Value = New Decimal(New Integer() {30, 0, 0, 65536})
        '
        'NUpDownM2
        '
        Me.NUpDownM2.DecimalPlaces = 1
        Me.NUpDownM2.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.NUpDownM2.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NUpDownM2.Location = New System.Drawing.Point(186, 32)
        Me.NUpDownM2.Maximum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.NUpDownM2.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NUpDownM2.Name = "NUpDownM2"
        Me.NUpDownM2.Size = New System.Drawing.Size(48, 20)
        Me.NUpDownM2.TabIndex = 15
        Me.NUpDownM2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NUpDownM2.Value = New Decimal(New Integer() {30, 0, 0, 65536})
        '
        'btn標準設定HO２
        '
        Me.btn標準設定HO２.Location = New System.Drawing.Point(424, 248)
        Me.btn標準設定HO２.Name = "btn標準設定HO２"
        Me.btn標準設定HO２.Size = New System.Drawing.Size(100, 24)
        Me.btn標準設定HO２.TabIndex = 8
        Me.btn標準設定HO２.Text = "標準設定に戻す"
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.ComboBoxM10)
        Me.GroupBox3.Controls.Add(Me.ComboBoxM9)
        Me.GroupBox3.Controls.Add(Me.ComboBoxM8)
        Me.GroupBox3.Controls.Add(Me.ComboBoxM7)
        Me.GroupBox3.Controls.Add(Me.Label141)
        Me.GroupBox3.Controls.Add(Me.Label142)
        Me.GroupBox3.Controls.Add(Me.Label35)
        Me.GroupBox3.Controls.Add(Me.Label31)
        Me.GroupBox3.Controls.Add(Me.ComboBoxM6)
        Me.GroupBox3.Controls.Add(Me.ComboBoxM5)
        Me.GroupBox3.Controls.Add(Me.ComboBoxM4)
        Me.GroupBox3.Controls.Add(Me.ComboBoxM3)
        Me.GroupBox3.Controls.Add(Me.ComboBoxM2)
        Me.GroupBox3.Controls.Add(Me.ComboBoxM1)
        Me.GroupBox3.Controls.Add(Me.Label30)
        Me.GroupBox3.Controls.Add(Me.Label29)
        Me.GroupBox3.ForeColor = System.Drawing.Color.Blue
        Me.GroupBox3.Location = New System.Drawing.Point(21, 9)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(184, 156)
        Me.GroupBox3.TabIndex = 2
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "線の詳細設定"
        '
        'ComboBoxM10
        '
        Me.ComboBoxM10.ForeColor = System.Drawing.Color.Black
        Me.ComboBoxM10.ItemHeight = 12
        Me.ComboBoxM10.Items.AddRange(New Object() {"1", "2", "3", "4", "5", "6", "7", "8"})
        Me.ComboBoxM10.Location = New System.Drawing.Point(120, 128)
        Me.ComboBoxM10.Name = "ComboBoxM10"
        Me.ComboBoxM10.Size = New System.Drawing.Size(44, 20)
        Me.ComboBoxM10.TabIndex = 19
        Me.ComboBoxM10.Text = "1"
        '
        'ComboBoxM9
        '
        Me.ComboBoxM9.ForeColor = System.Drawing.Color.Black
        Me.ComboBoxM9.ItemHeight = 12
        Me.ComboBoxM9.Items.AddRange(New Object() {"1", "2", "3", "4", "5", "6"})
        Me.ComboBoxM9.Location = New System.Drawing.Point(68, 128)
        Me.ComboBoxM9.Name = "ComboBoxM9"
        Me.ComboBoxM9.Size = New System.Drawing.Size(44, 20)
        Me.ComboBoxM9.TabIndex = 18
        Me.ComboBoxM9.Text = "3"
        '
        'ComboBoxM8
        '
        Me.ComboBoxM8.ForeColor = System.Drawing.Color.Black
        Me.ComboBoxM8.ItemHeight = 12
        Me.ComboBoxM8.Items.AddRange(New Object() {"1", "2", "3", "4", "5", "6", "7", "8"})
        Me.ComboBoxM8.Location = New System.Drawing.Point(120, 104)
        Me.ComboBoxM8.Name = "ComboBoxM8"
        Me.ComboBoxM8.Size = New System.Drawing.Size(44, 20)
        Me.ComboBoxM8.TabIndex = 17
        Me.ComboBoxM8.Text = "1"
        '
        'ComboBoxM7
        '
        Me.ComboBoxM7.ForeColor = System.Drawing.Color.Black
        Me.ComboBoxM7.ItemHeight = 12
        Me.ComboBoxM7.Items.AddRange(New Object() {"1", "2", "3", "4", "5", "6"})
        Me.ComboBoxM7.Location = New System.Drawing.Point(68, 104)
        Me.ComboBoxM7.Name = "ComboBoxM7"
        Me.ComboBoxM7.Size = New System.Drawing.Size(44, 20)
        Me.ComboBoxM7.TabIndex = 16
        Me.ComboBoxM7.Text = "2"
        '
        'Label141
        '
        Me.Label141.ForeColor = System.Drawing.Color.Black
        Me.Label141.Location = New System.Drawing.Point(12, 132)
        Me.Label141.Name = "Label141"
        Me.Label141.Size = New System.Drawing.Size(56, 16)
        Me.Label141.TabIndex = 15
        Me.Label141.Text = "図面枠線"
        '
        'Label142
        '
        Me.Label142.ForeColor = System.Drawing.Color.Black
        Me.Label142.Location = New System.Drawing.Point(12, 108)
        Me.Label142.Name = "Label142"
        Me.Label142.Size = New System.Drawing.Size(56, 16)
        Me.Label142.TabIndex = 14
        Me.Label142.Text = "数量表線"
        '
        'Label35
        '
        Me.Label35.ForeColor = System.Drawing.Color.Black
        Me.Label35.Location = New System.Drawing.Point(16, 84)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(44, 16)
        Me.Label35.TabIndex = 10
        Me.Label35.Text = "路肩線"
        '
        'Label31
        '
        Me.Label31.ForeColor = System.Drawing.Color.Black
        Me.Label31.Location = New System.Drawing.Point(16, 60)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(44, 16)
        Me.Label31.TabIndex = 9
        Me.Label31.Text = "幅員線"
        '
        'ComboBoxM6
        '
        Me.ComboBoxM6.ForeColor = System.Drawing.Color.Black
        Me.ComboBoxM6.ItemHeight = 12
        Me.ComboBoxM6.Items.AddRange(New Object() {"1", "2", "3", "4", "5", "6", "7", "8"})
        Me.ComboBoxM6.Location = New System.Drawing.Point(120, 80)
        Me.ComboBoxM6.Name = "ComboBoxM6"
        Me.ComboBoxM6.Size = New System.Drawing.Size(44, 20)
        Me.ComboBoxM6.TabIndex = 8
        Me.ComboBoxM6.Text = "1"
        '
        'ComboBoxM5
        '
        Me.ComboBoxM5.ForeColor = System.Drawing.Color.Black
        Me.ComboBoxM5.ItemHeight = 12
        Me.ComboBoxM5.Items.AddRange(New Object() {"1", "2", "3", "4", "5", "6"})
        Me.ComboBoxM5.Location = New System.Drawing.Point(68, 80)
        Me.ComboBoxM5.Name = "ComboBoxM5"
        Me.ComboBoxM5.Size = New System.Drawing.Size(44, 20)
        Me.ComboBoxM5.TabIndex = 7
        Me.ComboBoxM5.Text = "2"
        '
        'ComboBoxM4
        '
        Me.ComboBoxM4.ForeColor = System.Drawing.Color.Black
        Me.ComboBoxM4.ItemHeight = 12
        Me.ComboBoxM4.Items.AddRange(New Object() {"1", "2", "3", "4", "5", "6", "7", "8"})
        Me.ComboBoxM4.Location = New System.Drawing.Point(120, 56)
        Me.ComboBoxM4.Name = "ComboBoxM4"
        Me.ComboBoxM4.Size = New System.Drawing.Size(44, 20)
        Me.ComboBoxM4.TabIndex = 6
        Me.ComboBoxM4.Text = "2"
        '
        'ComboBoxM3
        '
        Me.ComboBoxM3.ForeColor = System.Drawing.Color.Black
        Me.ComboBoxM3.ItemHeight = 12
        Me.ComboBoxM3.Items.AddRange(New Object() {"1", "2", "3", "4", "5", "6"})
        Me.ComboBoxM3.Location = New System.Drawing.Point(68, 56)
        Me.ComboBoxM3.Name = "ComboBoxM3"
        Me.ComboBoxM3.Size = New System.Drawing.Size(44, 20)
        Me.ComboBoxM3.TabIndex = 5
        Me.ComboBoxM3.Text = "2"
        '
        'ComboBoxM2
        '
        Me.ComboBoxM2.ForeColor = System.Drawing.Color.Black
        Me.ComboBoxM2.ItemHeight = 12
        Me.ComboBoxM2.Items.AddRange(New Object() {"1", "2", "3", "4", "5", "6", "7", "8"})
        Me.ComboBoxM2.Location = New System.Drawing.Point(120, 32)
        Me.ComboBoxM2.Name = "ComboBoxM2"
        Me.ComboBoxM2.Size = New System.Drawing.Size(44, 20)
        Me.ComboBoxM2.TabIndex = 4
        Me.ComboBoxM2.Text = "5"
        '
        'ComboBoxM1
        '
        Me.ComboBoxM1.ForeColor = System.Drawing.Color.Black
        Me.ComboBoxM1.ItemHeight = 12
        Me.ComboBoxM1.Items.AddRange(New Object() {"1", "2", "3", "4", "5", "6"})
        Me.ComboBoxM1.Location = New System.Drawing.Point(68, 32)
        Me.ComboBoxM1.Name = "ComboBoxM1"
        Me.ComboBoxM1.Size = New System.Drawing.Size(44, 20)
        Me.ComboBoxM1.TabIndex = 3
        Me.ComboBoxM1.Text = "2"
        '
        'Label30
        '
        Me.Label30.ForeColor = System.Drawing.Color.Black
        Me.Label30.Location = New System.Drawing.Point(56, 16)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(116, 16)
        Me.Label30.TabIndex = 1
        Me.Label30.Text = "ﾍﾟﾝ（線太さ）  線　種"
        '
        'Label29
        '
        Me.Label29.ForeColor = System.Drawing.Color.Black
        Me.Label29.Location = New System.Drawing.Point(16, 36)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(44, 16)
        Me.Label29.TabIndex = 0
        Me.Label29.Text = "中心線"
        '
        'GroupBox73
        '
        Me.GroupBox73.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.GroupBox73.Controls.Add(Me.Label44)
        Me.GroupBox73.Controls.Add(Me.Combo図面サイズ)
        Me.GroupBox73.ForeColor = System.Drawing.Color.Red
        Me.GroupBox73.Location = New System.Drawing.Point(218, 358)
        Me.GroupBox73.Name = "GroupBox73"
        Me.GroupBox73.Size = New System.Drawing.Size(136, 40)
        Me.GroupBox73.TabIndex = 49
        Me.GroupBox73.TabStop = False
        '
        'Label44
        '
        Me.Label44.Location = New System.Drawing.Point(12, 14)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(60, 17)
        Me.Label44.TabIndex = 34
        Me.Label44.Text = "図面サイズ"
        '
        'Combo図面サイズ
        '
        Me.Combo図面サイズ.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Combo図面サイズ.Items.AddRange(New Object() {"A1", "A2", "A3", "A4"})
        Me.Combo図面サイズ.Location = New System.Drawing.Point(78, 12)
        Me.Combo図面サイズ.Name = "Combo図面サイズ"
        Me.Combo図面サイズ.Size = New System.Drawing.Size(50, 21)
        Me.Combo図面サイズ.TabIndex = 33
        Me.Combo図面サイズ.Text = "A1"
        '
        'frmヘロン詳細設定
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 12)
        Me.ClientSize = New System.Drawing.Size(616, 404)
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.Btn閉じる)
        Me.Controls.Add(Me.Btn決定)
        Me.Controls.Add(Me.GroupBox73)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmヘロン詳細設定"
        Me.Text = "frmヘロン詳細設定"
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage2.ResumeLayout(False)
        Me.GroupBox66.ResumeLayout(False)
        Me.GroupBox68.ResumeLayout(False)
        Me.GroupBox29.ResumeLayout(False)
        Me.GroupBox40.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox31.ResumeLayout(False)
        Me.TabPage4.ResumeLayout(False)
        Me.GroupBox8.ResumeLayout(False)
        Me.GroupBox65.ResumeLayout(False)
        Me.GroupBox70.ResumeLayout(False)
        Me.GroupBox69.ResumeLayout(False)
        Me.GroupBox67.ResumeLayout(False)
        Me.Panel2.ResumeLayout(False)
        Me.GroupBox64.ResumeLayout(False)
        Me.TabPage3.ResumeLayout(False)
        Me.GroupBox7.ResumeLayout(False)
        Me.GroupBox7.PerformLayout()
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox6.PerformLayout()
        Me.TabPage5.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox39.ResumeLayout(False)
        CType(Me.NUpDownH9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NUpDownH10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NUpDownH7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NUpDownH8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NUpDownH5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NUpDownH6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NUpDownH3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NUpDownH4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NUpDownH1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NUpDownH2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox74.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.GroupBox30.ResumeLayout(False)
        Me.GroupBox4.ResumeLayout(False)
        CType(Me.NUpDownM9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NUpDownM10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NUpDownM7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NUpDownM8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NUpDownM5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NUpDownM6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NUpDownM3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NUpDownM4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NUpDownM1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NUpDownM2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox73.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
