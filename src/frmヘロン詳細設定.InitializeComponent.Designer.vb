Partial Class frmヘロン詳細設定
    Inherits System.Windows.Forms.Form

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Btn決定 = New System.Windows.Forms.Button()
        Me.Btn閉じる = New System.Windows.Forms.Button()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.GroupBox66 = New System.Windows.Forms.GroupBox()
        Me.Label92 = New System.Windows.Forms.Label()
        Me.Label93 = New System.Windows.Forms.Label()
        Me.Label94 = New System.Windows.Forms.Label()
        Me.Label95 = New System.Windows.Forms.Label()
        Me.Label96 = New System.Windows.Forms.Label()
        Me.Label97 = New System.Windows.Forms.Label()
        Me.Label98 = New System.Windows.Forms.Label()
        Me.Label99 = New System.Windows.Forms.Label()
        Me.Label100 = New System.Windows.Forms.Label()
        Me.Label101 = New System.Windows.Forms.Label()
        Me.Label102 = New System.Windows.Forms.Label()
        Me.Label106 = New System.Windows.Forms.Label()
        Me.GroupBox68 = New System.Windows.Forms.GroupBox()
        Me.Label107 = New System.Windows.Forms.Label()
        Me.Label108 = New System.Windows.Forms.Label()
        Me.Label109 = New System.Windows.Forms.Label()
        Me.Label110 = New System.Windows.Forms.Label()
        Me.Label111 = New System.Windows.Forms.Label()
        Me.Label112 = New System.Windows.Forms.Label()
        Me.Label113 = New System.Windows.Forms.Label()
        Me.Label114 = New System.Windows.Forms.Label()
        Me.Label115 = New System.Windows.Forms.Label()
        Me.Label116 = New System.Windows.Forms.Label()
        Me.Label117 = New System.Windows.Forms.Label()
        Me.btnH標準設定 = New System.Windows.Forms.Button()
        Me.GroupBox29 = New System.Windows.Forms.GroupBox()
        Me.ComboH4 = New System.Windows.Forms.ComboBox()
        Me.Label65 = New System.Windows.Forms.Label()
        Me.GroupBox40 = New System.Windows.Forms.GroupBox()
        Me.ComboH1 = New System.Windows.Forms.ComboBox()
        Me.ComboH2 = New System.Windows.Forms.ComboBox()
        Me.Label68 = New System.Windows.Forms.Label()
        Me.Label66 = New System.Windows.Forms.Label()
        Me.ComboH3 = New System.Windows.Forms.ComboBox()
        Me.Label69 = New System.Windows.Forms.Label()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Label123 = New System.Windows.Forms.Label()
        Me.Label82 = New System.Windows.Forms.Label()
        Me.Label56 = New System.Windows.Forms.Label()
        Me.Label55 = New System.Windows.Forms.Label()
        Me.Label53 = New System.Windows.Forms.Label()
        Me.Label52 = New System.Windows.Forms.Label()
        Me.Label50 = New System.Windows.Forms.Label()
        Me.Label49 = New System.Windows.Forms.Label()
        Me.Label48 = New System.Windows.Forms.Label()
        Me.GroupBox27 = New System.Windows.Forms.GroupBox()
        Me.GroupBox18 = New System.Windows.Forms.GroupBox()
        Me.GroupBox20 = New System.Windows.Forms.GroupBox()
        Me.GroupBox13 = New System.Windows.Forms.GroupBox()
        Me.GroupBox21 = New System.Windows.Forms.GroupBox()
        Me.GroupBox25 = New System.Windows.Forms.GroupBox()
        Me.GroupBox17 = New System.Windows.Forms.GroupBox()
        Me.GroupBox12 = New System.Windows.Forms.GroupBox()
        Me.GroupBox23 = New System.Windows.Forms.GroupBox()
        Me.GroupBox10 = New System.Windows.Forms.GroupBox()
        Me.GroupBox14 = New System.Windows.Forms.GroupBox()
        Me.GroupBox24 = New System.Windows.Forms.GroupBox()
        Me.GroupBox9 = New System.Windows.Forms.GroupBox()
        Me.GroupBox19 = New System.Windows.Forms.GroupBox()
        Me.GroupBox16 = New System.Windows.Forms.GroupBox()
        Me.GroupBox28 = New System.Windows.Forms.GroupBox()
        Me.GroupBox15 = New System.Windows.Forms.GroupBox()
        Me.GroupBox26 = New System.Windows.Forms.GroupBox()
        Me.GroupBox22 = New System.Windows.Forms.GroupBox()
        Me.GroupBox11 = New System.Windows.Forms.GroupBox()
        Me.GroupBox5 = New System.Windows.Forms.GroupBox()
        Me.CheckH7 = New System.Windows.Forms.CheckBox()
        Me.CheckH6 = New System.Windows.Forms.CheckBox()
        Me.CheckH3 = New System.Windows.Forms.CheckBox()
        Me.CheckH2 = New System.Windows.Forms.CheckBox()
        Me.CheckH1 = New System.Windows.Forms.CheckBox()
        Me.GroupBox31 = New System.Windows.Forms.GroupBox()
        Me.CheckH5 = New System.Windows.Forms.CheckBox()
        Me.TabPage4 = New System.Windows.Forms.TabPage()
        Me.GroupBox8 = New System.Windows.Forms.GroupBox()
        Me.Label45 = New System.Windows.Forms.Label()
        Me.Label152 = New System.Windows.Forms.Label()
        Me.Label153 = New System.Windows.Forms.Label()
        Me.Label154 = New System.Windows.Forms.Label()
        Me.Label155 = New System.Windows.Forms.Label()
        Me.Label156 = New System.Windows.Forms.Label()
        Me.Label157 = New System.Windows.Forms.Label()
        Me.Label158 = New System.Windows.Forms.Label()
        Me.Label159 = New System.Windows.Forms.Label()
        Me.Label160 = New System.Windows.Forms.Label()
        Me.Label161 = New System.Windows.Forms.Label()
        Me.Label162 = New System.Windows.Forms.Label()
        Me.GroupBox65 = New System.Windows.Forms.GroupBox()
        Me.Label163 = New System.Windows.Forms.Label()
        Me.Label164 = New System.Windows.Forms.Label()
        Me.Label165 = New System.Windows.Forms.Label()
        Me.Label166 = New System.Windows.Forms.Label()
        Me.Label167 = New System.Windows.Forms.Label()
        Me.Label168 = New System.Windows.Forms.Label()
        Me.Label169 = New System.Windows.Forms.Label()
        Me.Label170 = New System.Windows.Forms.Label()
        Me.Label171 = New System.Windows.Forms.Label()
        Me.Label172 = New System.Windows.Forms.Label()
        Me.Label173 = New System.Windows.Forms.Label()
        Me.GroupBox70 = New System.Windows.Forms.GroupBox()
        Me.CheckM9 = New System.Windows.Forms.CheckBox()
        Me.GroupBox69 = New System.Windows.Forms.GroupBox()
        Me.ComboM4 = New System.Windows.Forms.ComboBox()
        Me.Label118 = New System.Windows.Forms.Label()
        Me.GroupBox67 = New System.Windows.Forms.GroupBox()
        Me.ComboM1 = New System.Windows.Forms.ComboBox()
        Me.ComboM2 = New System.Windows.Forms.ComboBox()
        Me.Label103 = New System.Windows.Forms.Label()
        Me.Label104 = New System.Windows.Forms.Label()
        Me.ComboM3 = New System.Windows.Forms.ComboBox()
        Me.Label105 = New System.Windows.Forms.Label()
        Me.btnM標準設定 = New System.Windows.Forms.Button()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.Label81 = New System.Windows.Forms.Label()
        Me.Label84 = New System.Windows.Forms.Label()
        Me.Label85 = New System.Windows.Forms.Label()
        Me.Label86 = New System.Windows.Forms.Label()
        Me.Label87 = New System.Windows.Forms.Label()
        Me.Label88 = New System.Windows.Forms.Label()
        Me.Label89 = New System.Windows.Forms.Label()
        Me.Label90 = New System.Windows.Forms.Label()
        Me.GroupBox38 = New System.Windows.Forms.GroupBox()
        Me.GroupBox37 = New System.Windows.Forms.GroupBox()
        Me.GroupBox36 = New System.Windows.Forms.GroupBox()
        Me.Label91 = New System.Windows.Forms.Label()
        Me.GroupBox32 = New System.Windows.Forms.GroupBox()
        Me.GroupBox33 = New System.Windows.Forms.GroupBox()
        Me.GroupBox34 = New System.Windows.Forms.GroupBox()
        Me.GroupBox35 = New System.Windows.Forms.GroupBox()
        Me.GroupBox41 = New System.Windows.Forms.GroupBox()
        Me.GroupBox42 = New System.Windows.Forms.GroupBox()
        Me.GroupBox43 = New System.Windows.Forms.GroupBox()
        Me.GroupBox44 = New System.Windows.Forms.GroupBox()
        Me.GroupBox45 = New System.Windows.Forms.GroupBox()
        Me.GroupBox46 = New System.Windows.Forms.GroupBox()
        Me.GroupBox47 = New System.Windows.Forms.GroupBox()
        Me.GroupBox48 = New System.Windows.Forms.GroupBox()
        Me.GroupBox49 = New System.Windows.Forms.GroupBox()
        Me.GroupBox50 = New System.Windows.Forms.GroupBox()
        Me.GroupBox51 = New System.Windows.Forms.GroupBox()
        Me.GroupBox52 = New System.Windows.Forms.GroupBox()
        Me.GroupBox53 = New System.Windows.Forms.GroupBox()
        Me.GroupBox54 = New System.Windows.Forms.GroupBox()
        Me.GroupBox55 = New System.Windows.Forms.GroupBox()
        Me.GroupBox56 = New System.Windows.Forms.GroupBox()
        Me.GroupBox57 = New System.Windows.Forms.GroupBox()
        Me.GroupBox58 = New System.Windows.Forms.GroupBox()
        Me.GroupBox59 = New System.Windows.Forms.GroupBox()
        Me.GroupBox60 = New System.Windows.Forms.GroupBox()
        Me.GroupBox61 = New System.Windows.Forms.GroupBox()
        Me.GroupBox62 = New System.Windows.Forms.GroupBox()
        Me.GroupBox63 = New System.Windows.Forms.GroupBox()
        Me.GroupBox64 = New System.Windows.Forms.GroupBox()
        Me.CheckM4 = New System.Windows.Forms.CheckBox()
        Me.CheckM3 = New System.Windows.Forms.CheckBox()
        Me.CheckM2 = New System.Windows.Forms.CheckBox()
        Me.CheckM7 = New System.Windows.Forms.CheckBox()
        Me.CheckM6 = New System.Windows.Forms.CheckBox()
        Me.CheckM5 = New System.Windows.Forms.CheckBox()
        Me.CheckM1 = New System.Windows.Forms.CheckBox()
        Me.TabPage3 = New System.Windows.Forms.TabPage()
        Me.Label41 = New System.Windows.Forms.Label()
        Me.GroupBox7 = New System.Windows.Forms.GroupBox()
        Me.TextBox7 = New System.Windows.Forms.TextBox()
        Me.GroupBox6 = New System.Windows.Forms.GroupBox()
        Me.TextBox14 = New System.Windows.Forms.TextBox()
        Me.Label46 = New System.Windows.Forms.Label()
        Me.Label43 = New System.Windows.Forms.Label()
        Me.Label42 = New System.Windows.Forms.Label()
        Me.Label40 = New System.Windows.Forms.Label()
        Me.Label39 = New System.Windows.Forms.Label()
        Me.Label38 = New System.Windows.Forms.Label()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.TextBox15 = New System.Windows.Forms.TextBox()
        Me.TextBox13 = New System.Windows.Forms.TextBox()
        Me.TextBox12 = New System.Windows.Forms.TextBox()
        Me.TextBox11 = New System.Windows.Forms.TextBox()
        Me.TextBox10 = New System.Windows.Forms.TextBox()
        Me.TextBox9 = New System.Windows.Forms.TextBox()
        Me.TextBox8 = New System.Windows.Forms.TextBox()
        Me.Label47 = New System.Windows.Forms.Label()
        Me.TabPage5 = New System.Windows.Forms.TabPage()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label51 = New System.Windows.Forms.Label()
        Me.Label71 = New System.Windows.Forms.Label()
        Me.Label54 = New System.Windows.Forms.Label()
        Me.Label60 = New System.Windows.Forms.Label()
        Me.Label61 = New System.Windows.Forms.Label()
        Me.Label62 = New System.Windows.Forms.Label()
        Me.Label63 = New System.Windows.Forms.Label()
        Me.Label64 = New System.Windows.Forms.Label()
        Me.Label67 = New System.Windows.Forms.Label()
        Me.Label70 = New System.Windows.Forms.Label()
        Me.Label72 = New System.Windows.Forms.Label()
        Me.Label73 = New System.Windows.Forms.Label()
        Me.Label74 = New System.Windows.Forms.Label()
        Me.Label75 = New System.Windows.Forms.Label()
        Me.Label76 = New System.Windows.Forms.Label()
        Me.Label77 = New System.Windows.Forms.Label()
        Me.Label78 = New System.Windows.Forms.Label()
        Me.Label79 = New System.Windows.Forms.Label()
        Me.Label80 = New System.Windows.Forms.Label()
        Me.Label174 = New System.Windows.Forms.Label()
        Me.Label175 = New System.Windows.Forms.Label()
        Me.Label176 = New System.Windows.Forms.Label()
        Me.Label177 = New System.Windows.Forms.Label()
        Me.Label178 = New System.Windows.Forms.Label()
        Me.GroupBox39 = New System.Windows.Forms.GroupBox()
        Me.ComboBoxH9 = New System.Windows.Forms.ComboBox()
        Me.ComboBoxH13 = New System.Windows.Forms.ComboBox()
        Me.ComboBoxH12 = New System.Windows.Forms.ComboBox()
        Me.ComboBoxH11 = New System.Windows.Forms.ComboBox()
        Me.ComboBoxH10 = New System.Windows.Forms.ComboBox()
        Me.NUpDownH9 = New System.Windows.Forms.NumericUpDown()
        Me.NUpDownH10 = New System.Windows.Forms.NumericUpDown()
        Me.NUpDownH7 = New System.Windows.Forms.NumericUpDown()
        Me.NUpDownH8 = New System.Windows.Forms.NumericUpDown()
        Me.NUpDownH5 = New System.Windows.Forms.NumericUpDown()
        Me.NUpDownH6 = New System.Windows.Forms.NumericUpDown()
        Me.NUpDownH3 = New System.Windows.Forms.NumericUpDown()
        Me.NUpDownH4 = New System.Windows.Forms.NumericUpDown()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.NUpDownH1 = New System.Windows.Forms.NumericUpDown()
        Me.NUpDownH2 = New System.Windows.Forms.NumericUpDown()
        Me.btn標準設定HO1 = New System.Windows.Forms.Button()
        Me.GroupBox74 = New System.Windows.Forms.GroupBox()
        Me.Label147 = New System.Windows.Forms.Label()
        Me.ComboBoxH8 = New System.Windows.Forms.ComboBox()
        Me.ComboBoxH7 = New System.Windows.Forms.ComboBox()
        Me.Label143 = New System.Windows.Forms.Label()
        Me.Label144 = New System.Windows.Forms.Label()
        Me.ComboBoxH6 = New System.Windows.Forms.ComboBox()
        Me.ComboBoxH5 = New System.Windows.Forms.ComboBox()
        Me.ComboBoxH4 = New System.Windows.Forms.ComboBox()
        Me.ComboBoxH3 = New System.Windows.Forms.ComboBox()
        Me.ComboBoxH2 = New System.Windows.Forms.ComboBox()
        Me.ComboBoxH1 = New System.Windows.Forms.ComboBox()
        Me.Label145 = New System.Windows.Forms.Label()
        Me.Label146 = New System.Windows.Forms.Label()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.GroupBox30 = New System.Windows.Forms.GroupBox()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.Label59 = New System.Windows.Forms.Label()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.Label57 = New System.Windows.Forms.Label()
        Me.Label58 = New System.Windows.Forms.Label()
        Me.Label83 = New System.Windows.Forms.Label()
        Me.Label119 = New System.Windows.Forms.Label()
        Me.Label121 = New System.Windows.Forms.Label()
        Me.Label122 = New System.Windows.Forms.Label()
        Me.Label124 = New System.Windows.Forms.Label()
        Me.Label138 = New System.Windows.Forms.Label()
        Me.Label139 = New System.Windows.Forms.Label()
        Me.Label140 = New System.Windows.Forms.Label()
        Me.Label179 = New System.Windows.Forms.Label()
        Me.Label180 = New System.Windows.Forms.Label()
        Me.Label181 = New System.Windows.Forms.Label()
        Me.Label182 = New System.Windows.Forms.Label()
        Me.Label183 = New System.Windows.Forms.Label()
        Me.Label184 = New System.Windows.Forms.Label()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.ComboBoxM11 = New System.Windows.Forms.ComboBox()
        Me.ComboBoxM15 = New System.Windows.Forms.ComboBox()
        Me.ComboBoxM14 = New System.Windows.Forms.ComboBox()
        Me.ComboBoxM13 = New System.Windows.Forms.ComboBox()
        Me.ComboBoxM12 = New System.Windows.Forms.ComboBox()
        Me.NUpDownM9 = New System.Windows.Forms.NumericUpDown()
        Me.NUpDownM10 = New System.Windows.Forms.NumericUpDown()
        Me.NUpDownM7 = New System.Windows.Forms.NumericUpDown()
        Me.NUpDownM8 = New System.Windows.Forms.NumericUpDown()
        Me.NUpDownM5 = New System.Windows.Forms.NumericUpDown()
        Me.NUpDownM6 = New System.Windows.Forms.NumericUpDown()
        Me.NUpDownM3 = New System.Windows.Forms.NumericUpDown()
        Me.NUpDownM4 = New System.Windows.Forms.NumericUpDown()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label148 = New System.Windows.Forms.Label()
        Me.Label149 = New System.Windows.Forms.Label()
        Me.Label150 = New System.Windows.Forms.Label()
        Me.Label151 = New System.Windows.Forms.Label()
        Me.NUpDownM1 = New System.Windows.Forms.NumericUpDown()
        Me.NUpDownM2 = New System.Windows.Forms.NumericUpDown()
        Me.btn標準設定HO２ = New System.Windows.Forms.Button()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.ComboBoxM10 = New System.Windows.Forms.ComboBox()
        Me.ComboBoxM9 = New System.Windows.Forms.ComboBox()
        Me.ComboBoxM8 = New System.Windows.Forms.ComboBox()
        Me.ComboBoxM7 = New System.Windows.Forms.ComboBox()
        Me.Label141 = New System.Windows.Forms.Label()
        Me.Label142 = New System.Windows.Forms.Label()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.ComboBoxM6 = New System.Windows.Forms.ComboBox()
        Me.ComboBoxM5 = New System.Windows.Forms.ComboBox()
        Me.ComboBoxM4 = New System.Windows.Forms.ComboBox()
        Me.ComboBoxM3 = New System.Windows.Forms.ComboBox()
        Me.ComboBoxM2 = New System.Windows.Forms.ComboBox()
        Me.ComboBoxM1 = New System.Windows.Forms.ComboBox()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.GroupBox73 = New System.Windows.Forms.GroupBox()
        Me.Label44 = New System.Windows.Forms.Label()
        Me.Combo図面サイズ = New System.Windows.Forms.ComboBox()
        Me.TabControl1.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        Me.GroupBox66.SuspendLayout()
        Me.GroupBox68.SuspendLayout()
        Me.GroupBox29.SuspendLayout()
        Me.GroupBox40.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        Me.GroupBox31.SuspendLayout()
        Me.TabPage4.SuspendLayout()
        Me.GroupBox8.SuspendLayout()
        Me.GroupBox65.SuspendLayout()
        Me.GroupBox70.SuspendLayout()
        Me.GroupBox69.SuspendLayout()
        Me.GroupBox67.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.GroupBox64.SuspendLayout()
        Me.TabPage3.SuspendLayout()
        Me.GroupBox7.SuspendLayout()
        Me.GroupBox6.SuspendLayout()
        Me.TabPage5.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox39.SuspendLayout()
        CType(Me.NUpDownH9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NUpDownH10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NUpDownH7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NUpDownH8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NUpDownH5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NUpDownH6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NUpDownH3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NUpDownH4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NUpDownH1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NUpDownH2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox74.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.GroupBox30.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        CType(Me.NUpDownM9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NUpDownM10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NUpDownM7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NUpDownM8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NUpDownM5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NUpDownM6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NUpDownM3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NUpDownM4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NUpDownM1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NUpDownM2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox73.SuspendLayout()
        Me.SuspendLayout()
        '
        'Btn決定
        '
        Me.Btn決定.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Btn決定.Location = New System.Drawing.Point(404, 366)
        Me.Btn決定.Name = "Btn決定"
        Me.Btn決定.Size = New System.Drawing.Size(80, 24)
        Me.Btn決定.TabIndex = 5
        Me.Btn決定.Text = "決　定"
        '
        'Btn閉じる
        '
        Me.Btn閉じる.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Btn閉じる.Location = New System.Drawing.Point(500, 366)
        Me.Btn閉じる.Name = "Btn閉じる"
        Me.Btn閉じる.Size = New System.Drawing.Size(80, 24)
        Me.Btn閉じる.TabIndex = 6
        Me.Btn閉じる.Text = "閉じる"
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Controls.Add(Me.TabPage4)
        Me.TabControl1.Controls.Add(Me.TabPage3)
        Me.TabControl1.Controls.Add(Me.TabPage5)
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Location = New System.Drawing.Point(0, 2)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(614, 352)
        Me.TabControl1.TabIndex = 7
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.GroupBox66)
        Me.TabPage2.Controls.Add(Me.GroupBox68)
        Me.TabPage2.Controls.Add(Me.btnH標準設定)
        Me.TabPage2.Controls.Add(Me.GroupBox29)
        Me.TabPage2.Controls.Add(Me.GroupBox40)
        Me.TabPage2.Controls.Add(Me.Panel1)
        Me.TabPage2.Controls.Add(Me.GroupBox5)
        Me.TabPage2.Controls.Add(Me.GroupBox31)
        Me.TabPage2.Location = New System.Drawing.Point(4, 22)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Size = New System.Drawing.Size(606, 326)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "ヘロン作図設定"
        '
        'GroupBox66
        '
        Me.GroupBox66.BackColor = System.Drawing.Color.White
        Me.GroupBox66.Controls.Add(Me.Label92)
        Me.GroupBox66.Controls.Add(Me.Label93)
        Me.GroupBox66.Controls.Add(Me.Label94)
        Me.GroupBox66.Controls.Add(Me.Label95)
        Me.GroupBox66.Controls.Add(Me.Label96)
        Me.GroupBox66.Controls.Add(Me.Label97)
        Me.GroupBox66.Controls.Add(Me.Label98)
        Me.GroupBox66.Controls.Add(Me.Label99)
        Me.GroupBox66.Controls.Add(Me.Label100)
        Me.GroupBox66.Controls.Add(Me.Label101)
        Me.GroupBox66.Controls.Add(Me.Label102)
        Me.GroupBox66.Controls.Add(Me.Label106)
        Me.GroupBox66.ForeColor = System.Drawing.Color.Blue
        Me.GroupBox66.Location = New System.Drawing.Point(508, 52)
        Me.GroupBox66.Name = "GroupBox66"
        Me.GroupBox66.Size = New System.Drawing.Size(84, 226)
        Me.GroupBox66.TabIndex = 57
        Me.GroupBox66.TabStop = False
        Me.GroupBox66.Text = "背景色番号　"
        '
        'Label92
        '
        Me.Label92.BackColor = System.Drawing.Color.Azure
        Me.Label92.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label92.ForeColor = System.Drawing.Color.Black
        Me.Label92.Location = New System.Drawing.Point(20, 99)
        Me.Label92.Name = "Label92"
        Me.Label92.Size = New System.Drawing.Size(48, 16)
        Me.Label92.TabIndex = 53
        Me.Label92.Text = "　　６"
        '
        'Label93
        '
        Me.Label93.BackColor = System.Drawing.Color.Gainsboro
        Me.Label93.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label93.ForeColor = System.Drawing.Color.Black
        Me.Label93.Location = New System.Drawing.Point(20, 48)
        Me.Label93.Name = "Label93"
        Me.Label93.Size = New System.Drawing.Size(48, 16)
        Me.Label93.TabIndex = 3
        Me.Label93.Text = "　　３"
        '
        'Label94
        '
        Me.Label94.BackColor = System.Drawing.Color.Silver
        Me.Label94.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label94.ForeColor = System.Drawing.Color.White
        Me.Label94.Location = New System.Drawing.Point(20, 31)
        Me.Label94.Name = "Label94"
        Me.Label94.Size = New System.Drawing.Size(48, 16)
        Me.Label94.TabIndex = 2
        Me.Label94.Text = "　　２"
        '
        'Label95
        '
        Me.Label95.BackColor = System.Drawing.Color.LemonChiffon
        Me.Label95.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label95.ForeColor = System.Drawing.Color.Black
        Me.Label95.Location = New System.Drawing.Point(20, 184)
        Me.Label95.Name = "Label95"
        Me.Label95.Size = New System.Drawing.Size(48, 16)
        Me.Label95.TabIndex = 52
        Me.Label95.Text = "　１１"
        '
        'Label96
        '
        Me.Label96.BackColor = System.Drawing.Color.SkyBlue
        Me.Label96.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label96.ForeColor = System.Drawing.Color.White
        Me.Label96.Location = New System.Drawing.Point(20, 65)
        Me.Label96.Name = "Label96"
        Me.Label96.Size = New System.Drawing.Size(48, 16)
        Me.Label96.TabIndex = 22
        Me.Label96.Text = "　　４"
        '
        'Label97
        '
        Me.Label97.BackColor = System.Drawing.Color.LightCyan
        Me.Label97.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label97.ForeColor = System.Drawing.Color.Black
        Me.Label97.Location = New System.Drawing.Point(20, 82)
        Me.Label97.Name = "Label97"
        Me.Label97.Size = New System.Drawing.Size(48, 16)
        Me.Label97.TabIndex = 50
        Me.Label97.Text = "　　５"
        '
        'Label98
        '
        Me.Label98.BackColor = System.Drawing.Color.Green
        Me.Label98.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label98.ForeColor = System.Drawing.Color.White
        Me.Label98.Location = New System.Drawing.Point(20, 116)
        Me.Label98.Name = "Label98"
        Me.Label98.Size = New System.Drawing.Size(48, 16)
        Me.Label98.TabIndex = 23
        Me.Label98.Text = "　　７"
        '
        'Label99
        '
        Me.Label99.BackColor = System.Drawing.Color.LightGreen
        Me.Label99.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label99.ForeColor = System.Drawing.Color.Black
        Me.Label99.Location = New System.Drawing.Point(20, 133)
        Me.Label99.Name = "Label99"
        Me.Label99.Size = New System.Drawing.Size(48, 16)
        Me.Label99.TabIndex = 24
        Me.Label99.Text = "　　８"
        '
        'Label100
        '
        Me.Label100.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.Label100.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label100.ForeColor = System.Drawing.Color.Black
        Me.Label100.Location = New System.Drawing.Point(20, 167)
        Me.Label100.Name = "Label100"
        Me.Label100.Size = New System.Drawing.Size(48, 16)
        Me.Label100.TabIndex = 49
        Me.Label100.Text = "　１０"
        '
        'Label101
        '
        Me.Label101.BackColor = System.Drawing.Color.RosyBrown
        Me.Label101.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label101.ForeColor = System.Drawing.Color.White
        Me.Label101.Location = New System.Drawing.Point(20, 150)
        Me.Label101.Name = "Label101"
        Me.Label101.Size = New System.Drawing.Size(48, 16)
        Me.Label101.TabIndex = 48
        Me.Label101.Text = "　　９"
        '
        'Label102
        '
        Me.Label102.BackColor = System.Drawing.Color.Thistle
        Me.Label102.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label102.ForeColor = System.Drawing.Color.Black
        Me.Label102.Location = New System.Drawing.Point(20, 201)
        Me.Label102.Name = "Label102"
        Me.Label102.Size = New System.Drawing.Size(48, 16)
        Me.Label102.TabIndex = 51
        Me.Label102.Text = "　１２"
        '
        'Label106
        '
        Me.Label106.BackColor = System.Drawing.Color.White
        Me.Label106.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label106.ForeColor = System.Drawing.Color.Black
        Me.Label106.Location = New System.Drawing.Point(20, 14)
        Me.Label106.Name = "Label106"
        Me.Label106.Size = New System.Drawing.Size(48, 16)
        Me.Label106.TabIndex = 0
        Me.Label106.Text = "    １"
        '
        'GroupBox68
        '
        Me.GroupBox68.BackColor = System.Drawing.Color.White
        Me.GroupBox68.Controls.Add(Me.Label107)
        Me.GroupBox68.Controls.Add(Me.Label108)
        Me.GroupBox68.Controls.Add(Me.Label109)
        Me.GroupBox68.Controls.Add(Me.Label110)
        Me.GroupBox68.Controls.Add(Me.Label111)
        Me.GroupBox68.Controls.Add(Me.Label112)
        Me.GroupBox68.Controls.Add(Me.Label113)
        Me.GroupBox68.Controls.Add(Me.Label114)
        Me.GroupBox68.Controls.Add(Me.Label115)
        Me.GroupBox68.Controls.Add(Me.Label116)
        Me.GroupBox68.Controls.Add(Me.Label117)
        Me.GroupBox68.ForeColor = System.Drawing.Color.Blue
        Me.GroupBox68.Location = New System.Drawing.Point(422, 14)
        Me.GroupBox68.Name = "GroupBox68"
        Me.GroupBox68.Size = New System.Drawing.Size(72, 212)
        Me.GroupBox68.TabIndex = 56
        Me.GroupBox68.TabStop = False
        Me.GroupBox68.Text = "色 番 号　"
        '
        'Label107
        '
        Me.Label107.BackColor = System.Drawing.Color.White
        Me.Label107.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label107.ForeColor = System.Drawing.Color.Black
        Me.Label107.Location = New System.Drawing.Point(12, 190)
        Me.Label107.Name = "Label107"
        Me.Label107.Size = New System.Drawing.Size(48, 16)
        Me.Label107.TabIndex = 30
        Me.Label107.Text = "  １１"
        '
        'Label108
        '
        Me.Label108.BackColor = System.Drawing.Color.DarkGray
        Me.Label108.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label108.ForeColor = System.Drawing.Color.White
        Me.Label108.Location = New System.Drawing.Point(12, 139)
        Me.Label108.Name = "Label108"
        Me.Label108.Size = New System.Drawing.Size(48, 16)
        Me.Label108.TabIndex = 29
        Me.Label108.Text = "　　８"
        '
        'Label109
        '
        Me.Label109.BackColor = System.Drawing.Color.Aqua
        Me.Label109.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label109.ForeColor = System.Drawing.Color.Black
        Me.Label109.Location = New System.Drawing.Point(12, 173)
        Me.Label109.Name = "Label109"
        Me.Label109.Size = New System.Drawing.Size(48, 16)
        Me.Label109.TabIndex = 24
        Me.Label109.Text = "　１０"
        '
        'Label110
        '
        Me.Label110.BackColor = System.Drawing.Color.Gold
        Me.Label110.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label110.ForeColor = System.Drawing.Color.Black
        Me.Label110.Location = New System.Drawing.Point(12, 156)
        Me.Label110.Name = "Label110"
        Me.Label110.Size = New System.Drawing.Size(48, 16)
        Me.Label110.TabIndex = 23
        Me.Label110.Text = "　　９"
        '
        'Label111
        '
        Me.Label111.BackColor = System.Drawing.Color.DarkViolet
        Me.Label111.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label111.ForeColor = System.Drawing.Color.White
        Me.Label111.Location = New System.Drawing.Point(12, 122)
        Me.Label111.Name = "Label111"
        Me.Label111.Size = New System.Drawing.Size(48, 16)
        Me.Label111.TabIndex = 22
        Me.Label111.Text = "　　７"
        '
        'Label112
        '
        Me.Label112.BackColor = System.Drawing.Color.Yellow
        Me.Label112.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label112.ForeColor = System.Drawing.Color.Black
        Me.Label112.Location = New System.Drawing.Point(12, 71)
        Me.Label112.Name = "Label112"
        Me.Label112.Size = New System.Drawing.Size(48, 16)
        Me.Label112.TabIndex = 3
        Me.Label112.Text = "　　４"
        '
        'Label113
        '
        Me.Label113.BackColor = System.Drawing.Color.Green
        Me.Label113.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label113.ForeColor = System.Drawing.Color.White
        Me.Label113.Location = New System.Drawing.Point(12, 88)
        Me.Label113.Name = "Label113"
        Me.Label113.Size = New System.Drawing.Size(48, 16)
        Me.Label113.TabIndex = 4
        Me.Label113.Text = "　　５"
        '
        'Label114
        '
        Me.Label114.BackColor = System.Drawing.Color.Brown
        Me.Label114.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label114.ForeColor = System.Drawing.Color.White
        Me.Label114.Location = New System.Drawing.Point(12, 105)
        Me.Label114.Name = "Label114"
        Me.Label114.Size = New System.Drawing.Size(48, 16)
        Me.Label114.TabIndex = 5
        Me.Label114.Text = "　　６"
        '
        'Label115
        '
        Me.Label115.BackColor = System.Drawing.Color.Black
        Me.Label115.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label115.ForeColor = System.Drawing.Color.White
        Me.Label115.Location = New System.Drawing.Point(12, 20)
        Me.Label115.Name = "Label115"
        Me.Label115.Size = New System.Drawing.Size(48, 16)
        Me.Label115.TabIndex = 0
        Me.Label115.Text = "　　１"
        '
        'Label116
        '
        Me.Label116.BackColor = System.Drawing.Color.Red
        Me.Label116.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label116.ForeColor = System.Drawing.Color.White
        Me.Label116.Location = New System.Drawing.Point(12, 37)
        Me.Label116.Name = "Label116"
        Me.Label116.Size = New System.Drawing.Size(48, 16)
        Me.Label116.TabIndex = 1
        Me.Label116.Text = "　　２"
        '
        'Label117
        '
        Me.Label117.BackColor = System.Drawing.Color.Blue
        Me.Label117.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label117.ForeColor = System.Drawing.Color.White
        Me.Label117.Location = New System.Drawing.Point(12, 54)
        Me.Label117.Name = "Label117"
        Me.Label117.Size = New System.Drawing.Size(48, 16)
        Me.Label117.TabIndex = 2
        Me.Label117.Text = "　　３"
        '
        'btnH標準設定
        '
        Me.btnH標準設定.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnH標準設定.Location = New System.Drawing.Point(436, 284)
        Me.btnH標準設定.Name = "btnH標準設定"
        Me.btnH標準設定.Size = New System.Drawing.Size(102, 26)
        Me.btnH標準設定.TabIndex = 54
        Me.btnH標準設定.Text = "標準設定に戻す"
        '
        'GroupBox29
        '
        Me.GroupBox29.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.GroupBox29.Controls.Add(Me.ComboH4)
        Me.GroupBox29.Controls.Add(Me.Label65)
        Me.GroupBox29.ForeColor = System.Drawing.Color.Red
        Me.GroupBox29.Location = New System.Drawing.Point(500, 12)
        Me.GroupBox29.Name = "GroupBox29"
        Me.GroupBox29.Size = New System.Drawing.Size(96, 40)
        Me.GroupBox29.TabIndex = 46
        Me.GroupBox29.TabStop = False
        Me.GroupBox29.Text = "背景色"
        '
        'ComboH4
        '
        Me.ComboH4.Items.AddRange(New Object() {"1", "2", "3", "4", "5", "6", "7", "8", "9", "10", "11", "12"})
        Me.ComboH4.Location = New System.Drawing.Point(48, 12)
        Me.ComboH4.MaxDropDownItems = 20
        Me.ComboH4.Name = "ComboH4"
        Me.ComboH4.Size = New System.Drawing.Size(40, 20)
        Me.ComboH4.TabIndex = 33
        Me.ComboH4.Text = "1"
        '
        'Label65
        '
        Me.Label65.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label65.ForeColor = System.Drawing.Color.Black
        Me.Label65.Location = New System.Drawing.Point(4, 16)
        Me.Label65.Name = "Label65"
        Me.Label65.Size = New System.Drawing.Size(48, 16)
        Me.Label65.TabIndex = 34
        Me.Label65.Text = "背景色"
        '
        'GroupBox40
        '
        Me.GroupBox40.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.GroupBox40.Controls.Add(Me.ComboH1)
        Me.GroupBox40.Controls.Add(Me.ComboH2)
        Me.GroupBox40.Controls.Add(Me.Label68)
        Me.GroupBox40.Controls.Add(Me.Label66)
        Me.GroupBox40.Controls.Add(Me.ComboH3)
        Me.GroupBox40.Controls.Add(Me.Label69)
        Me.GroupBox40.ForeColor = System.Drawing.Color.White
        Me.GroupBox40.Location = New System.Drawing.Point(304, 12)
        Me.GroupBox40.Name = "GroupBox40"
        Me.GroupBox40.Size = New System.Drawing.Size(118, 84)
        Me.GroupBox40.TabIndex = 42
        Me.GroupBox40.TabStop = False
        Me.GroupBox40.Text = "線　色 "
        '
        'ComboH1
        '
        Me.ComboH1.Items.AddRange(New Object() {"1", "2", "3", "4", "5", "6", "7", "8", "9", "10", "11"})
        Me.ComboH1.Location = New System.Drawing.Point(74, 18)
        Me.ComboH1.MaxDropDownItems = 20
        Me.ComboH1.Name = "ComboH1"
        Me.ComboH1.Size = New System.Drawing.Size(36, 20)
        Me.ComboH1.TabIndex = 45
        Me.ComboH1.Text = "1"
        '
        'ComboH2
        '
        Me.ComboH2.Items.AddRange(New Object() {"1", "2", "3", "4", "5", "6", "7", "8", "9", "10", "11"})
        Me.ComboH2.Location = New System.Drawing.Point(74, 38)
        Me.ComboH2.MaxDropDownItems = 20
        Me.ComboH2.Name = "ComboH2"
        Me.ComboH2.Size = New System.Drawing.Size(36, 20)
        Me.ComboH2.TabIndex = 44
        Me.ComboH2.Text = "1"
        '
        'Label68
        '
        Me.Label68.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label68.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label68.Location = New System.Drawing.Point(2, 42)
        Me.Label68.Name = "Label68"
        Me.Label68.Size = New System.Drawing.Size(66, 14)
        Me.Label68.TabIndex = 42
        Me.Label68.Text = "数量表線色"
        '
        'Label66
        '
        Me.Label66.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label66.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label66.Location = New System.Drawing.Point(4, 24)
        Me.Label66.Name = "Label66"
        Me.Label66.Size = New System.Drawing.Size(66, 14)
        Me.Label66.TabIndex = 36
        Me.Label66.Text = "展開図線色"
        '
        'ComboH3
        '
        Me.ComboH3.Items.AddRange(New Object() {"1", "2", "3", "4", "5", "6", "7", "8", "9", "10", "11"})
        Me.ComboH3.Location = New System.Drawing.Point(74, 58)
        Me.ComboH3.MaxDropDownItems = 20
        Me.ComboH3.Name = "ComboH3"
        Me.ComboH3.Size = New System.Drawing.Size(36, 20)
        Me.ComboH3.TabIndex = 46
        Me.ComboH3.Text = "5"
        '
        'Label69
        '
        Me.Label69.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label69.ForeColor = System.Drawing.Color.Black
        Me.Label69.Location = New System.Drawing.Point(4, 62)
        Me.Label69.Name = "Label69"
        Me.Label69.Size = New System.Drawing.Size(66, 16)
        Me.Label69.TabIndex = 37
        Me.Label69.Text = "図面枠線色"
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.White
        Me.Panel1.Controls.Add(Me.Label123)
        Me.Panel1.Controls.Add(Me.Label82)
        Me.Panel1.Controls.Add(Me.Label56)
        Me.Panel1.Controls.Add(Me.Label55)
        Me.Panel1.Controls.Add(Me.Label53)
        Me.Panel1.Controls.Add(Me.Label52)
        Me.Panel1.Controls.Add(Me.Label50)
        Me.Panel1.Controls.Add(Me.Label49)
        Me.Panel1.Controls.Add(Me.Label48)
        Me.Panel1.Controls.Add(Me.GroupBox27)
        Me.Panel1.Controls.Add(Me.GroupBox18)
        Me.Panel1.Controls.Add(Me.GroupBox20)
        Me.Panel1.Controls.Add(Me.GroupBox13)
        Me.Panel1.Controls.Add(Me.GroupBox21)
        Me.Panel1.Controls.Add(Me.GroupBox25)
        Me.Panel1.Controls.Add(Me.GroupBox17)
        Me.Panel1.Controls.Add(Me.GroupBox12)
        Me.Panel1.Controls.Add(Me.GroupBox23)
        Me.Panel1.Controls.Add(Me.GroupBox10)
        Me.Panel1.Controls.Add(Me.GroupBox14)
        Me.Panel1.Controls.Add(Me.GroupBox24)
        Me.Panel1.Controls.Add(Me.GroupBox9)
        Me.Panel1.Controls.Add(Me.GroupBox19)
        Me.Panel1.Controls.Add(Me.GroupBox16)
        Me.Panel1.Controls.Add(Me.GroupBox28)
        Me.Panel1.Controls.Add(Me.GroupBox15)
        Me.Panel1.Controls.Add(Me.GroupBox26)
        Me.Panel1.Controls.Add(Me.GroupBox22)
        Me.Panel1.Controls.Add(Me.GroupBox11)
        Me.Panel1.ForeColor = System.Drawing.Color.Transparent
        Me.Panel1.Location = New System.Drawing.Point(168, 116)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(248, 164)
        Me.Panel1.TabIndex = 28
        '
        'Label123
        '
        Me.Label123.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label123.ForeColor = System.Drawing.Color.Black
        Me.Label123.Location = New System.Drawing.Point(84, 66)
        Me.Label123.Name = "Label123"
        Me.Label123.Size = New System.Drawing.Size(16, 16)
        Me.Label123.TabIndex = 41
        Me.Label123.Text = "①"
        '
        'Label82
        '
        Me.Label82.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label82.ForeColor = System.Drawing.Color.Black
        Me.Label82.Location = New System.Drawing.Point(86, 68)
        Me.Label82.Name = "Label82"
        Me.Label82.Size = New System.Drawing.Size(14, 12)
        Me.Label82.TabIndex = 40
        Me.Label82.Text = "１"
        '
        'Label56
        '
        Me.Label56.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label56.ForeColor = System.Drawing.Color.Red
        Me.Label56.Location = New System.Drawing.Point(80, 102)
        Me.Label56.Name = "Label56"
        Me.Label56.Size = New System.Drawing.Size(21, 10)
        Me.Label56.TabIndex = 39
        Me.Label56.Text = "6.3"
        '
        'Label55
        '
        Me.Label55.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label55.ForeColor = System.Drawing.Color.Black
        Me.Label55.Location = New System.Drawing.Point(80, 88)
        Me.Label55.Name = "Label55"
        Me.Label55.Size = New System.Drawing.Size(22, 8)
        Me.Label55.TabIndex = 38
        Me.Label55.Text = "6.2"
        '
        'Label53
        '
        Me.Label53.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label53.ForeColor = System.Drawing.Color.Red
        Me.Label53.Location = New System.Drawing.Point(106, 70)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(20, 8)
        Me.Label53.TabIndex = 36
        Me.Label53.Text = "4.6"
        '
        'Label52
        '
        Me.Label52.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label52.ForeColor = System.Drawing.Color.Red
        Me.Label52.Location = New System.Drawing.Point(54, 70)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(20, 8)
        Me.Label52.TabIndex = 35
        Me.Label52.Text = "5.1"
        '
        'Label50
        '
        Me.Label50.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label50.ForeColor = System.Drawing.Color.Black
        Me.Label50.Location = New System.Drawing.Point(106, 62)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(20, 8)
        Me.Label50.TabIndex = 33
        Me.Label50.Text = "4.5"
        '
        'Label49
        '
        Me.Label49.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label49.ForeColor = System.Drawing.Color.Black
        Me.Label49.Location = New System.Drawing.Point(54, 62)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(20, 8)
        Me.Label49.TabIndex = 32
        Me.Label49.Text = "5.0"
        '
        'Label48
        '
        Me.Label48.ForeColor = System.Drawing.Color.Black
        Me.Label48.Location = New System.Drawing.Point(88, 16)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(60, 16)
        Me.Label48.TabIndex = 28
        Me.Label48.Text = "展　開　図"
        '
        'GroupBox27
        '
        Me.GroupBox27.BackColor = System.Drawing.Color.Black
        Me.GroupBox27.Location = New System.Drawing.Point(24, 140)
        Me.GroupBox27.Name = "GroupBox27"
        Me.GroupBox27.Size = New System.Drawing.Size(128, 1)
        Me.GroupBox27.TabIndex = 19
        Me.GroupBox27.TabStop = False
        Me.GroupBox27.Text = "GroupBox27"
        '
        'GroupBox18
        '
        Me.GroupBox18.BackColor = System.Drawing.Color.Black
        Me.GroupBox18.Location = New System.Drawing.Point(200, 144)
        Me.GroupBox18.Name = "GroupBox18"
        Me.GroupBox18.Size = New System.Drawing.Size(36, 1)
        Me.GroupBox18.TabIndex = 10
        Me.GroupBox18.TabStop = False
        Me.GroupBox18.Text = "GroupBox18"
        '
        'GroupBox20
        '
        Me.GroupBox20.BackColor = System.Drawing.Color.Black
        Me.GroupBox20.Location = New System.Drawing.Point(24, 148)
        Me.GroupBox20.Name = "GroupBox20"
        Me.GroupBox20.Size = New System.Drawing.Size(128, 1)
        Me.GroupBox20.TabIndex = 12
        Me.GroupBox20.TabStop = False
        Me.GroupBox20.Text = "GroupBox20"
        '
        'GroupBox13
        '
        Me.GroupBox13.BackColor = System.Drawing.Color.Black
        Me.GroupBox13.Location = New System.Drawing.Point(200, 128)
        Me.GroupBox13.Name = "GroupBox13"
        Me.GroupBox13.Size = New System.Drawing.Size(2, 24)
        Me.GroupBox13.TabIndex = 5
        Me.GroupBox13.TabStop = False
        Me.GroupBox13.Text = "GroupBox13"
        '
        'GroupBox21
        '
        Me.GroupBox21.BackColor = System.Drawing.Color.Black
        Me.GroupBox21.Location = New System.Drawing.Point(24, 120)
        Me.GroupBox21.Name = "GroupBox21"
        Me.GroupBox21.Size = New System.Drawing.Size(1, 30)
        Me.GroupBox21.TabIndex = 13
        Me.GroupBox21.TabStop = False
        Me.GroupBox21.Text = "GroupBox21"
        '
        'GroupBox25
        '
        Me.GroupBox25.BackColor = System.Drawing.Color.Black
        Me.GroupBox25.Location = New System.Drawing.Point(120, 120)
        Me.GroupBox25.Name = "GroupBox25"
        Me.GroupBox25.Size = New System.Drawing.Size(1, 30)
        Me.GroupBox25.TabIndex = 17
        Me.GroupBox25.TabStop = False
        Me.GroupBox25.Text = "GroupBox25"
        '
        'GroupBox17
        '
        Me.GroupBox17.BackColor = System.Drawing.Color.Black
        Me.GroupBox17.Location = New System.Drawing.Point(200, 136)
        Me.GroupBox17.Name = "GroupBox17"
        Me.GroupBox17.Size = New System.Drawing.Size(36, 1)
        Me.GroupBox17.TabIndex = 9
        Me.GroupBox17.TabStop = False
        Me.GroupBox17.Text = "GroupBox17"
        '
        'GroupBox12
        '
        Me.GroupBox12.BackColor = System.Drawing.Color.Black
        Me.GroupBox12.ForeColor = System.Drawing.Color.Transparent
        Me.GroupBox12.Location = New System.Drawing.Point(240, 8)
        Me.GroupBox12.Name = "GroupBox12"
        Me.GroupBox12.Size = New System.Drawing.Size(2, 148)
        Me.GroupBox12.TabIndex = 4
        Me.GroupBox12.TabStop = False
        Me.GroupBox12.Text = "GroupBox12"
        '
        'GroupBox23
        '
        Me.GroupBox23.BackColor = System.Drawing.Color.Black
        Me.GroupBox23.Location = New System.Drawing.Point(56, 120)
        Me.GroupBox23.Name = "GroupBox23"
        Me.GroupBox23.Size = New System.Drawing.Size(1, 30)
        Me.GroupBox23.TabIndex = 15
        Me.GroupBox23.TabStop = False
        Me.GroupBox23.Text = "GroupBox23"
        '
        'GroupBox10
        '
        Me.GroupBox10.BackColor = System.Drawing.Color.Black
        Me.GroupBox10.ForeColor = System.Drawing.Color.Transparent
        Me.GroupBox10.Location = New System.Drawing.Point(8, 156)
        Me.GroupBox10.Name = "GroupBox10"
        Me.GroupBox10.Size = New System.Drawing.Size(234, 2)
        Me.GroupBox10.TabIndex = 2
        Me.GroupBox10.TabStop = False
        Me.GroupBox10.Text = "GroupBox10"
        '
        'GroupBox14
        '
        Me.GroupBox14.BackColor = System.Drawing.Color.Black
        Me.GroupBox14.Location = New System.Drawing.Point(236, 128)
        Me.GroupBox14.Name = "GroupBox14"
        Me.GroupBox14.Size = New System.Drawing.Size(2, 24)
        Me.GroupBox14.TabIndex = 6
        Me.GroupBox14.TabStop = False
        Me.GroupBox14.Text = "GroupBox14"
        '
        'GroupBox24
        '
        Me.GroupBox24.BackColor = System.Drawing.Color.Black
        Me.GroupBox24.Location = New System.Drawing.Point(88, 120)
        Me.GroupBox24.Name = "GroupBox24"
        Me.GroupBox24.Size = New System.Drawing.Size(1, 30)
        Me.GroupBox24.TabIndex = 16
        Me.GroupBox24.TabStop = False
        Me.GroupBox24.Text = "GroupBox24"
        '
        'GroupBox9
        '
        Me.GroupBox9.BackColor = System.Drawing.Color.Black
        Me.GroupBox9.ForeColor = System.Drawing.Color.Transparent
        Me.GroupBox9.Location = New System.Drawing.Point(8, 8)
        Me.GroupBox9.Name = "GroupBox9"
        Me.GroupBox9.Size = New System.Drawing.Size(232, 2)
        Me.GroupBox9.TabIndex = 1
        Me.GroupBox9.TabStop = False
        Me.GroupBox9.Text = "GroupBox9"
        '
        'GroupBox19
        '
        Me.GroupBox19.BackColor = System.Drawing.Color.Black
        Me.GroupBox19.Location = New System.Drawing.Point(24, 120)
        Me.GroupBox19.Name = "GroupBox19"
        Me.GroupBox19.Size = New System.Drawing.Size(128, 1)
        Me.GroupBox19.TabIndex = 11
        Me.GroupBox19.TabStop = False
        Me.GroupBox19.Text = "GroupBox19"
        '
        'GroupBox16
        '
        Me.GroupBox16.BackColor = System.Drawing.Color.Black
        Me.GroupBox16.Location = New System.Drawing.Point(200, 152)
        Me.GroupBox16.Name = "GroupBox16"
        Me.GroupBox16.Size = New System.Drawing.Size(38, 2)
        Me.GroupBox16.TabIndex = 8
        Me.GroupBox16.TabStop = False
        Me.GroupBox16.Text = "GroupBox16"
        '
        'GroupBox28
        '
        Me.GroupBox28.BackColor = System.Drawing.Color.Black
        Me.GroupBox28.Location = New System.Drawing.Point(24, 124)
        Me.GroupBox28.Name = "GroupBox28"
        Me.GroupBox28.Size = New System.Drawing.Size(128, 1)
        Me.GroupBox28.TabIndex = 20
        Me.GroupBox28.TabStop = False
        Me.GroupBox28.Text = "GroupBox28"
        '
        'GroupBox15
        '
        Me.GroupBox15.BackColor = System.Drawing.Color.Black
        Me.GroupBox15.Location = New System.Drawing.Point(200, 128)
        Me.GroupBox15.Name = "GroupBox15"
        Me.GroupBox15.Size = New System.Drawing.Size(36, 2)
        Me.GroupBox15.TabIndex = 7
        Me.GroupBox15.TabStop = False
        Me.GroupBox15.Text = "GroupBox15"
        '
        'GroupBox26
        '
        Me.GroupBox26.BackColor = System.Drawing.Color.Black
        Me.GroupBox26.Location = New System.Drawing.Point(24, 132)
        Me.GroupBox26.Name = "GroupBox26"
        Me.GroupBox26.Size = New System.Drawing.Size(128, 1)
        Me.GroupBox26.TabIndex = 18
        Me.GroupBox26.TabStop = False
        Me.InitializeComponentPart2()
        Me.InitializeComponentPart3()
        Me.InitializeComponentPart4()
    End Sub
End Class
