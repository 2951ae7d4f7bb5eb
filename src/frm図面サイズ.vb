''' <summary>
''' Lets the user choose the drawing's paper size (A1 to A4), records it in the LVＨ基本 list view on
''' fＨデータ, and writes a matching set of preset dimensions into other cells of that list view. On
''' load the combo box is filled from row 1, column 11, and confirming writes back to that same
''' cell, so the dialog always opens showing the stored size. After the presets are written, the
''' title-size value is copied to fMain's toolbar, this dialog closes, a message prompts the user,
''' and a new frmヘロン入力 form is shown. Cancelling changes nothing.
''' </summary>
Public Class frm図面サイズ

    Private Sub frm図面サイズ_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Needs LVＨ基本 to have at least two rows, with at least twelve subitems in row 1; otherwise
        ' the indexer throws.
        Me.Combo図面サイズ.Text = fＨデータ.LVＨ基本.Items(1).SubItems(11).Text
    End Sub

    Private Sub Btn決定_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn決定.Click
        ' Created here but shown only at the very end, after this dialog has closed and the
        ' message box has been dismissed.
        Dim obj As New frmヘロン入力

        ' Stored before the branches below, so any text other than A1 to A4 is saved but writes no
        ' presets and leaves the earlier values in place.
        fＨデータ.LVＨ基本.Items(1).SubItems(11).Text = Me.Combo図面サイズ.Text

        ' Whatever their previous state, Panel3 ends hidden and Panel1 ends visible.
        fＨデータ.Panel1.Visible = False
        fＨデータ.Panel3.Visible = False
        fＨデータ.Panel1.Visible = True

        ' Every branch writes the same fifteen cells. Most values shrink with the paper: row 2
        ' column 10 goes 300, 150, 100, 50 from A1 to A4. Row 4 column 2 stays 25 in every size.
        If Me.Combo図面サイズ.Text = "A1" Then
            fＨデータ.LVＨ基本.Items(2).SubItems(10).Text = "300"  '距離　下重なり幅
            fＨデータ.LVＨ基本.Items(2).SubItems(11).Text = "1600" '幅　下重なり幅
            fＨデータ.LVＨ基本.Items(2).SubItems(2).Text = "25"    '天板天端からの寸法
            fＨデータ.LVＨ基本.Items(8).SubItems(10).Text = "1000"  '距離　下重なり幅
            fＨデータ.LVＨ基本.Items(8).SubItems(11).Text = "1600" '幅　下重なり幅
            fＨデータ.LVＨ基本.Items(8).SubItems(13).Text = "25"    '天板天端からの寸法
            fＨデータ.LVＨ基本.Items(4).SubItems(10).Text = "2000"  '距離　下重なり幅
            fＨデータ.LVＨ基本.Items(4).SubItems(11).Text = "1600" '幅　下重なり幅
            fＨデータ.LVＨ基本.Items(4).SubItems(2).Text = "25"    '天板天端からの寸法
            ' In A1 to A3, columns 6 and 9 of row 6 equal the widths in rows 2, 4 and 8 (1600,
            ' 1100, 700). In A4 they are 500 instead.
            fＨデータ.LVＨ基本.Items(6).SubItems(5).Text = "2300"
            fＨデータ.LVＨ基本.Items(6).SubItems(6).Text = "1600"
            fＨデータ.LVＨ基本.Items(6).SubItems(8).Text = "2500"
            fＨデータ.LVＨ基本.Items(6).SubItems(9).Text = "1600"
            fＨデータ.LVＨ基本.Items(5).SubItems(9).Text = "0"   '表題寸法図中のサイズ
            fＨデータ.LVＨ基本.Items(9).SubItems(20).Text = "8.0" '照明の大きさX方向
            fＨデータ.LVＨ基本.Items(9).SubItems(21).Text = "8.0" '照明の大きさY方向
        ElseIf Me.Combo図面サイズ.Text = "A2" Then
            fＨデータ.LVＨ基本.Items(2).SubItems(10).Text = "150"  '距離　下重なり幅
            fＨデータ.LVＨ基本.Items(2).SubItems(11).Text = "1100" '幅　下重なり幅
            fＨデータ.LVＨ基本.Items(2).SubItems(2).Text = "20"    '天板天端からの寸法
            fＨデータ.LVＨ基本.Items(8).SubItems(10).Text = "600"  '距離　下重なり幅
            fＨデータ.LVＨ基本.Items(8).SubItems(11).Text = "1100" '幅　下重なり幅
            fＨデータ.LVＨ基本.Items(8).SubItems(13).Text = "20"    '天板天端からの寸法
            fＨデータ.LVＨ基本.Items(4).SubItems(10).Text = "1300"  '距離　下重なり幅
            fＨデータ.LVＨ基本.Items(4).SubItems(11).Text = "1100" '幅　下重なり幅
            fＨデータ.LVＨ基本.Items(4).SubItems(2).Text = "25"    '天板天端からの寸法
            fＨデータ.LVＨ基本.Items(6).SubItems(5).Text = "1600"
            fＨデータ.LVＨ基本.Items(6).SubItems(6).Text = "1100"
            fＨデータ.LVＨ基本.Items(6).SubItems(8).Text = "1800"
            fＨデータ.LVＨ基本.Items(6).SubItems(9).Text = "1100"
            fＨデータ.LVＨ基本.Items(5).SubItems(9).Text = "0"   '表題寸法図中のサイズ
            fＨデータ.LVＨ基本.Items(9).SubItems(20).Text = "7.0" '照明の大きさX方向
            fＨデータ.LVＨ基本.Items(9).SubItems(21).Text = "7.0" '照明の大きさY方向
        ElseIf Me.Combo図面サイズ.Text = "A3" Then
            fＨデータ.LVＨ基本.Items(2).SubItems(10).Text = "100"  '距離　下重なり幅
            fＨデータ.LVＨ基本.Items(2).SubItems(11).Text = "700" '幅　下重なり幅
            fＨデータ.LVＨ基本.Items(2).SubItems(2).Text = "15"    '天板天端からの寸法
            fＨデータ.LVＨ基本.Items(8).SubItems(10).Text = "450"  '距離　下重なり幅
            fＨデータ.LVＨ基本.Items(8).SubItems(11).Text = "700" '幅　下重なり幅
            fＨデータ.LVＨ基本.Items(8).SubItems(13).Text = "15"    '天板天端からの寸法
            fＨデータ.LVＨ基本.Items(4).SubItems(10).Text = "800"  '距離　下重なり幅
            fＨデータ.LVＨ基本.Items(4).SubItems(11).Text = "700" '幅　下重なり幅
            fＨデータ.LVＨ基本.Items(4).SubItems(2).Text = "25"    '天板天端からの寸法
            fＨデータ.LVＨ基本.Items(6).SubItems(5).Text = "1000"
            fＨデータ.LVＨ基本.Items(6).SubItems(6).Text = "700"
            fＨデータ.LVＨ基本.Items(6).SubItems(8).Text = "1200"
            fＨデータ.LVＨ基本.Items(6).SubItems(9).Text = "700"
            ' The title-size value is 0 for A1 and A2, -1 for A3 and -3 for A4.
            fＨデータ.LVＨ基本.Items(5).SubItems(9).Text = "-1"   '表題寸法図中のサイズ
            fＨデータ.LVＨ基本.Items(9).SubItems(20).Text = "6.5" '照明の大きさX方向
            fＨデータ.LVＨ基本.Items(9).SubItems(21).Text = "6.5" '照明の大きさY方向
        ElseIf Me.Combo図面サイズ.Text = "A4" Then
            fＨデータ.LVＨ基本.Items(2).SubItems(10).Text = "50"  '距離　下重なり幅
            fＨデータ.LVＨ基本.Items(2).SubItems(11).Text = "400" '幅　下重なり幅
            fＨデータ.LVＨ基本.Items(2).SubItems(2).Text = "10"    '天板天端からの寸法
            fＨデータ.LVＨ基本.Items(8).SubItems(10).Text = "200"  '距離　下重なり幅
            ' Only A4 gives row 8 a different width (250) from rows 2 and 4 (400).
            fＨデータ.LVＨ基本.Items(8).SubItems(11).Text = "250" '幅　下重なり幅
            fＨデータ.LVＨ基本.Items(8).SubItems(13).Text = "10"    '天板天端からの寸法
            fＨデータ.LVＨ基本.Items(4).SubItems(10).Text = "450"  '距離　下重なり幅
            fＨデータ.LVＨ基本.Items(4).SubItems(11).Text = "400" '幅　下重なり幅
            fＨデータ.LVＨ基本.Items(4).SubItems(2).Text = "25"    '天板天端からの寸法
            fＨデータ.LVＨ基本.Items(6).SubItems(5).Text = "600"
            fＨデータ.LVＨ基本.Items(6).SubItems(6).Text = "500"
            fＨデータ.LVＨ基本.Items(6).SubItems(8).Text = "800"
            fＨデータ.LVＨ基本.Items(6).SubItems(9).Text = "500"
            fＨデータ.LVＨ基本.Items(5).SubItems(9).Text = "-3"    '表題寸法図中のサイズ
            fＨデータ.LVＨ基本.Items(9).SubItems(20).Text = "5.5"  '照明の大きさX方向
            fＨデータ.LVＨ基本.Items(9).SubItems(21).Text = "5.5"  '照明の大きさY方向
        End If
        ' Shows the title-size value just written, or the old one if no branch matched.
        fMain.TSB表題サイズ.Text = fＨデータ.LVＨ基本.Items(5).SubItems(9).Text
        Me.Close()
        ' The modal message box blocks until OK is pressed, so the input form appears only
        ' afterwards.
        MessageBox.Show("「新規追加」ボタンよりデータ入力を始めて下さい", "ヘロン＆平積展開図", MessageBoxButtons.OK, MessageBoxIcon.Asterisk)
        obj.Show()
    End Sub

    Private Sub Btn閉じる_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn閉じる.Click
        ' Closes without writing anything, so the list view keeps its previous size and presets.
        Me.Close()
    End Sub

    Private Sub btn決定_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Btn決定.MouseEnter
        ' Hover highlight: light blue on enter, returned to light grey on leave.
        Me.Btn決定.BackColor = Color.FromArgb(181, 218, 255)
    End Sub

    Private Sub btn決定_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Btn決定.MouseLeave
        Me.Btn決定.BackColor = Color.FromArgb(240, 240, 240)

    End Sub

    Private Sub btn閉じる_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Btn閉じる.MouseEnter
        ' Same hover colours as the confirm button.
        Me.Btn閉じる.BackColor = Color.FromArgb(181, 218, 255)
    End Sub

    Private Sub btn閉じる_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Btn閉じる.MouseLeave
        Me.Btn閉じる.BackColor = Color.FromArgb(240, 240, 240)
    End Sub
End Class
