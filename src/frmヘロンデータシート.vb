' A form that draws a roadway's Heron triangles and widening strip on Panel1 and their calculation
' tables on Panel3, using ListView2, ListView3, ListView4 and the deduction lists as data and the
' cells of LVＨ基本 as shared settings and view state. The Load handler stores the form in fＨデータ
' before anything else, because every menu and mouse handler reads and writes LVＨ基本 through that
' reference. Each menu handler checks the view marker in row 7, column 2, reshapes the toolbar of
' fMain, writes the marker and the scale cells, then hides and shows a panel so its Paint handler
' redraws from those cells. Mouse clicks on either panel switch the scale cells between two
' values, and each Paint handler applies them with ScaleTransform before drawing.
Partial Public Class frmヘロンデータシート
    Inherits System.Windows.Forms.Form

    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents LVＨ基本 As System.Windows.Forms.ListView
    Friend WithEvents LV数量表 As System.Windows.Forms.ListView

    ''' <summary>
    ''' Scale text for the chosen paper size, set by Panel1_MouseDown; it keeps its previous value
    ''' when the paper cell holds none of A1 to A4.
    ''' </summary>
    Dim w As String

    Private Sub frmヘロンデータシート_Load _
       (ByVal sender As System.Object,
        ByVal e As System.EventArgs) _
        Handles MyBase.Load
        ' Every other handler reaches this form's controls through fＨデータ, so it must be set before
        ' any menu or mouse event runs.
        fＨデータ = Me
        Panel1.Visible = True
        Panel3.Visible = False
    End Sub
    Private Sub Panel1_MouseDown _
(ByVal sender As Object,
 ByVal e As System.Windows.Forms.MouseEventArgs) _
 Handles Panel1.MouseDown
        'Panel1のMouseDownイベントハンドラ
        Dim h1 As Double 'フォームの高さ

        ' The form height feeds the fit scale h1 / 2600; the paper cell of row 1, column 11 then
        ' picks the paper scale, from 1.0 for A1 down to 0.35 for A4.
        h1 = fＨデータ.Height
        'A1-A4用紙を計算式に乱入する
        If fＨデータ.LVＨ基本.Items(1).SubItems(11).Text = "A1" Then

            w = "1.0"
        ElseIf fＨデータ.LVＨ基本.Items(1).SubItems(11).Text = "A2" Then

            w = "0.7"
        ElseIf fＨデータ.LVＨ基本.Items(1).SubItems(11).Text = "A3" Then

            w = "0.5"
        ElseIf fＨデータ.LVＨ基本.Items(1).SubItems(11).Text = "A4" Then

            w = "0.35"
        End If

        ' Left and middle clicks flip between the paper scale and the fit scale: with A3 and the
        ' cell at 0.5, a form 650 high gives 650 / 2600 = 0.25; the next click finds 0.25, not
        ' 0.5, and puts back "0.5". Both axis cells get the same value, so the drawing keeps its
        ' proportions.
        If e.Button <> System.Windows.Forms.MouseButtons.Right Then
            '右クリック以外のとき
            If Val(fＨデータ.LVＨ基本.Items(7).SubItems(9).Text) = Val(w) Then
                fＨデータ.LVＨ基本.Items(7).SubItems(9).Text = 1 / (2600 / h1)
                fＨデータ.LVＨ基本.Items(7).SubItems(10).Text = 1 / (2600 / h1)
            Else
                fＨデータ.LVＨ基本.Items(7).SubItems(9).Text = w
                fＨデータ.LVＨ基本.Items(7).SubItems(10).Text = w
            End If
            ' Hiding and showing Panel1 makes it repaint, so Panel1_Paint reads the new scale
            ' cells at once.
            fＨデータ.Panel1.Visible = False
            fＨデータ.Panel1.Visible = True

        End If
    End Sub
    Private Sub Panel3_MouseDown _
    (ByVal sender As Object,
     ByVal e As System.Windows.Forms.MouseEventArgs) _
     Handles Panel3.MouseDown
        'Panel3のMouseDownイベントハンドラ
        Dim h1 As Double 'フォームの高さ
        h1 = fＨデータ.Height

        If e.Button <> System.Windows.Forms.MouseButtons.Right Then
            '右クリック以外のとき
            If Val(fＨデータ.LVＨ基本.Items(7).SubItems(9).Text) = 1 Then
                ' Scale 1, as "1.0" or as the "1" the table commands store, goes to h1 / 1300, so
                ' a form 650 high gives 0.5. Any other scale goes back to "1.0".
                fＨデータ.LVＨ基本.Items(7).SubItems(9).Text = 1 / (1300 / h1)
                fＨデータ.LVＨ基本.Items(7).SubItems(10).Text = 1 / (1300 / h1)
            Else
                fＨデータ.LVＨ基本.Items(7).SubItems(9).Text = "1.0"
                fＨデータ.LVＨ基本.Items(7).SubItems(10).Text = "1.0"
            End If

            ' As for Panel1, hiding and showing Panel3 forces Panel3_Paint to run again with the
            ' new scale.
            fＨデータ.Panel3.Visible = False
            fＨデータ.Panel3.Visible = True

        End If
    End Sub
    ''' <summary>
    ''' The input dialog is modal, and Using disposes it once it closes, so each click builds a
    ''' fresh form.
    ''' </summary>
    Private Sub Cmnuデータ入力_Click _
     (ByVal sender As Object,
      ByVal e As System.EventArgs) Handles Cmnuデータ入力.Click
        'Cmnuデータ入力のClickイベントハンドラ
        Using f As New frmヘロン入力
            f.ShowDialog()
        End Using
    End Sub
    Private Sub Cmnu作図詳細_Click _
     (ByVal sender As Object,
      ByVal e As System.EventArgs) Handles Cmnu作図詳細.Click
        'Cmnu作図詳細のClickイベントハンドラ
        Using f As New frmヘロン詳細設定
            f.ShowDialog()
        End Using
    End Sub

    ''' <summary>
    ''' The flip dialog is made before the check, but Exit Sub still leaves the Using block, so it
    ''' is disposed either way.
    ''' </summary>
    Private Sub Cmnu線反転_Click _
       (ByVal sender As Object,
        ByVal e As System.EventArgs) Handles Cmnu線反転.Click
        'Cmnu線反転のClickイベントハンドラ
        Using f As New frm線反転
            ' Only the exact text "0" in row 8, column 1 blocks the dialog; any other text, empty
            ' included, lets it open.
            If fＨデータ.LVＨ基本.Items(8).SubItems(1).Text = "0" Then
                MessageBox.Show("線反転するデータは有りません。",
                "ＨＳヘロン＆平積展開図", MessageBoxButtons.OK, MessageBoxIcon.Information)
                Exit Sub
            End If
            f.ShowDialog()
        End Using

    End Sub
    ''' <summary>
    ''' Switches to the development drawing on Panel1; unlike the table views it leaves the scale
    ''' cells as they are, so the drawing opens at whatever scale they last held.
    ''' </summary>
    Private Sub Cmnu展開図_Click _
    (ByVal sender As Object,
     ByVal e As System.EventArgs) Handles Cmnu展開図.Click
        'Cmnu展開図のClickイベントハンドラ
        '作図画面タブのグループに切り替える
        '作図画面タブ-Enter1回
        If fＨデータ.LVＨ基本.Items(7).SubItems(2).Text = "ヘロン展開図" Then
            MessageBox.Show("すでに展開図が表示されています。",
            "ＨＳヘロン＆平積展開図", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Exit Sub
        End If
        '作図画面タブのグループに切り替える
        '作図画面タブ-Enter1回
        fMain.TB1反転.Enabled = True
        fMain.TB1CAD.Enabled = True
        fMain.TB1DXF.Enabled = True
        fMain.TB1Excel.Enabled = False

        fMain.TS区切線1.Visible = True
        fMain.TB2実測値.Visible = True
        fMain.TS区切線2.Visible = True
        fMain.TSB展開数量.Visible = True
        fMain.TS区切線3.Visible = True
        fMain.TSB幅員種別.Visible = True
        fMain.TS区切線4.Visible = True
        fMain.TSLabel数量表サイズ.Visible = True
        fMain.TSB数量表サイズ.Visible = True
        fMain.TS区切線5.Visible = True
        fMain.TSLabel表題サイズ.Visible = True
        fMain.TSB表題サイズ.Visible = True

        fMain.ヘロン前へ.Visible = False
        fMain.TS区切線7.Visible = False
        fMain.TB表番号.Visible = False
        fMain.TS区切線8.Visible = False
        fMain.ヘロン次へ.Visible = False
        fMain.TS区切線9.Visible = False
        fMain.TSLabel3.Visible = False
        fMain.Lﾍﾛﾝ数.Visible = False
        fMain.L表名1.Visible = False

        '図面ｻｲｽﾞを表示する-Enter1回
        '控除を表示する-Enter1回　変更なし-Enter3回　
        fMain.GBox表示種別.Visible = True
        fMain.GBox図面ｻｲｽﾞ.Visible = True
        fMain.GBox控除.Visible = False
        'MainのTB番号1にテキスト"1"を入れる

        fMain.TB番号1.Text = 1
        ' The drawing count is the sum of two LVＨ基本 cells; CInt throws if either holds text that
        ' is not a number.
        fMain.L図面数1.Text = CInt(fＨデータ.LVＨ基本.Items(1).SubItems(8).Text) + _
                              CInt(fＨデータ.LVＨ基本.Items(7).SubItems(1).Text)

        ' This compares text, not numbers, so any text that sorts after "0", such as "3" or "12",
        ' ticks the box, while empty text does not.
        If fＨデータ.LVＨ基本.Items(2).SubItems(1).Text > "0" Then
            fMain.Checkヘロン.Checked = True
        Else
            fMain.Checkヘロン.Checked = False
        End If
        ' The flat-stack box is ticked when either row 8 or row 4 holds text sorting after "0"; Or
        ' evaluates both sides.
        If fＨデータ.LVＨ基本.Items(8).SubItems(1).Text > "0" Or _
           fＨデータ.LVＨ基本.Items(4).SubItems(1).Text > "0" Then
            fMain.Check平積.Checked = True
        Else
            fMain.Check平積.Checked = False
        End If
        'MainのTB2実測値の表示と文字の色を切り替える
        If fＨデータ.LVＨ基本.Items(3).SubItems(5).Text = "2" Then

            ' Column 5 of row 3 set to "2" wins over everything; otherwise column 6 picks red for
            ' "1", blue for "2" and green for any other text, and exactly one of the four menu
            ' items ends up checked.
            fMain.TB2実測値無し.Checked = True
            fMain.TB2実測値_赤.Checked = False
            fMain.TB2実測値_青.Checked = False
            fMain.TB2実測値_緑.Checked = False
            fMain.TB2実測値.Text = "実測無"
            fMain.TB2実測値.ForeColor = Color.Black

        ElseIf fＨデータ.LVＨ基本.Items(3).SubItems(6).Text = "1" Then

            fMain.TB2実測値無し.Checked = False
            fMain.TB2実測値_赤.Checked = True
            fMain.TB2実測値_青.Checked = False
            fMain.TB2実測値_緑.Checked = False

            fMain.TB2実測値.Text = "実測赤"
            fMain.TB2実測値.ForeColor = Color.Red
        ElseIf fＨデータ.LVＨ基本.Items(3).SubItems(6).Text = "2" Then

            fMain.TB2実測値無し.Checked = False
            fMain.TB2実測値_赤.Checked = False
            fMain.TB2実測値_青.Checked = True
            fMain.TB2実測値_緑.Checked = False
            fMain.TB2実測値.Text = "実測青"
            fMain.TB2実測値.ForeColor = Color.Blue
        Else
            fMain.TB2実測値無し.Checked = False
            fMain.TB2実測値_赤.Checked = False
            fMain.TB2実測値_青.Checked = False
            fMain.TB2実測値_緑.Checked = True
            fMain.TB2実測値.Text = "実測緑"
            fMain.TB2実測値.ForeColor = Color.Green

        End If
        ' The marker is written last, after the toolbar is set up, so a second click is turned
        ' away by the check at the top.
        fＨデータ.Panel1.Visible = True
        fＨデータ.Panel3.Visible = False
        fＨデータ.LVＨ基本.Items(7).SubItems(2).Text = "ヘロン展開図"
    End Sub

    ''' <summary>
    ''' Shows the Heron calculation table on Panel3, refusing when row 2, column 1 holds no text
    ''' sorting after "0".
    ''' </summary>
    Private Sub CmnuH数量表_Click _
(ByVal sender As Object,
 ByVal e As System.EventArgs) Handles CmnuH数量表.Click

        'CmnuH数量表のClickイベントハンドラ

        '作図画面タブのグループに切り替える
        '作図画面タブ-Enter1回
        If fＨデータ.LVＨ基本.Items(7).SubItems(2).Text = "ヘロン計算書" Then
            MessageBox.Show("すでにヘロン計算書が表示されています。",
            "ＨＳヘロン＆平積展開図", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Exit Sub
        End If

        If fＨデータ.LVＨ基本.Items(2).SubItems(1).Text > "0" Then
            If fＨデータ.LVＨ基本.Items(6).SubItems(1).Text > "1" Then
                ' A stored page count in row 6, column 1 is used when its text sorts after "1";
                ' otherwise the pages are counted at 68 rows each, so 150 triangles give
                ' Math.Ceiling(150 / 68) = 3.
                fMain.L図面数1.Text = fＨデータ.LVＨ基本.Items(6).SubItems(1).Text
            Else
                fMain.L図面数1.Text = Math.Ceiling(CInt(fＨデータ.LVＨ基本.Items(2).SubItems(1).Text) / 68)
            End If
            fMain.Lﾍﾛﾝ数.Text = fＨデータ.LVＨ基本.Items(6).SubItems(1).Text
        Else
            MessageBox.Show("表示するデータはありません",
            "ＨＳヘロン＆平積展開図", MessageBoxButtons.OK, MessageBoxIcon.Stop)

            Exit Sub
        End If
        'MainのTB番号1にテキスト"1"を入れる

        fMain.TB番号1.Text = 1
        fMain.TB表番号.Text = 1
        ' The table name comes from the first row of LV数量表, which must therefore have a row.
        fMain.L表名1.Text = fＨデータ.LV数量表.Items(0).SubItems(1).Text
        '作図画面タブの
        'グループ
        '非表示になるもの
        '非表示になるもの(展開図の境界が表示される)-Enter4回 変更なし-Enter1回

        '非表示になるもの
        fMain.TB1反転.Enabled = False
        fMain.TB1CAD.Enabled = False
        fMain.TB1DXF.Enabled = False
        fMain.TB1Excel.Enabled = True
        fMain.TS区切線1.Visible = True
        fMain.TB2実測値.Visible = True
        fMain.TS区切線2.Visible = False
        fMain.TSB展開数量.Visible = False
        fMain.TS区切線3.Visible = False
        fMain.TSB幅員種別.Visible = False
        fMain.TS区切線4.Visible = False
        fMain.TSLabel数量表サイズ.Visible = False
        fMain.TSB数量表サイズ.Visible = False
        fMain.TS区切線5.Visible = False
        fMain.TSLabel表題サイズ.Visible = False
        fMain.TSB表題サイズ.Visible = False

        'ヘロン番号 図面、表番号_,ヘロン数 図面数,表名
        fMain.ヘロン前へ.Visible = True
        fMain.TS区切線7.Visible = True
        fMain.TB表番号.Visible = True
        fMain.TS区切線8.Visible = True
        fMain.ヘロン次へ.Visible = True
        fMain.TS区切線9.Visible = True
        fMain.TSLabel3.Visible = True
        fMain.Lﾍﾛﾝ数.Visible = True
        fMain.L表名1.Visible = True

        'すべてを非表示-Enter2回　変更なし-Enter4回
        fMain.GBox表示種別.Visible = False
        fMain.GBox図面ｻｲｽﾞ.Visible = False
        fMain.GBox控除.Visible = False

        'MainのTB2実測値の表示と文字の色を切り替える
        If fＨデータ.LVＨ基本.Items(3).SubItems(5).Text = "2" Then
            fMain.TB2実測値無し.Checked = True
            fMain.TB2実測値_赤.Checked = False
            fMain.TB2実測値_青.Checked = False
            fMain.TB2実測値.Text = "実測無"
            fMain.TB2実測値.ForeColor = Color.Black
        ElseIf fＨデータ.LVＨ基本.Items(3).SubItems(6).Text = "1" Then
            fMain.TB2実測値無し.Checked = False
            fMain.TB2実測値_赤.Checked = True
            fMain.TB2実測値_青.Checked = False
            fMain.TB2実測値.Text = "実測赤"
            fMain.TB2実測値.ForeColor = Color.Red
        Else
            fMain.TB2実測値無し.Checked = False
            fMain.TB2実測値_赤.Checked = False
            fMain.TB2実測値_青.Checked = True
            fMain.TB2実測値.Text = "実測青"
            fMain.TB2実測値.ForeColor = Color.Blue
        End If
        ' Table views always open at scale 1 in both axes, which Panel3_MouseDown then switches;
        ' row 1, columns 12 and 13 are set to "100".
        fＨデータ.LVＨ基本.Items(1).SubItems(12).Text = "100"
        fＨデータ.LVＨ基本.Items(1).SubItems(13).Text = "100"
        fＨデータ.LVＨ基本.Items(7).SubItems(9).Text = "1"
        fＨデータ.LVＨ基本.Items(7).SubItems(10).Text = "1"

        fＨデータ.LVＨ基本.Items(7).SubItems(2).Text = "ヘロン計算書"
        ' Hiding Panel1 and toggling Panel3 shows the table and makes Panel3_Paint run with the
        ' marker just written.
        fＨデータ.Panel1.Visible = False
        fＨデータ.Panel3.Visible = False
        fＨデータ.Panel3.Visible = True

    End Sub
    ''' <summary>
    ''' Shows the flat-stack table; the page count depends on the mode in row 5, column 6, and an
    ''' unknown mode leaves the previous count in L図面数1.
    ''' </summary>
    Private Sub CmnuM数量表_Click _
    (ByVal sender As Object,
     ByVal e As System.EventArgs) Handles CmnuM数量表.Click

        'CmnuM数量表のClickイベントハンドラ
        '作図画面タブのグループを平積図面(CAD出力)切り替える
        '作図画面タブ-Enter1回
        If fＨデータ.LVＨ基本.Items(7).SubItems(2).Text = "平積計算書" Then
            MessageBox.Show("すでに平積計算書が表示されています。",
            "ＨＳヘロン＆平積展開図", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Exit Sub
        End If
        If fＨデータ.LVＨ基本.Items(8).SubItems(1).Text > "0" Then

            If fＨデータ.LVＨ基本.Items(5).SubItems(6).Text = "1" Then

                ' Modes "1" and "2" count pages at 30 stations each, so 95 stations give
                ' Math.Ceiling(95 / 30) = 4.
                fMain.L図面数1.Text = Math.Ceiling(CInt(fＨデータ.LVＨ基本.Items(8).SubItems(1).Text) / 30)

            ElseIf fＨデータ.LVＨ基本.Items(5).SubItems(6).Text = "2" Then

                fMain.L図面数1.Text = Math.Ceiling(CInt(fＨデータ.LVＨ基本.Items(8).SubItems(1).Text) / 30)
            ElseIf fＨデータ.LVＨ基本.Items(5).SubItems(6).Text = "3" Then

                ' Mode "3" counts row 6, column 3 at 34 rows a page and also selects the Heron
                ' deduction option on fMain.
                fMain.L図面数1.Text = Math.Ceiling(CInt(fＨデータ.LVＨ基本.Items(6).SubItems(3).Text) / 34)
                fMain.Radioヘロン控除.Checked = True
            End If

            ' The page count shown is also stored in row 5, column 7 for later use.
            fＨデータ.LVＨ基本.Items(5).SubItems(7).Text = fMain.L図面数1.Text
        Else
            MessageBox.Show("表示するデータはありません",
            "ＨＳヘロン＆平積展開図", MessageBoxButtons.OK, MessageBoxIcon.Stop)

            Exit Sub
        End If
        'MainのTB番号1にテキスト"1"を入れる
        fMain.TB番号1.Text = 1
        '作図画面タブの
        'グループ
        '非表示になるもの
        '非表示になるもの(展開図の境界が表示される)-Enter4回 変更なし-Enter5回
        fMain.TB1反転.Enabled = False
        fMain.TB1CAD.Enabled = False
        fMain.TB1DXF.Enabled = False
        fMain.TB1Excel.Enabled = True
        fMain.TS区切線1.Visible = True
        fMain.TB2実測値.Visible = True
        fMain.TS区切線2.Visible = False
        fMain.TSB展開数量.Visible = False
        fMain.TS区切線3.Visible = False
        ' This view alone keeps the width type button visible, since the flat-stack data carries
        ' widths.
        fMain.TSB幅員種別.Visible = True
        fMain.TS区切線4.Visible = False
        fMain.TSLabel数量表サイズ.Visible = False
        fMain.TSB数量表サイズ.Visible = False
        fMain.TS区切線5.Visible = False
        fMain.TSLabel表題サイズ.Visible = False
        fMain.TSB表題サイズ.Visible = False
        'ヘロン番号 画面、表番号_,ヘロン数 画面数,表名
        fMain.ヘロン前へ.Visible = False
        fMain.TS区切線7.Visible = False
        fMain.TB表番号.Visible = False
        fMain.TS区切線8.Visible = False
        fMain.ヘロン次へ.Visible = False
        fMain.TS区切線9.Visible = False
        fMain.TSLabel3.Visible = False
        fMain.Lﾍﾛﾝ数.Visible = False
        fMain.L表名1.Visible = False
        '図面ｻｲｽﾞを表示する非表示-Enter2回　変更なし-Enter5回
        'すべてを非表示-Enter2回　変更なし-Enter5回
        fMain.GBox表示種別.Visible = False
        fMain.GBox図面ｻｲｽﾞ.Visible = False
        fMain.GBox控除.Visible = False
        'MainのTB2実測値の表示と文字の色を切り替える
        If fＨデータ.LVＨ基本.Items(3).SubItems(5).Text = "2" Then
            fMain.TB2実測値無し.Checked = True
            fMain.TB2実測値_赤.Checked = False
            fMain.TB2実測値_青.Checked = False
            fMain.TB2実測値.Text = "実測無"
            fMain.TB2実測値.ForeColor = Color.Black
        ElseIf fＨデータ.LVＨ基本.Items(3).SubItems(6).Text = "1" Then
            fMain.TB2実測値無し.Checked = False
            fMain.TB2実測値_赤.Checked = True
            fMain.TB2実測値_青.Checked = False
            fMain.TB2実測値.Text = "実測赤"
            fMain.TB2実測値.ForeColor = Color.Red
        Else
            fMain.TB2実測値無し.Checked = False
            fMain.TB2実測値_赤.Checked = False
            fMain.TB2実測値_青.Checked = True
            fMain.TB2実測値.Text = "実測青"
            fMain.TB2実測値.ForeColor = Color.Blue
        End If
        fＨデータ.LVＨ基本.Items(1).SubItems(12).Text = "100"
        fＨデータ.LVＨ基本.Items(1).SubItems(13).Text = "100"
        fＨデータ.LVＨ基本.Items(7).SubItems(9).Text = "1"
        fＨデータ.LVＨ基本.Items(7).SubItems(10).Text = "1"
        fＨデータ.LVＨ基本.Items(7).SubItems(2).Text = "平積計算書"
        fＨデータ.Panel1.Visible = False
        fＨデータ.Panel3.Visible = False
        fＨデータ.Panel3.Visible = True
    End Sub

    ''' <summary>
    ''' Shows the connected Heron table; pages are counted at 68 rows, so 70 rows give 2.
    ''' </summary>
    Private Sub CmnuSH数量表_Click _
(ByVal sender As Object,
 ByVal e As System.EventArgs) Handles CmnuSH数量表.Click

        'CmnuSH数量表のClickイベントハンドラ
        '作図画面タブのグループに切り替える
        '作図画面タブ-Enter1回
        If fＨデータ.LVＨ基本.Items(7).SubItems(2).Text = "接続ヘロン計算書" Then
            MessageBox.Show("すでに接続ヘロン計算書が表示されています。",
            "ＨＳヘロン＆平積展開図", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Exit Sub
        End If
        If fＨデータ.LVＨ基本.Items(4).SubItems(1).Text > "0" Then
            fMain.L図面数1.Text = Math.Ceiling(CInt(fＨデータ.LVＨ基本.Items(4).SubItems(1).Text) / 68)
            ' The marker and Panel3 change only when there is data; with none, the view stays.
            fＨデータ.LVＨ基本.Items(7).SubItems(2).Text = "接続ヘロン計算書"
            fＨデータ.Panel1.Visible = False
            fＨデータ.Panel3.Visible = False
            fＨデータ.Panel3.Visible = True

        Else
            MessageBox.Show("表示するデータはありません",
            "ＨＳヘロン＆平積展開図", MessageBoxButtons.OK, MessageBoxIcon.Stop)

            Exit Sub
        End If
        'MainのTB番号1にテキスト"1"を入れる
        fMain.TB番号1.Text = 1
        '作図画面タブの
        'グループ
        '非表示になるもの
        '非表示になるもの(展開図の境界が表示される)-Enter4回 変更なし-Enter1回
        fMain.TB1反転.Enabled = False
        fMain.TB1CAD.Enabled = False
        fMain.TB1DXF.Enabled = False
        fMain.TB1Excel.Enabled = False
        fMain.TS区切線1.Visible = True
        fMain.TB2実測値.Visible = True
        fMain.TS区切線2.Visible = False
        fMain.TSB展開数量.Visible = False
        fMain.TS区切線3.Visible = False
        fMain.TSB幅員種別.Visible = False
        fMain.TS区切線4.Visible = False
        fMain.TSLabel数量表サイズ.Visible = False
        fMain.TSB数量表サイズ.Visible = False
        fMain.TS区切線5.Visible = False
        fMain.TSLabel表題サイズ.Visible = False
        fMain.TSB表題サイズ.Visible = False
        'ヘロン番号 画面、表番号_,ヘロン数 画面数,表名
        fMain.ヘロン前へ.Visible = False
        fMain.TS区切線7.Visible = False
        fMain.TB表番号.Visible = False
        fMain.TS区切線8.Visible = False
        fMain.ヘロン次へ.Visible = False
        fMain.TS区切線9.Visible = False
        fMain.TSLabel3.Visible = False
        fMain.Lﾍﾛﾝ数.Visible = False
        fMain.L表名1.Visible = False
        '図面ｻｲｽﾞを表示する非表示-Enter2回　変更なし-Enter4回
        'すべてを非表示-Enter2回　変更なし-Enter4回
        fMain.GBox表示種別.Visible = False
        fMain.GBox図面ｻｲｽﾞ.Visible = False
        fMain.GBox控除.Visible = False
        'MainのTB2実測値の表示と文字の色を切り替える
        If fＨデータ.LVＨ基本.Items(3).SubItems(5).Text = "2" Then
            fMain.TB2実測値無し.Checked = True
            fMain.TB2実測値_赤.Checked = False
            fMain.TB2実測値_青.Checked = False
            fMain.TB2実測値.Text = "実測無"
            fMain.TB2実測値.ForeColor = Color.Black
        ElseIf fＨデータ.LVＨ基本.Items(3).SubItems(6).Text = "1" Then
            fMain.TB2実測値無し.Checked = False
            fMain.TB2実測値_赤.Checked = True
            fMain.TB2実測値_青.Checked = False
            fMain.TB2実測値.Text = "実測赤"
            fMain.TB2実測値.ForeColor = Color.Red
        Else
            fMain.TB2実測値無し.Checked = False
            fMain.TB2実測値_赤.Checked = False
            fMain.TB2実測値_青.Checked = True
            fMain.TB2実測値.Text = "実測青"
            fMain.TB2実測値.ForeColor = Color.Blue
        End If
        ' The marker and panel steps repeat those done in the data branch above, after the scale
        ' cells are reset, so Panel3 repaints at scale 1.
        fＨデータ.LVＨ基本.Items(1).SubItems(12).Text = "100"
        fＨデータ.LVＨ基本.Items(1).SubItems(13).Text = "100"
        fＨデータ.LVＨ基本.Items(7).SubItems(9).Text = "1"
        fＨデータ.LVＨ基本.Items(7).SubItems(10).Text = "1"
        fＨデータ.LVＨ基本.Items(7).SubItems(2).Text = "接続ヘロン計算書"
        fＨデータ.Panel1.Visible = False
        fＨデータ.Panel3.Visible = False
        fＨデータ.Panel3.Visible = True
    End Sub

    ''' <summary>
    ''' A cell of LVＨ基本, where 図面詳細設定 keeps its choices; a flag is on when it holds "1".
    ''' </summary>
    Private Function 設定(ByVal 行 As Integer, ByVal 列 As Integer) As String
        Return LVＨ基本.Items(行).SubItems(列).Text
    End Function

    ''' <summary>
    ''' The pen of a colour number of 図面詳細設定 (1 黒 … 11 白), 2 pixels wide when 太線; black for
    ''' any other text.
    ''' </summary>
    Private Function 色線(ByVal 番号 As String, Optional ByVal 太線 As Boolean = False) As Pen
        ' Choose returns Nothing for an index outside 1 to 11, as Val gives 0 for empty or
        ' non-numeric text, and If then falls back to black; "3" gives the third pen, blue.
        If 太線 Then Return If(Choose(Val(番号), 黒線2, 赤線2, 青線2, 黄線2, 緑線2, 茶線2, 紫線2, 鼠線2, 金線2, 水線2, 白線2), 黒線2)
        Return If(Choose(Val(番号), 黒線1, 赤線1, 青線1, 黄線1, 緑線1, 茶線1, 紫線1, 鼠線1, 金線1, 水線1, 白線1), 黒線1)
    End Function

    ''' <summary>
    ''' 展開図. The triangles of ListView2 and ListView4 stand side by side on one base line, side A on
    ''' it and the third corner from B and C, and the strip of ListView3 lies below them along its
    ''' centre line. Lengths are metres at 20 pixels a metre, scaled by the cells that
    ''' Panel1_MouseDown switches. Colours, the frame, the title, the title block, the grid and the
    ''' texts follow the settings of 図面詳細設定.
    ''' </summary>
    Private Sub Panel1_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles Panel1.Paint
        ' All sizes are in pixels before scaling: 20 px per metre, 20 px margins, 60 px reserved
        ' for the title, and a title block of 320 by 7 rows of 20.
        Const 倍率 As Single = 20
        Const 余白 As Single = 20
        Const 上端 As Single = 60 'タイトルの下
        Const 表題幅 As Single = 320
        Const 表題行 As Single = 20
        Dim g As Graphics = e.Graphics
        ' The background follows row 7, column 4: numbers 1 to 12 pick a colour from the list, and
        ' anything else gives white.
        g.Clear(If(Choose(Val(設定(7, 4)), Color.White, Color.Silver, Color.Gainsboro, Color.SkyBlue, Color.LightCyan, Color.Azure,
                          Color.Green, Color.LightGreen, Color.RosyBrown, Color.PaleGoldenrod, Color.LemonChiffon, Color.Thistle), Color.White))
        ' The transform is set before any drawing, so every constant and length below is in
        ' unscaled units.
        g.ScaleTransform(Val(LVＨ基本.Items(7).SubItems(9).Text), Val(LVＨ基本.Items(7).SubItems(10).Text))
        Dim 中央 As New StringFormat With {.Alignment = StringAlignment.Center, .LineAlignment = StringAlignment.Center}
        Dim ヘロン線 As Pen = 色線(設定(3, 7))
        Dim 平積線 As Pen = 色線(設定(5, 11))
        Dim 平積外形線 As Pen = 色線(設定(5, 11), True)

        '三角形(記号, Ａ辺, Ｂ辺, Ｃ辺, 面積)
        Dim 三角 As New List(Of String())
        ' ListView2 rows come first, then ListView4 rows, and the triangles are laid out left to
        ' right in that order.
        For Each r As ListViewItem In ListView2.Items
            三角.Add(New String() {r.SubItems(1).Text, r.SubItems(10).Text, r.SubItems(11).Text, r.SubItems(12).Text, r.SubItems(14).Text})
        Next
        For Each r As ListViewItem In ListView4.Items
            三角.Add(New String() {r.SubItems(1).Text, r.SubItems(5).Text, r.SubItems(6).Text, r.SubItems(7).Text, r.SubItems(9).Text})
        Next
        '頂点はＡ辺の始点からＢ辺、終点からＣ辺の距離にある
        Dim 最高 As Double = 0
        ' The drawing is at least wide enough for the title block plus two margins, 2 × 20 + 320 =
        ' 360 px.
        Dim 右端 As Single = 余白 * 2 + 表題幅
        Dim x As Single = 余白
        For Each t As String() In 三角
            Dim a As Double = Val(t(1))
            ' dx is how far along side A the apex lies, from the law of cosines, and the height is
            ' clamped at 0 so side lengths that cannot form a triangle give a flat one rather than
            ' NaN. For A 6, B 5, C 5, dx = (36 + 25 − 25) / 12 = 3 and the height is √(25 − 9) =
            ' 4.
            Dim dx As Double = (a * a + Val(t(2)) ^ 2 - Val(t(3)) ^ 2) / (2 * a)
            最高 = Math.Max(最高, Math.Sqrt(Math.Max(0, Val(t(2)) ^ 2 - dx * dx)))
            ' Each slot spans from the leftmost to the rightmost corner, so an apex beyond either
            ' end of A widens it; the 6, 5, 5 triangle takes 6 × 20 + 20 = 140 px.
            x = x + (Math.Max(a, dx) - Math.Min(0, dx)) * 倍率 + 余白
        Next
        右端 = Math.Max(右端, x)
        ' The shared base line sits below the tallest triangle; a tallest height of 4 puts it at
        ' 60 + 80 = 140.
        Dim 底 As Single = 上端 + 最高 * 倍率

        '平積の大きさ
        Dim 最大左 As Double = 0
        Dim 最大右 As Double = 0
        ' With no strip rows the drawing ends one margin below the base line.
        Dim 下端 As Single = 底 + 余白
        For Each r As ListViewItem In ListView3.Items
            最大左 = Math.Max(最大左, Val(r.SubItems(7).Text))
            最大右 = Math.Max(最大右, Val(r.SubItems(8).Text))
            右端 = Math.Max(右端, 余白 * 2 + Val(r.SubItems(5).Text) * 倍率)
        Next
        ' The strip's centre line leaves room above it for the widest left width, and the bottom
        ' leaves room below for the widest right width plus 30 px.
        Dim 中心 As Single = 底 + 余白 + 最大左 * 倍率
        If ListView3.Items.Count > 0 Then 下端 = 中心 + 最大右 * 倍率 + 余白 * 1.5
        '図面の範囲。表題欄はその右下に入る
        Dim 枠 As New RectangleF(余白 / 2, 余白 / 2, 右端 - 余白, 下端 - 余白 / 2)
        ' A title block adds 7 rows of 20, 140 px, below the drawing so it never covers the
        ' triangles or the strip.
        If 設定(3, 2) = "1" Then 枠.Height = 枠.Height + 表題行 * 7

        ' The grid has a grey line every metre, 20 px, across the whole frame.
        If 設定(7, 3) = "1" Then
            For gx As Single = 枠.Left To 枠.Right Step 倍率
                g.DrawLine(鼠線1, gx, 枠.Top, gx, 枠.Bottom)
            Next
            For gy As Single = 枠.Top To 枠.Bottom Step 倍率
                g.DrawLine(鼠線1, 枠.Left, gy, 枠.Right, gy)
            Next
        End If
        If 設定(3, 1) = "1" Then g.DrawRectangle(色線(設定(3, 9), True), 枠.X, 枠.Y, 枠.Width, 枠.Height)
        ' The title text of row 1, column 1 is centred over the drawing's width, halfway down the
        ' 60 px top band.
        If 設定(3, 3) = "1" Then g.DrawString(設定(1, 1), ﾌｫﾝﾄ20G, Brushes.Black, 右端 / 2, (余白 + 上端) / 2, 中央)
        If 設定(3, 2) = "1" Then
            Dim 項目() As String = {"工事名", "", "", "施工箇所", "図面種類", "図面番号", "事務所名"}
            Dim 内容() As String = {設定(1, 2), 設定(1, 3), 設定(1, 4), 設定(1, 5), 設定(1, 6), 設定(1, 7) & " / " & 設定(1, 8), 設定(1, 9)}
            ' The title block is anchored to the frame's bottom right corner: labels sit left of a
            ' divider at 80 px and values right of it; the second and third rows carry no label,
            ' and the drawing number row joins two cells with " / ".
            Dim 表 As New RectangleF(枠.Right - 表題幅, 枠.Bottom - 表題行 * 7, 表題幅, 表題行 * 7)
            For i As Integer = 0 To 6
                g.DrawLine(黒線1, 表.Left, 表.Top + i * 表題行, 表.Right, 表.Top + i * 表題行)
                g.DrawString(項目(i), ﾌｫﾝﾄ9G, Brushes.Black, 表.Left + 4, 表.Top + i * 表題行 + 4)
                g.DrawString(内容(i), ﾌｫﾝﾄ9G, Brushes.Black, 表.Left + 84, 表.Top + i * 表題行 + 4)
            Next
            g.DrawRectangle(黒線1, 表.X, 表.Y, 表.Width, 表.Height)
            g.DrawLine(黒線1, 表.Left + 80, 表.Top, 表.Left + 80, 表.Bottom)
        End If

        ' This pass repeats the geometry of the sizing loop, so each triangle lands in the slot
        ' measured for it.
        x = 余白
        For Each t As String() In 三角
            Dim a As Double = Val(t(1))
            Dim dx As Double = (a * a + Val(t(2)) ^ 2 - Val(t(3)) ^ 2) / (2 * a)
            Dim h As Double = Math.Sqrt(Math.Max(0, Val(t(2)) ^ 2 - dx * dx))
            ' When the apex lies before the start of A, dx is negative and the base is shifted
            ' right by −dx × 20 so the apex stays inside the slot.
            Dim 始 As Single = x - Math.Min(0, dx) * 倍率
            Dim p() As PointF = {New PointF(始, 底), New PointF(始 + a * 倍率, 底), New PointF(始 + dx * 倍率, 底 - h * 倍率)}
            ' Labels go at the centroid, the mean of the three corners: symbol half a text line
            ' above, area half a line below.
            Dim 重心 As New PointF((p(0).X + p(1).X + p(2).X) / 3, (p(0).Y + p(1).Y + p(2).Y) / 3)
            g.DrawPolygon(ヘロン線, p)
            '記号の下に面積
            Dim 行 As Single = ﾌｫﾝﾄ9G.GetHeight(g)
            g.DrawString(t(0), ﾌｫﾝﾄ9G, Brushes.Black, 重心.X, 重心.Y - 行 / 2, 中央)
            g.DrawString(t(4), ﾌｫﾝﾄ9G, Brushes.Black, 重心.X, 重心.Y + 行 / 2, 中央)
            If 設定(3, 12) = "1" Then
                ' The optional circle round the symbol is as wide as the wider of the symbol text
                ' and one line height, plus 2 px, and is centred on the symbol line.
                Dim 径 As Single = Math.Max(g.MeasureString(t(0), ﾌｫﾝﾄ9G).Width, 行) + 2
                g.DrawEllipse(ヘロン線, 重心.X - 径 / 2, 重心.Y - 行 / 2 - 径 / 2, 径, 径)
            End If
            x = 始 + Math.Max(a, dx) * 倍率 + 余白
        Next

        '平積: 測点ごとの横断線(左幅員が上、右幅員が下)、外形線、区間ごとの斜線
        Dim 前上, 前下 As PointF
        ' Each ListView3 row is a station drawn as a vertical cut: column 7 is the width above the
        ' centre line, column 8 the width below, and column 3 is written 10 px under the cut.
        For i As Integer = 0 To ListView3.Items.Count - 1
            Dim r As ListViewItem = ListView3.Items(i)
            Dim sx As Single = 余白 + Val(r.SubItems(5).Text) * 倍率
            Dim 上 As New PointF(sx, 中心 - Val(r.SubItems(7).Text) * 倍率)
            Dim 下 As New PointF(sx, 中心 + Val(r.SubItems(8).Text) * 倍率)
            g.DrawLine(平積線, 上, 下)
            g.DrawString(r.SubItems(3).Text, ﾌｫﾝﾄ9G, Brushes.Black, sx, 下.Y + 10, 中央)
            '幅員: 1 は左右の幅員、2 は全幅
            If 設定(5, 6) = "1" Then
                g.DrawString(r.SubItems(7).Text, ﾌｫﾝﾄ9G, Brushes.Black, sx + 2, (上.Y + 中心) / 2)
                g.DrawString(r.SubItems(8).Text, ﾌｫﾝﾄ9G, Brushes.Black, sx + 2, (下.Y + 中心) / 2)
            ElseIf 設定(5, 6) = "2" Then
                g.DrawString(Val(r.SubItems(7).Text) + Val(r.SubItems(8).Text), ﾌｫﾝﾄ9G, Brushes.Black, sx + 2, 中心)
            End If
            ' Segments need the previous station, so they start from the second row; 前上 and 前下
            ' carry the previous cut's ends between iterations.
            If i > 0 Then
                If 設定(5, 1) = "1" Then g.DrawLine(赤線1, 前上.X, 中心, sx, 中心)
                If 設定(5, 5) = "1" Then g.DrawString(r.SubItems(6).Text, ﾌｫﾝﾄ9G, Brushes.Black, (前上.X + sx) / 2, 中心 - 8, 中央)
                g.DrawLine(平積外形線, 前上, 上)
                g.DrawLine(平積外形線, 前下, 下)
                ' Column 2 set to "2" draws the blue diagonal from the previous lower end to this
                ' upper end; any other text draws it from the previous upper end to this lower
                ' end.
                If r.SubItems(2).Text = "2" Then
                    g.DrawLine(青線1, 前下, 上)
                Else
                    g.DrawLine(青線1, 前上, 下)
                End If
            End If
            前上 = 上
            前下 = 下
        Next
    End Sub

    ''' <summary>
    ''' 計算書: the table of the list that the view marker names, scaled by the cells that
    ''' Panel3_MouseDown switches. The rules take 数量表線色 of 図面詳細設定, and the Heron tables
    ''' have their S column while ヘロン計算書（S欄） is on.
    ''' </summary>
    Private Sub Panel3_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles Panel3.Paint
        Dim g As Graphics = e.Graphics
        ' Scaling comes from the same cells that the menu handlers reset to 1 and that
        ' Panel3_MouseDown switches.
        g.ScaleTransform(Val(LVＨ基本.Items(7).SubItems(9).Text), Val(LVＨ基本.Items(7).SubItems(10).Text))
        Dim ヘロン() As String = {"記号", "Ａ辺", "Ｂ辺", "Ｃ辺", "Ｓ", "面積"}
        Dim ヘロン列() As Integer = {1, 10, 11, 12, 13, 14}
        Dim 接続列() As Integer = {1, 5, 6, 7, 8, 9}
        ' Without the S setting the tables drop the S column, column 13 of ListView2 and column 8
        ' of ListView4, keeping headings and columns the same length.
        If 設定(5, 3) <> "1" Then
            ヘロン = New String() {"記号", "Ａ辺", "Ｂ辺", "Ｃ辺", "面積"}
            ヘロン列 = New Integer() {1, 10, 11, 12, 14}
            接続列 = New Integer() {1, 5, 6, 7, 9}
        End If
        Dim 控除() As String = {"控除名", "数量", "単位面積", "面積"}
        ' The view marker picks the list; any other marker, such as the drawing view's, draws
        ' nothing here.
        Select Case LVＨ基本.Items(7).SubItems(2).Text
            Case "ヘロン計算書"
                ' The table title comes from the first row of LV数量表 and is drawn only when
                ' ListView2 has rows.
                If ListView2.Items.Count > 0 Then g.DrawString(LV数量表.Items(0).SubItems(1).Text, ﾌｫﾝﾄ14G, Brushes.Black, 20, 15)
                計算表(g, ListView2, ヘロン, ヘロン列, 1, 色線(設定(3, 8)))
            Case "接続ヘロン計算書"
                計算表(g, ListView4, ヘロン, 接続列, 1, 色線(設定(3, 8)))
            Case "平積計算書"
                計算表(g, ListView3, New String() {"測点", "単距離", "左幅員", "右幅員", "左平均幅員", "右平均幅員", "左面積", "右面積"}, New Integer() {3, 6, 7, 8, 9, 10, 11, 12}, 2, 色線(設定(5, 12)))
            Case "控除ヘロン計算書"
                計算表(g, LVH控除, 控除, New Integer() {2, 3, 4, 5}, 1, 色線(設定(3, 8)))
            Case "控除平積計算書"
                計算表(g, LVM控除, 控除, New Integer() {2, 3, 4, 5}, 1, 色線(設定(5, 12)))
        End Select
    End Sub

    ''' <summary>
    ''' A table of the columns 列 of lv, ruled with 線: a header row, a row for each list row and, when
    ''' there are rows, a 合計 row with the totals of the last 合計列数 columns.
    ''' </summary>
    Private Sub 計算表(ByVal g As Graphics, ByVal lv As ListView, ByVal 見出し() As String, ByVal 列() As Integer, ByVal 合計列数 As Integer, ByVal 線 As Pen)
        Const 左 As Single = 20
        Const 上 As Single = 50
        Const 幅 As Single = 90
        Const 高さ As Single = 24
        Dim 右寄せ As New StringFormat With {.Alignment = StringAlignment.Far}
        ' The table is drawn column by column: heading, every cell, then the total of that column
        ' if it is one of the last 合計列数.
        Dim 行数 As Integer = lv.Items.Count
        For j As Integer = 0 To 列.Length - 1
            g.DrawString(見出し(j), ﾌｫﾝﾄ10G, Brushes.Black, 左 + j * 幅 + 4, 上 + 4)
            Dim 合計 As Double = 0
            For i As Integer = 0 To 行数 - 1
                ' Every cell is summed with Val, which reads only the leading number of the text
                ' and gives 0 for non-numeric text, so a column of labels sums to 0 but its total
                ' is never shown.
                Dim 文字 As String = lv.Items(i).SubItems(列(j)).Text
                合計 = 合計 + Val(文字)
                ' The first column is left aligned at 4 px in; the others are right aligned in a
                ' box 4 px narrower than the 90 px column.
                If j = 0 Then
                    g.DrawString(文字, ﾌｫﾝﾄ10G, Brushes.Black, 左 + 4, 上 + (i + 1) * 高さ + 4)
                Else
                    g.DrawString(文字, ﾌｫﾝﾄ10G, Brushes.Black, New RectangleF(左 + j * 幅, 上 + (i + 1) * 高さ + 4, 幅 - 4, 高さ), 右寄せ)
                End If
            Next
            ' Totals sit in the row after the last data row, formatted with two decimals, so 12.5
            ' and 3.25 show as 15.75.
            If 行数 > 0 And j >= 列.Length - 合計列数 Then
                g.DrawString(Format(合計, "0.00"), ﾌｫﾝﾄ10G, Brushes.Black, New RectangleF(左 + j * 幅, 上 + (行数 + 1) * 高さ + 4, 幅 - 4, 高さ), 右寄せ)
            End If
        Next
        ' Counting the total row as a row lets the rules below cover it; three data rows give 行数
        ' 4.
        If 行数 > 0 Then
            g.DrawString("合計", ﾌｫﾝﾄ10G, Brushes.Black, 左 + 4, 上 + (行数 + 1) * 高さ + 4)
            行数 = 行数 + 1
        End If
        '罫線
        For i As Integer = 0 To 行数 + 1
            ' One rule above each row and one below the last: the header plus 4 rows give lines at
            ' i = 0 to 5, and with no rows just the two around the header.
            g.DrawLine(線, 左, 上 + i * 高さ, 左 + 列.Length * 幅, 上 + i * 高さ)
        Next
        ' Vertical rules run one more than the columns, so a 6 column table gets 7 lines spanning
        ' 540 px.
        For j As Integer = 0 To 列.Length
            g.DrawLine(線, 左 + j * 幅, 上, 左 + j * 幅, 上 + (行数 + 1) * 高さ)
        Next
    End Sub
End Class
