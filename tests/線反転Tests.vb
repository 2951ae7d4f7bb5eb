''' <summary>
''' Checks the line-reversal window and its menu entry on a sheet with rows on input tab 2. Reversal
''' toggles column 2 of ListView3 only for the selected station, and the window's own list shows the
''' new value. The menu refuses with a message when no row exists.
''' </summary>
<TestFixture>
Public Class 線反転Tests
    Inherits 画面試験

    <Test>
    Public Sub 反転は選んだ測点だけ1と2を切り替える()
        新規()
        入力する(2, "No.1", "20", "3", "3")
        入力する(2, "No.2", "20", "3", "3")
        入力する(2, "No.3", "20", "3", "3")
        Dim f As New frm線反転
        f.Show()
        f.LV測点.Items(1).Selected = True
        Dim 線 = Function() fＨデータ.ListView3.Items.Cast(Of ListViewItem)().Select(Function(r) r.SubItems(2).Text)
        f.Btn反転.PerformClick()
        ' Only the second station flips to "2", and a second click restores "1".
        Assert.That(線(), [Is].EqualTo({"1", "2", "1"}))
        Assert.That(f.LV測点.Items(1).SubItems(1).Text, [Is].EqualTo("2"))
        f.Btn反転.PerformClick()
        Assert.That(線(), [Is].EqualTo({"1", "1", "1"}))
    End Sub

    <Test>
    Public Sub 斜線の反転は平積がなければ断り有れば画面を開く()
        Dim h As frmヘロンデータシート = 新規()
        ' 実行 returns the message box text here, and returns the window's name once a row exists.
        Assert.That(実行(Sub() h.Cmnu線反転.PerformClick()), [Is].EqualTo({"線反転するデータは有りません。"}))
        入力する(2, "No.1", "20", "3", "3")
        Assert.That(実行(Sub() h.Cmnu線反転.PerformClick()), [Is].EqualTo({"frm線反転"}))
    End Sub

End Class
