<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frm操作説明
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

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frm操作説明))
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.PictureBox6 = New System.Windows.Forms.PictureBox
        Me.LabelH5 = New System.Windows.Forms.Label
        Me.LabelH7 = New System.Windows.Forms.Label
        Me.PictureBox8 = New System.Windows.Forms.PictureBox
        Me.LabelH6 = New System.Windows.Forms.Label
        Me.PictureBox7 = New System.Windows.Forms.PictureBox
        Me.LabelH13 = New System.Windows.Forms.Label
        Me.LabelH12 = New System.Windows.Forms.Label
        Me.LabelH11 = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.LabelH10 = New System.Windows.Forms.Label
        Me.LabelH9 = New System.Windows.Forms.Label
        Me.LabelH8 = New System.Windows.Forms.Label
        Me.LabelH4 = New System.Windows.Forms.Label
        Me.LabelH3 = New System.Windows.Forms.Label
        Me.LabelH2 = New System.Windows.Forms.Label
        Me.LabelH1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.PictureBox2 = New System.Windows.Forms.PictureBox
        Me.PictureBox3 = New System.Windows.Forms.PictureBox
        Me.PictureBox4 = New System.Windows.Forms.PictureBox
        Me.PictureBox5 = New System.Windows.Forms.PictureBox
        Me.PictureBox9 = New System.Windows.Forms.PictureBox
        Me.PictureBox10 = New System.Windows.Forms.PictureBox
        Me.PictureBox11 = New System.Windows.Forms.PictureBox
        Me.PictureBox12 = New System.Windows.Forms.PictureBox
        Me.PictureBox13 = New System.Windows.Forms.PictureBox
        Me.PictureBox14 = New System.Windows.Forms.PictureBox
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.BtnOK = New System.Windows.Forms.Button
        Me.CheckBox1 = New System.Windows.Forms.CheckBox
        Me.TabControl1 = New System.Windows.Forms.TabControl
        Me.TabPage1 = New System.Windows.Forms.TabPage
        Me.Labelタイトル = New System.Windows.Forms.Label
        Me.Lblカウント = New System.Windows.Forms.TextBox
        Me.Button2 = New System.Windows.Forms.Button
        Me.Button1 = New System.Windows.Forms.Button
        Me.TabPage2 = New System.Windows.Forms.TabPage
        Me.LabelタイトルM = New System.Windows.Forms.Label
        Me.LblMカウント = New System.Windows.Forms.TextBox
        Me.ButtonM2 = New System.Windows.Forms.Button
        Me.ButtonM1 = New System.Windows.Forms.Button
        Me.GroupBoxM1 = New System.Windows.Forms.GroupBox
        Me.PictureBoxM5 = New System.Windows.Forms.PictureBox
        Me.LabelM4 = New System.Windows.Forms.Label
        Me.PictureBoxM9 = New System.Windows.Forms.PictureBox
        Me.PictureBoxM2 = New System.Windows.Forms.PictureBox
        Me.PictureBoxM3 = New System.Windows.Forms.PictureBox
        Me.PictureBoxM4 = New System.Windows.Forms.PictureBox
        Me.PictureBoxM6 = New System.Windows.Forms.PictureBox
        Me.PictureBoxM7 = New System.Windows.Forms.PictureBox
        Me.PictureBoxM8 = New System.Windows.Forms.PictureBox
        Me.PictureBoxM10 = New System.Windows.Forms.PictureBox
        Me.PictureBoxM11 = New System.Windows.Forms.PictureBox
        Me.PictureBoxM12 = New System.Windows.Forms.PictureBox
        Me.LabelM11 = New System.Windows.Forms.Label
        Me.LabelM10 = New System.Windows.Forms.Label
        Me.LabelM9 = New System.Windows.Forms.Label
        Me.Label18 = New System.Windows.Forms.Label
        Me.LabelM7 = New System.Windows.Forms.Label
        Me.LabelM6 = New System.Windows.Forms.Label
        Me.LabelM5 = New System.Windows.Forms.Label
        Me.LabelM3 = New System.Windows.Forms.Label
        Me.LabelM2 = New System.Windows.Forms.Label
        Me.LabelM1 = New System.Windows.Forms.Label
        Me.LabelM8 = New System.Windows.Forms.Label
        Me.Label26 = New System.Windows.Forms.Label
        Me.Label27 = New System.Windows.Forms.Label
        Me.PictureBoxM1 = New System.Windows.Forms.PictureBox
        Me.TabPage3 = New System.Windows.Forms.TabPage
        Me.LabelタイトルMH = New System.Windows.Forms.Label
        Me.LblMHカウント = New System.Windows.Forms.TextBox
        Me.ButtonMH2 = New System.Windows.Forms.Button
        Me.ButtonMH1 = New System.Windows.Forms.Button
        Me.GroupBoxMH1 = New System.Windows.Forms.GroupBox
        Me.PictureBoxMH2 = New System.Windows.Forms.PictureBox
        Me.PictureBoxMH3 = New System.Windows.Forms.PictureBox
        Me.PictureBoxMH4 = New System.Windows.Forms.PictureBox
        Me.PictureBoxMH5 = New System.Windows.Forms.PictureBox
        Me.Label30 = New System.Windows.Forms.Label
        Me.LabelMH4 = New System.Windows.Forms.Label
        Me.LabelMH3 = New System.Windows.Forms.Label
        Me.LabelMH2 = New System.Windows.Forms.Label
        Me.LabelMH1 = New System.Windows.Forms.Label
        Me.Label38 = New System.Windows.Forms.Label
        Me.Label39 = New System.Windows.Forms.Label
        Me.PictureBoxMH1 = New System.Windows.Forms.PictureBox
        Me.GroupBox1.SuspendLayout()
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        Me.GroupBoxM1.SuspendLayout()
        CType(Me.PictureBoxM5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxM9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxM2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxM3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxM4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxM6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxM7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxM8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxM10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxM11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxM12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxM1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage3.SuspendLayout()
        Me.GroupBoxMH1.SuspendLayout()
        CType(Me.PictureBoxMH2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxMH3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxMH4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxMH5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxMH1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'GroupBox1
        '
        Me.GroupBox1.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.GroupBox1.Controls.Add(Me.PictureBox6)
        Me.GroupBox1.Controls.Add(Me.LabelH5)
        Me.GroupBox1.Controls.Add(Me.LabelH7)
        Me.GroupBox1.Controls.Add(Me.PictureBox8)
        Me.GroupBox1.Controls.Add(Me.LabelH6)
        Me.GroupBox1.Controls.Add(Me.PictureBox7)
        Me.GroupBox1.Controls.Add(Me.LabelH13)
        Me.GroupBox1.Controls.Add(Me.LabelH12)
        Me.GroupBox1.Controls.Add(Me.LabelH11)
        Me.GroupBox1.Controls.Add(Me.Label10)
        Me.GroupBox1.Controls.Add(Me.LabelH10)
        Me.GroupBox1.Controls.Add(Me.LabelH9)
        Me.GroupBox1.Controls.Add(Me.LabelH8)
        Me.GroupBox1.Controls.Add(Me.LabelH4)
        Me.GroupBox1.Controls.Add(Me.LabelH3)
        Me.GroupBox1.Controls.Add(Me.LabelH2)
        Me.GroupBox1.Controls.Add(Me.LabelH1)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Controls.Add(Me.PictureBox2)
        Me.GroupBox1.Controls.Add(Me.PictureBox3)
        Me.GroupBox1.Controls.Add(Me.PictureBox4)
        Me.GroupBox1.Controls.Add(Me.PictureBox5)
        Me.GroupBox1.Controls.Add(Me.PictureBox9)
        Me.GroupBox1.Controls.Add(Me.PictureBox10)
        Me.GroupBox1.Controls.Add(Me.PictureBox11)
        Me.GroupBox1.Controls.Add(Me.PictureBox12)
        Me.GroupBox1.Controls.Add(Me.PictureBox13)
        Me.GroupBox1.Controls.Add(Me.PictureBox14)
        Me.GroupBox1.Location = New System.Drawing.Point(69, 44)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(636, 376)
        Me.GroupBox1.TabIndex = 4
        Me.GroupBox1.TabStop = False
        '
        'PictureBox6
        '
        Me.PictureBox6.Image = CType(resources.GetObject("PictureBox6.Image"), System.Drawing.Image)
        Me.PictureBox6.Location = New System.Drawing.Point(419, 147)
        Me.PictureBox6.Name = "PictureBox6"
        Me.PictureBox6.Size = New System.Drawing.Size(16, 16)
        Me.PictureBox6.TabIndex = 38
        Me.PictureBox6.TabStop = False
        Me.PictureBox6.Visible = False
        '
        'LabelH5
        '
        Me.LabelH5.BackColor = System.Drawing.Color.White
        Me.LabelH5.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelH5.Location = New System.Drawing.Point(140, 147)
        Me.LabelH5.Name = "LabelH5"
        Me.LabelH5.Size = New System.Drawing.Size(270, 18)
        Me.LabelH5.TabIndex = 37
        Me.LabelH5.Text = "５．データ入力方法の基準"
        '
        'LabelH7
        '
        Me.LabelH7.BackColor = System.Drawing.Color.White
        Me.LabelH7.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelH7.Location = New System.Drawing.Point(190, 187)
        Me.LabelH7.Name = "LabelH7"
        Me.LabelH7.Size = New System.Drawing.Size(270, 18)
        Me.LabelH7.TabIndex = 35
        Me.LabelH7.Text = "７．図面を複数枚に表示する"
        '
        'PictureBox8
        '
        Me.PictureBox8.Image = CType(resources.GetObject("PictureBox8.Image"), System.Drawing.Image)
        Me.PictureBox8.Location = New System.Drawing.Point(466, 187)
        Me.PictureBox8.Name = "PictureBox8"
        Me.PictureBox8.Size = New System.Drawing.Size(16, 16)
        Me.PictureBox8.TabIndex = 36
        Me.PictureBox8.TabStop = False
        Me.PictureBox8.Visible = False
        '
        'LabelH6
        '
        Me.LabelH6.BackColor = System.Drawing.Color.White
        Me.LabelH6.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelH6.Location = New System.Drawing.Point(165, 167)
        Me.LabelH6.Name = "LabelH6"
        Me.LabelH6.Size = New System.Drawing.Size(270, 18)
        Me.LabelH6.TabIndex = 33
        Me.LabelH6.Text = "６．展開図をＸ・Ｙ座標で段変えする"
        '
        'PictureBox7
        '
        Me.PictureBox7.Image = CType(resources.GetObject("PictureBox7.Image"), System.Drawing.Image)
        Me.PictureBox7.Location = New System.Drawing.Point(441, 167)
        Me.PictureBox7.Name = "PictureBox7"
        Me.PictureBox7.Size = New System.Drawing.Size(16, 16)
        Me.PictureBox7.TabIndex = 34
        Me.PictureBox7.TabStop = False
        Me.PictureBox7.Visible = False
        '
        'LabelH13
        '
        Me.LabelH13.BackColor = System.Drawing.Color.White
        Me.LabelH13.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelH13.Location = New System.Drawing.Point(340, 307)
        Me.LabelH13.Name = "LabelH13"
        Me.LabelH13.Size = New System.Drawing.Size(270, 18)
        Me.LabelH13.TabIndex = 13
        Me.LabelH13.Text = "１３．数量表を表示する"
        '
        'LabelH12
        '
        Me.LabelH12.BackColor = System.Drawing.Color.White
        Me.LabelH12.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelH12.Location = New System.Drawing.Point(315, 287)
        Me.LabelH12.Name = "LabelH12"
        Me.LabelH12.Size = New System.Drawing.Size(270, 18)
        Me.LabelH12.TabIndex = 12
        Me.LabelH12.Text = "１２．印刷する"
        '
        'LabelH11
        '
        Me.LabelH11.BackColor = System.Drawing.Color.White
        Me.LabelH11.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelH11.Location = New System.Drawing.Point(290, 267)
        Me.LabelH11.Name = "LabelH11"
        Me.LabelH11.Size = New System.Drawing.Size(270, 18)
        Me.LabelH11.TabIndex = 11
        Me.LabelH11.Text = "１１．ＨＯ_ＣＡＤpaoで表示・保存する"
        '
        'Label10
        '
        Me.Label10.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label10.ForeColor = System.Drawing.Color.DarkGoldenrod
        Me.Label10.Location = New System.Drawing.Point(132, 349)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(394, 24)
        Me.Label10.TabIndex = 10
        Me.Label10.Text = "下の[進む→]ボタンを押してください。説明が表示されます。"
        '
        'LabelH10
        '
        Me.LabelH10.BackColor = System.Drawing.Color.White
        Me.LabelH10.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelH10.Location = New System.Drawing.Point(265, 247)
        Me.LabelH10.Name = "LabelH10"
        Me.LabelH10.Size = New System.Drawing.Size(270, 18)
        Me.LabelH10.TabIndex = 9
        Me.LabelH10.Text = "１０．作図の詳細設定をする"
        '
        'LabelH9
        '
        Me.LabelH9.BackColor = System.Drawing.Color.White
        Me.LabelH9.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelH9.Location = New System.Drawing.Point(240, 227)
        Me.LabelH9.Name = "LabelH9"
        Me.LabelH9.Size = New System.Drawing.Size(270, 18)
        Me.LabelH9.TabIndex = 8
        Me.LabelH9.Text = "９．ヘロン展開図（等倍）を表示する"
        '
        'LabelH8
        '
        Me.LabelH8.BackColor = System.Drawing.Color.White
        Me.LabelH8.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelH8.Location = New System.Drawing.Point(215, 207)
        Me.LabelH8.Name = "LabelH8"
        Me.LabelH8.Size = New System.Drawing.Size(270, 18)
        Me.LabelH8.TabIndex = 7
        Me.LabelH8.Text = "８．ヘロン展開図（縮小）を表示する"
        '
        'LabelH4
        '
        Me.LabelH4.BackColor = System.Drawing.Color.White
        Me.LabelH4.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelH4.Location = New System.Drawing.Point(115, 127)
        Me.LabelH4.Name = "LabelH4"
        Me.LabelH4.Size = New System.Drawing.Size(270, 18)
        Me.LabelH4.TabIndex = 6
        Me.LabelH4.Text = "４．データ入力画面の説明"
        '
        'LabelH3
        '
        Me.LabelH3.BackColor = System.Drawing.Color.White
        Me.LabelH3.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelH3.Location = New System.Drawing.Point(90, 107)
        Me.LabelH3.Name = "LabelH3"
        Me.LabelH3.Size = New System.Drawing.Size(270, 18)
        Me.LabelH3.TabIndex = 5
        Me.LabelH3.Text = "３．データを入力する"
        '
        'LabelH2
        '
        Me.LabelH2.BackColor = System.Drawing.Color.White
        Me.LabelH2.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelH2.Location = New System.Drawing.Point(65, 87)
        Me.LabelH2.Name = "LabelH2"
        Me.LabelH2.Size = New System.Drawing.Size(270, 18)
        Me.LabelH2.TabIndex = 4
        Me.LabelH2.Text = "２．データ入力画面を表示する"
        '
        'LabelH1
        '
        Me.LabelH1.BackColor = System.Drawing.Color.White
        Me.LabelH1.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelH1.Location = New System.Drawing.Point(40, 67)
        Me.LabelH1.Name = "LabelH1"
        Me.LabelH1.Size = New System.Drawing.Size(270, 18)
        Me.LabelH1.TabIndex = 3
        Me.LabelH1.Text = "１．新規ファイルを開く（図面サイズ選択）"
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Green
        Me.Label2.Location = New System.Drawing.Point(265, 29)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(288, 36)
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "データ入力～印刷迄の簡単説明をします。詳細はヘルプファイルをご覧下さい。"
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("ＭＳ 明朝", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Blue
        Me.Label1.Location = New System.Drawing.Point(35, 23)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(224, 42)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "ヘロン展開図操作説明（基礎編）"
        '
        'PictureBox2
        '
        Me.PictureBox2.Image = CType(resources.GetObject("PictureBox2.Image"), System.Drawing.Image)
        Me.PictureBox2.Location = New System.Drawing.Point(316, 67)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(18, 16)
        Me.PictureBox2.TabIndex = 23
        Me.PictureBox2.TabStop = False
        Me.PictureBox2.Visible = False
        '
        'PictureBox3
        '
        Me.PictureBox3.Image = CType(resources.GetObject("PictureBox3.Image"), System.Drawing.Image)
        Me.PictureBox3.Location = New System.Drawing.Point(341, 87)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(18, 16)
        Me.PictureBox3.TabIndex = 24
        Me.PictureBox3.TabStop = False
        Me.PictureBox3.Visible = False
        '
        'PictureBox4
        '
        Me.PictureBox4.Image = CType(resources.GetObject("PictureBox4.Image"), System.Drawing.Image)
        Me.PictureBox4.Location = New System.Drawing.Point(366, 107)
        Me.PictureBox4.Name = "PictureBox4"
        Me.PictureBox4.Size = New System.Drawing.Size(16, 16)
        Me.PictureBox4.TabIndex = 25
        Me.PictureBox4.TabStop = False
        Me.PictureBox4.Visible = False
        '
        'PictureBox5
        '
        Me.PictureBox5.Image = CType(resources.GetObject("PictureBox5.Image"), System.Drawing.Image)
        Me.PictureBox5.Location = New System.Drawing.Point(391, 127)
        Me.PictureBox5.Name = "PictureBox5"
        Me.PictureBox5.Size = New System.Drawing.Size(16, 16)
        Me.PictureBox5.TabIndex = 28
        Me.PictureBox5.TabStop = False
        Me.PictureBox5.Visible = False
        '
        'PictureBox9
        '
        Me.PictureBox9.Image = CType(resources.GetObject("PictureBox9.Image"), System.Drawing.Image)
        Me.PictureBox9.Location = New System.Drawing.Point(491, 207)
        Me.PictureBox9.Name = "PictureBox9"
        Me.PictureBox9.Size = New System.Drawing.Size(16, 16)
        Me.PictureBox9.TabIndex = 26
        Me.PictureBox9.TabStop = False
        Me.PictureBox9.Visible = False
        '
        'PictureBox10
        '
        Me.PictureBox10.Image = CType(resources.GetObject("PictureBox10.Image"), System.Drawing.Image)
        Me.PictureBox10.Location = New System.Drawing.Point(516, 227)
        Me.PictureBox10.Name = "PictureBox10"
        Me.PictureBox10.Size = New System.Drawing.Size(16, 16)
        Me.PictureBox10.TabIndex = 27
        Me.PictureBox10.TabStop = False
        Me.PictureBox10.Visible = False
        '
        'PictureBox11
        '
        Me.PictureBox11.Image = CType(resources.GetObject("PictureBox11.Image"), System.Drawing.Image)
        Me.PictureBox11.Location = New System.Drawing.Point(538, 247)
        Me.PictureBox11.Name = "PictureBox11"
        Me.PictureBox11.Size = New System.Drawing.Size(16, 16)
        Me.PictureBox11.TabIndex = 29
        Me.PictureBox11.TabStop = False
        Me.PictureBox11.Visible = False
        '
        'PictureBox12
        '
        Me.PictureBox12.Image = CType(resources.GetObject("PictureBox12.Image"), System.Drawing.Image)
        Me.PictureBox12.Location = New System.Drawing.Point(566, 267)
        Me.PictureBox12.Name = "PictureBox12"
        Me.PictureBox12.Size = New System.Drawing.Size(16, 16)
        Me.PictureBox12.TabIndex = 30
        Me.PictureBox12.TabStop = False
        Me.PictureBox12.Visible = False
        '
        'PictureBox13
        '
        Me.PictureBox13.Image = CType(resources.GetObject("PictureBox13.Image"), System.Drawing.Image)
        Me.PictureBox13.Location = New System.Drawing.Point(590, 288)
        Me.PictureBox13.Name = "PictureBox13"
        Me.PictureBox13.Size = New System.Drawing.Size(16, 16)
        Me.PictureBox13.TabIndex = 31
        Me.PictureBox13.TabStop = False
        Me.PictureBox13.Visible = False
        '
        'PictureBox14
        '
        Me.PictureBox14.Image = CType(resources.GetObject("PictureBox14.Image"), System.Drawing.Image)
        Me.PictureBox14.Location = New System.Drawing.Point(614, 307)
        Me.PictureBox14.Name = "PictureBox14"
        Me.PictureBox14.Size = New System.Drawing.Size(16, 16)
        Me.PictureBox14.TabIndex = 32
        Me.PictureBox14.TabStop = False
        Me.PictureBox14.Visible = False
        '
        'PictureBox1
        '
        Me.PictureBox1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PictureBox1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox1.Location = New System.Drawing.Point(0, 26)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(780, 412)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox1.TabIndex = 3
        Me.PictureBox1.TabStop = False
        '
        'BtnOK
        '
        Me.BtnOK.BackColor = System.Drawing.SystemColors.Control
        Me.BtnOK.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BtnOK.Location = New System.Drawing.Point(208, 498)
        Me.BtnOK.Name = "BtnOK"
        Me.BtnOK.Size = New System.Drawing.Size(52, 24)
        Me.BtnOK.TabIndex = 22
        Me.BtnOK.Text = "ＯＫ"
        Me.BtnOK.UseVisualStyleBackColor = False
        '
        'CheckBox1
        '
        Me.CheckBox1.BackColor = System.Drawing.Color.White
        Me.CheckBox1.Location = New System.Drawing.Point(40, 506)
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Size = New System.Drawing.Size(164, 16)
        Me.CheckBox1.TabIndex = 21
        Me.CheckBox1.Text = "今後この画面を表示しない"
        Me.CheckBox1.UseVisualStyleBackColor = False
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Controls.Add(Me.TabPage3)
        Me.TabControl1.Location = New System.Drawing.Point(0, 0)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(792, 490)
        Me.TabControl1.TabIndex = 33
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.Labelタイトル)
        Me.TabPage1.Controls.Add(Me.Lblカウント)
        Me.TabPage1.Controls.Add(Me.Button2)
        Me.TabPage1.Controls.Add(Me.Button1)
        Me.TabPage1.Controls.Add(Me.GroupBox1)
        Me.TabPage1.Controls.Add(Me.PictureBox1)
        Me.TabPage1.Location = New System.Drawing.Point(4, 22)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Size = New System.Drawing.Size(784, 464)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "（ヘロン）操作説明"
        '
        'Labelタイトル
        '
        Me.Labelタイトル.Font = New System.Drawing.Font("ＭＳ 明朝", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Labelタイトル.ForeColor = System.Drawing.Color.Blue
        Me.Labelタイトル.Location = New System.Drawing.Point(170, 4)
        Me.Labelタイトル.Name = "Labelタイトル"
        Me.Labelタイトル.Size = New System.Drawing.Size(428, 20)
        Me.Labelタイトル.TabIndex = 30
        Me.Labelタイトル.Text = "タイトル"
        Me.Labelタイトル.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Lblカウント
        '
        Me.Lblカウント.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lblカウント.ForeColor = System.Drawing.Color.Green
        Me.Lblカウント.Location = New System.Drawing.Point(378, 440)
        Me.Lblカウント.Name = "Lblカウント"
        Me.Lblカウント.Size = New System.Drawing.Size(28, 23)
        Me.Lblカウント.TabIndex = 7
        Me.Lblカウント.Text = "0"
        Me.Lblカウント.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Button2
        '
        Me.Button2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button2.Image = CType(resources.GetObject("Button2.Image"), System.Drawing.Image)
        Me.Button2.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button2.Location = New System.Drawing.Point(324, 440)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(52, 24)
        Me.Button2.TabIndex = 6
        Me.Button2.Text = "戻る"
        Me.Button2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Button1
        '
        Me.Button1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button1.Image = CType(resources.GetObject("Button1.Image"), System.Drawing.Image)
        Me.Button1.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button1.Location = New System.Drawing.Point(410, 440)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(52, 24)
        Me.Button1.TabIndex = 5
        Me.Button1.Text = "進む"
        Me.Button1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.LabelタイトルM)
        Me.TabPage2.Controls.Add(Me.LblMカウント)
        Me.TabPage2.Controls.Add(Me.ButtonM2)
        Me.TabPage2.Controls.Add(Me.ButtonM1)
        Me.TabPage2.Controls.Add(Me.GroupBoxM1)
        Me.TabPage2.Controls.Add(Me.PictureBoxM1)
        Me.TabPage2.Location = New System.Drawing.Point(4, 22)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Size = New System.Drawing.Size(784, 464)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "（平積）操作説明"
        '
        'LabelタイトルM
        '
        Me.LabelタイトルM.Font = New System.Drawing.Font("ＭＳ 明朝", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelタイトルM.ForeColor = System.Drawing.Color.Maroon
        Me.LabelタイトルM.Location = New System.Drawing.Point(170, 4)
        Me.LabelタイトルM.Name = "LabelタイトルM"
        Me.LabelタイトルM.Size = New System.Drawing.Size(428, 20)
        Me.LabelタイトルM.TabIndex = 31
        Me.LabelタイトルM.Text = "タイトル"
        Me.LabelタイトルM.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LblMカウント
        '
        Me.LblMカウント.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LblMカウント.ForeColor = System.Drawing.Color.Green
        Me.LblMカウント.Location = New System.Drawing.Point(374, 440)
        Me.LblMカウント.Name = "LblMカウント"
        Me.LblMカウント.Size = New System.Drawing.Size(28, 23)
        Me.LblMカウント.TabIndex = 28
        Me.LblMカウント.Text = "0"
        Me.LblMカウント.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ButtonM2
        '
        Me.ButtonM2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ButtonM2.Image = CType(resources.GetObject("ButtonM2.Image"), System.Drawing.Image)
        Me.ButtonM2.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ButtonM2.Location = New System.Drawing.Point(320, 440)
        Me.ButtonM2.Name = "ButtonM2"
        Me.ButtonM2.Size = New System.Drawing.Size(52, 24)
        Me.ButtonM2.TabIndex = 27
        Me.ButtonM2.Text = "戻る"
        Me.ButtonM2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'ButtonM1
        '
        Me.ButtonM1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ButtonM1.Image = CType(resources.GetObject("ButtonM1.Image"), System.Drawing.Image)
        Me.ButtonM1.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ButtonM1.Location = New System.Drawing.Point(406, 440)
        Me.ButtonM1.Name = "ButtonM1"
        Me.ButtonM1.Size = New System.Drawing.Size(52, 24)
        Me.ButtonM1.TabIndex = 26
        Me.ButtonM1.Text = "進む"
        Me.ButtonM1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'GroupBoxM1
        '
        Me.GroupBoxM1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.GroupBoxM1.Controls.Add(Me.PictureBoxM5)
        Me.GroupBoxM1.Controls.Add(Me.LabelM4)
        Me.GroupBoxM1.Controls.Add(Me.PictureBoxM9)
        Me.GroupBoxM1.Controls.Add(Me.PictureBoxM2)
        Me.GroupBoxM1.Controls.Add(Me.PictureBoxM3)
        Me.GroupBoxM1.Controls.Add(Me.PictureBoxM4)
        Me.GroupBoxM1.Controls.Add(Me.PictureBoxM6)
        Me.GroupBoxM1.Controls.Add(Me.PictureBoxM7)
        Me.GroupBoxM1.Controls.Add(Me.PictureBoxM8)
        Me.GroupBoxM1.Controls.Add(Me.PictureBoxM10)
        Me.GroupBoxM1.Controls.Add(Me.PictureBoxM11)
        Me.GroupBoxM1.Controls.Add(Me.PictureBoxM12)
        Me.GroupBoxM1.Controls.Add(Me.LabelM11)
        Me.GroupBoxM1.Controls.Add(Me.LabelM10)
        Me.GroupBoxM1.Controls.Add(Me.LabelM9)
        Me.GroupBoxM1.Controls.Add(Me.Label18)
        Me.GroupBoxM1.Controls.Add(Me.LabelM7)
        Me.GroupBoxM1.Controls.Add(Me.LabelM6)
        Me.GroupBoxM1.Controls.Add(Me.LabelM5)
        Me.GroupBoxM1.Controls.Add(Me.LabelM3)
        Me.GroupBoxM1.Controls.Add(Me.LabelM2)
        Me.GroupBoxM1.Controls.Add(Me.LabelM1)
        Me.GroupBoxM1.Controls.Add(Me.LabelM8)
        Me.GroupBoxM1.Controls.Add(Me.Label26)
        Me.GroupBoxM1.Controls.Add(Me.Label27)
        Me.GroupBoxM1.Location = New System.Drawing.Point(72, 44)
        Me.GroupBoxM1.Name = "GroupBoxM1"
        Me.GroupBoxM1.Size = New System.Drawing.Size(624, 376)
        Me.GroupBoxM1.TabIndex = 21
        Me.GroupBoxM1.TabStop = False
        '
        'PictureBoxM5
        '
        Me.PictureBoxM5.Image = CType(resources.GetObject("PictureBoxM5.Image"), System.Drawing.Image)
        Me.PictureBoxM5.Location = New System.Drawing.Point(420, 152)
        Me.PictureBoxM5.Name = "PictureBoxM5"
        Me.PictureBoxM5.Size = New System.Drawing.Size(16, 16)
        Me.PictureBoxM5.TabIndex = 44
        Me.PictureBoxM5.TabStop = False
        Me.PictureBoxM5.Visible = False
        '
        'LabelM4
        '
        Me.LabelM4.BackColor = System.Drawing.Color.White
        Me.LabelM4.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelM4.Location = New System.Drawing.Point(142, 152)
        Me.LabelM4.Name = "LabelM4"
        Me.LabelM4.Size = New System.Drawing.Size(270, 18)
        Me.LabelM4.TabIndex = 43
        Me.LabelM4.Text = "４．展開図をＸ・Ｙ座標で段変えする"
        '
        'PictureBoxM9
        '
        Me.PictureBoxM9.Image = CType(resources.GetObject("PictureBoxM9.Image"), System.Drawing.Image)
        Me.PictureBoxM9.Location = New System.Drawing.Point(520, 230)
        Me.PictureBoxM9.Name = "PictureBoxM9"
        Me.PictureBoxM9.Size = New System.Drawing.Size(16, 16)
        Me.PictureBoxM9.TabIndex = 33
        Me.PictureBoxM9.TabStop = False
        Me.PictureBoxM9.Visible = False
        '
        'PictureBoxM2
        '
        Me.PictureBoxM2.Image = CType(resources.GetObject("PictureBoxM2.Image"), System.Drawing.Image)
        Me.PictureBoxM2.Location = New System.Drawing.Point(342, 92)
        Me.PictureBoxM2.Name = "PictureBoxM2"
        Me.PictureBoxM2.Size = New System.Drawing.Size(18, 16)
        Me.PictureBoxM2.TabIndex = 34
        Me.PictureBoxM2.TabStop = False
        Me.PictureBoxM2.Visible = False
        '
        'PictureBoxM3
        '
        Me.PictureBoxM3.Image = CType(resources.GetObject("PictureBoxM3.Image"), System.Drawing.Image)
        Me.PictureBoxM3.Location = New System.Drawing.Point(366, 110)
        Me.PictureBoxM3.Name = "PictureBoxM3"
        Me.PictureBoxM3.Size = New System.Drawing.Size(16, 16)
        Me.PictureBoxM3.TabIndex = 35
        Me.PictureBoxM3.TabStop = False
        Me.PictureBoxM3.Visible = False
        '
        'PictureBoxM4
        '
        Me.PictureBoxM4.Image = CType(resources.GetObject("PictureBoxM4.Image"), System.Drawing.Image)
        Me.PictureBoxM4.Location = New System.Drawing.Point(392, 132)
        Me.PictureBoxM4.Name = "PictureBoxM4"
        Me.PictureBoxM4.Size = New System.Drawing.Size(16, 16)
        Me.PictureBoxM4.TabIndex = 38
        Me.PictureBoxM4.TabStop = False
        Me.PictureBoxM4.Visible = False
        '
        'PictureBoxM6
        '
        Me.PictureBoxM6.Image = CType(resources.GetObject("PictureBoxM6.Image"), System.Drawing.Image)
        Me.PictureBoxM6.Location = New System.Drawing.Point(444, 172)
        Me.PictureBoxM6.Name = "PictureBoxM6"
        Me.PictureBoxM6.Size = New System.Drawing.Size(16, 16)
        Me.PictureBoxM6.TabIndex = 36
        Me.PictureBoxM6.TabStop = False
        Me.PictureBoxM6.Visible = False
        '
        'PictureBoxM7
        '
        Me.PictureBoxM7.Image = CType(resources.GetObject("PictureBoxM7.Image"), System.Drawing.Image)
        Me.PictureBoxM7.Location = New System.Drawing.Point(468, 192)
        Me.PictureBoxM7.Name = "PictureBoxM7"
        Me.PictureBoxM7.Size = New System.Drawing.Size(16, 16)
        Me.PictureBoxM7.TabIndex = 37
        Me.PictureBoxM7.TabStop = False
        Me.PictureBoxM7.Visible = False
        '
        'PictureBoxM8
        '
        Me.PictureBoxM8.Image = CType(resources.GetObject("PictureBoxM8.Image"), System.Drawing.Image)
        Me.PictureBoxM8.Location = New System.Drawing.Point(492, 212)
        Me.PictureBoxM8.Name = "PictureBoxM8"
        Me.PictureBoxM8.Size = New System.Drawing.Size(16, 16)
        Me.PictureBoxM8.TabIndex = 39
        Me.PictureBoxM8.TabStop = False
        Me.PictureBoxM8.Visible = False
        '
        'PictureBoxM10
        '
        Me.PictureBoxM10.Image = CType(resources.GetObject("PictureBoxM10.Image"), System.Drawing.Image)
        Me.PictureBoxM10.Location = New System.Drawing.Point(546, 250)
        Me.PictureBoxM10.Name = "PictureBoxM10"
        Me.PictureBoxM10.Size = New System.Drawing.Size(16, 16)
        Me.PictureBoxM10.TabIndex = 40
        Me.PictureBoxM10.TabStop = False
        Me.PictureBoxM10.Visible = False
        '
        'PictureBoxM11
        '
        Me.PictureBoxM11.Image = CType(resources.GetObject("PictureBoxM11.Image"), System.Drawing.Image)
        Me.PictureBoxM11.Location = New System.Drawing.Point(568, 272)
        Me.PictureBoxM11.Name = "PictureBoxM11"
        Me.PictureBoxM11.Size = New System.Drawing.Size(16, 16)
        Me.PictureBoxM11.TabIndex = 41
        Me.PictureBoxM11.TabStop = False
        Me.PictureBoxM11.Visible = False
        '
        'PictureBoxM12
        '
        Me.PictureBoxM12.Image = CType(resources.GetObject("PictureBoxM12.Image"), System.Drawing.Image)
        Me.PictureBoxM12.Location = New System.Drawing.Point(590, 292)
        Me.PictureBoxM12.Name = "PictureBoxM12"
        Me.PictureBoxM12.Size = New System.Drawing.Size(16, 16)
        Me.PictureBoxM12.TabIndex = 42
        Me.PictureBoxM12.TabStop = False
        Me.PictureBoxM12.Visible = False
        '
        'LabelM11
        '
        Me.LabelM11.BackColor = System.Drawing.Color.White
        Me.LabelM11.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelM11.Location = New System.Drawing.Point(315, 292)
        Me.LabelM11.Name = "LabelM11"
        Me.LabelM11.Size = New System.Drawing.Size(270, 18)
        Me.LabelM11.TabIndex = 13
        Me.LabelM11.Text = "１１．数量表を表示する"
        '
        'LabelM10
        '
        Me.LabelM10.BackColor = System.Drawing.Color.White
        Me.LabelM10.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelM10.Location = New System.Drawing.Point(290, 272)
        Me.LabelM10.Name = "LabelM10"
        Me.LabelM10.Size = New System.Drawing.Size(270, 18)
        Me.LabelM10.TabIndex = 12
        Me.LabelM10.Text = "１０．印刷する"
        '
        'LabelM9
        '
        Me.LabelM9.BackColor = System.Drawing.Color.White
        Me.LabelM9.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelM9.Location = New System.Drawing.Point(265, 252)
        Me.LabelM9.Name = "LabelM9"
        Me.LabelM9.Size = New System.Drawing.Size(270, 18)
        Me.LabelM9.TabIndex = 11
        Me.LabelM9.Text = "９．ＨＯ_ＣＡＤpaoで表示・保存する"
        '
        'Label18
        '
        Me.Label18.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label18.ForeColor = System.Drawing.Color.DarkGoldenrod
        Me.Label18.Location = New System.Drawing.Point(132, 330)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(394, 24)
        Me.Label18.TabIndex = 10
        Me.Label18.Text = "下の[進む→]ボタンを押してください。説明が表示されます。"
        '
        'LabelM7
        '
        Me.LabelM7.BackColor = System.Drawing.Color.White
        Me.LabelM7.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelM7.Location = New System.Drawing.Point(218, 212)
        Me.LabelM7.Name = "LabelM7"
        Me.LabelM7.Size = New System.Drawing.Size(270, 18)
        Me.LabelM7.TabIndex = 9
        Me.LabelM7.Text = "７．作図の詳細設定をする"
        '
        'LabelM6
        '
        Me.LabelM6.BackColor = System.Drawing.Color.White
        Me.LabelM6.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelM6.Location = New System.Drawing.Point(192, 192)
        Me.LabelM6.Name = "LabelM6"
        Me.LabelM6.Size = New System.Drawing.Size(270, 18)
        Me.LabelM6.TabIndex = 8
        Me.LabelM6.Text = "６．平積展開図（等倍）を表示する"
        '
        'LabelM5
        '
        Me.LabelM5.BackColor = System.Drawing.Color.White
        Me.LabelM5.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelM5.Location = New System.Drawing.Point(166, 172)
        Me.LabelM5.Name = "LabelM5"
        Me.LabelM5.Size = New System.Drawing.Size(270, 18)
        Me.LabelM5.TabIndex = 7
        Me.LabelM5.Text = "５．平積展開図（縮小）を表示する"
        '
        'LabelM3
        '
        Me.LabelM3.BackColor = System.Drawing.Color.White
        Me.LabelM3.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelM3.Location = New System.Drawing.Point(116, 132)
        Me.LabelM3.Name = "LabelM3"
        Me.LabelM3.Size = New System.Drawing.Size(270, 18)
        Me.LabelM3.TabIndex = 6
        Me.LabelM3.Text = "３．データ入力画面の説明"
        '
        'LabelM2
        '
        Me.LabelM2.BackColor = System.Drawing.Color.White
        Me.LabelM2.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelM2.Location = New System.Drawing.Point(90, 112)
        Me.LabelM2.Name = "LabelM2"
        Me.LabelM2.Size = New System.Drawing.Size(270, 18)
        Me.LabelM2.TabIndex = 5
        Me.LabelM2.Text = "２．データを入力する"
        '
        'LabelM1
        '
        Me.LabelM1.BackColor = System.Drawing.Color.White
        Me.LabelM1.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelM1.Location = New System.Drawing.Point(66, 92)
        Me.LabelM1.Name = "LabelM1"
        Me.LabelM1.Size = New System.Drawing.Size(270, 18)
        Me.LabelM1.TabIndex = 4
        Me.LabelM1.Text = "１．データ入力画面を表示する"
        '
        'LabelM8
        '
        Me.LabelM8.BackColor = System.Drawing.Color.White
        Me.LabelM8.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelM8.Location = New System.Drawing.Point(246, 232)
        Me.LabelM8.Name = "LabelM8"
        Me.LabelM8.Size = New System.Drawing.Size(270, 18)
        Me.LabelM8.TabIndex = 3
        Me.LabelM8.Text = "８．斜線を反転する"
        '
        'Label26
        '
        Me.Label26.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label26.ForeColor = System.Drawing.Color.Green
        Me.Label26.Location = New System.Drawing.Point(280, 34)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(288, 36)
        Me.Label26.TabIndex = 2
        Me.Label26.Text = "データ入力～印刷迄の簡単説明をします。詳細はヘルプファイルをご覧下さい。"
        '
        'Label27
        '
        Me.Label27.Font = New System.Drawing.Font("ＭＳ 明朝", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label27.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label27.Location = New System.Drawing.Point(50, 28)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(212, 42)
        Me.Label27.TabIndex = 1
        Me.Label27.Text = "平積展開図操作説明（基礎編）"
        '
        'PictureBoxM1
        '
        Me.PictureBoxM1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PictureBoxM1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBoxM1.Location = New System.Drawing.Point(0, 26)
        Me.PictureBoxM1.Name = "PictureBoxM1"
        Me.PictureBoxM1.Size = New System.Drawing.Size(781, 412)
        Me.PictureBoxM1.TabIndex = 25
        Me.PictureBoxM1.TabStop = False
        '
        'TabPage3
        '
        Me.TabPage3.Controls.Add(Me.LabelタイトルMH)
        Me.TabPage3.Controls.Add(Me.LblMHカウント)
        Me.TabPage3.Controls.Add(Me.ButtonMH2)
        Me.TabPage3.Controls.Add(Me.ButtonMH1)
        Me.TabPage3.Controls.Add(Me.GroupBoxMH1)
        Me.TabPage3.Controls.Add(Me.PictureBoxMH1)
        Me.TabPage3.Location = New System.Drawing.Point(4, 22)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Size = New System.Drawing.Size(784, 464)
        Me.TabPage3.TabIndex = 2
        Me.TabPage3.Text = "（接続ヘロン）操作説明"
        '
        'LabelタイトルMH
        '
        Me.LabelタイトルMH.Font = New System.Drawing.Font("ＭＳ 明朝", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelタイトルMH.ForeColor = System.Drawing.Color.Green
        Me.LabelタイトルMH.Location = New System.Drawing.Point(170, 4)
        Me.LabelタイトルMH.Name = "LabelタイトルMH"
        Me.LabelタイトルMH.Size = New System.Drawing.Size(428, 20)
        Me.LabelタイトルMH.TabIndex = 32
        Me.LabelタイトルMH.Text = "タイトル"
        Me.LabelタイトルMH.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LblMHカウント
        '
        Me.LblMHカウント.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LblMHカウント.ForeColor = System.Drawing.Color.Green
        Me.LblMHカウント.Location = New System.Drawing.Point(344, 440)
        Me.LblMHカウント.Name = "LblMHカウント"
        Me.LblMHカウント.Size = New System.Drawing.Size(28, 23)
        Me.LblMHカウント.TabIndex = 31
        Me.LblMHカウント.Text = "0"
        Me.LblMHカウント.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ButtonMH2
        '
        Me.ButtonMH2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ButtonMH2.Image = CType(resources.GetObject("ButtonMH2.Image"), System.Drawing.Image)
        Me.ButtonMH2.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ButtonMH2.Location = New System.Drawing.Point(296, 440)
        Me.ButtonMH2.Name = "ButtonMH2"
        Me.ButtonMH2.Size = New System.Drawing.Size(52, 24)
        Me.ButtonMH2.TabIndex = 30
        Me.ButtonMH2.Text = "戻る"
        Me.ButtonMH2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'ButtonMH1
        '
        Me.ButtonMH1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ButtonMH1.Image = CType(resources.GetObject("ButtonMH1.Image"), System.Drawing.Image)
        Me.ButtonMH1.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ButtonMH1.Location = New System.Drawing.Point(376, 440)
        Me.ButtonMH1.Name = "ButtonMH1"
        Me.ButtonMH1.Size = New System.Drawing.Size(52, 24)
        Me.ButtonMH1.TabIndex = 29
        Me.ButtonMH1.Text = "進む"
        Me.ButtonMH1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'GroupBoxMH1
        '
        Me.GroupBoxMH1.BackColor = System.Drawing.Color.LightCyan
        Me.GroupBoxMH1.Controls.Add(Me.PictureBoxMH2)
        Me.GroupBoxMH1.Controls.Add(Me.PictureBoxMH3)
        Me.GroupBoxMH1.Controls.Add(Me.PictureBoxMH4)
        Me.GroupBoxMH1.Controls.Add(Me.PictureBoxMH5)
        Me.GroupBoxMH1.Controls.Add(Me.Label30)
        Me.GroupBoxMH1.Controls.Add(Me.LabelMH4)
        Me.GroupBoxMH1.Controls.Add(Me.LabelMH3)
        Me.GroupBoxMH1.Controls.Add(Me.LabelMH2)
        Me.GroupBoxMH1.Controls.Add(Me.LabelMH1)
        Me.GroupBoxMH1.Controls.Add(Me.Label38)
        Me.GroupBoxMH1.Controls.Add(Me.Label39)
        Me.GroupBoxMH1.Location = New System.Drawing.Point(72, 44)
        Me.GroupBoxMH1.Name = "GroupBoxMH1"
        Me.GroupBoxMH1.Size = New System.Drawing.Size(624, 376)
        Me.GroupBoxMH1.TabIndex = 27
        Me.GroupBoxMH1.TabStop = False
        '
        'PictureBoxMH2
        '
        Me.PictureBoxMH2.Image = CType(resources.GetObject("PictureBoxMH2.Image"), System.Drawing.Image)
        Me.PictureBoxMH2.Location = New System.Drawing.Point(368, 112)
        Me.PictureBoxMH2.Name = "PictureBoxMH2"
        Me.PictureBoxMH2.Size = New System.Drawing.Size(18, 16)
        Me.PictureBoxMH2.TabIndex = 34
        Me.PictureBoxMH2.TabStop = False
        Me.PictureBoxMH2.Visible = False
        '
        'PictureBoxMH3
        '
        Me.PictureBoxMH3.Image = CType(resources.GetObject("PictureBoxMH3.Image"), System.Drawing.Image)
        Me.PictureBoxMH3.Location = New System.Drawing.Point(392, 130)
        Me.PictureBoxMH3.Name = "PictureBoxMH3"
        Me.PictureBoxMH3.Size = New System.Drawing.Size(16, 16)
        Me.PictureBoxMH3.TabIndex = 35
        Me.PictureBoxMH3.TabStop = False
        Me.PictureBoxMH3.Visible = False
        '
        'PictureBoxMH4
        '
        Me.PictureBoxMH4.Image = CType(resources.GetObject("PictureBoxMH4.Image"), System.Drawing.Image)
        Me.PictureBoxMH4.Location = New System.Drawing.Point(418, 152)
        Me.PictureBoxMH4.Name = "PictureBoxMH4"
        Me.PictureBoxMH4.Size = New System.Drawing.Size(16, 16)
        Me.PictureBoxMH4.TabIndex = 38
        Me.PictureBoxMH4.TabStop = False
        Me.PictureBoxMH4.Visible = False
        '
        'PictureBoxMH5
        '
        Me.PictureBoxMH5.Image = CType(resources.GetObject("PictureBoxMH5.Image"), System.Drawing.Image)
        Me.PictureBoxMH5.Location = New System.Drawing.Point(443, 172)
        Me.PictureBoxMH5.Name = "PictureBoxMH5"
        Me.PictureBoxMH5.Size = New System.Drawing.Size(20, 16)
        Me.PictureBoxMH5.TabIndex = 37
        Me.PictureBoxMH5.TabStop = False
        Me.PictureBoxMH5.Visible = False
        '
        'Label30
        '
        Me.Label30.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label30.ForeColor = System.Drawing.Color.DarkGoldenrod
        Me.Label30.Location = New System.Drawing.Point(132, 330)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(394, 24)
        Me.Label30.TabIndex = 10
        Me.Label30.Text = "下の[進む→]ボタンを押してください。説明が表示されます。"
        '
        'LabelMH4
        '
        Me.LabelMH4.BackColor = System.Drawing.Color.White
        Me.LabelMH4.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelMH4.Location = New System.Drawing.Point(167, 172)
        Me.LabelMH4.Name = "LabelMH4"
        Me.LabelMH4.Size = New System.Drawing.Size(270, 18)
        Me.LabelMH4.TabIndex = 8
        Me.LabelMH4.Text = "４．平積展開図に接続する"
        '
        'LabelMH3
        '
        Me.LabelMH3.BackColor = System.Drawing.Color.White
        Me.LabelMH3.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelMH3.Location = New System.Drawing.Point(142, 152)
        Me.LabelMH3.Name = "LabelMH3"
        Me.LabelMH3.Size = New System.Drawing.Size(270, 18)
        Me.LabelMH3.TabIndex = 6
        Me.LabelMH3.Text = "３．データ入力画面の説明"
        '
        'LabelMH2
        '
        Me.LabelMH2.BackColor = System.Drawing.Color.White
        Me.LabelMH2.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelMH2.Location = New System.Drawing.Point(117, 132)
        Me.LabelMH2.Name = "LabelMH2"
        Me.LabelMH2.Size = New System.Drawing.Size(270, 18)
        Me.LabelMH2.TabIndex = 5
        Me.LabelMH2.Text = "２．データを入力する"
        '
        'LabelMH1
        '
        Me.LabelMH1.BackColor = System.Drawing.Color.White
        Me.LabelMH1.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelMH1.Location = New System.Drawing.Point(92, 112)
        Me.LabelMH1.Name = "LabelMH1"
        Me.LabelMH1.Size = New System.Drawing.Size(270, 18)
        Me.LabelMH1.TabIndex = 4
        Me.LabelMH1.Text = "１．データ入力画面を表示する"
        '
        'Label38
        '
        Me.Label38.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label38.ForeColor = System.Drawing.Color.Green
        Me.Label38.Location = New System.Drawing.Point(280, 48)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(288, 36)
        Me.Label38.TabIndex = 2
        Me.Label38.Text = "データ入力～等倍表示迄の簡単説明をします。詳細はヘルプファイルをご覧下さい。"
        '
        'Label39
        '
        Me.Label39.Font = New System.Drawing.Font("ＭＳ 明朝", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label39.ForeColor = System.Drawing.Color.Blue
        Me.Label39.Location = New System.Drawing.Point(50, 42)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(212, 42)
        Me.Label39.TabIndex = 1
        Me.Label39.Text = "接続ヘロン操作説明（基礎編）"
        '
        'PictureBoxMH1
        '
        Me.PictureBoxMH1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PictureBoxMH1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBoxMH1.Location = New System.Drawing.Point(0, 26)
        Me.PictureBoxMH1.Name = "PictureBoxMH1"
        Me.PictureBoxMH1.Size = New System.Drawing.Size(781, 412)
        Me.PictureBoxMH1.TabIndex = 26
        Me.PictureBoxMH1.TabStop = False
        '
        'frm操作説明
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 12)
        Me.BackColor = System.Drawing.Color.Lavender
        Me.ClientSize = New System.Drawing.Size(793, 532)
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.BtnOK)
        Me.Controls.Add(Me.CheckBox1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frm操作説明"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "frm操作説明"
        Me.GroupBox1.ResumeLayout(False)
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage1.PerformLayout()
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage2.PerformLayout()
        Me.GroupBoxM1.ResumeLayout(False)
        CType(Me.PictureBoxM5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxM9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxM2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxM3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxM4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxM6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxM7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxM8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxM10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxM11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxM12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxM1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage3.ResumeLayout(False)
        Me.TabPage3.PerformLayout()
        Me.GroupBoxMH1.ResumeLayout(False)
        CType(Me.PictureBoxMH2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxMH3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxMH4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxMH5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxMH1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents BtnOK As System.Windows.Forms.Button
    Friend WithEvents CheckBox1 As System.Windows.Forms.CheckBox
    Friend WithEvents PictureBox14 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox13 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox12 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox11 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox5 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox10 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox9 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox4 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox3 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents PictureBoxM1 As System.Windows.Forms.PictureBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Lblカウント As System.Windows.Forms.TextBox
    Friend WithEvents ButtonM2 As System.Windows.Forms.Button
    Friend WithEvents ButtonM1 As System.Windows.Forms.Button
    Friend WithEvents GroupBoxM1 As System.Windows.Forms.GroupBox
    Friend WithEvents LblMカウント As System.Windows.Forms.TextBox
    Friend WithEvents TabPage3 As System.Windows.Forms.TabPage
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents Label38 As System.Windows.Forms.Label
    Friend WithEvents Label39 As System.Windows.Forms.Label
    Friend WithEvents LblMHカウント As System.Windows.Forms.TextBox
    Friend WithEvents ButtonMH2 As System.Windows.Forms.Button
    Friend WithEvents ButtonMH1 As System.Windows.Forms.Button
    Friend WithEvents PictureBoxM2 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxM3 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxM4 As System.Windows.Forms.PictureBox
    Friend WithEvents GroupBoxMH1 As System.Windows.Forms.GroupBox
    Friend WithEvents PictureBoxMH2 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxMH3 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxMH4 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxMH5 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxMH1 As System.Windows.Forms.PictureBox
    Friend WithEvents LabelH13 As System.Windows.Forms.Label
    Friend WithEvents LabelH12 As System.Windows.Forms.Label
    Friend WithEvents LabelH11 As System.Windows.Forms.Label
    Friend WithEvents LabelH10 As System.Windows.Forms.Label
    Friend WithEvents LabelH9 As System.Windows.Forms.Label
    Friend WithEvents LabelH8 As System.Windows.Forms.Label
    Friend WithEvents LabelH4 As System.Windows.Forms.Label
    Friend WithEvents LabelH3 As System.Windows.Forms.Label
    Friend WithEvents LabelH2 As System.Windows.Forms.Label
    Friend WithEvents LabelH1 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents LabelM3 As System.Windows.Forms.Label
    Friend WithEvents LabelM2 As System.Windows.Forms.Label
    Friend WithEvents LabelM1 As System.Windows.Forms.Label
    Friend WithEvents LabelMH4 As System.Windows.Forms.Label
    Friend WithEvents LabelMH3 As System.Windows.Forms.Label
    Friend WithEvents LabelMH2 As System.Windows.Forms.Label
    Friend WithEvents LabelMH1 As System.Windows.Forms.Label
    Friend WithEvents Labelタイトル As System.Windows.Forms.Label
    Friend WithEvents LabelタイトルM As System.Windows.Forms.Label
    Friend WithEvents LabelタイトルMH As System.Windows.Forms.Label
    Friend WithEvents PictureBoxM9 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxM6 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxM7 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxM8 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxM10 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxM11 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxM12 As System.Windows.Forms.PictureBox
    Friend WithEvents LabelM11 As System.Windows.Forms.Label
    Friend WithEvents LabelM10 As System.Windows.Forms.Label
    Friend WithEvents LabelM9 As System.Windows.Forms.Label
    Friend WithEvents LabelM7 As System.Windows.Forms.Label
    Friend WithEvents LabelM6 As System.Windows.Forms.Label
    Friend WithEvents LabelM5 As System.Windows.Forms.Label
    Friend WithEvents LabelM8 As System.Windows.Forms.Label
    Friend WithEvents PictureBoxM5 As System.Windows.Forms.PictureBox
    Friend WithEvents LabelM4 As System.Windows.Forms.Label
    Friend WithEvents LabelH7 As System.Windows.Forms.Label
    Friend WithEvents PictureBox8 As System.Windows.Forms.PictureBox
    Friend WithEvents LabelH6 As System.Windows.Forms.Label
    Friend WithEvents PictureBox7 As System.Windows.Forms.PictureBox
    Friend WithEvents LabelH5 As System.Windows.Forms.Label
    Friend WithEvents PictureBox6 As System.Windows.Forms.PictureBox
End Class
