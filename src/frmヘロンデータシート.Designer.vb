Partial Class frmヘロンデータシート
    Inherits System.Windows.Forms.Form

    'Windows フォーム デザイナで必要です。
    Private components As System.ComponentModel.IContainer

    Friend WithEvents ContextMenu1 As System.Windows.Forms.ContextMenu
    Friend WithEvents Cmnuデータ入力 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem2 As System.Windows.Forms.MenuItem
    Friend WithEvents Cmnu作図詳細 As System.Windows.Forms.MenuItem
    Friend WithEvents Cmnu線反転 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem4 As System.Windows.Forms.MenuItem
    Friend WithEvents Cmnu展開図 As System.Windows.Forms.MenuItem
    Friend WithEvents CmnuH数量表 As System.Windows.Forms.MenuItem
    Friend WithEvents CmnuM数量表 As System.Windows.Forms.MenuItem
    Friend WithEvents CmnuSH数量表 As System.Windows.Forms.MenuItem
    Friend WithEvents CmnuK数量表 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem3 As System.Windows.Forms.MenuItem
    Friend WithEvents 接続行番２ As System.Windows.Forms.ColumnHeader
    Friend WithEvents 図形移動２ As System.Windows.Forms.ColumnHeader
    Friend WithEvents 図形離れ２ As System.Windows.Forms.ColumnHeader
    Friend WithEvents Ｘ座標２ As System.Windows.Forms.ColumnHeader
    Friend WithEvents Ｙ座標２ As System.Windows.Forms.ColumnHeader
    Friend WithEvents 基準角２ As System.Windows.Forms.ColumnHeader
    Friend WithEvents 最大Ｘ座標２ As System.Windows.Forms.ColumnHeader
    Friend WithEvents 最小Ｘ座標２ As System.Windows.Forms.ColumnHeader
    Friend WithEvents 最小Ｙ座標２ As System.Windows.Forms.ColumnHeader
    Friend WithEvents 個々のタイトル２ As System.Windows.Forms.ColumnHeader
    Friend WithEvents 数量Ｘ座標２ As System.Windows.Forms.ColumnHeader
    Friend WithEvents 数量Ｙ座標２ As System.Windows.Forms.ColumnHeader
    Friend WithEvents 数量行数２ As System.Windows.Forms.ColumnHeader
    Friend WithEvents HO最大Ｘ座標２ As System.Windows.Forms.ColumnHeader
    Friend WithEvents HO最小X座標２ As System.Windows.Forms.ColumnHeader
    Friend WithEvents HO最大Ｙ座標２ As System.Windows.Forms.ColumnHeader
    Friend WithEvents HO接続角度２ As System.Windows.Forms.ColumnHeader
    Friend WithEvents HOＢ辺接続角２ As System.Windows.Forms.ColumnHeader
    Friend WithEvents HOＣ辺接続角２ As System.Windows.Forms.ColumnHeader
    Friend WithEvents HOＡＸ1座標２ As System.Windows.Forms.ColumnHeader
    Friend WithEvents HOＡＹ1座標２ As System.Windows.Forms.ColumnHeader
    Friend WithEvents HOＢＸ1座標２ As System.Windows.Forms.ColumnHeader
    Friend WithEvents HOＢＹ1座標２ As System.Windows.Forms.ColumnHeader
    Friend WithEvents HOＣＸ1座標２ As System.Windows.Forms.ColumnHeader
    Friend WithEvents HOＣＹ1座標２ As System.Windows.Forms.ColumnHeader
    Friend WithEvents ﾀｲﾄﾙ横移動２ As System.Windows.Forms.ColumnHeader
    Friend WithEvents ﾀｲﾄﾙ縦移動２ As System.Windows.Forms.ColumnHeader
    Friend WithEvents 図面番号２ As System.Windows.Forms.ColumnHeader
    Friend WithEvents 測点名２ As System.Windows.Forms.ColumnHeader
    Friend WithEvents AX測点座標 As System.Windows.Forms.ColumnHeader
    Friend WithEvents AY測点座標 As System.Windows.Forms.ColumnHeader
    Friend WithEvents CX測点座標 As System.Windows.Forms.ColumnHeader
    Friend WithEvents CY測点座標 As System.Windows.Forms.ColumnHeader
    Friend WithEvents 段終X1測点 As System.Windows.Forms.ColumnHeader
    Friend WithEvents 段終Y1測点 As System.Windows.Forms.ColumnHeader
    Friend WithEvents 段終X２測点 As System.Windows.Forms.ColumnHeader
    Friend WithEvents 段終Y2測点 As System.Windows.Forms.ColumnHeader
    Friend WithEvents 測点角度 As System.Windows.Forms.ColumnHeader
    Friend WithEvents HOAX測点 As System.Windows.Forms.ColumnHeader
    Friend WithEvents HOAY測点 As System.Windows.Forms.ColumnHeader
    Friend WithEvents HOCX測点 As System.Windows.Forms.ColumnHeader
    Friend WithEvents HOCY測点 As System.Windows.Forms.ColumnHeader
    Friend WithEvents HO段終X1測点 As System.Windows.Forms.ColumnHeader
    Friend WithEvents HO段終Y1測点 As System.Windows.Forms.ColumnHeader
    Friend WithEvents HO段終X2測点 As System.Windows.Forms.ColumnHeader
    Friend WithEvents HO段終Y2測点 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader146 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader147 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader148 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader149 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader150 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader151 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader152 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader153 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader154 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader155 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader156 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader157 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader158 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader159 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader160 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader161 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader162 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader163 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader164 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader165 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader166 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader167 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader168 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader169 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader170 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader171 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader172 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader173 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader79 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader80 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader190 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader191 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader192 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader193 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader194 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader195 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader196 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ListView4 As System.Windows.Forms.ListView
    Friend WithEvents ColumnHeader53 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader54 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader138 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader55 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader131 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader56 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader57 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader58 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader59 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader60 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader61 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader62 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader63 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader64 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader65 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader66 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader67 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader68 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader69 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader70 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader71 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader72 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader73 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader74 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader75 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader76 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader77 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader78 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader143 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader177 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader178 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader181 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader182 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader183 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader184 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader185 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader186 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader187 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader188 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader189 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader85 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader86 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader87 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader88 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader89 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader90 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader91 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader92 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader120 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader121 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader122 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader197 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader198 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader96 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader97 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader98 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader99 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader100 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader101 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader114 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader115 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader116 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader117 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader102 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader103 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader104 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader105 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader106 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader107 As System.Windows.Forms.ColumnHeader
    Friend WithEvents LVHCAD As System.Windows.Forms.ListView
    Friend WithEvents ColumnHeader108 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader109 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader110 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader111 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader112 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader113 As System.Windows.Forms.ColumnHeader
    Friend WithEvents LVH控除集計 As System.Windows.Forms.ListView
    Friend WithEvents ColumnHeader118 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader124 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader125 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader126 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader127 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader119 As System.Windows.Forms.ColumnHeader
    Friend WithEvents LVDXF As System.Windows.Forms.ListView
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents Panel2 As System.Windows.Forms.Panel


    'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim ListViewItem1 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"未使用", "0", "300", "450", "100", "5", "-90", "150", "1300", "15"}, -1)
        Dim ListViewItem2 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"ﾀｲﾄﾙ表題", "面　積　展　開　図", "平成○○年△△△△線", "舗装修繕工事", "舗装工", "○○市　□□地内", "面積展開図", "1", "1", "○○県□□土木事務所", "図示", "A1", "50", "50", "1", "1"}, -1)
        Dim ListViewItem3 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"ヘロン（基本）", "0", "15", "1", "100", "5", "1", "1", "1", "B辺", "150", "1750", "基本"}, -1)
        Dim ListViewItem4 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"ヘロン詳細設定", "1", "1", "1", "1", "2", "1", "1", "1", "5", "3", "3", "1"}, -1)
        Dim ListViewItem5 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"平積ヘロン", "0", "15", "1", "100", "5", "1", "2", "1", "0", "1000", "1300", "基本"}, -1)
        Dim ListViewItem6 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"平積詳細設定", "1", "1", "1", "1", "1", "1", "2", "0", "0", "1", "1", "1", "5", "3", "3", "3"}, -1)
        Dim ListViewItem7 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"数量表・控除", "0", "0", "0", "0", "2", "1", "0", "500", "1000", "0", "900", "100", "0"}, -1)
        Dim ListViewItem8 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"表示用", "0", "ヘロン展開図", "2", "1", "5", "3", "3", "100", "1", "1", "1", "1", "1", "1", "1", "1", "1"}, -1)
        Dim ListViewItem9 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"平積（基本）", "0", "No.", "20", "0", "0", "200", "200", "5", "2", "1000", "1750", "5", "15", "200"}, -1)
        Dim ListViewItem10 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"ヘロンHOCAD", "2", "1", "2", "1", "2", "1", "3", "1", "2", "2", "2", "2", "2", "3.0", "3.0", "3.0", "3.0", "3.5", "3.5", "8.0", "8.0", "4.0", "4.0"}, -1)
        Dim ListViewItem11 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"平積HOCAD", "2", "5", "2", "2", "4", "1", "3", "2", "4", "1", "2", "2", "4", "4", "2", "3.0", "3.0", "3.0", "3.0", "3.5", "3.5", "8.0", "8.0", "4.0", "4.0"}, -1)
        Dim ListViewItem12 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"ヘロン図面番号", "0", "0", "0", "0", "0", "0", "0", "0", "0"}, -1)
        Dim ListViewItem13 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"ヘロン展開数量別", "1", "2", "2", "2", "2", "2", "2", "2", "3", "3"}, -1)
        Dim ListViewItem14 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"各種設定用", "1"}, -1)
        Dim ListViewItem15 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"  0", "SECTION", "  2", "HEADER", "  9", "$EXTMIN", " 10", "0", " 20", "0", "  9", "$EXTMAX", " 10", "75690", " 20", "53550", "  0", "ENDSEC", "  0", "SECTION", "  2", "TABLES", "  0", "TABLE", "  2", "LTYPE", " 70", "     6", "  0", "LTYPE", "  2", "CONTINUOUS", " 70", "    64", "  3", "CONTINUOUS", " 72", "    65", " 73", "     0", " 40", "0.0", "  0", "LTYPE", "  2", "DASHED1", " 70", "    64", "  3", "DASHED1", " 72", "    65", " 73", "  2", " 40", "2.5", " 49", "1.250", " 49", "-1.25", "  0", "LTYPE", "  2", "DASHED2", " 70", "    64", "  3", "DASHED2", " 72", "    65", " 73", "     2", " 40", "5.0", " 49", "3.750", " 49", "-1.25", "  0", "LTYPE", "  2", "DASHED2", " 70", "    64", "  3", "DASHED2", " 72", "    65", " 73", "     4", " 40", "10.0", " 49", "6.25", " 49", "-1.25", " 49", "1.25", " 49", "-1.25", "  0", "LTYPE", "  2", "CENTER", " 70", "    64", "  3", "CENTER", " 72", "    65", " 73", "     6", " 40", "10.0", " 49", "3.250", " 49", "-1.25", " 49", "1.25", " 49", "-1.25", " 49", "1.25", " 49", "-1.25", "  0", "LTYPE", "  2", "CENTER", " 70", "    64", "  3", "CENTER", " 72", "    65", " 73", "     2", " 40", "2.5", " 49", "0.625", " 49", "-1.875", "  0", "ENDTAB", "  0", "TABLE", "  2", "STYLE", " 70", "     1", "  0", "STYLE", "  2", "STANDARD", " 70", "    64", " 40", "0.0", " 41", "1.0", " 42", "0.0", " 50", "0.0", " 71", "     0", "  3", "TXT", "  4", "BIGFONT", "  0", "ENDTAB", "  0", "TABLE", "  2", "LAYER", " 70", "    256", "  0"}, -1)
        Dim ListViewItem16 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"LAYER", "  2", "LAY0_0", " 70", "    64", " 62", "     7", "  6", "CONTINUOUS", "  0", "LAYER", "  2", "LAY1_0", " 70", "    64", " 62", "     7", "  6", "CONTINUOUS", "  0", "LAYER", "  2", "LAY2_0", " 70", "    64", " 62", "     7", "  6", "CONTINUOUS", "  0", "LAYER", "  2", "LAY3_0", " 70", "    64", " 62", "     7", "  6", "CONTINUOUS", "  0", "LAYER", "  2", "LAY4_0", " 70", "    64", " 62", "     7", "  6", "CONTINUOUS", "  0", "LAYER", "  2", "LAY4_1", " 70", "    64", "  62", "     7", "  6", "CONTINUOUS", "  0", "ENDTAB", "  0", "ENDSEC", "  0", "SECTION", "  2", "ENTITIES", "  0"}, -1)
        Dim ListViewItem17 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"枠実線黄LAY0", "LINE", "  8", "LAY0_0", "  6", "CONTINUOUS", " 62", "4"}, -1)
        Dim ListViewItem18 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"実線黄LAY1", "LINE", "   8", "LAY1_0", "   6", "CONTINUOUS", " 62", "4"}, -1)
        Dim ListViewItem19 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"実線白LAY1", "LINE", "  8", "LAY1_0", "  6", "CONTINUOUS", " 62", "2"}, -1)
        Dim ListViewItem20 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"中心線鎖線白LAY1", "LINE", "  8", "LAY1_0", "  6", "CENTER", " 62", "2"}, -1)
        Dim ListViewItem21 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"幅員点線白LAY1", "LINE", "  8", "LAY1_0", "  6", "DASHED1", " 62", "2"}, -1)
        Dim ListViewItem22 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"数量表実線緑LAY4", "LINE", "  8", "LAY4_0", "  6", "CONTINUOUS", " 62", "3"}, -1)
        Dim ListViewItem23 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"文字LAY3-0", "TEXT", "   8", "LAY3_0", "  1"}, -1)
        Dim ListViewItem24 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"展開文字LAY3", "TEXT", "   8", "LAY0_1", "  1"}, -1)
        Dim ListViewItem25 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"数量表文字LAY4", "TEXT", "  8", "LAY4_1", "1"}, -1)
        Dim ListViewItem26 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"文字サイズ800", " 40", "800", " 41", "1", " 50"}, -1)
        Dim ListViewItem27 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"文字サイズ400", " 40", "400", " 41", "1", " 50"}, -1)
        Dim ListViewItem28 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"文字ｻｲｽﾞ350", " 40", "350", " 41", "1", " 50"}, -1)
        Dim ListViewItem29 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"文字ｻｲｽﾞ300", " 40", "300", " 41", "1", " 50"}, -1)
        Dim ListViewItem30 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"文字ｻｲｽﾞ250", " 40", "250", " 41", "1", " 50"}, -1)
        Dim ListViewItem31 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"文字ｻｲｽﾞ200", " 40", "200", " 41", "1", " 50"}, -1)
        Dim ListViewItem32 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"文字ｻｲｽﾞ150", " 40", "150", " 41", "1", " 50"}, -1)
        Dim ListViewItem33 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"Auto文字6.0", " 40", "0.6", " 41", "1", " 50"}, -1)
        Dim ListViewItem34 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"Auto文字3.5", " 40", "0.35", " 41", "1", " 50"}, -1)
        Dim ListViewItem35 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"Auto文字3.0", " 40", "0.3", " 41", "1", " 50"}, -1)
        Dim ListViewItem36 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"Auto文字2.5", " 40", "0.25", " 41", "1", " 50"}, -1)
        Dim ListViewItem37 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"Auto文字2.0", " 40", "0.2", " 41", "1", " 50"}, -1)
        Dim ListViewItem38 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"Auto文字1.5", " 40", "0.15", " 41", "1", " 50"}, -1)
        Dim ListViewItem39 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"Auto文字1.0", " 40", "0.1", " 41", "1", " 50"}, -1)
        Dim ListViewItem40 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"Auto文字0.5", " 40", "0.05", " 41", "1", " 50"}, -1)
        Dim ListViewItem41 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"円", "CIRCLE", "  8", "LAY1_0", "  6", "CONTINUOUS", " 62", "1"}, -1)
        Dim ListViewItem42 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"文字ｻｲｽﾞ100", " 40", "100", " 41", "1", " 50"}, -1)
        Dim ListViewItem43 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"Auto文字0.3", " 40", "0.03", " 41", "1", " 50"}, -1)
        Dim ListViewItem44 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"文字サイズ450", " 40", "450", " 41", "1", " 50"}, -1)
        Dim ListViewItem45 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"Auto文字4.0", " 40", "0.4", " 41", "1", " 50"}, -1)
        Dim ListViewItem46 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"文字サイズ50", " 40", "50", " 41", "1", " 50"}, -1)
        Me.Label60 = New System.Windows.Forms.Label
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.ContextMenu1 = New System.Windows.Forms.ContextMenu
        Me.Cmnuデータ入力 = New System.Windows.Forms.MenuItem
        Me.MenuItem2 = New System.Windows.Forms.MenuItem
        Me.Cmnu作図詳細 = New System.Windows.Forms.MenuItem
        Me.Cmnu線反転 = New System.Windows.Forms.MenuItem
        Me.MenuItem4 = New System.Windows.Forms.MenuItem
        Me.Cmnu展開図 = New System.Windows.Forms.MenuItem
        Me.CmnuH数量表 = New System.Windows.Forms.MenuItem
        Me.CmnuM数量表 = New System.Windows.Forms.MenuItem
        Me.CmnuSH数量表 = New System.Windows.Forms.MenuItem
        Me.CmnuK数量表 = New System.Windows.Forms.MenuItem
        Me.MenuItem3 = New System.Windows.Forms.MenuItem
        Me.Panel3 = New System.Windows.Forms.Panel
        Me.ListView2 = New System.Windows.Forms.ListView
        Me.行２ = New System.Windows.Forms.ColumnHeader
        Me.記号２ = New System.Windows.Forms.ColumnHeader
        Me.接続行番２ = New System.Windows.Forms.ColumnHeader
        Me.接続辺２ = New System.Windows.Forms.ColumnHeader
        Me.図形移動２ = New System.Windows.Forms.ColumnHeader
        Me.実測A辺２ = New System.Windows.Forms.ColumnHeader
        Me.実測B辺２ = New System.Windows.Forms.ColumnHeader
        Me.実測C辺２ = New System.Windows.Forms.ColumnHeader
        Me.実測S２ = New System.Windows.Forms.ColumnHeader
        Me.実測面積２ = New System.Windows.Forms.ColumnHeader
        Me.A辺２ = New System.Windows.Forms.ColumnHeader
        Me.B辺２ = New System.Windows.Forms.ColumnHeader
        Me.C辺２ = New System.Windows.Forms.ColumnHeader
        Me.S２ = New System.Windows.Forms.ColumnHeader
        Me.面積２ = New System.Windows.Forms.ColumnHeader
        Me.A角２ = New System.Windows.Forms.ColumnHeader
        Me.B角２ = New System.Windows.Forms.ColumnHeader
        Me.C角２ = New System.Windows.Forms.ColumnHeader
        Me.接続角度２ = New System.Windows.Forms.ColumnHeader
        Me.B辺接続角２ = New System.Windows.Forms.ColumnHeader
        Me.C辺接続角２ = New System.Windows.Forms.ColumnHeader
        Me.AX1座標２ = New System.Windows.Forms.ColumnHeader
        Me.AY1座標２ = New System.Windows.Forms.ColumnHeader
        Me.BX1座標２ = New System.Windows.Forms.ColumnHeader
        Me.BY1座標２ = New System.Windows.Forms.ColumnHeader
        Me.CX1座標２ = New System.Windows.Forms.ColumnHeader
        Me.CY1座標２ = New System.Windows.Forms.ColumnHeader
        Me.数量表No２ = New System.Windows.Forms.ColumnHeader
        Me.図形離れ２ = New System.Windows.Forms.ColumnHeader
        Me.Ｘ座標２ = New System.Windows.Forms.ColumnHeader
        Me.Ｙ座標２ = New System.Windows.Forms.ColumnHeader
        Me.基準角２ = New System.Windows.Forms.ColumnHeader
        Me.最大Ｘ座標２ = New System.Windows.Forms.ColumnHeader
        Me.最小Ｘ座標２ = New System.Windows.Forms.ColumnHeader
        Me.最小Ｙ座標２ = New System.Windows.Forms.ColumnHeader
        Me.個々のタイトル２ = New System.Windows.Forms.ColumnHeader
        Me.数量Ｘ座標２ = New System.Windows.Forms.ColumnHeader
        Me.数量Ｙ座標２ = New System.Windows.Forms.ColumnHeader
        Me.数量行数２ = New System.Windows.Forms.ColumnHeader
        Me.HO最大Ｘ座標２ = New System.Windows.Forms.ColumnHeader
        Me.HO最小X座標２ = New System.Windows.Forms.ColumnHeader
        Me.HO最大Ｙ座標２ = New System.Windows.Forms.ColumnHeader
        Me.HO接続角度２ = New System.Windows.Forms.ColumnHeader
        Me.HOＢ辺接続角２ = New System.Windows.Forms.ColumnHeader
        Me.HOＣ辺接続角２ = New System.Windows.Forms.ColumnHeader
        Me.HOＡＸ1座標２ = New System.Windows.Forms.ColumnHeader
        Me.HOＡＹ1座標２ = New System.Windows.Forms.ColumnHeader
        Me.HOＢＸ1座標２ = New System.Windows.Forms.ColumnHeader
        Me.HOＢＹ1座標２ = New System.Windows.Forms.ColumnHeader
        Me.HOＣＸ1座標２ = New System.Windows.Forms.ColumnHeader
        Me.HOＣＹ1座標２ = New System.Windows.Forms.ColumnHeader
        Me.ﾀｲﾄﾙ横移動２ = New System.Windows.Forms.ColumnHeader
        Me.ﾀｲﾄﾙ縦移動２ = New System.Windows.Forms.ColumnHeader
        Me.図面番号２ = New System.Windows.Forms.ColumnHeader
        Me.測点名２ = New System.Windows.Forms.ColumnHeader
        Me.AX測点座標 = New System.Windows.Forms.ColumnHeader
        Me.AY測点座標 = New System.Windows.Forms.ColumnHeader
        Me.CX測点座標 = New System.Windows.Forms.ColumnHeader
        Me.CY測点座標 = New System.Windows.Forms.ColumnHeader
        Me.段終X1測点 = New System.Windows.Forms.ColumnHeader
        Me.段終Y1測点 = New System.Windows.Forms.ColumnHeader
        Me.段終X２測点 = New System.Windows.Forms.ColumnHeader
        Me.段終Y2測点 = New System.Windows.Forms.ColumnHeader
        Me.測点角度 = New System.Windows.Forms.ColumnHeader
        Me.HOAX測点 = New System.Windows.Forms.ColumnHeader
        Me.HOAY測点 = New System.Windows.Forms.ColumnHeader
        Me.HOCX測点 = New System.Windows.Forms.ColumnHeader
        Me.HOCY測点 = New System.Windows.Forms.ColumnHeader
        Me.HO段終X1測点 = New System.Windows.Forms.ColumnHeader
        Me.HO段終Y1測点 = New System.Windows.Forms.ColumnHeader
        Me.HO段終X2測点 = New System.Windows.Forms.ColumnHeader
        Me.HO段終Y2測点 = New System.Windows.Forms.ColumnHeader
        Me.LVＨ基本 = New System.Windows.Forms.ListView
        Me.ListView3 = New System.Windows.Forms.ListView
        Me.ColumnHeader146 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader147 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader148 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader149 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader150 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader151 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader152 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader153 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader154 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader155 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader156 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader157 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader158 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader159 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader160 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader161 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader162 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader163 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader164 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader165 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader166 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader167 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader168 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader169 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader170 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader171 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader172 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader173 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader79 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader80 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader190 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader191 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader192 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader193 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader194 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader195 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader196 = New System.Windows.Forms.ColumnHeader
        Me.ListView4 = New System.Windows.Forms.ListView
        Me.ColumnHeader53 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader54 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader138 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader55 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader131 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader56 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader57 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader58 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader59 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader60 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader61 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader62 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader63 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader64 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader65 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader66 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader67 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader68 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader69 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader70 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader71 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader72 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader73 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader74 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader75 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader76 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader77 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader78 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader143 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader177 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader178 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader181 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader182 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader183 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader184 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader185 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader186 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader187 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader188 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader189 = New System.Windows.Forms.ColumnHeader
        Me.LV数量表 = New System.Windows.Forms.ListView
        Me.ColumnHeader85 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader86 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader87 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader88 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader89 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader90 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader91 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader92 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader120 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader121 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader122 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader197 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader198 = New System.Windows.Forms.ColumnHeader
        Me.LVH控除 = New System.Windows.Forms.ListView
        Me.ColumnHeader96 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader97 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader98 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader99 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader100 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader101 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader114 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader115 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader116 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader117 = New System.Windows.Forms.ColumnHeader
        Me.LVM控除 = New System.Windows.Forms.ListView
        Me.ColumnHeader102 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader103 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader104 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader105 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader106 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader107 = New System.Windows.Forms.ColumnHeader
        Me.LVHCAD = New System.Windows.Forms.ListView
        Me.ColumnHeader108 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader109 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader110 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader111 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader112 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader113 = New System.Windows.Forms.ColumnHeader
        Me.LVH控除集計 = New System.Windows.Forms.ListView
        Me.ColumnHeader118 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader124 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader125 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader126 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader127 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader119 = New System.Windows.Forms.ColumnHeader
        Me.LVDXF = New System.Windows.Forms.ListView
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.Panel2 = New System.Windows.Forms.Panel
        Me.SuspendLayout()
        '
        'Label60
        '
        Me.Label60.Location = New System.Drawing.Point(32, 16)
        Me.Label60.Name = "Label60"
        Me.Label60.Size = New System.Drawing.Size(16, 16)
        Me.Label60.TabIndex = 694
        Me.Label60.Text = "C:\HSヘロンデータ\新規ファイル"
        '
        'Panel1
        '
        Me.Panel1.AutoScroll = True
        Me.Panel1.BackColor = System.Drawing.Color.White
        Me.Panel1.ContextMenu = Me.ContextMenu1
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(20000, 20000)
        Me.Panel1.TabIndex = 720
        Me.ToolTip1.SetToolTip(Me.Panel1, "マウスの左クリックで縮小[等倍]再表示　右クリックでﾒﾆｭｰ画面を表示します")
        '
        'ContextMenu1
        '
        Me.ContextMenu1.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.Cmnuデータ入力, Me.MenuItem2, Me.Cmnu作図詳細, Me.Cmnu線反転, Me.MenuItem4, Me.Cmnu展開図, Me.CmnuH数量表, Me.CmnuM数量表, Me.CmnuSH数量表, Me.CmnuK数量表, Me.MenuItem3})
        '
        'Cmnuデータ入力
        '
        Me.Cmnuデータ入力.Index = 0
        Me.Cmnuデータ入力.Text = "データ入力"
        '
        'MenuItem2
        '
        Me.MenuItem2.Index = 1
        Me.MenuItem2.Text = "-"
        '
        'Cmnu作図詳細
        '
        Me.Cmnu作図詳細.Index = 2
        Me.Cmnu作図詳細.Text = "図面詳細設定"
        '
        'Cmnu線反転
        '
        Me.Cmnu線反転.Index = 3
        Me.Cmnu線反転.Text = "斜線の反転"
        '
        'MenuItem4
        '
        Me.MenuItem4.Index = 4
        Me.MenuItem4.Text = "-"
        '
        'Cmnu展開図
        '
        Me.Cmnu展開図.Index = 5
        Me.Cmnu展開図.Text = "展開図表示"
        '
        'CmnuH数量表
        '
        Me.CmnuH数量表.Index = 6
        Me.CmnuH数量表.Text = "数量表(ヘロン)"
        '
        'CmnuM数量表
        '
        Me.CmnuM数量表.Index = 7
        Me.CmnuM数量表.Text = "数量表(平積)"
        '
        'CmnuSH数量表
        '
        Me.CmnuSH数量表.Index = 8
        Me.CmnuSH数量表.Text = "数量表(接続ヘロン)"
        '
        'CmnuK数量表
        '
        Me.CmnuK数量表.Index = 9
        Me.CmnuK数量表.Text = "数量表(控除)"
        '
        'MenuItem3
        '
        Me.MenuItem3.Index = 10
        Me.MenuItem3.Text = "-"
        '
        'Panel3
        '
        Me.Panel3.AllowDrop = True
        Me.Panel3.BackColor = System.Drawing.Color.White
        Me.Panel3.ContextMenu = Me.ContextMenu1
        Me.Panel3.Location = New System.Drawing.Point(0, 0)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(10000, 10000)
        Me.Panel3.TabIndex = 722
        Me.ToolTip1.SetToolTip(Me.Panel3, "マウスの左クリックで縮小[等倍]再表示　右クリックでﾒﾆｭｰ画面を表示します")
        '
        'ListView2
        '
        Me.ListView2.BackColor = System.Drawing.Color.White
        Me.ListView2.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.行２, Me.記号２, Me.接続行番２, Me.接続辺２, Me.図形移動２, Me.実測A辺２, Me.実測B辺２, Me.実測C辺２, Me.実測S２, Me.実測面積２, Me.A辺２, Me.B辺２, Me.C辺２, Me.S２, Me.面積２, Me.A角２, Me.B角２, Me.C角２, Me.接続角度２, Me.B辺接続角２, Me.C辺接続角２, Me.AX1座標２, Me.AY1座標２, Me.BX1座標２, Me.BY1座標２, Me.CX1座標２, Me.CY1座標２, Me.数量表No２, Me.図形離れ２, Me.Ｘ座標２, Me.Ｙ座標２, Me.基準角２, Me.最大Ｘ座標２, Me.最小Ｘ座標２, Me.最小Ｙ座標２, Me.個々のタイトル２, Me.数量Ｘ座標２, Me.数量Ｙ座標２, Me.数量行数２, Me.HO最大Ｘ座標２, Me.HO最小X座標２, Me.HO最大Ｙ座標２, Me.HO接続角度２, Me.HOＢ辺接続角２, Me.HOＣ辺接続角２, Me.HOＡＸ1座標２, Me.HOＡＹ1座標２, Me.HOＢＸ1座標２, Me.HOＢＹ1座標２, Me.HOＣＸ1座標２, Me.HOＣＹ1座標２, Me.ﾀｲﾄﾙ横移動２, Me.ﾀｲﾄﾙ縦移動２, Me.図面番号２, Me.測点名２, Me.AX測点座標, Me.AY測点座標, Me.CX測点座標, Me.CY測点座標, Me.段終X1測点, Me.段終Y1測点, Me.段終X２測点, Me.段終Y2測点, Me.測点角度, Me.HOAX測点, Me.HOAY測点, Me.HOCX測点, Me.HOCY測点, Me.HO段終X1測点, Me.HO段終Y1測点, Me.HO段終X2測点, Me.HO段終Y2測点})
        Me.ListView2.ForeColor = System.Drawing.Color.Black
        Me.ListView2.FullRowSelect = True
        Me.ListView2.Location = New System.Drawing.Point(62, 34)
        Me.ListView2.MultiSelect = False
        Me.ListView2.Name = "ListView2"
        Me.ListView2.Size = New System.Drawing.Size(10, 10)
        Me.ListView2.TabIndex = 733
        Me.ListView2.UseCompatibleStateImageBehavior = False
        Me.ListView2.View = System.Windows.Forms.View.Details
        '
        '行２
        '
        Me.行２.Text = "行"
        Me.行２.Width = 24
        '
        '記号２
        '
        Me.記号２.Text = "記号"
        Me.記号２.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.記号２.Width = 30
        '
        '接続行番２
        '
        Me.接続行番２.Text = "接続行番"
        Me.接続行番２.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        '接続辺２
        '
        Me.接続辺２.Text = "接続辺"
        Me.接続辺２.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.接続辺２.Width = 44
        '
        '図形移動２
        '
        Me.図形移動２.Text = "図形移動"
        Me.図形移動２.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        '実測A辺２
        '
        Me.実測A辺２.Text = "実測Ａ辺"
        Me.実測A辺２.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '実測B辺２
        '
        Me.実測B辺２.Text = "実測Ｂ辺"
        Me.実測B辺２.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '実測C辺２
        '
        Me.実測C辺２.Text = "実測Ｃ辺"
        Me.実測C辺２.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '実測S２
        '
        Me.実測S２.Text = "実測Ｓ"
        Me.実測S２.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '実測面積２
        '
        Me.実測面積２.Text = "実測面積"
        Me.実測面積２.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'A辺２
        '
        Me.A辺２.Text = "Ａ辺"
        Me.A辺２.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'B辺２
        '
        Me.B辺２.Text = "Ｂ辺"
        Me.B辺２.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'C辺２
        '
        Me.C辺２.Text = "Ｃ辺"
        Me.C辺２.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.C辺２.Width = 70
        '
        'S２
        '
        Me.S２.Text = "Ｓ"
        Me.S２.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '面積２
        '
        Me.面積２.Text = "面積"
        Me.面積２.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'A角２
        '
        Me.A角２.Text = "A角"
        '
        'B角２
        '
        Me.B角２.Text = "Ｂ角"
        '
        'C角２
        '
        Me.C角２.Text = "Ｃ角"
        '
        '接続角度２
        '
        Me.接続角度２.Text = "接続角度"
        '
        'B辺接続角２
        '
        Me.B辺接続角２.Text = "Ｂ辺接続角"
        '
        'C辺接続角２
        '
        Me.C辺接続角２.Text = "Ｃ辺接続角"
        '
        'AX1座標２
        '
        Me.AX1座標２.Text = "AX1座標"
        '
        'AY1座標２
        '
        Me.AY1座標２.Text = "AY1座標"
        '
        'BX1座標２
        '
        Me.BX1座標２.Text = "BX1座標"
        '
        'BY1座標２
        '
        Me.BY1座標２.Text = "BY1座標"
        '
        'CX1座標２
        '
        Me.CX1座標２.Text = "CX1座標"
        '
        'CY1座標２
        '
        Me.CY1座標２.Text = "CY1座標"
        '
        '数量表No２
        '
        Me.数量表No２.Text = "数量表No"
        '
        '図形離れ２
        '
        Me.図形離れ２.Text = "図形離れ"
        Me.図形離れ２.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Ｘ座標２
        '
        Me.Ｘ座標２.Text = "Ｘ座標"
        '
        'Ｙ座標２
        '
        Me.Ｙ座標２.Text = "Ｙ座標"
        '
        '基準角２
        '
        Me.基準角２.Text = "基準角"
        '
        '最大Ｘ座標２
        '
        Me.最大Ｘ座標２.Text = "最大Ｘ座標"
        '
        '最小Ｘ座標２
        '
        Me.最小Ｘ座標２.Text = "最小Ｘ座標"
        '
        '最小Ｙ座標２
        '
        Me.最小Ｙ座標２.Text = "最小Ｙ座標"
        '
        '個々のタイトル２
        '
        Me.個々のタイトル２.Text = "個々のタイトル"
        '
        '数量Ｘ座標２
        '
        Me.数量Ｘ座標２.Text = "数量Ｘ座標"
        '
        '数量Ｙ座標２
        '
        Me.数量Ｙ座標２.Text = "数量Ｙ座標"
        '
        '数量行数２
        '
        Me.数量行数２.Text = "数量行数"
        '
        'HO最大Ｘ座標２
        '
        Me.HO最大Ｘ座標２.Text = "HO最大Ｘ座標"
        '
        'HO最小X座標２
        '
        Me.HO最小X座標２.Text = "HO最小X座標"
        '
        'HO最大Ｙ座標２
        '
        Me.HO最大Ｙ座標２.Text = "HO最大Ｙ座標"
        '
        'HO接続角度２
        '
        Me.HO接続角度２.Text = "HO接続角度"
        '
        'HOＢ辺接続角２
        '
        Me.HOＢ辺接続角２.Text = "HOＢ辺接続角"
        '
        'HOＣ辺接続角２
        '
        Me.HOＣ辺接続角２.Text = "HOＣ辺接続角"
        '
        'HOＡＸ1座標２
        '
        Me.HOＡＸ1座標２.Text = "HOＡＸ1座標"
        '
        'HOＡＹ1座標２
        '
        Me.HOＡＹ1座標２.Text = "HOＡＹ1座標"
        '
        'HOＢＸ1座標２
        '
        Me.HOＢＸ1座標２.Text = "HOＢＸ1座標"
        '
        'HOＢＹ1座標２
        '
        Me.HOＢＹ1座標２.Text = "HOＢＹ1座標"
        '
        'HOＣＸ1座標２
        '
        Me.HOＣＸ1座標２.Text = "HOＣＸ1座標"
        '
        'HOＣＹ1座標２
        '
        Me.HOＣＹ1座標２.Text = "HOＣＹ1座標"
        '
        'ﾀｲﾄﾙ横移動２
        '
        Me.ﾀｲﾄﾙ横移動２.Text = "ﾀｲﾄﾙ横移動"
        '
        'ﾀｲﾄﾙ縦移動２
        '
        Me.ﾀｲﾄﾙ縦移動２.Text = "ﾀｲﾄﾙ縦移動"
        '
        '図面番号２
        '
        Me.図面番号２.Text = "図番"
        Me.図面番号２.Width = 40
        '
        '測点名２
        '
        Me.測点名２.Text = "測点名"
        Me.測点名２.Width = 80
        '
        'AX測点座標
        '
        Me.AX測点座標.Text = "AX測点"
        '
        'AY測点座標
        '
        Me.AY測点座標.Text = "AY測点"
        '
        'CX測点座標
        '
        Me.CX測点座標.Text = "CX測点"
        '
        'CY測点座標
        '
        Me.CY測点座標.Text = "CY測点"
        '
        '段終X1測点
        '
        Me.段終X1測点.Text = "段終X1"
        '
        '段終Y1測点
        '
        Me.段終Y1測点.Text = "段終Y1"
        '
        '段終X２測点
        '
        Me.段終X２測点.Text = "段終X２"
        '
        '段終Y2測点
        '
        Me.段終Y2測点.Text = "段終Y2"
        '
        '測点角度
        '
        Me.測点角度.Text = "測点角"
        '
        'HOAX測点
        '
        Me.HOAX測点.Text = "HOAX測点"
        '
        'HOAY測点
        '
        Me.HOAY測点.Text = "HOAY測点"
        '
        'HOCX測点
        '
        Me.HOCX測点.Text = "HOCX測点"
        '
        'HOCY測点
        '
        Me.HOCY測点.Text = "HOCY測点"
        '
        'HO段終X1測点
        '
        Me.HO段終X1測点.Text = "HO段終X1測点"
        '
        'HO段終Y1測点
        '
        Me.HO段終Y1測点.Text = "HO段終Y1測点"
        '
        'HO段終X2測点
        '
        Me.HO段終X2測点.Text = "HO段終X2測点"
        '
        'HO段終Y2測点
        '
        Me.HO段終Y2測点.Text = "HO段終Y2測点"
        '
        'LVＨ基本
        '
        Me.LVＨ基本.BackColor = System.Drawing.SystemColors.Window
        Me.LVＨ基本.ForeColor = System.Drawing.SystemColors.WindowText
        Me.LVＨ基本.FullRowSelect = True
        Me.LVＨ基本.Items.AddRange(New System.Windows.Forms.ListViewItem() {ListViewItem1, ListViewItem2, ListViewItem3, ListViewItem4, ListViewItem5, ListViewItem6, ListViewItem7, ListViewItem8, ListViewItem9, ListViewItem10, ListViewItem11, ListViewItem12, ListViewItem13})
        Me.LVＨ基本.Location = New System.Drawing.Point(62, 16)
        Me.LVＨ基本.MultiSelect = False
        Me.LVＨ基本.Name = "LVＨ基本"
        Me.LVＨ基本.Size = New System.Drawing.Size(10, 10)
        Me.LVＨ基本.TabIndex = 734
        Me.LVＨ基本.UseCompatibleStateImageBehavior = False
        '
        'ListView3
        '
        Me.ListView3.BackColor = System.Drawing.Color.White
        Me.ListView3.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader146, Me.ColumnHeader147, Me.ColumnHeader148, Me.ColumnHeader149, Me.ColumnHeader150, Me.ColumnHeader151, Me.ColumnHeader152, Me.ColumnHeader153, Me.ColumnHeader154, Me.ColumnHeader155, Me.ColumnHeader156, Me.ColumnHeader157, Me.ColumnHeader158, Me.ColumnHeader159, Me.ColumnHeader160, Me.ColumnHeader161, Me.ColumnHeader162, Me.ColumnHeader163, Me.ColumnHeader164, Me.ColumnHeader165, Me.ColumnHeader166, Me.ColumnHeader167, Me.ColumnHeader168, Me.ColumnHeader169, Me.ColumnHeader170, Me.ColumnHeader171, Me.ColumnHeader172, Me.ColumnHeader173, Me.ColumnHeader79, Me.ColumnHeader80, Me.ColumnHeader190, Me.ColumnHeader191, Me.ColumnHeader192, Me.ColumnHeader193, Me.ColumnHeader194, Me.ColumnHeader195, Me.ColumnHeader196})
        Me.ListView3.ForeColor = System.Drawing.Color.Black
        Me.ListView3.FullRowSelect = True
        Me.ListView3.Location = New System.Drawing.Point(78, 34)
        Me.ListView3.MultiSelect = False
        Me.ListView3.Name = "ListView3"
        Me.ListView3.Size = New System.Drawing.Size(10, 10)
        Me.ListView3.TabIndex = 735
        Me.ListView3.UseCompatibleStateImageBehavior = False
        Me.ListView3.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader146
        '
        Me.ColumnHeader146.Text = "行"
        '
        'ColumnHeader147
        '
        Me.ColumnHeader147.Text = "NO"
        '
        'ColumnHeader148
        '
        Me.ColumnHeader148.Text = "線反転"
        '
        'ColumnHeader149
        '
        Me.ColumnHeader149.Text = "測点"
        '
        'ColumnHeader150
        '
        Me.ColumnHeader150.Text = ""
        '
        'ColumnHeader151
        '
        Me.ColumnHeader151.Text = "＋距離"
        '
        'ColumnHeader152
        '
        Me.ColumnHeader152.Text = "単距離"
        '
        'ColumnHeader153
        '
        Me.ColumnHeader153.Text = "左幅員"
        '
        'ColumnHeader154
        '
        Me.ColumnHeader154.Text = "右幅員"
        '
        'ColumnHeader155
        '
        Me.ColumnHeader155.Text = "左平均幅員"
        '
        'ColumnHeader156
        '
        Me.ColumnHeader156.Text = "右平均幅員"
        '
        'ColumnHeader157
        '
        Me.ColumnHeader157.Text = "左面積"
        '
        'ColumnHeader158
        '
        Me.ColumnHeader158.Text = "右面積"
        '
        'ColumnHeader159
        '
        Me.ColumnHeader159.Text = "実測単距離"
        '
        'ColumnHeader160
        '
        Me.ColumnHeader160.Text = "実測左幅員"
        '
        'ColumnHeader161
        '
        Me.ColumnHeader161.Text = "実測右幅員"
        '
        'ColumnHeader162
        '
        Me.ColumnHeader162.Text = "実測左平均幅員"
        '
        'ColumnHeader163
        '
        Me.ColumnHeader163.Text = "実測右平均幅員"
        '
        'ColumnHeader164
        '
        Me.ColumnHeader164.Text = "実測左面積"
        '
        'ColumnHeader165
        '
        Me.ColumnHeader165.Text = "実測右面積"
        '
        'ColumnHeader166
        '
        Me.ColumnHeader166.Text = "Ａ角左"
        '
        'ColumnHeader167
        '
        Me.ColumnHeader167.Text = "Ａ角右"
        '
        'ColumnHeader168
        '
        Me.ColumnHeader168.Text = "ＡX座標左"
        '
        'ColumnHeader169
        '
        Me.ColumnHeader169.Text = "ＡY座標左"
        '
        'ColumnHeader170
        '
        Me.ColumnHeader170.Text = "ＡX座標右"
        '
        'ColumnHeader171
        '
        Me.ColumnHeader171.Text = "ＡY座標右"
        '
        'ColumnHeader172
        '
        Me.ColumnHeader172.Text = "追加座標"
        '
        'ColumnHeader173
        '
        Me.ColumnHeader173.Text = "数量表NO"
        '
        'ColumnHeader79
        '
        Me.ColumnHeader79.Text = "Ｘ座標"
        '
        'ColumnHeader80
        '
        Me.ColumnHeader80.Text = "Ｙ座標"
        '
        'ColumnHeader190
        '
        Me.ColumnHeader190.Text = "HOＡ角左"
        '
        'ColumnHeader191
        '
        Me.ColumnHeader191.Text = "HOＡ角右"
        '
        'ColumnHeader192
        '
        Me.ColumnHeader192.Text = "HOＡX座標左"
        '
        'ColumnHeader193
        '
        Me.ColumnHeader193.Text = "HOＡY座標左"
        '
        'ColumnHeader194
        '
        Me.ColumnHeader194.Text = "HOＡX座標右"
        '
        'ColumnHeader195
        '
        Me.ColumnHeader195.Text = "HOＡY座標右"
        '
        'ColumnHeader196
        '
        Me.ColumnHeader196.Text = "HO追加座標"
        '
        'ListView4
        '
        Me.ListView4.BackColor = System.Drawing.Color.White
        Me.ListView4.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader53, Me.ColumnHeader54, Me.ColumnHeader138, Me.ColumnHeader55, Me.ColumnHeader131, Me.ColumnHeader56, Me.ColumnHeader57, Me.ColumnHeader58, Me.ColumnHeader59, Me.ColumnHeader60, Me.ColumnHeader61, Me.ColumnHeader62, Me.ColumnHeader63, Me.ColumnHeader64, Me.ColumnHeader65, Me.ColumnHeader66, Me.ColumnHeader67, Me.ColumnHeader68, Me.ColumnHeader69, Me.ColumnHeader70, Me.ColumnHeader71, Me.ColumnHeader72, Me.ColumnHeader73, Me.ColumnHeader74, Me.ColumnHeader75, Me.ColumnHeader76, Me.ColumnHeader77, Me.ColumnHeader78, Me.ColumnHeader143, Me.ColumnHeader177, Me.ColumnHeader178, Me.ColumnHeader181, Me.ColumnHeader182, Me.ColumnHeader183, Me.ColumnHeader184, Me.ColumnHeader185, Me.ColumnHeader186, Me.ColumnHeader187, Me.ColumnHeader188, Me.ColumnHeader189})
        Me.ListView4.ForeColor = System.Drawing.Color.Black
        Me.ListView4.FullRowSelect = True
        Me.ListView4.Location = New System.Drawing.Point(94, 34)
        Me.ListView4.MultiSelect = False
        Me.ListView4.Name = "ListView4"
        Me.ListView4.Size = New System.Drawing.Size(10, 10)
        Me.ListView4.TabIndex = 736
        Me.ListView4.UseCompatibleStateImageBehavior = False
        Me.ListView4.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader53
        '
        Me.ColumnHeader53.Text = "図番"
        Me.ColumnHeader53.Width = 24
        '
        'ColumnHeader54
        '
        Me.ColumnHeader54.Text = "記号"
        Me.ColumnHeader54.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader54.Width = 30
        '
        'ColumnHeader138
        '
        Me.ColumnHeader138.Text = "接続図番"
        Me.ColumnHeader138.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ColumnHeader55
        '
        Me.ColumnHeader55.Text = "接続辺"
        Me.ColumnHeader55.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader55.Width = 44
        '
        'ColumnHeader131
        '
        Me.ColumnHeader131.Text = "図形移動"
        Me.ColumnHeader131.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ColumnHeader56
        '
        Me.ColumnHeader56.Text = "Ａ辺"
        Me.ColumnHeader56.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ColumnHeader57
        '
        Me.ColumnHeader57.Text = "Ｂ辺"
        Me.ColumnHeader57.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ColumnHeader58
        '
        Me.ColumnHeader58.Text = "Ｃ辺"
        Me.ColumnHeader58.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ColumnHeader59
        '
        Me.ColumnHeader59.Text = "Ｓ"
        Me.ColumnHeader59.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ColumnHeader60
        '
        Me.ColumnHeader60.Text = "面積"
        Me.ColumnHeader60.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ColumnHeader61
        '
        Me.ColumnHeader61.Text = "実測Ａ辺"
        Me.ColumnHeader61.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ColumnHeader62
        '
        Me.ColumnHeader62.Text = "実測Ｂ辺"
        Me.ColumnHeader62.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ColumnHeader63
        '
        Me.ColumnHeader63.Text = "実測Ｃ辺"
        Me.ColumnHeader63.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ColumnHeader63.Width = 70
        '
        'ColumnHeader64
        '
        Me.ColumnHeader64.Text = "実測Ｓ"
        Me.ColumnHeader64.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ColumnHeader65
        '
        Me.ColumnHeader65.Text = "実測面積"
        Me.ColumnHeader65.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ColumnHeader66
        '
        Me.ColumnHeader66.Text = "A角"
        '
        'ColumnHeader67
        '
        Me.ColumnHeader67.Text = "Ｂ角"
        '
        'ColumnHeader68
        '
        Me.ColumnHeader68.Text = "Ｃ角"
        '
        'ColumnHeader69
        '
        Me.ColumnHeader69.Text = "接続角度"
        '
        'ColumnHeader70
        '
        Me.ColumnHeader70.Text = "Ｂ接続のＣ接続角度"
        '
        'ColumnHeader71
        '
        Me.ColumnHeader71.Text = "Ｃ接続のＢ接続角度"
        '
        'ColumnHeader72
        '
        Me.ColumnHeader72.Text = "AX1座標"
        '
        'ColumnHeader73
        '
        Me.ColumnHeader73.Text = "AY1座標"
        '
        'ColumnHeader74
        '
        Me.ColumnHeader74.Text = "BX1座標"
        '
        'ColumnHeader75
        '
        Me.ColumnHeader75.Text = "BY1座標"
        '
        'ColumnHeader76
        '
        Me.ColumnHeader76.Text = "CX1座標"
        '
        'ColumnHeader77
        '
        Me.ColumnHeader77.Text = "CY1座標"
        '
        'ColumnHeader78
        '
        Me.ColumnHeader78.Text = "数量表No"
        '
        'ColumnHeader143
        '
        Me.ColumnHeader143.Text = "図形離れ"
        Me.ColumnHeader143.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ColumnHeader177
        '
        Me.ColumnHeader177.Text = "平積接続図番"
        '
        'ColumnHeader178
        '
        Me.ColumnHeader178.Text = "平積接続辺"
        '
        'ColumnHeader181
        '
        Me.ColumnHeader181.Text = "HO接続角度"
        '
        'ColumnHeader182
        '
        Me.ColumnHeader182.Text = "HOＢ辺接続角"
        '
        'ColumnHeader183
        '
        Me.ColumnHeader183.Text = "HOＣ辺接続角"
        '
        'ColumnHeader184
        '
        Me.ColumnHeader184.Text = "HOＡＸ1座標"
        '
        'ColumnHeader185
        '
        Me.ColumnHeader185.Text = "HOＡＹ1座標"
        '
        'ColumnHeader186
        '
        Me.ColumnHeader186.Text = "HOＢＸ1座標"
        '
        'ColumnHeader187
        '
        Me.ColumnHeader187.Text = "HOＢＹ1座標"
        '
        'ColumnHeader188
        '
        Me.ColumnHeader188.Text = "HOＣＸ1座標"
        '
        'ColumnHeader189
        '
        Me.ColumnHeader189.Text = "HOＣＹ1座標"
        '
        'LV数量表
        '
        Me.LV数量表.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader85, Me.ColumnHeader86, Me.ColumnHeader87, Me.ColumnHeader88, Me.ColumnHeader89, Me.ColumnHeader90, Me.ColumnHeader91, Me.ColumnHeader92, Me.ColumnHeader120, Me.ColumnHeader121, Me.ColumnHeader122, Me.ColumnHeader197, Me.ColumnHeader198})
        Me.LV数量表.Location = New System.Drawing.Point(144, 16)
        Me.LV数量表.Name = "LV数量表"
        Me.LV数量表.Size = New System.Drawing.Size(10, 10)
        Me.LV数量表.TabIndex = 0
        Me.LV数量表.UseCompatibleStateImageBehavior = False
        Me.LV数量表.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader85
        '
        Me.ColumnHeader85.Text = "図番"
        '
        'ColumnHeader86
        '
        Me.ColumnHeader86.Text = "タイトル"
        '
        'ColumnHeader87
        '
        Me.ColumnHeader87.Text = "表番号"
        '
        'ColumnHeader88
        '
        Me.ColumnHeader88.Text = "図番号"
        '
        'ColumnHeader89
        '
        Me.ColumnHeader89.Text = "図個数"
        '
        'ColumnHeader90
        '
        Me.ColumnHeader90.Text = "Ｘ座標"
        '
        'ColumnHeader91
        '
        Me.ColumnHeader91.Text = "Ｙ座標"
        '
        'ColumnHeader92
        '
        Me.ColumnHeader92.Text = "基準角"
        '
        'ColumnHeader120
        '
        Me.ColumnHeader120.Text = "数Ｘ座標"
        '
        'ColumnHeader121
        '
        Me.ColumnHeader121.Text = "数Ｙ座標"
        '
        'ColumnHeader122
        '
        Me.ColumnHeader122.Text = "行数"
        '
        'ColumnHeader197
        '
        Me.ColumnHeader197.Text = "ﾀｲﾄﾙ横移動"
        '
        'ColumnHeader198
        '
        Me.ColumnHeader198.Text = "ﾀｲﾄﾙ縦移動"
        '
        'LVH控除
        '
        Me.LVH控除.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader96, Me.ColumnHeader97, Me.ColumnHeader98, Me.ColumnHeader99, Me.ColumnHeader100, Me.ColumnHeader101, Me.ColumnHeader114, Me.ColumnHeader115, Me.ColumnHeader116, Me.ColumnHeader117})
        Me.LVH控除.Location = New System.Drawing.Point(78, 16)
        Me.LVH控除.Name = "LVH控除"
        Me.LVH控除.Size = New System.Drawing.Size(10, 10)
        Me.LVH控除.TabIndex = 737
        Me.LVH控除.UseCompatibleStateImageBehavior = False
        Me.LVH控除.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader96
        '
        Me.ColumnHeader96.Text = "行"
        '
        'ColumnHeader97
        '
        Me.ColumnHeader97.Text = "NO"
        '
        'ColumnHeader98
        '
        Me.ColumnHeader98.Text = "控除名"
        '
        'ColumnHeader99
        '
        Me.ColumnHeader99.Text = "数量"
        '
        'ColumnHeader100
        '
        Me.ColumnHeader100.Text = "単位面積"
        '
        'ColumnHeader101
        '
        Me.ColumnHeader101.Text = "面積"
        '
        'ColumnHeader114
        '
        Me.ColumnHeader114.Text = "Ｘ座標"
        '
        'ColumnHeader115
        '
        Me.ColumnHeader115.Text = "Ｙ座標"
        '
        'ColumnHeader116
        '
        Me.ColumnHeader116.Text = "タイトル"
        '
        'ColumnHeader117
        '
        Me.ColumnHeader117.Text = "表Ｎｏ"
        '
        'LVM控除
        '
        Me.LVM控除.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader102, Me.ColumnHeader103, Me.ColumnHeader104, Me.ColumnHeader105, Me.ColumnHeader106, Me.ColumnHeader107})
        Me.LVM控除.Location = New System.Drawing.Point(112, 16)
        Me.LVM控除.Name = "LVM控除"
        Me.LVM控除.Size = New System.Drawing.Size(10, 10)
        Me.LVM控除.TabIndex = 738
        Me.LVM控除.UseCompatibleStateImageBehavior = False
        Me.LVM控除.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader102
        '
        Me.ColumnHeader102.Text = "行"
        '
        'ColumnHeader103
        '
        Me.ColumnHeader103.Text = "NO"
        '
        'ColumnHeader104
        '
        Me.ColumnHeader104.Text = "控除名"
        '
        'ColumnHeader105
        '
        Me.ColumnHeader105.Text = "数量"
        '
        'ColumnHeader106
        '
        Me.ColumnHeader106.Text = "単位面積"
        '
        'ColumnHeader107
        '
        Me.ColumnHeader107.Text = "面積"
        '
        'LVHCAD
        '
        Me.LVHCAD.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader108, Me.ColumnHeader109, Me.ColumnHeader110, Me.ColumnHeader111, Me.ColumnHeader112, Me.ColumnHeader113})
        Me.LVHCAD.Location = New System.Drawing.Point(128, 16)
        Me.LVHCAD.Name = "LVHCAD"
        Me.LVHCAD.Size = New System.Drawing.Size(10, 10)
        Me.LVHCAD.TabIndex = 739
        Me.LVHCAD.UseCompatibleStateImageBehavior = False
        Me.LVHCAD.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader108
        '
        Me.ColumnHeader108.Text = "行"
        '
        'ColumnHeader109
        '
        Me.ColumnHeader109.Text = "NO"
        '
        'ColumnHeader110
        '
        Me.ColumnHeader110.Text = "控除名"
        '
        'ColumnHeader111
        '
        Me.ColumnHeader111.Text = "数量"
        '
        'ColumnHeader112
        '
        Me.ColumnHeader112.Text = "単位面積"
        '
        'ColumnHeader113
        '
        Me.ColumnHeader113.Text = "面積"
        '
        'LVH控除集計
        '
        Me.LVH控除集計.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader118, Me.ColumnHeader124, Me.ColumnHeader125, Me.ColumnHeader126, Me.ColumnHeader127, Me.ColumnHeader119})
        Me.LVH控除集計.Location = New System.Drawing.Point(96, 16)
        Me.LVH控除集計.Name = "LVH控除集計"
        Me.LVH控除集計.Size = New System.Drawing.Size(10, 10)
        Me.LVH控除集計.TabIndex = 740
        Me.LVH控除集計.UseCompatibleStateImageBehavior = False
        Me.LVH控除集計.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader118
        '
        Me.ColumnHeader118.Text = "行"
        '
        'ColumnHeader124
        '
        Me.ColumnHeader124.Text = "Ｘ座標"
        '
        'ColumnHeader125
        '
        Me.ColumnHeader125.Text = "Ｙ座標"
        '
        'ColumnHeader126
        '
        Me.ColumnHeader126.Text = "タイトル"
        '
        'ColumnHeader127
        '
        Me.ColumnHeader127.Text = "図番号"
        '
        'ColumnHeader119
        '
        Me.ColumnHeader119.Text = "図個数"
        '
        'LVDXF
        '
        ListViewItem44.Tag = ""
        Me.LVDXF.Items.AddRange(New System.Windows.Forms.ListViewItem() {ListViewItem14, ListViewItem15, ListViewItem16, ListViewItem17, ListViewItem18, ListViewItem19, ListViewItem20, ListViewItem21, ListViewItem22, ListViewItem23, ListViewItem24, ListViewItem25, ListViewItem26, ListViewItem27, ListViewItem28, ListViewItem29, ListViewItem30, ListViewItem31, ListViewItem32, ListViewItem33, ListViewItem34, ListViewItem35, ListViewItem36, ListViewItem37, ListViewItem38, ListViewItem39, ListViewItem40, ListViewItem41, ListViewItem42, ListViewItem43, ListViewItem44, ListViewItem45, ListViewItem46})
        Me.LVDXF.Location = New System.Drawing.Point(160, 16)
        Me.LVDXF.Name = "LVDXF"
        Me.LVDXF.Size = New System.Drawing.Size(10, 10)
        Me.LVDXF.TabIndex = 741
        Me.LVDXF.UseCompatibleStateImageBehavior = False
        '
        'ToolTip1
        '
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.White
        Me.Panel2.Location = New System.Drawing.Point(0, 0)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(2000, 1500)
        Me.Panel2.TabIndex = 742
        '
        'frmヘロンデータシート
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 12)
        Me.AutoScroll = True
        Me.ClientSize = New System.Drawing.Size(543, 325)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.Panel3)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.Label60)
        Me.Controls.Add(Me.ListView4)
        Me.Controls.Add(Me.ListView3)
        Me.Controls.Add(Me.LV数量表)
        Me.Controls.Add(Me.LVHCAD)
        Me.Controls.Add(Me.LVM控除)
        Me.Controls.Add(Me.LVH控除)
        Me.Controls.Add(Me.LVH控除集計)
        Me.Controls.Add(Me.LVDXF)
        Me.Controls.Add(Me.LVＨ基本)
        Me.Controls.Add(Me.ListView2)
        Me.Name = "frmヘロンデータシート"
        Me.Text = "ヘロンデータシート"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.ResumeLayout(False)

    End Sub

End Class
