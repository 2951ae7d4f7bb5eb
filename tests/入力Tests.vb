''' <summary>
''' Feeds side lengths, distances and deductions into the input form and checks the rows and running
''' counts that reach the data sheet's lists. The values are chosen so each area can be checked by
''' hand.
''' </summary>
<TestFixture>
Public Class 入力Tests
    Inherits 画面試験

    ''' <summary>
    ''' Returns the texts of the given subitem columns, in the order asked, so one assertion covers
    ''' several columns.
    ''' </summary>
    Private Function 列(ByVal r As ListViewItem, ByVal ParamArray 番号() As Integer) As String()
        Return 番号.Select(Function(i) r.SubItems(i).Text).ToArray()
    End Function

    <Test>
    Public Sub ヘロンは三辺から面積を出し数量表に載る()
        新規()
        入力する(0, "A", "3", "4", "5")
        入力する(0, "B", "5", "5", "6")
        ' Heron's formula on 3-4-5 gives half-perimeter 6 and area √(6·3·2·1) = 6. On 5-5-6 it
        ' gives half-perimeter 8 and area √(8·3·3·2) = 12. Item 2 of LVＨ基本 then counts the two
        ' rows.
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
        新規()
        入力する(1, "S1", "3", "4", "5")
        入力する(1, "S2", "5", "5", "6")
        Assert.That(列(fＨデータ.ListView4.Items(1), 0, 1, 5, 6, 7, 8, 9), [Is].EqualTo({"2", "S2", "5", "5", "6", "8.000", "12.00"}))
        Assert.That(fＨデータ.LVＨ基本.Items(4).SubItems(1).Text, [Is].EqualTo("2"))
    End Sub

    <Test>
    Public Sub 平積は前の測点との平均幅員で面積を出す()
        新規()
        入力する(2, "No.0", "0", "3", "4")
        入力する(2, "No.1", "20", "3.5", "4.5")
        入力する(2, "No.2", "10", "5", "4")
        ' The first station has no earlier one, so its averages are its own widths and its areas
        ' are 0.00.
        Assert.That(列(fＨデータ.ListView3.Items(0), 2, 5, 9, 10, 11, 12), [Is].EqualTo({"1", "0", "3.000", "4.000", "0.00", "0.00"}))
        ' Widths are averaged with the previous station. (3 + 3.5) / 2 = 3.25 and (4 + 4.5) / 2 =
        ' 4.25 over 20 give 65.00 and 85.00. No.2 adds 10 to reach 30, and 4.25 over 10 gives
        ' 42.50.
        Assert.That(列(fＨデータ.ListView3.Items(1), 5, 9, 10, 11, 12), [Is].EqualTo({"20", "3.250", "4.250", "65.00", "85.00"}))
        Assert.That(列(fＨデータ.ListView3.Items(2), 0, 1, 2, 3, 5, 6, 7, 8, 9, 10, 11, 12),
                    [Is].EqualTo({"3", "3", "1", "No.2", "30", "10", "5", "4", "4.250", "4.250", "42.50", "42.50"}))
        Assert.That(fＨデータ.LVＨ基本.Items(8).SubItems(1).Text, [Is].EqualTo("3"))
    End Sub

    <Test>
    Public Sub 控除は種類の一覧に数量かける単位面積で載る()
        新規()
        Dim f As New frmヘロン入力
        f.Show()
        f.TabControl1.SelectedTab = f.TabPage控除
        For Each 値 As String() In {New String() {"H", "桝", "2", "0.5"}, New String() {"M", "人孔", "3", "1.5"}, New String() {"H", "柱", "4", "0.25"}}
            f.RadioH控除.Checked = 値(0) = "H"
            f.RadioM控除.Checked = 値(0) = "M"
            f.Txt控除名.Text = 値(1)
            f.Txt数量.Text = 値(2)
            f.Txt単位面積.Text = 値(3)
            f.BtnK追加.PerformClick()
        Next
        ' The heron deductions 桝 2 × 0.5 and 柱 4 × 0.25 both come to 1.00 and share LVH控除. 人孔 3 ×
        ' 1.5 = 4.50 goes alone to LVM控除.
        Assert.That(fＨデータ.LVH控除.Items.Count, [Is].EqualTo(2))
        Assert.That(列(fＨデータ.LVH控除.Items(1), 0, 1, 2, 3, 4, 5), [Is].EqualTo({"2", "2", "柱", "4", "0.25", "1.00"}))
        Assert.That(列(fＨデータ.LVM控除.Items(0), 0, 2, 5), [Is].EqualTo({"1", "人孔", "4.50"}))
    End Sub

    <Test>
    Public Sub 数値でない値や三角形にならない辺と負の単距離は断る()
        新規()
        ' Empty text, a zero side, and sides 1, 2, 5 (1 + 2 < 5, so no triangle) each raise
        ' exactly one message and add no row.
        For Each 辺 As String() In {New String() {"", "4", "5"}, New String() {"3", "0", "5"}, New String() {"1", "2", "5"}}
            Assert.That(実行(Sub() 入力する(0, "A", 辺(0), 辺(1), 辺(2))).Count, [Is].EqualTo(1))
        Next
        Assert.That(fＨデータ.ListView2.Items.Count, [Is].EqualTo(0))
        Assert.That(fＨデータ.LVＨ基本.Items(2).SubItems(1).Text, [Is].EqualTo("0"))
        Assert.That(実行(Sub() 入力する(2, "No.0", "-5", "3", "4")), [Is].EqualTo({"単距離は0以上、幅員は0より大きい数値で入力して下さい。"}))
        Assert.That(fＨデータ.ListView3.Items.Count, [Is].EqualTo(0))
    End Sub

End Class
