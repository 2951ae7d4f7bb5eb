' When this form closes, its handler resets fMain by unchecking one item, hiding a toolstrip and
' four group boxes, and disabling the TB1 controls.
Partial Public Class frmヘロンデータシート
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' e.Cancel is never set here, so this handler only resets fMain and never blocks the close.
    ''' </summary>
    Private Sub frmヘロンデータシート_Closing(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles Me.Closing
        fMain.ﾂｰﾙﾊﾞｰ図番1.Checked = False
        fMain.ToolStrip2.Visible = False
        fMain.GBox表示種別.Visible = False
        fMain.GBox図面ｻｲｽﾞ.Visible = False
        fMain.GBox控除.Visible = False
        fMain.GBoxヘロン単図.Visible = False
        ' The TB1 controls are disabled rather than hidden, so they stay visible but unusable
        ' until other code enables them again.
        fMain.TB1保存.Enabled = False
        fMain.TB1DXF.Enabled = False
        fMain.TB1印刷.Enabled = False
        fMain.TB1ﾋﾞｭｰ.Enabled = False
        fMain.TB1ページ設定.Enabled = False
        fMain.TB1入力.Enabled = False
        fMain.TB1設定.Enabled = False
        fMain.TB1反転.Enabled = False
        fMain.TB1展図.Enabled = False
        fMain.TB1ヘロン.Enabled = False
        fMain.TB1平積.Enabled = False
        fMain.TB1接ヘロン.Enabled = False
        fMain.TB1控除.Enabled = False
        fMain.TB1CAD.Enabled = False
        fMain.TB1Excel.Enabled = False
    End Sub

End Class
