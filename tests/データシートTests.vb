''' <summary>
''' Drives the data sheet's context menus and drawing panels and checks what each leaves on the main
''' form and in the 基本 cells. 準備 opens a fresh sheet before every test. The tests set 基本 cells first
''' because the handlers read page counts and scales from them when clicked.
''' </summary>
<TestFixture>
Public Class データシートTests
    Inherits 画面試験

    Private h As frmヘロンデータシート

    <SetUp>
    Public Sub 準備()
        h = 新規()
    End Sub

    <Test>
    Public Sub 展開図表示は計算書から作図画面に切り替え二度目は断る()
        入力する(0, "A", "3", "4", "5")
        h.CmnuH数量表.PerformClick()
        ' Showing the quantity table is a calculation view, so flipping and the display-kind group
        ' stay off until the development drawing is shown.
        Assert.That(fMain.TB1反転.Enabled Or fMain.GBox表示種別.Visible, [Is].False)
        基本(1, 8).Text = "2"
        基本(7, 1).Text = "3"
        h.Cmnu展開図.PerformClick()
        Assert.That(fMain.TB1反転.Enabled And fMain.TB1CAD.Enabled And fMain.TB1DXF.Enabled, [Is].True)
        Assert.That(fMain.TB1Excel.Enabled, [Is].False)
        Assert.That(fMain.GBox表示種別.Visible And fMain.GBox図面ｻｲｽﾞ.Visible, [Is].True)
        Assert.That(fMain.L図面数1.Text, [Is].EqualTo("5"))
        Assert.That(fMain.Checkヘロン.Checked, [Is].True)
        Assert.That(基本(7, 2).Text, [Is].EqualTo("ヘロン展開図"))

        ' A sentinel value: finding it unchanged after the second click shows the refusal returned
        ' before any recount.
        fMain.L図面数1.Text = "x"
        Assert.That(実行(Sub() h.Cmnu展開図.PerformClick()), [Is].EqualTo({"すでに展開図が表示されています。"}))
        Assert.That(fMain.L図面数1.Text, [Is].EqualTo("x"))
    End Sub

    <Test>
    Public Sub 数量表ヘロンは68行で1頁に数え保存された頁数を優先する()
        Assert.That(実行(Sub() h.CmnuH数量表.PerformClick()), [Is].EqualTo({"表示するデータはありません"}))
        Assert.That(基本(7, 2).Text, [Is].EqualTo("ヘロン展開図"))

        基本(2, 1).Text = "150"
        h.LV数量表.Items.Add(New ListViewItem(New String() {"1", "表題", "1"}))
        基本(7, 9).Text = "0.5"
        ' 150 rows at 68 per page is 150 / 68 ≈ 2.2, rounded up to 3 pages.
        h.CmnuH数量表.PerformClick()
        Assert.That(fMain.L図面数1.Text, [Is].EqualTo("3"))
        Assert.That(fMain.L表名1.Text, [Is].EqualTo("表題"))
        ' Showing the table resets both scale cells to 1, although 0.5 was set just before, and
        ' sets 基本(1, 12) to 100.
        Assert.That({基本(7, 9).Text, 基本(7, 10).Text, 基本(1, 12).Text}, [Is].EqualTo({"1", "1", "100"}))
        Assert.That(基本(7, 2).Text, [Is].EqualTo("ヘロン計算書"))

        基本(7, 2).Text = "ヘロン展開図"
        基本(6, 1).Text = "4"
        ' 基本(6, 1) holds a saved page count, and once it is 4 it wins over the 3 computed from the
        ' rows.
        h.CmnuH数量表.PerformClick()
        Assert.That(fMain.L図面数1.Text, [Is].EqualTo("4"))
    End Sub

    <Test>
    Public Sub 数量表平積は30行で1頁に数え頁数を残す()
        Assert.That(実行(Sub() h.CmnuM数量表.PerformClick()), [Is].EqualTo({"表示するデータはありません"}))
        基本(8, 1).Text = "61"
        ' 61 rows at 30 per page need ceil(61 / 30) = 3 pages, and the count is also written back
        ' to 基本(5, 7).
        h.CmnuM数量表.PerformClick()
        Assert.That(fMain.L図面数1.Text, [Is].EqualTo("3"))
        Assert.That(基本(5, 7).Text, [Is].EqualTo("3"))
        Assert.That(基本(7, 2).Text, [Is].EqualTo("平積計算書"))
    End Sub

    <Test>
    Public Sub 数量表接続ヘロンはデータがなければ表示を変えずに断る()
        Assert.That(実行(Sub() h.CmnuSH数量表.PerformClick()), [Is].EqualTo({"表示するデータはありません"}))
        Assert.That(基本(7, 2).Text, [Is].EqualTo("ヘロン展開図"))
        Assert.That(h.Panel1.Visible And Not h.Panel3.Visible, [Is].True)

        基本(4, 1).Text = "69"
        h.CmnuSH数量表.PerformClick()
        Assert.That(fMain.L図面数1.Text, [Is].EqualTo("2"))
    End Sub

    <Test>
    Public Sub 数量表控除はヘロンの控除を優先する()
        Assert.That(実行(Sub() h.CmnuK数量表.PerformClick()), [Is].EqualTo({"表示するデータはありません"}))
        h.LVM控除.Items.Add(New ListViewItem(New String() {"1", "1", "桝", "1", "1", "1.00"}))
        ' With only flat-area deductions the flat table is chosen. Once a heron deduction is added
        ' below, the heron table takes priority even though flat rows remain.
        h.CmnuK数量表.PerformClick()
        Assert.That(基本(7, 2).Text, [Is].EqualTo("控除平積計算書"))
        Assert.That(fMain.Radio平積控除.Checked And Not fMain.Radioヘロン控除.Checked, [Is].True)
        h.LVH控除.Items.Add(New ListViewItem(New String() {"1", "1", "柱", "1", "1", "1.00"}))
        h.CmnuK数量表.PerformClick()
        Assert.That(基本(7, 2).Text, [Is].EqualTo("控除ヘロン計算書"))
        Assert.That(fMain.Radioヘロン控除.Checked And Not fMain.Radio平積控除.Checked, [Is].True)
        Assert.That(fMain.GBox控除.Visible, [Is].True)
    End Sub

    <Test>
    Public Sub 作図画面のクリックは用紙の倍率と画面の高さで切り替え右クリックは何もしない()
        基本(1, 11).Text = "A3"
        Dim 押す = Sub(p As Panel, b As MouseButtons) 発生(p, "OnMouseDown", New MouseEventArgs(b, 1, 10, 10, 0))
        押す(h.Panel1, MouseButtons.Left)
        ' On A3 paper the first left click on Panel1 halves both scales. The second fits the form
        ' height, Height / 2600, and a right click changes nothing.
        Assert.That({基本(7, 9).Text, 基本(7, 10).Text}, [Is].EqualTo({"0.5", "0.5"}))
        押す(h.Panel1, MouseButtons.Left)
        Assert.That(Val(基本(7, 9).Text), [Is].EqualTo(h.Height / 2600).Within(0.000001))
        Dim 前 As String = 基本(7, 9).Text
        押す(h.Panel1, MouseButtons.Right)
        Assert.That(基本(7, 9).Text, [Is].EqualTo(前))

        押す(h.Panel3, MouseButtons.Left)
        ' Panel3 starts at full size, 1.0, and then uses Height / 1300, twice Panel1's fitted
        ' scale for the same height.
        Assert.That(基本(7, 9).Text, [Is].EqualTo("1.0"))
        押す(h.Panel3, MouseButtons.Left)
        Assert.That(Val(基本(7, 10).Text), [Is].EqualTo(h.Height / 1300).Within(0.000001))
    End Sub

    <Test>
    Public Sub データシートを閉じると主画面のボタンと表示を戻す()
        h.Close()
        ' Closing the sheet disables every ToolStrip1 button, hides the drawing-number bar and
        ' both groups, and unchecks its menu item.
        Assert.That(fMain.ToolStrip1.Items.Cast(Of ToolStripItem)().Any(Function(b) b.Enabled), [Is].False)
        Assert.That(fMain.ToolStrip2.Visible Or fMain.GBox表示種別.Visible Or fMain.GBox図面ｻｲｽﾞ.Visible, [Is].False)
        Assert.That(fMain.ﾂｰﾙﾊﾞｰ図番1.Checked, [Is].False)
    End Sub

End Class
