''' <summary>
''' Lets the user pick a print scale percentage from up to four radio buttons, offering only the
''' choices that fit the code stored in sub-item 11 of row index 1 of fＨデータ.LVＨ基本. Load sets which
''' buttons are visible and pre-checks a default, and each button's CheckedChanged writes its fixed
''' percentage into InsatuBairitu. The confirm button copies that text into sub-items 12 and 13 of
''' the same row and closes the form.
''' </summary>
Public Class frm印刷倍率

    Private Sub frm印刷倍率_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' Visibility by code: "A1" offers 100, 50 and 35; "A2" offers 100, 50 and 70; "A3" offers
        ' 100 and 70. Any other value leaves visibility as set at design time.
        If fＨデータ.LVＨ基本.Items.Item(1).SubItems.Item(11).Text = "A1" Then

            Me.RadioButton1.Visible = True
            Me.RadioButton2.Visible = True
            Me.RadioButton3.Visible = True
            Me.RadioButton4.Visible = False

        ElseIf fＨデータ.LVＨ基本.Items.Item(1).SubItems.Item(11).Text = "A2" Then

            Me.RadioButton1.Visible = True
            Me.RadioButton2.Visible = True
            Me.RadioButton3.Visible = False
            Me.RadioButton4.Visible = True

        ElseIf fＨデータ.LVＨ基本.Items.Item(1).SubItems.Item(11).Text = "A3" Then

            Me.RadioButton1.Visible = True
            Me.RadioButton2.Visible = False
            Me.RadioButton3.Visible = False
            Me.RadioButton4.Visible = True

        End If

        ' Checking a button here raises its CheckedChanged, which fills InsatuBairitu. For
        ' example, "A1" checks RadioButton2, giving "50", and "A3" checks RadioButton1, giving
        ' "100". A code matching none of the four branches checks nothing, and InsatuBairitu keeps
        ' its designer text.
        If fＨデータ.LVＨ基本.Items.Item(1).SubItems.Item(11).Text = "A1" Then

            Me.RadioButton2.Checked = True

        ElseIf fＨデータ.LVＨ基本.Items.Item(1).SubItems.Item(11).Text = "A2" Then

            Me.RadioButton2.Checked = True

        ElseIf fＨデータ.LVＨ基本.Items.Item(1).SubItems.Item(11).Text = "A3" Then

            Me.RadioButton1.Checked = True

        ElseIf fＨデータ.LVＨ基本.Items.Item(1).SubItems.Item(11).Text = "A4" Then

            Me.RadioButton1.Checked = True

        End If


    End Sub

    Private Sub btn決定_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn決定.Click

        ' The same text is stored unchanged in both sub-items 12 and 13.
        fＨデータ.LVＨ基本.Items.Item(1).SubItems.Item(12).Text = Me.InsatuBairitu.Text
        fＨデータ.LVＨ基本.Items.Item(1).SubItems.Item(13).Text = Me.InsatuBairitu.Text
        Me.Close()

    End Sub

    Private Sub btn閉じる_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn閉じる.Click

        ' Closes without writing, so sub-items 12 and 13 keep their earlier values.
        Me.Close()

    End Sub

    ''' <summary>
    ''' Each radio handler writes a fixed percentage string: RadioButton1 "100", RadioButton2 "50",
    ''' RadioButton3 "35", RadioButton4 "70".
    ''' </summary>
    Private Sub RadioButton1_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles RadioButton1.CheckedChanged

        Me.InsatuBairitu.Text = "100"

    End Sub

    Private Sub RadioButton2_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles RadioButton2.CheckedChanged

        Me.InsatuBairitu.Text = "50"

    End Sub

    Private Sub RadioButton3_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles RadioButton3.CheckedChanged

        Me.InsatuBairitu.Text = "35"

    End Sub

    Private Sub RadioButton4_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles RadioButton4.CheckedChanged

        Me.InsatuBairitu.Text = "70"

    End Sub

    Private Sub btn決定_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles btn決定.MouseEnter

        btn決定.BackColor = Color.FromArgb(181, 218, 255)

    End Sub

    Private Sub btn決定_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles btn決定.MouseLeave

        Me.btn決定.BackColor = System.Drawing.Color.FromArgb(240, 240, 240)

    End Sub

    Private Sub btn閉じる_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles btn閉じる.MouseEnter

        btn閉じる.BackColor = Color.FromArgb(181, 218, 255)

    End Sub

    Private Sub btn閉じる_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles btn閉じる.MouseLeave

        Me.btn閉じる.BackColor = System.Drawing.Color.FromArgb(240, 240, 240)

    End Sub

End Class
