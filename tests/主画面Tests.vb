''' <summary>
''' Starts the main form in different settings and checks the start-up guide, the New command, the
''' drawing-number toolbar toggle and two sheet actions. 説明画面 looks for the guide among the open
''' forms, so it yields Nothing when the guide was never shown or is already closed.
''' </summary>
<TestFixture>
Public Class 主画面Tests
    Inherits 画面試験

    Private Function 説明画面() As frm操作説明
        Return Application.OpenForms.OfType(Of frm操作説明)().FirstOrDefault()
    End Function

    <Test>
    Public Sub 起動時の簡易説明はKsetumeiが1でなければ表示される()
        ' With no Ksetumei value the guide opens, owned by the main form. After 全て閉じる, starting
        ' with "1" suppresses it.
        Dim m As frmMain = 起動(Nothing)
        Assert.That(説明画面(), [Is].Not.Null)
        Assert.That(説明画面().Owner, [Is].SameAs(m))
        全て閉じる()
        起動("1")
        Assert.That(説明画面(), [Is].Null)
    End Sub

    <Test>
    Public Sub 新規はデータシートを開きボタンを使用可にして図面サイズを聞く()
        起動()
        ' New opens only the paper-size dialog, and by then the sheet is already a visible MDI
        ' child of the main form.
        Dim 開いた As List(Of String) = 実行(Sub() fMain.Mnu新規.PerformClick())
        Assert.That(開いた, [Is].EqualTo({"frm図面サイズ"}))
        Assert.That(fＨデータ.MdiParent, [Is].SameAs(fMain))
        Assert.That(fＨデータ.Visible, [Is].True)
        Assert.That(fMain.TB1入力.Enabled And fMain.TB1保存.Enabled And fMain.TB1CAD.Enabled, [Is].True)
        Assert.That(fMain.TB1Excel.Enabled, [Is].False)
        Assert.That(fMain.ToolStrip2.Visible And fMain.GBox表示種別.Visible And fMain.GBox図面ｻｲｽﾞ.Visible, [Is].True)
    End Sub

    <Test>
    Public Sub ツールバー図番1はToolStrip2を表示し隠す()
        起動()
        fMain.ﾂｰﾙﾊﾞｰ図番1.PerformClick()
        Assert.That(fMain.ToolStrip2.Visible, [Is].True)
        fMain.ﾂｰﾙﾊﾞｰ図番1.PerformClick()
        Assert.That(fMain.ToolStrip2.Visible, [Is].False)
    End Sub

    <Test>
    Public Sub 右クリックメニューとツールバーがそれぞれの処理を行う()
        Dim h As frmヘロンデータシート = 新規()
        Assert.That(実行(Sub() h.Cmnu作図詳細.PerformClick()), [Is].EqualTo({"frmヘロン詳細設定"}))
        Assert.That(実行(Sub() fMain.TB1ヘロン.PerformClick()), [Is].EqualTo({"表示するデータはありません"}))
    End Sub

End Class
