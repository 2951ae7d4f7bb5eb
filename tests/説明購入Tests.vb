Imports Microsoft.Win32

<TestFixture>
Public Class 説明購入Tests
    Inherits 画面試験

    ''' <summary>
    ''' The tutorial as ヘルプ → 簡易説明 opens it.
    ''' </summary>
    Private Function 説明() As frm操作説明
        起動()
        fMain.Mnu簡易説明.PerformClick()
        ' The tutorial is found among the open forms; Single throws unless exactly one is open.
        Return Application.OpenForms.OfType(Of frm操作説明)().Single()
    End Function

    Private Function 設定値() As String
        ' Reads the value that 起動 writes, "1" unless given otherwise.
        Return Registry.CurrentUser.OpenSubKey("software\OBTARIX Office\heron").GetValue("Ksetumei")
    End Function

    <Test>
    Public Sub 進むと戻るは各タブの頁の題と画像を出す()
        Dim f As frm操作説明 = 説明()
        Dim タブ()() As Control = {
            New Control() {f.Button1, f.Button2, f.PictureBox1, f.Labelタイトル, f.PictureBox2, f.LabelH1, f.PictureBox3, f.LabelH2},
            New Control() {f.ButtonM1, f.ButtonM2, f.PictureBoxM1, f.LabelタイトルM, f.PictureBoxM2, f.LabelM1, f.PictureBoxM3, f.LabelM2},
            New Control() {f.ButtonMH1, f.ButtonMH2, f.PictureBoxMH1, f.LabelタイトルMH, f.PictureBoxMH2, f.LabelMH1, f.PictureBoxMH3, f.LabelMH2}}
        For i As Integer = 0 To 2
            Dim c() As Control = タブ(i)
            f.TabControl1.SelectedIndex = i
            ' Two forward clicks reach the third page, whose picture and title must match c(6) and
            ' c(7); one back click must then show the second page's c(4) and c(5).
            CType(c(0), Button).PerformClick()
            CType(c(0), Button).PerformClick()
            Assert.That(CType(c(2), PictureBox).Image, [Is].SameAs(CType(c(6), PictureBox).Image))
            Assert.That(c(3).Text, [Is].EqualTo(c(7).Text))
            CType(c(1), Button).PerformClick()
            Assert.That(CType(c(2), PictureBox).Image, [Is].SameAs(CType(c(4), PictureBox).Image))
            Assert.That(c(3).Text, [Is].EqualTo(c(5).Text))
        Next
    End Sub

    <Test>
    Public Sub 最初の頁で戻るとメニューに戻りメニューで戻ると断る()
        Dim f As frm操作説明 = 説明()
        ' Back from the first page returns to the menu group; back again only shows a message and
        ' changes nothing.
        f.Button1.PerformClick()
        f.Button2.PerformClick()
        Assert.That(f.GroupBox1.Visible, [Is].True)
        Assert.That(f.PictureBox1.Visible, [Is].False)
        Assert.That(実行(Sub() f.Button2.PerformClick()), [Is].EqualTo({"これより前はありません。"}))
        Assert.That(f.GroupBox1.Visible, [Is].True)
        Assert.That(f.PictureBox1.Visible, [Is].False)
    End Sub

    <Test>
    Public Sub OKはチェックして了承すると1それ以外は2を書く()
        説明().BtnOK.PerformClick()
        ' OK without the check box writes "2".
        Assert.That(設定値(), [Is].EqualTo("2"))
        Dim f As frm操作説明 = 説明()
        ' Resetting to "2" makes the later "1" prove the write; the confirmation box is answered
        ' Yes.
        Registry.CurrentUser.CreateSubKey("software\OBTARIX Office\heron").SetValue("Ksetumei", "2")
        f.CheckBox1.Checked = True
        実行(Sub() f.BtnOK.PerformClick(), 返事:=DialogResult.Yes)
        Assert.That(設定値(), [Is].EqualTo("1"))
        Assert.That(f.IsDisposed, [Is].True)
    End Sub

    <Test>
    Public Sub 購入手続は最初の起動で作った仮パスワードを表示する()
        ' Deleting the stored value makes the first start create a new one, and the second start
        ' must show that same value.
        Registry.CurrentUser.CreateSubKey("Software\OBTARIX Office\heron").DeleteValue("仮PassNO", False)
        Dim 表示 As New List(Of String)
        For i As Integer = 1 To 2
            起動()
            実行(Sub() fMain.Mnu購入手続.PerformClick(),
                 Sub(f)
                     表示.Add(CType(f, frm購入手続).Label4.Text)
                     f.Close()
                 End Sub)
            全て閉じる()
        Next
        ' Eight digits, starting with 5 and ending with 0.
        Assert.That(表示(0), Does.Match("^5[0-9]{6}0$"))
        Assert.That(表示(1), [Is].EqualTo(表示(0)))
    End Sub

End Class
