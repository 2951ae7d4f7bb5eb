Imports Microsoft.Win32

''' <summary>
''' The main MDI window. Its menus open the data sheet and the help windows, and the first toolbar
''' runs the data sheet's commands.
''' </summary>
Public Class frmMain

    ''' <summary>
    ''' Runs once at start and shows the quick guide unless the registry value Ksetumei holds "1".
    ''' </summary>
    Private Sub frmMain_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' This is set first because the data sheet's commands and its Closing handler reach the
        ' main window through fMain.
        fMain = Me
        '簡易説明は「今後表示しない」が選ばれるまで起動時に表示する
        Dim key As RegistryKey = Registry.CurrentUser.CreateSubKey("software\OBTARIX Office\heron")
        '仮パスワード(５から始まり０で終わる８桁)はこのPCで最初の起動時に作り、購入手続に表示する
        If key.GetValue("仮PassNO") Is Nothing Then
            ' Next(1000000) gives 0 to 999999, padded to six digits, so 42 becomes "50000420".
            key.SetValue("仮PassNO", "5" & New Random().Next(1000000).ToString("000000") & "0")
        End If
        Dim 説明 As String = CStr(key.GetValue("Ksetumei"))
        key.Close()
        ' A missing value reads as Nothing, which VB compares as an empty string, so the guide
        ' keeps showing until "1" is stored.
        If 説明 <> "1" Then
            Dim f As New frm操作説明
            f.Show(Me)
        End If
    End Sub

    Private Sub Mnu新規_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Mnu新規.Click
        ' The new sheet's Load sets fＨデータ, so the toolbar commands below act on the sheet opened
        ' last.
        Dim f As New frmヘロンデータシート
        f.MdiParent = Me
        f.Show()
        'データシートを閉じた時に使用不可にしたボタンを戻す(展開図表示ではExcelは使用不可)
        For Each b As ToolStripItem In ToolStrip1.Items
            ' Buttons are turned back on here because the sheet's Closing turns them off one by
            ' one.
            b.Enabled = True
        Next
        TB1Excel.Enabled = False
        ﾂｰﾙﾊﾞｰ図番1.Checked = True
        GBox表示種別.Visible = True
        GBox図面ｻｲｽﾞ.Visible = True
        Dim d As New frm図面サイズ
        ' The dialog is modal, so it must close before the user can work in the new sheet.
        d.ShowDialog()
    End Sub

    Private Sub ﾂｰﾙﾊﾞｰ図番1_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ﾂｰﾙﾊﾞｰ図番1.CheckedChanged
        ToolStrip2.Visible = ﾂｰﾙﾊﾞｰ図番1.Checked
    End Sub

    Private Sub Mnu簡易説明_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Mnu簡易説明.Click
        Dim f As New frm操作説明
        f.Show(Me)
    End Sub

    Private Sub Mnu購入手続_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Mnu購入手続.Click
        Dim f As New frm購入手続
        f.ShowDialog()
    End Sub

    Private Sub TB1ページ設定_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TB1ページ設定.Click
        Dim f As New frm印刷倍率
        f.ShowDialog()
    End Sub

    'ツールバーのボタンはデータシートの右クリックメニューと同じ処理を行う
    Private Sub TB1入力_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TB1入力.Click
        ' PerformClick keeps a single copy of each command. fＨデータ must name a loaded sheet, or
        ' this throws.
        fＨデータ.Cmnuデータ入力.PerformClick()
    End Sub

    Private Sub TB1設定_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TB1設定.Click
        fＨデータ.Cmnu作図詳細.PerformClick()
    End Sub

    Private Sub TB1反転_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TB1反転.Click
        fＨデータ.Cmnu線反転.PerformClick()
    End Sub

    Private Sub TB1展図_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TB1展図.Click
        fＨデータ.Cmnu展開図.PerformClick()
    End Sub

    Private Sub TB1ヘロン_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TB1ヘロン.Click
        fＨデータ.CmnuH数量表.PerformClick()
    End Sub

    Private Sub TB1平積_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TB1平積.Click
        fＨデータ.CmnuM数量表.PerformClick()
    End Sub

    Private Sub TB1接ヘロン_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TB1接ヘロン.Click
        fＨデータ.CmnuSH数量表.PerformClick()
    End Sub

    Private Sub TB1控除_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TB1控除.Click
        fＨデータ.CmnuK数量表.PerformClick()
    End Sub

End Class
