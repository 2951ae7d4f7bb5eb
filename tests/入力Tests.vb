<TestFixture>
Public Class 入力Tests

    <TearDown>
    Public Sub 後始末()
        全て閉じる()
    End Sub

    ''' <summary>
    ''' A new sheet and the input form, opened as 図面サイズ's 決定 opens it.
    ''' </summary>
    Private Function 入力(ByVal タブ As Integer) As frmヘロン入力
        新規()
        Dim f As New frmヘロン入力
        f.Show()
        f.TabControl1.SelectedIndex = タブ
        Return f
    End Function

    Private Function 列(ByVal r As ListViewItem, ByVal ParamArray 番号() As Integer) As String()
        Return 番号.Select(Function(i) r.SubItems(i).Text).ToArray()
    End Function

    <Test>
    Public Sub ヘロンは三辺から面積を出し数量表に載る()
        Dim f As frmヘロン入力 = 入力(0)
        For Each 辺 As String() In {New String() {"A", "3", "4", "5"}, New String() {"B", "5", "5", "6"}}
            f.TxtH記号.Text = 辺(0)
            f.TxtHA.Text = 辺(1)
            f.TxtHB.Text = 辺(2)
            f.TxtHC.Text = 辺(3)
            f.BtnH追加.PerformClick()
        Next
        Assert.That(列(fＨデータ.ListView2.Items(0), 0, 1, 13, 14), [Is].EqualTo({"1", "A", "6.000", "6.00"}))
        Assert.That(列(fＨデータ.ListView2.Items(1), 0, 1, 10, 11, 12, 13, 14, 27), [Is].EqualTo({"2", "B", "5", "5", "6", "8.000", "12.00", "1"}))
        Assert.That(fＨデータ.LVＨ基本.Items(2).SubItems(1).Text, [Is].EqualTo("2"))
        Assert.That(fＨデータ.LV数量表.Items.Count, [Is].EqualTo(1))
        Assert.That(fＨデータ.LVＨ基本.Items(6).SubItems(1).Text, [Is].EqualTo("1"))

        fＨデータ.CmnuH数量表.PerformClick()
        Assert.That(fMain.L図面数1.Text, [Is].EqualTo("1"))
        Assert.That(fMain.L表名1.Text, [Is].EqualTo(fＨデータ.LVＨ基本.Items(1).SubItems(1).Text))
    End Sub

    <Test>
    Public Sub 接続ヘロンは三辺から面積を出す()
        Dim f As frmヘロン入力 = 入力(1)
        For Each 辺 As String() In {New String() {"S1", "3", "4", "5"}, New String() {"S2", "5", "5", "6"}}
            f.TxtSH記号.Text = 辺(0)
            f.TxtSHA.Text = 辺(1)
            f.TxtSHB.Text = 辺(2)
            f.TxtSHC.Text = 辺(3)
            f.BtnSH追加.PerformClick()
        Next
        Assert.That(列(fＨデータ.ListView4.Items(1), 0, 1, 5, 6, 7, 8, 9), [Is].EqualTo({"2", "S2", "5", "5", "6", "8.000", "12.00"}))
        Assert.That(fＨデータ.LVＨ基本.Items(4).SubItems(1).Text, [Is].EqualTo("2"))
    End Sub

    <Test>
    Public Sub 平積は前の測点との平均幅員で面積を出す()
        Dim f As frmヘロン入力 = 入力(2)
        For Each 値 As String() In {New String() {"No.1", "20", "3", "4"}, New String() {"No.2", "10", "5", "4"}}
            f.Txt測点.Text = 値(0)
            f.Txt単距離.Text = 値(1)
            f.Txt左幅員.Text = 値(2)
            f.Txt右幅員.Text = 値(3)
            f.BtnM追加.PerformClick()
        Next
        Assert.That(列(fＨデータ.ListView3.Items(0), 2, 5, 9, 10, 11, 12), [Is].EqualTo({"1", "20", "3.000", "4.000", "60.00", "80.00"}))
        Assert.That(列(fＨデータ.ListView3.Items(1), 0, 1, 2, 3, 5, 6, 7, 8, 9, 10, 11, 12),
                    [Is].EqualTo({"2", "2", "1", "No.2", "30", "10", "5", "4", "4.000", "4.000", "40.00", "40.00"}))
        Assert.That(fＨデータ.LVＨ基本.Items(8).SubItems(1).Text, [Is].EqualTo("2"))
    End Sub

    <Test>
    Public Sub 控除は種類の一覧に数量かける単位面積で載る()
        Dim f As frmヘロン入力 = 入力(3)
        For Each 値 As String() In {New String() {"H", "桝", "2", "0.5"}, New String() {"M", "人孔", "3", "1.5"}, New String() {"H", "柱", "4", "0.25"}}
            f.RadioH控除.Checked = 値(0) = "H"
            f.RadioM控除.Checked = 値(0) = "M"
            f.Txt控除名.Text = 値(1)
            f.Txt数量.Text = 値(2)
            f.Txt単位面積.Text = 値(3)
            f.BtnK追加.PerformClick()
        Next
        Assert.That(fＨデータ.LVH控除.Items.Count, [Is].EqualTo(2))
        Assert.That(列(fＨデータ.LVH控除.Items(1), 0, 1, 2, 3, 4, 5), [Is].EqualTo({"2", "2", "柱", "4", "0.25", "1.00"}))
        Assert.That(列(fＨデータ.LVM控除.Items(0), 0, 2, 5), [Is].EqualTo({"1", "人孔", "4.50"}))
    End Sub

    <Test>
    Public Sub 数値でない値や三角形にならない辺は断る()
        Dim f As frmヘロン入力 = 入力(0)
        For Each 辺 As String() In {New String() {"", "4", "5"}, New String() {"3", "0", "5"}, New String() {"1", "2", "5"}}
            f.TxtHA.Text = 辺(0)
            f.TxtHB.Text = 辺(1)
            f.TxtHC.Text = 辺(2)
            Assert.That(実行(Sub() f.BtnH追加.PerformClick()).Count, [Is].EqualTo(1))
        Next
        Assert.That(fＨデータ.ListView2.Items.Count, [Is].EqualTo(0))
        Assert.That(fＨデータ.LVＨ基本.Items(2).SubItems(1).Text, [Is].EqualTo("0"))
    End Sub

End Class
