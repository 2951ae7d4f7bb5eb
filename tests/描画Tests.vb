''' <summary>
''' Checks what the data sheet's panels draw by painting them into white bitmaps and classifying
''' pixels by colour. Each test enters rows through the input form, paints Panel1 or Panel3, and
''' measures an extent, a slope or a count of rule lines. It then changes a list cell or the detail
''' dialog and paints again to compare. 描く, 点 and 黒 feed every measurement, and 詳細設定 drives the
''' modal detail dialog through 実行.
''' </summary>
<TestFixture>
Public Class 描画Tests
    Inherits 画面試験

    ''' <summary>
    ''' Paints the panel through its own Paint event into a white bitmap.
    ''' </summary>
    Private Function 描く(ByVal p As Panel) As Bitmap
        ' The bitmap matches the clip rectangle given to OnPaint, so anything the panel draws
        ' beyond 900x700 is not captured and cannot affect any measurement.
        Dim b As New Bitmap(900, 700)
        Using g As Graphics = Graphics.FromImage(b)
            g.Clear(Color.White)
            発生(p, "OnPaint", New PaintEventArgs(g, New Rectangle(0, 0, 900, 700)))
        End Using
        Return b
    End Function

    ''' <summary>
    ''' Returns every pixel that satisfies 条件, scanning x in the outer loop and y in the inner one;
    ''' GetPixel per pixel means 630,000 calls for one 900x700 bitmap.
    ''' </summary>
    Private Function 点(ByVal b As Bitmap, ByVal 条件 As Func(Of Color, Boolean)) As List(Of Point)
        Dim r As New List(Of Point)
        For x As Integer = 0 To b.Width - 1
            For y As Integer = 0 To b.Height - 1
                If 条件(b.GetPixel(x, y)) Then r.Add(New Point(x, y))
            Next
        Next
        Return r
    End Function

    Private Function 黒(ByVal c As Color) As Boolean
        ' Black means all three channels below 128, so dark grey edge pixels count too, while a
        ' strong blue line (B above 200) does not.
        Return c.R < 128 And c.G < 128 And c.B < 128
    End Function

    <Test>
    Public Sub 三角形のＡ辺は長さと縮尺の位置に描かれる()
        新規()
        入力する(0, "A", "10", "6", "8")
        'タイトルと表題欄は外す
        基本(3, 2).Text = "2"
        基本(3, 3).Text = "2"
        ' At the first setting, the horizontal span of black pixels is expected to equal 10, the A
        ' side entered, times 20 pixels (200), within 2.
        Dim 等倍 As List(Of Point) = 点(描く(fＨデータ.Panel1), AddressOf 黒)
        Assert.That(等倍.Max(Function(p) p.X) - 等倍.Min(Function(p) p.X), [Is].EqualTo(10 * 20).Within(2))
        ' Setting both cells of row 7 to "2" is expected to double the rightmost black x; e.g. a
        ' first drawing ending at x=300 should now end near 600, within 3.
        fＨデータ.LVＨ基本.Items(7).SubItems(9).Text = "2"
        fＨデータ.LVＨ基本.Items(7).SubItems(10).Text = "2"
        Dim 倍 As List(Of Point) = 点(描く(fＨデータ.Panel1), AddressOf 黒)
        Assert.That(倍.Max(Function(p) p.X), [Is].EqualTo(2 * 等倍.Max(Function(p) p.X)).Within(3))
    End Sub

    ''' <summary>
    ''' The diagonal is the only blue line: its slope tells which corners it joins.
    ''' </summary>
    <Test>
    Public Sub 斜線は線反転で向きが変わる()
        新規()
        入力する(2, "No.1", "10", "3", "3")
        入力する(2, "No.2", "10", "3", "3")
        ' Sums (x−mx)(y−my) over strong blue pixels; the sign is the diagonal's slope in bitmap
        ' coordinates, where y grows downward, so a positive sum means the line falls from left to
        ' right. With no blue pixel, Average throws.
        Dim 傾き = Function() As Double
                       Dim p As List(Of Point) = 点(描く(fＨデータ.Panel1), Function(c) c.B > 200 And c.R < 100 And c.G < 100)
                       Dim mx As Double = p.Average(Function(q) q.X)
                       Dim my As Double = p.Average(Function(q) q.Y)
                       Return p.Sum(Function(q) (q.X - mx) * (q.Y - my))
                   End Function
        Assert.That(傾き(), [Is].GreaterThan(0))
        ' Setting column 2 of the second ListView3 row to "2" is the change expected to reverse
        ' the diagonal, making the sum negative.
        fＨデータ.ListView3.Items(1).SubItems(2).Text = "2"
        Assert.That(傾き(), [Is].LessThan(0))
    End Sub

    ''' <summary>
    ''' Counts the horizontal rules just inside the table's left border.
    ''' </summary>
    <Test>
    Public Sub 計算書は一覧の行ごとに一段増える()
        新規()
        入力する(1, "S1", "3", "4", "5")
        ' Shows the table on Panel3, which is what 罫線 paints.
        fＨデータ.CmnuSH数量表.PerformClick()
        Dim 罫線 = Function() As Integer
                       Dim b As Bitmap = 描く(fＨデータ.Panel3)
                       ' Takes the column 2 pixels right of the leftmost black pixel, so it
                       ' crosses the horizontal rules but not the left border itself; Min throws
                       ' if nothing is black.
                       Dim x As Integer = 点(b, AddressOf 黒).Min(Function(p) p.X) + 2
                       Dim n As Integer = 0
                       For y As Integer = 1 To b.Height - 1
                           ' Counts each white-to-black step down the column, so a rule several
                           ' pixels thick counts once; starting at y=1 keeps y−1 in range.
                           If 黒(b.GetPixel(x, y)) And Not 黒(b.GetPixel(x, y - 1)) Then n = n + 1
                       Next
                       Return n
                   End Function
        Dim 一行 As Integer = 罫線()
        入力する(1, "S2", "3", "4", "5")
        Assert.That(罫線(), [Is].EqualTo(一行 + 1))
    End Sub

    ''' <summary>
    ''' 図面詳細設定 as a user works it: 応答 changes the dialog, then 決定.
    ''' </summary>
    Private Sub 詳細設定(ByVal 応答 As Action(Of frmヘロン詳細設定))
        実行(Sub() fＨデータ.Cmnu作図詳細.PerformClick(),
             Sub(f)
                 応答(f)
                 ' 実行 hands the dialog over as Form, so it is cast to reach Btn決定, pressed after
                 ' 応答 as a user confirms.
                 CType(f, frmヘロン詳細設定).Btn決定.PerformClick()
             End Sub)
    End Sub

    <Test>
    Public Sub 展開図は詳細設定の線色と枠線で描かれる()
        新規()
        入力する(0, "A", "10", "6", "8")
        Dim 赤 As Func(Of Color, Boolean) = Function(c) c.R > 200 And c.G < 60 And c.B < 60
        Dim 緑 As Func(Of Color, Boolean) = Function(c) c.G > 100 And c.R < 60 And c.B < 60
        ' With the default settings the drawing is expected to have green lines and no red ones.
        Assert.That(点(描く(fＨデータ.Panel1), 赤), [Is].Empty)
        Assert.That(点(描く(fＨデータ.Panel1), 緑), [Is].Not.Empty)
        詳細設定(Sub(d)
                 ' ComboH1 at "2" together with CheckH1 unchecked is expected to turn the lines
                 ' red and leave no green pixel at all.
                 d.ComboH1.Text = "2"
                 d.CheckH1.Checked = False
             End Sub)
        Dim b As Bitmap = 描く(fＨデータ.Panel1)
        Assert.That(点(b, 赤), [Is].Not.Empty)
        Assert.That(点(b, 緑), [Is].Empty)
    End Sub

    ''' <summary>
    ''' Counts the table's vertical rules: runs of pixel columns that are black for 60 pixels or more.
    ''' </summary>
    <Test>
    Public Sub ヘロン計算書はS欄を外すと一列減る()
        新規()
        入力する(0, "A", "3", "4", "5")
        fＨデータ.CmnuH数量表.PerformClick()
        ' A vertical rule is a run of adjacent columns each having at least 60 black pixels; 前
        ' makes a rule two columns wide count once.
        Dim 縦罫線 = Function() As Integer
                       Dim b As Bitmap = 描く(fＨデータ.Panel3)
                       Dim n As Integer = 0
                       Dim 前 As Boolean = False
                       For x As Integer = 0 To b.Width - 1
                           Dim 黒数 As Integer = 0
                           For y As Integer = 0 To b.Height - 1
                               If 黒(b.GetPixel(x, y)) Then 黒数 = 黒数 + 1
                           Next
                           If 黒数 >= 60 And Not 前 Then n = n + 1
                           前 = 黒数 >= 60
                       Next
                       Return n
                   End Function
        ' Seven vertical rules are expected by default, and unchecking CheckH7 is expected to
        ' remove one column's rule.
        Assert.That(縦罫線(), [Is].EqualTo(7))
        詳細設定(Sub(d) d.CheckH7.Checked = False)
        Assert.That(縦罫線(), [Is].EqualTo(6))
    End Sub

End Class
