''' <summary>
''' Checks the settings dialogs against the cells of the shown sheet's LVＨ基本 list. 準備 opens a fresh
''' sheet before each test, so every 基本 call reads that sheet. Dialogs opened modally by a menu or
''' button are driven through 実行 and 応答, while 詳細設定 shows frmヘロン詳細設定 modelessly so its controls can
''' be set directly and the cells checked at once.
''' </summary>
<TestFixture>
Public Class 設定画面Tests
    Inherits 画面試験

    Private h As frmヘロンデータシート

    <SetUp>
    Public Sub 準備()
        ' 新規 closes the paper-size dialog unanswered, leaving defaults such as "A1" in 基本(1,11),
        ' which later tests expect.
        h = 新規()
    End Sub

    Private Function 詳細設定() As frmヘロン詳細設定
        Dim f As New frmヘロン詳細設定
        f.Show()
        Return f
    End Function

    <Test>
    Public Sub 図面詳細設定は一覧の値を読みヘロンがなければ平積の頁を開く()
        基本(1, 1).Text = "工事の題"
        基本(10, 25).Text = "4.5"
        ' Values are read inside 応答 because the modal dialog is closed before the menu click
        ' returns.
        Dim 開いた As New List(Of Object)
        実行(Sub() h.Cmnu作図詳細.PerformClick(),
             Sub(f)
                 Dim d As frmヘロン詳細設定 = f
                 開いた.AddRange({d.TextBox7.Text, d.Combo図面サイズ.Text, d.NUpDownM10.Text, d.CheckH1.Checked, d.TabControl1.SelectedIndex})
                 d.Close()
             End Sub)
        ' A new sheet opens the dialog on tab index 1; after 基本(2,1) becomes "3", it opens on tab
        ' 0.
        Assert.That(開いた, [Is].EqualTo({"工事の題", "A1", "4.5", True, 1}))
        基本(2, 1).Text = "3"
        Assert.That(詳細設定().TabControl1.SelectedIndex, [Is].EqualTo(0))
    End Sub

    <Test>
    Public Sub 対のチェックは直ちに書き込み相手も動かす()
        Dim f As frmヘロン詳細設定 = 詳細設定()
        ' Unchecking CheckH1 writes "2" to 基本(3,1) without 決定 and clears its partner CheckM2;
        ' checking CheckM7 writes "2" to 基本(5,6) and clears CheckM6.
        f.CheckH1.Checked = False
        Assert.That(基本(3, 1).Text, [Is].EqualTo("2"))
        Assert.That(f.CheckM2.Checked, [Is].False)
        f.CheckM7.Checked = True
        Assert.That(基本(5, 6).Text, [Is].EqualTo("2"))
        Assert.That(f.CheckM6.Checked, [Is].False)
    End Sub

    <Test>
    Public Sub ヘロン標準設定は既定の値にする()
        基本(3, 1).Text = "2"
        基本(7, 3).Text = "1"
        Dim f As frmヘロン詳細設定 = 詳細設定()
        f.TabControl1.SelectedIndex = 0
        ' Standard settings must undo the earlier edits: 基本(3,1) goes from "2" back to "1" and
        ' 基本(7,3) from "1" to "2".
        f.btnH標準設定.PerformClick()
        Assert.That(f.CheckM2.Checked And Not f.CheckM9.Checked, [Is].True)
        Assert.That({f.ComboH1.Text, f.ComboM3.Text, f.ComboM4.Text}, [Is].EqualTo({"1", "5", "1"}))
        Assert.That({基本(3, 1).Text, 基本(7, 3).Text}, [Is].EqualTo({"1", "2"}))
    End Sub

    <Test>
    Public Sub 決定は欄を書き戻し用紙の既定値で照明の大きさを上書きする()
        Dim f As frmヘロン詳細設定 = 詳細設定()
        f.TextBox8.Text = "工事名"
        f.Combo図面サイズ.Text = "A3"
        f.NUpDownH7.Text = "8.0"
        ' Although "8.0" was typed, both row 9 cells are expected to hold A3's "6.5", and 決定
        ' disposes the dialog.
        f.Btn決定.PerformClick()
        Assert.That({基本(1, 2).Text, 基本(1, 11).Text, 基本(9, 20).Text, 基本(9, 21).Text}, [Is].EqualTo({"工事名", "A3", "6.5", "6.5"}))
        Assert.That(f.IsDisposed, [Is].True)
    End Sub

    <Test>
    Public Sub 題名の欄はEnterで書き込み次の欄へ進む()
        Dim f As frmヘロン詳細設定 = 詳細設定()
        f.TabControl1.SelectedTab = f.TabPage3
        f.TextBox7.Text = "新しい題"
        発生(f.TextBox7, "OnKeyPress", New KeyPressEventArgs(ChrW(Keys.Enter)))
        Assert.That(基本(1, 1).Text, [Is].EqualTo("新しい題"))
        Assert.That(f.ActiveControl, [Is].SameAs(f.TextBox8))
    End Sub

    <Test>
    Public Sub 図面サイズの決定は用紙の既定値を書き入力画面を開く()
        Dim 文 As List(Of String) = 実行(Sub() fMain.Mnu新規.PerformClick(),
                                        Sub(f)
                                            Dim d As frm図面サイズ = f
                                            d.Combo図面サイズ.Text = "A2"
                                            d.Btn決定.PerformClick()
                                        End Sub)
        ' The order is the paper-size dialog first, then the message box shown after its 決定.
        Assert.That(文, [Is].EqualTo({"frm図面サイズ", "「新規追加」ボタンよりデータ入力を始めて下さい"}))
        Assert.That({基本(1, 11).Text, 基本(2, 10).Text, 基本(8, 11).Text, 基本(9, 20).Text}, [Is].EqualTo({"A2", "150", "1100", "7.0"}))
        Assert.That(fMain.TSB表題サイズ.Text, [Is].EqualTo("0"))
        Assert.That(Application.OpenForms.OfType(Of frmヘロン入力)().Count, [Is].EqualTo(1))
    End Sub

    <Test>
    Public Sub 図面サイズの閉じるは何も書かない()
        実行(Sub() fMain.Mnu新規.PerformClick(),
             Sub(f)
                 Dim d As frm図面サイズ = f
                 d.Combo図面サイズ.Text = "A4"
                 d.Btn閉じる.PerformClick()
             End Sub)
        ' 閉じる leaves the defaults "A1" and "150" even though "A4" was chosen.
        Assert.That({基本(1, 11).Text, 基本(2, 10).Text}, [Is].EqualTo({"A1", "150"}))
    End Sub

    <Test>
    Public Sub 印刷倍率は用紙ごとの選択肢を出し決定で書き込む()
        Dim 表示 As New List(Of String)
        For Each 用紙 As String In {"A1", "A2", "A3"}
            基本(1, 11).Text = 用紙
            実行(Sub() fMain.TB1ページ設定.PerformClick(),
                 Sub(f)
                     Dim d As frm印刷倍率 = f
                     表示.Add(String.Concat({d.RadioButton1, d.RadioButton2, d.RadioButton3, d.RadioButton4}.Select(Function(r) If(r.Visible, "1", "0"))) & " " & d.InsatuBairitu.Text)
                     d.btn決定.PerformClick()
                 End Sub)
        Next
        Assert.That(表示, [Is].EqualTo({"1110 50", "1101 50", "1001 100"}))
        Assert.That({基本(1, 12).Text, 基本(1, 13).Text}, [Is].EqualTo({"100", "100"}))
    End Sub

End Class
