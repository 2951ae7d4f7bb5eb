<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmMain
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

    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents Mnuファイル As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Mnu新規 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Mnu表示 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ﾂｰﾙﾊﾞｰ図番1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Mnuヘルプ As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Mnu簡易説明 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Mnu購入手続 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStrip1 As System.Windows.Forms.ToolStrip
    Friend WithEvents TB1保存 As System.Windows.Forms.ToolStripButton
    Friend WithEvents TB1DXF As System.Windows.Forms.ToolStripButton
    Friend WithEvents TB1印刷 As System.Windows.Forms.ToolStripButton
    Friend WithEvents TB1ﾋﾞｭｰ As System.Windows.Forms.ToolStripButton
    Friend WithEvents TB1ページ設定 As System.Windows.Forms.ToolStripButton
    Friend WithEvents TB1入力 As System.Windows.Forms.ToolStripButton
    Friend WithEvents TB1設定 As System.Windows.Forms.ToolStripButton
    Friend WithEvents TB1反転 As System.Windows.Forms.ToolStripButton
    Friend WithEvents TB1展図 As System.Windows.Forms.ToolStripButton
    Friend WithEvents TB1ヘロン As System.Windows.Forms.ToolStripButton
    Friend WithEvents TB1平積 As System.Windows.Forms.ToolStripButton
    Friend WithEvents TB1接ヘロン As System.Windows.Forms.ToolStripButton
    Friend WithEvents TB1控除 As System.Windows.Forms.ToolStripButton
    Friend WithEvents TB1CAD As System.Windows.Forms.ToolStripButton
    Friend WithEvents TB1Excel As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStrip2 As System.Windows.Forms.ToolStrip
    Friend WithEvents TB番号1 As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents L図面数1 As System.Windows.Forms.ToolStripLabel
    Friend WithEvents TS区切線1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents TB2実測値 As System.Windows.Forms.ToolStripDropDownButton
    Friend WithEvents TB2実測値無し As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TB2実測値_赤 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TB2実測値_青 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TB2実測値_緑 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TS区切線2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents TSB展開数量 As System.Windows.Forms.ToolStripButton
    Friend WithEvents TS区切線3 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents TSB幅員種別 As System.Windows.Forms.ToolStripButton
    Friend WithEvents TS区切線4 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents TSLabel数量表サイズ As System.Windows.Forms.ToolStripLabel
    Friend WithEvents TSB数量表サイズ As System.Windows.Forms.ToolStripButton
    Friend WithEvents TS区切線5 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents TSLabel表題サイズ As System.Windows.Forms.ToolStripLabel
    Friend WithEvents TSB表題サイズ As System.Windows.Forms.ToolStripButton
    Friend WithEvents ヘロン前へ As System.Windows.Forms.ToolStripButton
    Friend WithEvents TS区切線7 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents TB表番号 As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents TS区切線8 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ヘロン次へ As System.Windows.Forms.ToolStripButton
    Friend WithEvents TS区切線9 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents TSLabel3 As System.Windows.Forms.ToolStripLabel
    Friend WithEvents Lﾍﾛﾝ数 As System.Windows.Forms.ToolStripLabel
    Friend WithEvents L表名1 As System.Windows.Forms.ToolStripLabel
    Friend WithEvents GBox表示種別 As System.Windows.Forms.GroupBox
    Friend WithEvents Checkヘロン As System.Windows.Forms.CheckBox
    Friend WithEvents Check平積 As System.Windows.Forms.CheckBox
    Friend WithEvents GBox図面ｻｲｽﾞ As System.Windows.Forms.GroupBox
    Friend WithEvents GBox控除 As System.Windows.Forms.GroupBox
    Friend WithEvents Radioヘロン控除 As System.Windows.Forms.RadioButton
    Friend WithEvents Radio平積控除 As System.Windows.Forms.RadioButton
    Friend WithEvents GBoxヘロン単図 As System.Windows.Forms.GroupBox

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.Mnuファイル = New System.Windows.Forms.ToolStripMenuItem()
        Me.Mnu新規 = New System.Windows.Forms.ToolStripMenuItem()
        Me.Mnu表示 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ﾂｰﾙﾊﾞｰ図番1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.Mnuヘルプ = New System.Windows.Forms.ToolStripMenuItem()
        Me.Mnu簡易説明 = New System.Windows.Forms.ToolStripMenuItem()
        Me.Mnu購入手続 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip()
        Me.TB1保存 = New System.Windows.Forms.ToolStripButton()
        Me.TB1DXF = New System.Windows.Forms.ToolStripButton()
        Me.TB1印刷 = New System.Windows.Forms.ToolStripButton()
        Me.TB1ﾋﾞｭｰ = New System.Windows.Forms.ToolStripButton()
        Me.TB1ページ設定 = New System.Windows.Forms.ToolStripButton()
        Me.TB1入力 = New System.Windows.Forms.ToolStripButton()
        Me.TB1設定 = New System.Windows.Forms.ToolStripButton()
        Me.TB1反転 = New System.Windows.Forms.ToolStripButton()
        Me.TB1展図 = New System.Windows.Forms.ToolStripButton()
        Me.TB1ヘロン = New System.Windows.Forms.ToolStripButton()
        Me.TB1平積 = New System.Windows.Forms.ToolStripButton()
        Me.TB1接ヘロン = New System.Windows.Forms.ToolStripButton()
        Me.TB1控除 = New System.Windows.Forms.ToolStripButton()
        Me.TB1CAD = New System.Windows.Forms.ToolStripButton()
        Me.TB1Excel = New System.Windows.Forms.ToolStripButton()
        Me.ToolStrip2 = New System.Windows.Forms.ToolStrip()
        Me.TB番号1 = New System.Windows.Forms.ToolStripTextBox()
        Me.L図面数1 = New System.Windows.Forms.ToolStripLabel()
        Me.TS区切線1 = New System.Windows.Forms.ToolStripSeparator()
        Me.TB2実測値 = New System.Windows.Forms.ToolStripDropDownButton()
        Me.TB2実測値無し = New System.Windows.Forms.ToolStripMenuItem()
        Me.TB2実測値_赤 = New System.Windows.Forms.ToolStripMenuItem()
        Me.TB2実測値_青 = New System.Windows.Forms.ToolStripMenuItem()
        Me.TB2実測値_緑 = New System.Windows.Forms.ToolStripMenuItem()
        Me.TS区切線2 = New System.Windows.Forms.ToolStripSeparator()
        Me.TSB展開数量 = New System.Windows.Forms.ToolStripButton()
        Me.TS区切線3 = New System.Windows.Forms.ToolStripSeparator()
        Me.TSB幅員種別 = New System.Windows.Forms.ToolStripButton()
        Me.TS区切線4 = New System.Windows.Forms.ToolStripSeparator()
        Me.TSLabel数量表サイズ = New System.Windows.Forms.ToolStripLabel()
        Me.TSB数量表サイズ = New System.Windows.Forms.ToolStripButton()
        Me.TS区切線5 = New System.Windows.Forms.ToolStripSeparator()
        Me.TSLabel表題サイズ = New System.Windows.Forms.ToolStripLabel()
        Me.TSB表題サイズ = New System.Windows.Forms.ToolStripButton()
        Me.ヘロン前へ = New System.Windows.Forms.ToolStripButton()
        Me.TS区切線7 = New System.Windows.Forms.ToolStripSeparator()
        Me.TB表番号 = New System.Windows.Forms.ToolStripTextBox()
        Me.TS区切線8 = New System.Windows.Forms.ToolStripSeparator()
        Me.ヘロン次へ = New System.Windows.Forms.ToolStripButton()
        Me.TS区切線9 = New System.Windows.Forms.ToolStripSeparator()
        Me.TSLabel3 = New System.Windows.Forms.ToolStripLabel()
        Me.Lﾍﾛﾝ数 = New System.Windows.Forms.ToolStripLabel()
        Me.L表名1 = New System.Windows.Forms.ToolStripLabel()
        Me.GBox表示種別 = New System.Windows.Forms.GroupBox()
        Me.Checkヘロン = New System.Windows.Forms.CheckBox()
        Me.Check平積 = New System.Windows.Forms.CheckBox()
        Me.GBox図面ｻｲｽﾞ = New System.Windows.Forms.GroupBox()
        Me.GBox控除 = New System.Windows.Forms.GroupBox()
        Me.Radioヘロン控除 = New System.Windows.Forms.RadioButton()
        Me.Radio平積控除 = New System.Windows.Forms.RadioButton()
        Me.GBoxヘロン単図 = New System.Windows.Forms.GroupBox()
        Me.SuspendLayout()
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Mnuファイル, Me.Mnu表示, Me.Mnuヘルプ})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.TabIndex = 0
        '
        'Mnuファイル
        '
        Me.Mnuファイル.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Mnu新規})
        Me.Mnuファイル.Name = "Mnuファイル"
        Me.Mnuファイル.Text = "ファイル(&F)"
        '
        'Mnu新規
        '
        Me.Mnu新規.Name = "Mnu新規"
        Me.Mnu新規.Text = "新規(&N)"
        '
        'Mnu表示
        '
        Me.Mnu表示.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ﾂｰﾙﾊﾞｰ図番1})
        Me.Mnu表示.Name = "Mnu表示"
        Me.Mnu表示.Text = "表示(&V)"
        '
        'ﾂｰﾙﾊﾞｰ図番1
        '
        Me.ﾂｰﾙﾊﾞｰ図番1.CheckOnClick = True
        Me.ﾂｰﾙﾊﾞｰ図番1.Name = "ﾂｰﾙﾊﾞｰ図番1"
        Me.ﾂｰﾙﾊﾞｰ図番1.Text = "ツールバー(図番)"
        '
        'Mnuヘルプ
        '
        Me.Mnuヘルプ.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Mnu簡易説明, Me.Mnu購入手続})
        Me.Mnuヘルプ.Name = "Mnuヘルプ"
        Me.Mnuヘルプ.Text = "ヘルプ(&H)"
        '
        'Mnu簡易説明
        '
        Me.Mnu簡易説明.Name = "Mnu簡易説明"
        Me.Mnu簡易説明.Text = "簡易説明"
        '
        'Mnu購入手続
        '
        Me.Mnu購入手続.Name = "Mnu購入手続"
        Me.Mnu購入手続.Text = "購入手続"
        '
        'ToolStrip1
        '
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.TB1保存, Me.TB1DXF, Me.TB1印刷, Me.TB1ﾋﾞｭｰ, Me.TB1ページ設定, Me.TB1入力, Me.TB1設定, Me.TB1反転, Me.TB1展図, Me.TB1ヘロン, Me.TB1平積, Me.TB1接ヘロン, Me.TB1控除, Me.TB1CAD, Me.TB1Excel})
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.ToolStrip1.TabIndex = 1
        '
        'TB1保存
        '
        Me.TB1保存.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.TB1保存.Enabled = False
        Me.TB1保存.Name = "TB1保存"
        Me.TB1保存.Text = "保存"
        '
        'TB1DXF
        '
        Me.TB1DXF.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.TB1DXF.Enabled = False
        Me.TB1DXF.Name = "TB1DXF"
        Me.TB1DXF.Text = "DXF"
        '
        'TB1印刷
        '
        Me.TB1印刷.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.TB1印刷.Enabled = False
        Me.TB1印刷.Name = "TB1印刷"
        Me.TB1印刷.Text = "印刷"
        '
        'TB1ﾋﾞｭｰ
        '
        Me.TB1ﾋﾞｭｰ.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.TB1ﾋﾞｭｰ.Enabled = False
        Me.TB1ﾋﾞｭｰ.Name = "TB1ﾋﾞｭｰ"
        Me.TB1ﾋﾞｭｰ.Text = "ﾋﾞｭｰ"
        '
        'TB1ページ設定
        '
        Me.TB1ページ設定.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.TB1ページ設定.Enabled = False
        Me.TB1ページ設定.Name = "TB1ページ設定"
        Me.TB1ページ設定.Text = "ページ設定"
        '
        'TB1入力
        '
        Me.TB1入力.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.TB1入力.Enabled = False
        Me.TB1入力.Name = "TB1入力"
        Me.TB1入力.Text = "入力"
        '
        'TB1設定
        '
        Me.TB1設定.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.TB1設定.Enabled = False
        Me.TB1設定.Name = "TB1設定"
        Me.TB1設定.Text = "設定"
        '
        'TB1反転
        '
        Me.TB1反転.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.TB1反転.Enabled = False
        Me.TB1反転.Name = "TB1反転"
        Me.TB1反転.Text = "反転"
        '
        'TB1展図
        '
        Me.TB1展図.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.TB1展図.Enabled = False
        Me.TB1展図.Name = "TB1展図"
        Me.TB1展図.Text = "展図"
        '
        'TB1ヘロン
        '
        Me.TB1ヘロン.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.TB1ヘロン.Enabled = False
        Me.TB1ヘロン.Name = "TB1ヘロン"
        Me.TB1ヘロン.Text = "ヘロン"
        '
        'TB1平積
        '
        Me.TB1平積.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.TB1平積.Enabled = False
        Me.TB1平積.Name = "TB1平積"
        Me.TB1平積.Text = "平積"
        '
        'TB1接ヘロン
        '
        Me.TB1接ヘロン.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.TB1接ヘロン.Enabled = False
        Me.TB1接ヘロン.Name = "TB1接ヘロン"
        Me.TB1接ヘロン.Text = "接ヘロン"
        '
        'TB1控除
        '
        Me.TB1控除.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.TB1控除.Enabled = False
        Me.TB1控除.Name = "TB1控除"
        Me.TB1控除.Text = "控除"
        '
        'TB1CAD
        '
        Me.TB1CAD.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.TB1CAD.Enabled = False
        Me.TB1CAD.Name = "TB1CAD"
        Me.TB1CAD.Text = "CAD"
        '
        'TB1Excel
        '
        Me.TB1Excel.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.TB1Excel.Enabled = False
        Me.TB1Excel.Name = "TB1Excel"
        Me.TB1Excel.Text = "Excel"
        '
        'ToolStrip2
        '
        Me.ToolStrip2.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.TB番号1, Me.L図面数1, Me.TS区切線1, Me.TB2実測値, Me.TS区切線2, Me.TSB展開数量, Me.TS区切線3, Me.TSB幅員種別, Me.TS区切線4, Me.TSLabel数量表サイズ, Me.TSB数量表サイズ, Me.TS区切線5, Me.TSLabel表題サイズ, Me.TSB表題サイズ, Me.ヘロン前へ, Me.TS区切線7, Me.TB表番号, Me.TS区切線8, Me.ヘロン次へ, Me.TS区切線9, Me.TSLabel3, Me.Lﾍﾛﾝ数, Me.L表名1})
        Me.ToolStrip2.Name = "ToolStrip2"
        Me.ToolStrip2.TabIndex = 2
        Me.ToolStrip2.Visible = False
        '
        'TB番号1
        '
        Me.TB番号1.Name = "TB番号1"
        Me.TB番号1.Size = New System.Drawing.Size(30, 25)
        Me.TB番号1.Text = "1"
        '
        'L図面数1
        '
        Me.L図面数1.Name = "L図面数1"
        Me.L図面数1.Text = "1"
        '
        'TS区切線1
        '
        Me.TS区切線1.Name = "TS区切線1"
        '
        'TB2実測値
        '
        Me.TB2実測値.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.TB2実測値無し, Me.TB2実測値_赤, Me.TB2実測値_青, Me.TB2実測値_緑})
        Me.TB2実測値.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.TB2実測値.Name = "TB2実測値"
        Me.TB2実測値.Text = "実測無"
        '
        'TB2実測値無し
        '
        Me.TB2実測値無し.Checked = True
        Me.TB2実測値無し.Name = "TB2実測値無し"
        Me.TB2実測値無し.Text = "実測値無し"
        '
        'TB2実測値_赤
        '
        Me.TB2実測値_赤.Name = "TB2実測値_赤"
        Me.TB2実測値_赤.Text = "実測値 赤"
        '
        'TB2実測値_青
        '
        Me.TB2実測値_青.Name = "TB2実測値_青"
        Me.TB2実測値_青.Text = "実測値 青"
        '
        'TB2実測値_緑
        '
        Me.TB2実測値_緑.Name = "TB2実測値_緑"
        Me.TB2実測値_緑.Text = "実測値 緑"
        '
        'TS区切線2
        '
        Me.TS区切線2.Name = "TS区切線2"
        '
        'TSB展開数量
        '
        Me.TSB展開数量.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.TSB展開数量.Name = "TSB展開数量"
        Me.TSB展開数量.Text = "展開数量"
        '
        'TS区切線3
        '
        Me.TS区切線3.Name = "TS区切線3"
        '
        'TSB幅員種別
        '
        Me.TSB幅員種別.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.TSB幅員種別.Name = "TSB幅員種別"
        Me.TSB幅員種別.Text = "幅員種別"
        '
        'TS区切線4
        '
        Me.TS区切線4.Name = "TS区切線4"
        '
        'TSLabel数量表サイズ
        '
        Me.TSLabel数量表サイズ.Name = "TSLabel数量表サイズ"
        Me.TSLabel数量表サイズ.Text = "数量表サイズ"
        '
        'TSB数量表サイズ
        '
        Me.TSB数量表サイズ.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.TSB数量表サイズ.Name = "TSB数量表サイズ"
        Me.TSB数量表サイズ.Text = "0"
        '
        'TS区切線5
        '
        Me.TS区切線5.Name = "TS区切線5"
        '
        'TSLabel表題サイズ
        '
        Me.TSLabel表題サイズ.Name = "TSLabel表題サイズ"
        Me.TSLabel表題サイズ.Text = "表題サイズ"
        '
        'TSB表題サイズ
        '
        Me.TSB表題サイズ.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.TSB表題サイズ.Name = "TSB表題サイズ"
        Me.TSB表題サイズ.Text = "0"
        '
        'ヘロン前へ
        '
        Me.ヘロン前へ.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ヘロン前へ.Name = "ヘロン前へ"
        Me.ヘロン前へ.Text = "前へ"
        Me.ヘロン前へ.Visible = False
        '
        'TS区切線7
        '
        Me.TS区切線7.Name = "TS区切線7"
        Me.TS区切線7.Visible = False
        '
        'TB表番号
        '
        Me.TB表番号.Name = "TB表番号"
        Me.TB表番号.Size = New System.Drawing.Size(30, 25)
        Me.TB表番号.Text = "1"
        Me.TB表番号.Visible = False
        '
        'TS区切線8
        '
        Me.TS区切線8.Name = "TS区切線8"
        Me.TS区切線8.Visible = False
        '
        'ヘロン次へ
        '
        Me.ヘロン次へ.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ヘロン次へ.Name = "ヘロン次へ"
        Me.ヘロン次へ.Text = "次へ"
        Me.ヘロン次へ.Visible = False
        '
        'TS区切線9
        '
        Me.TS区切線9.Name = "TS区切線9"
        Me.TS区切線9.Visible = False
        '
        'TSLabel3
        '
        Me.TSLabel3.Name = "TSLabel3"
        Me.TSLabel3.Text = "ヘロン数"
        Me.TSLabel3.Visible = False
        '
        'Lﾍﾛﾝ数
        '
        Me.Lﾍﾛﾝ数.Name = "Lﾍﾛﾝ数"
        Me.Lﾍﾛﾝ数.Text = "0"
        Me.Lﾍﾛﾝ数.Visible = False
        '
        'L表名1
        '
        Me.L表名1.Name = "L表名1"
        Me.L表名1.Text = ""
        Me.L表名1.Visible = False
        '
        'GBox表示種別
        '
        Me.GBox表示種別.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GBox表示種別.Controls.Add(Me.Checkヘロン)
        Me.GBox表示種別.Controls.Add(Me.Check平積)
        Me.GBox表示種別.Location = New System.Drawing.Point(820, 80)
        Me.GBox表示種別.Name = "GBox表示種別"
        Me.GBox表示種別.Size = New System.Drawing.Size(130, 44)
        Me.GBox表示種別.TabIndex = 3
        Me.GBox表示種別.TabStop = False
        Me.GBox表示種別.Text = "表示種別"
        Me.GBox表示種別.Visible = False
        '
        'Checkヘロン
        '
        Me.Checkヘロン.Location = New System.Drawing.Point(8, 18)
        Me.Checkヘロン.Name = "Checkヘロン"
        Me.Checkヘロン.Size = New System.Drawing.Size(58, 20)
        Me.Checkヘロン.Text = "ヘロン"
        '
        'Check平積
        '
        Me.Check平積.Location = New System.Drawing.Point(68, 18)
        Me.Check平積.Name = "Check平積"
        Me.Check平積.Size = New System.Drawing.Size(58, 20)
        Me.Check平積.Text = "平積"
        '
        'GBox図面ｻｲｽﾞ
        '
        Me.GBox図面ｻｲｽﾞ.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GBox図面ｻｲｽﾞ.Location = New System.Drawing.Point(684, 80)
        Me.GBox図面ｻｲｽﾞ.Name = "GBox図面ｻｲｽﾞ"
        Me.GBox図面ｻｲｽﾞ.Size = New System.Drawing.Size(130, 44)
        Me.GBox図面ｻｲｽﾞ.TabIndex = 4
        Me.GBox図面ｻｲｽﾞ.TabStop = False
        Me.GBox図面ｻｲｽﾞ.Text = "図面ｻｲｽﾞ"
        Me.GBox図面ｻｲｽﾞ.Visible = False
        '
        'GBox控除
        '
        Me.GBox控除.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GBox控除.Controls.Add(Me.Radioヘロン控除)
        Me.GBox控除.Controls.Add(Me.Radio平積控除)
        Me.GBox控除.Location = New System.Drawing.Point(820, 80)
        Me.GBox控除.Name = "GBox控除"
        Me.GBox控除.Size = New System.Drawing.Size(130, 44)
        Me.GBox控除.TabIndex = 5
        Me.GBox控除.TabStop = False
        Me.GBox控除.Text = "控除"
        Me.GBox控除.Visible = False
        '
        'Radioヘロン控除
        '
        Me.Radioヘロン控除.Location = New System.Drawing.Point(8, 18)
        Me.Radioヘロン控除.Name = "Radioヘロン控除"
        Me.Radioヘロン控除.Size = New System.Drawing.Size(58, 20)
        Me.Radioヘロン控除.Text = "ヘロン"
        '
        'Radio平積控除
        '
        Me.Radio平積控除.Location = New System.Drawing.Point(68, 18)
        Me.Radio平積控除.Name = "Radio平積控除"
        Me.Radio平積控除.Size = New System.Drawing.Size(58, 20)
        Me.Radio平積控除.Text = "平積"
        '
        'GBoxヘロン単図
        '
        Me.GBoxヘロン単図.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GBoxヘロン単図.Location = New System.Drawing.Point(548, 80)
        Me.GBoxヘロン単図.Name = "GBoxヘロン単図"
        Me.GBoxヘロン単図.Size = New System.Drawing.Size(130, 44)
        Me.GBoxヘロン単図.TabIndex = 6
        Me.GBoxヘロン単図.TabStop = False
        Me.GBoxヘロン単図.Text = "ヘロン単図"
        Me.GBoxヘロン単図.Visible = False
        '
        'frmMain
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 12)
        Me.ClientSize = New System.Drawing.Size(960, 640)
        Me.Controls.Add(Me.GBoxヘロン単図)
        Me.Controls.Add(Me.GBox控除)
        Me.Controls.Add(Me.GBox図面ｻｲｽﾞ)
        Me.Controls.Add(Me.GBox表示種別)
        Me.Controls.Add(Me.ToolStrip2)
        Me.Controls.Add(Me.ToolStrip1)
        Me.Controls.Add(Me.MenuStrip1)
        Me.IsMdiContainer = True
        Me.MainMenuStrip = Me.MenuStrip1
        Me.Name = "frmMain"
        Me.Text = "ＨＳヘロン＆平積展開図"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
