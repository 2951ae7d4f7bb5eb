''' <summary>
''' Data entry. Each tab's 新規追加 adds one row to its list on the shown data sheet, fＨデータ, which
''' the drawing and the tables read. The sheet creates one of these before fＨデータ is set, so
''' fＨデータ is read in the handlers only.
''' </summary>
Public Class frmヘロン入力

    ''' <summary>
    ''' The values of the boxes, or Nothing when one of them is not a number or is 0 or less.
    ''' </summary>
    Private Function 数値(ByVal ParamArray 欄() As TextBox) As Double()
        Dim v(欄.Length - 1) As Double
        For i As Integer = 0 To 欄.Length - 1
            If Not IsNumeric(欄(i).Text) Then Return Nothing
            v(i) = CDbl(欄(i).Text)
            If v(i) <= 0 Then Return Nothing
        Next
        Return v
    End Function

    Private Sub 入力エラー(ByVal 文 As String)
        MessageBox.Show(文, "ＨＳヘロン＆平積展開図", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
    End Sub

    ''' <summary>
    ''' The sides a, b, c followed by S = (a+b+c)/2 and the area √(S(S−a)(S−b)(S−c)) by Heron's
    ''' formula, or Nothing, after a message, when the sides are refused or make no triangle.
    ''' </summary>
    Private Function ヘロン(ByVal a As TextBox, ByVal b As TextBox, ByVal c As TextBox) As Double()
        Dim v() As Double = 数値(a, b, c)
        If v Is Nothing Then
            入力エラー("辺の長さは0より大きい数値で入力して下さい。")
            Return Nothing
        End If
        If v(0) + v(1) <= v(2) Or v(1) + v(2) <= v(0) Or v(2) + v(0) <= v(1) Then
            入力エラー("三角形になりません。辺の長さを確認して下さい。")
            Return Nothing
        End If
        Dim s As Double = (v(0) + v(1) + v(2)) / 2
        Return New Double() {v(0), v(1), v(2), s, Math.Sqrt(s * (s - v(0)) * (s - v(1)) * (s - v(2)))}
    End Function

    ''' <summary>
    ''' A list row of 列数 empty cells.
    ''' </summary>
    Private Function 空行(ByVal 列数 As Integer) As String()
        Dim r(列数 - 1) As String
        For i As Integer = 0 To 列数 - 1
            r(i) = ""
        Next
        Return r
    End Function

    Private Sub BtnH追加_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnH追加.Click
        Dim v() As Double = ヘロン(TxtHA, TxtHB, TxtHC)
        If v Is Nothing Then Exit Sub
        Dim r() As String = 空行(28)
        r(0) = fＨデータ.ListView2.Items.Count + 1 '行
        r(1) = TxtH記号.Text
        r(10) = v(0)
        r(11) = v(1)
        r(12) = v(2)
        r(13) = Format(v(3), "0.000")
        r(14) = Format(v(4), "0.00")
        r(27) = "1" '数量表No
        fＨデータ.ListView2.Items.Add(New ListViewItem(r))
        fＨデータ.LVＨ基本.Items(2).SubItems(1).Text = fＨデータ.ListView2.Items.Count
        '最初のヘロンで数量表(図番、タイトル、表番号)を作る
        If fＨデータ.LV数量表.Items.Count = 0 Then
            fＨデータ.LV数量表.Items.Add(New ListViewItem(New String() {"1", fＨデータ.LVＨ基本.Items(1).SubItems(1).Text, "1"}))
            fＨデータ.LVＨ基本.Items(6).SubItems(1).Text = fＨデータ.LV数量表.Items.Count
        End If
        fＨデータ.Invalidate(True)
    End Sub

    Private Sub BtnSH追加_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnSH追加.Click
        Dim v() As Double = ヘロン(TxtSHA, TxtSHB, TxtSHC)
        If v Is Nothing Then Exit Sub
        Dim r() As String = 空行(10)
        r(0) = fＨデータ.ListView4.Items.Count + 1 '図番
        r(1) = TxtSH記号.Text
        r(5) = v(0)
        r(6) = v(1)
        r(7) = v(2)
        r(8) = Format(v(3), "0.000")
        r(9) = Format(v(4), "0.00")
        fＨデータ.ListView4.Items.Add(New ListViewItem(r))
        fＨデータ.LVＨ基本.Items(4).SubItems(1).Text = fＨデータ.ListView4.Items.Count
        fＨデータ.Invalidate(True)
    End Sub

    ''' <summary>
    ''' A station of the strip. Its widths are averaged with the station before (the first station
    ''' with itself), and each side's area is 単距離 × that average. 単距離 may be 0, as at the
    ''' strip's first station.
    ''' </summary>
    Private Sub BtnM追加_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnM追加.Click
        Dim 幅() As Double = 数値(Txt左幅員, Txt右幅員)
        If 幅 Is Nothing OrElse Not IsNumeric(Txt単距離.Text) OrElse CDbl(Txt単距離.Text) < 0 Then
            入力エラー("単距離は0以上、幅員は0より大きい数値で入力して下さい。")
            Exit Sub
        End If
        Dim v() As Double = {CDbl(Txt単距離.Text), 幅(0), 幅(1)}
        Dim n As Integer = fＨデータ.ListView3.Items.Count
        Dim 距離 As Double = v(0)
        Dim 左前 As Double = v(1)
        Dim 右前 As Double = v(2)
        If n > 0 Then
            距離 = 距離 + Val(fＨデータ.ListView3.Items(n - 1).SubItems(5).Text)
            左前 = Val(fＨデータ.ListView3.Items(n - 1).SubItems(7).Text)
            右前 = Val(fＨデータ.ListView3.Items(n - 1).SubItems(8).Text)
        End If
        Dim r() As String = 空行(13)
        r(0) = n + 1 '行
        r(1) = n + 1 'NO
        r(2) = "1"   '線反転
        r(3) = Txt測点.Text
        r(5) = 距離
        r(6) = v(0)
        r(7) = v(1)
        r(8) = v(2)
        r(9) = Format((v(1) + 左前) / 2, "0.000")
        r(10) = Format((v(2) + 右前) / 2, "0.000")
        r(11) = Format(v(0) * (v(1) + 左前) / 2, "0.00")
        r(12) = Format(v(0) * (v(2) + 右前) / 2, "0.00")
        fＨデータ.ListView3.Items.Add(New ListViewItem(r))
        fＨデータ.LVＨ基本.Items(8).SubItems(1).Text = fＨデータ.ListView3.Items.Count
        fＨデータ.Invalidate(True)
    End Sub

    Private Sub BtnK追加_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnK追加.Click
        Dim v() As Double = 数値(Txt数量, Txt単位面積)
        If v Is Nothing Then
            入力エラー("数量と単位面積は0より大きい数値で入力して下さい。")
            Exit Sub
        End If
        Dim lv As ListView = fＨデータ.LVM控除
        If RadioH控除.Checked Then lv = fＨデータ.LVH控除
        Dim n As Integer = lv.Items.Count + 1
        lv.Items.Add(New ListViewItem(New String() {n, n, Txt控除名.Text, v(0), v(1), Format(v(0) * v(1), "0.00")}))
        fＨデータ.Invalidate(True)
    End Sub

    Private Sub Btn閉じる_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn閉じる.Click
        Me.Close()
    End Sub

End Class
