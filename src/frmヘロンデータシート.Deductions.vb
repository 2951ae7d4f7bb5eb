' Switches fMain into the deduction quantity-table view when CmnuK数量表 is clicked, using the
' deduction lists and the basic-data list LVＨ基本 held by fＨデータ. The handler picks a deduction mode
' from whichever deduction list has rows, hides most of fMain's toolbar and group boxes, sets the
' measured-value buttons from flags stored in LVＨ基本, then writes fixed values back into LVＨ基本 and
' changes which panels fＨデータ shows.
Option Strict Off
Option Explicit On
Partial Public Class frmヘロンデータシート
    Inherits System.Windows.Forms.Form

    Friend WithEvents LVH控除 As System.Windows.Forms.ListView
    Friend WithEvents LVM控除 As System.Windows.Forms.ListView

#Region "フォーム・イベント処理 =================================================================================="

    Private Sub CmnuK数量表_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmnuK数量表.Click

        ' LVH控除 is checked first, so it wins when both lists have rows; the radio buttons are set
        ' as a pair so exactly one is checked.
        If fＨデータ.LVH控除.Items.Count > 0 Then
            fＨデータ.LVＨ基本.Items(7).SubItems(2).Text = "控除ヘロン計算書"
            fMain.Radioヘロン控除.Checked = True
            fMain.Radio平積控除.Checked = False
        ElseIf fＨデータ.LVM控除.Items.Count > 0 Then
            fＨデータ.LVＨ基本.Items(7).SubItems(2).Text = "控除平積計算書"
            fMain.Radioヘロン控除.Checked = False
            fMain.Radio平積控除.Checked = True
        ElseIf fＨデータ.LVH控除.Items.Count <= 0 And fＨデータ.LVM控除.Items.Count <= 0 Then
            MessageBox.Show("表示するデータはありません", "ＨＳヘロン＆平積展開図", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub
        End If

        fMain.TB番号1.Text = "1"
        fMain.TB1反転.Enabled = False
        fMain.TB1CAD.Enabled = False
        fMain.TB1DXF.Enabled = False
        fMain.TB1Excel.Enabled = False
        fMain.TS区切線1.Visible = False
        fMain.TB2実測値.Visible = False
        fMain.TS区切線2.Visible = False
        fMain.TSB展開数量.Visible = False
        fMain.TS区切線3.Visible = False
        fMain.TSB幅員種別.Visible = False
        fMain.TS区切線4.Visible = False
        fMain.TSLabel数量表サイズ.Visible = False
        fMain.TSB数量表サイズ.Visible = False
        fMain.TS区切線5.Visible = False
        fMain.TSLabel表題サイズ.Visible = False
        fMain.TSB表題サイズ.Visible = False
        fMain.ヘロン前へ.Visible = False
        fMain.TS区切線7.Visible = False
        fMain.TB表番号.Visible = False
        fMain.TS区切線8.Visible = False
        fMain.ヘロン次へ.Visible = False
        fMain.TS区切線9.Visible = False
        fMain.TSLabel3.Visible = False
        fMain.Lﾍﾛﾝ数.Visible = False
        fMain.L表名1.Visible = False
        fMain.GBox表示種別.Visible = False
        fMain.GBox図面ｻｲｽﾞ.Visible = False
        ' Only the deduction group box stays visible; the toolbar items above are hidden for this
        ' view.
        fMain.GBox控除.Visible = True

        ' SubItems(5) equal to "2" overrides SubItems(6); any SubItems(6) value other than "1",
        ' including empty, selects blue.
        If fＨデータ.LVＨ基本.Items(3).SubItems(5).Text = "2" Then
            fMain.TB2実測値無し.Checked = True
            fMain.TB2実測値_赤.Checked = False
            fMain.TB2実測値_青.Checked = False
            fMain.TB2実測値.Text = "実測無"
            fMain.TB2実測値.ForeColor = System.Drawing.Color.Black
        ElseIf fＨデータ.LVＨ基本.Items(3).SubItems(6).Text = "1" Then
            fMain.TB2実測値無し.Checked = False
            fMain.TB2実測値_赤.Checked = True
            fMain.TB2実測値_青.Checked = False
            fMain.TB2実測値.Text = "実測赤"
            fMain.TB2実測値.ForeColor = System.Drawing.Color.Red
        Else
            fMain.TB2実測値無し.Checked = False
            fMain.TB2実測値_赤.Checked = False
            fMain.TB2実測値_青.Checked = True
            fMain.TB2実測値.Text = "実測青"
            fMain.TB2実測値.ForeColor = System.Drawing.Color.Blue
        End If

        ' These writes go into fＨデータ's own LVＨ基本, not this instance's list.
        fＨデータ.LVＨ基本.Items(1).SubItems(12).Text = "100"
        fＨデータ.LVＨ基本.Items(1).SubItems(13).Text = "100"
        fＨデータ.LVＨ基本.Items(7).SubItems(9).Text = "1"
        fＨデータ.LVＨ基本.Items(7).SubItems(10).Text = "1"
        fＨデータ.Panel1.Visible = False
        fＨデータ.Panel3.Visible = False
        fＨデータ.Panel3.Visible = True
    End Sub

#End Region
End Class
