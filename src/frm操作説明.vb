' Steps through three separate sequences of help pages. Each sequence has a display PictureBox, a
' title label, a menu group box, a counter label and hidden image holders whose pictures are
' copied into the display. For each sequence, a forward handler raises an Integer field and writes
' it to the counter label. A back handler reads the counter back from that label, lowers it and
' returns to the menu at zero. Both handlers then pick the page by comparing the label text, so
' the field and the label must stay in step. BtnOK saves the user's choice about showing the form
' again under HKEY_CURRENT_USER and closes the form, and the hover handlers tint the buttons and
' the check box.
Imports Microsoft.Win32

Public Class frm操作説明
    ''' <summary>
    ''' n, nM and nMH hold the current page of the first, second and third sequence. 0 means the
    ''' menu group box is showing, and the forward handlers stop them at 13, 11 and 4.
    ''' </summary>
    Dim n As Integer
    Dim nM As Integer
    Dim nMH As Integer

    Private X1 As Single
    Private Y1 As Single

    Private ﾌｫﾝﾄ11MSPG As New System.Drawing.Font("ＭＳ Ｐゴシック", 11)
    Private ﾌｫﾝﾄ11MSPM As New System.Drawing.Font("ＭＳ Ｐ明朝", 11)
    Private ﾌｫﾝﾄ10MSPG As New System.Drawing.Font("ＭＳ Ｐゴシック", 10)
    Private ﾌｫﾝﾄ10MSPM As New System.Drawing.Font("ＭＳ Ｐ明朝", 10)
    Private ﾌｫﾝﾄ9MSPG As New System.Drawing.Font("ＭＳ Ｐゴシック", 9)
    Private ﾌｫﾝﾄ9MSPM As New System.Drawing.Font("ＭＳ Ｐ明朝", 9)


    ''' <summary>
    ''' Hides PictureBox1, the first sequence's display, together with the image holders listed
    ''' here, so only the menu shows until Button1 is pressed. The holders keep their images while
    ''' hidden, so copying .Image from them still works.
    ''' </summary>
    Private Sub frm操作説明_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        PictureBox1.Visible = False
        PictureBox2.Visible = False
        PictureBox3.Visible = False
        PictureBox4.Visible = False
        PictureBox5.Visible = False
        PictureBox7.Visible = False
        PictureBox8.Visible = False
        PictureBox9.Visible = False
        PictureBox10.Visible = False
        PictureBox11.Visible = False
        PictureBox12.Visible = False
        PictureBox13.Visible = False
        PictureBox14.Visible = False

    End Sub
    ''' <summary>
    ''' Forward handler for the first sequence. It shows the display before checking the counter, so
    ''' even the first click from the menu swaps the group box for the picture. For example, from
    ''' page 12, n becomes 13, the label reads "13" and the last branch shows PictureBox14 with
    ''' LabelH13. A further click leaves n at 13, and after the message the same branch redraws page
    ''' 13.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        GroupBox1.Visible = False
        PictureBox1.Visible = True

        ' Tab 1 has screenshots for pages 1 to 13. The end message appears on the click after page
        ' 13. Until then each click advances n by one.
        If n = 13 Then
            MessageBox.Show("簡易操作説明は終わりました、それでは新規よりお始め下さい。", "ＨＳヘロン＆平積展開図", MessageBoxButtons.OK, MessageBoxIcon.Information)
        Else
            n = n + 1
            Lblカウント.Text = n
        End If
        ' The dispatch compares the counter text with "1" to "13". Page k shows the hidden
        ' PictureBox(k+1) image and the LabelHk text, so page 8 shows PictureBox9 and LabelH8.
        If Lblカウント.Text = "1" Then
            PictureBox1.Image = PictureBox2.Image
            Labelタイトル.Text = LabelH1.Text
        ElseIf Lblカウント.Text = "2" Then
            PictureBox1.Image = PictureBox3.Image
            Labelタイトル.Text = LabelH2.Text
        ElseIf Lblカウント.Text = "3" Then
            PictureBox1.Image = PictureBox4.Image
            Labelタイトル.Text = LabelH3.Text

        ElseIf Lblカウント.Text = "4" Then
            PictureBox1.Image = PictureBox5.Image
            Labelタイトル.Text = LabelH4.Text
        ElseIf Lblカウント.Text = "5" Then
            PictureBox1.Image = PictureBox6.Image
            Labelタイトル.Text = LabelH5.Text
        ElseIf Lblカウント.Text = "6" Then
            PictureBox1.Image = PictureBox7.Image
            Labelタイトル.Text = LabelH6.Text
        ElseIf Lblカウント.Text = "7" Then
            PictureBox1.Image = PictureBox8.Image
            Labelタイトル.Text = LabelH7.Text
        ElseIf Lblカウント.Text = "8" Then
            PictureBox1.Image = PictureBox9.Image
            Labelタイトル.Text = LabelH8.Text
        ElseIf Lblカウント.Text = "9" Then
            PictureBox1.Image = PictureBox10.Image
            Labelタイトル.Text = LabelH9.Text
        ElseIf Lblカウント.Text = "10" Then
            PictureBox1.Image = PictureBox11.Image
            Labelタイトル.Text = LabelH10.Text
        ElseIf Lblカウント.Text = "11" Then
            PictureBox1.Image = PictureBox12.Image
            Labelタイトル.Text = LabelH11.Text
        ElseIf Lblカウント.Text = "12" Then
            PictureBox1.Image = PictureBox13.Image
            Labelタイトル.Text = LabelH12.Text
        ElseIf Lblカウント.Text = "13" Then
            PictureBox1.Image = PictureBox14.Image
            Labelタイトル.Text = LabelH13.Text
        End If
    End Sub

    ''' <summary>
    ''' Back handler for the first sequence. It makes the display visible first, then corrects the
    ''' visibility of both the display and the group box once the new counter is known.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click

        GroupBox1.Visible = False
        PictureBox1.Visible = True

        ' n is reloaded from the label text through an implicit String-to-Integer conversion, so
        ' the counter label must always hold a whole number. A non-numeric text would throw here.
        n = Lblカウント.Text
        ' At 0 the message appears and the display shown above is hidden again, so the menu stays
        ' in front. The label keeps "0", so no branch below matches.
        If n = 0 Then
            System.Windows.Forms.MessageBox.Show("これより前はありません。", "ＨＳヘロン＆平積展開図", MessageBoxButtons.OK, MessageBoxIcon.Question)
            PictureBox1.Visible = False
            GroupBox1.Visible = True
        Else
            ' Stepping from 1 to 0 brings the menu group box back.
            n = n - 1
            Lblカウント.Text = n
            PictureBox1.Visible = (n <> 0)
            GroupBox1.Visible = (n = 0)
        End If

        ' When the counter has just dropped to 0, none of these branches match, so the hidden
        ' display keeps the page-1 image until the next forward click replaces it.
        If Lblカウント.Text = "1" Then
            PictureBox1.Image = PictureBox2.Image
            Labelタイトル.Text = LabelH1.Text
        ElseIf Lblカウント.Text = "2" Then
            PictureBox1.Image = PictureBox3.Image
            Labelタイトル.Text = LabelH2.Text
        ElseIf Lblカウント.Text = "3" Then
            PictureBox1.Image = PictureBox4.Image
            Labelタイトル.Text = LabelH3.Text
        ElseIf Lblカウント.Text = "4" Then
            PictureBox1.Image = PictureBox5.Image
            Labelタイトル.Text = LabelH4.Text
        ElseIf Lblカウント.Text = "5" Then
            PictureBox1.Image = PictureBox6.Image
            Labelタイトル.Text = LabelH5.Text
        ElseIf Lblカウント.Text = "6" Then
            PictureBox1.Image = PictureBox7.Image
            Labelタイトル.Text = LabelH6.Text
        ElseIf Lblカウント.Text = "7" Then
            PictureBox1.Image = PictureBox8.Image
            Labelタイトル.Text = LabelH7.Text
        ElseIf Lblカウント.Text = "8" Then
            PictureBox1.Image = PictureBox9.Image
            Labelタイトル.Text = LabelH8.Text
        ElseIf Lblカウント.Text = "9" Then
            PictureBox1.Image = PictureBox10.Image
            Labelタイトル.Text = LabelH9.Text
        ElseIf Lblカウント.Text = "10" Then
            PictureBox1.Image = PictureBox11.Image
            Labelタイトル.Text = LabelH10.Text
        ElseIf Lblカウント.Text = "11" Then
            PictureBox1.Image = PictureBox12.Image
            Labelタイトル.Text = LabelH11.Text
        ElseIf Lblカウント.Text = "12" Then
            PictureBox1.Image = PictureBox13.Image
            Labelタイトル.Text = LabelH12.Text
        ElseIf Lblカウント.Text = "13" Then
            PictureBox1.Image = PictureBox14.Image
            Labelタイトル.Text = LabelH13.Text
        End If

    End Sub

    Private Sub BtnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnOK.Click
        ' CreateSubKey opens this subkey under HKEY_CURRENT_USER, or creates it when it is absent,
        ' and returns it with write access, so the SetValue calls below need no existence check.
        Dim myKey As RegistryKey = Registry.CurrentUser.CreateSubKey("software\OBTARIX Office\heron")

        ' "Ksetumei" becomes "1" only when the box is checked and the user answers Yes. An
        ' unchecked box and a No answer both store "2", overwriting any earlier value.
        If CheckBox1.Checked = True Then

            Select Case System.Windows.Forms.MessageBox.Show("今後この画面を表示しないようにしますか？" & vbCrLf & _
                "（[メニュー]－[ヘルプ]－[簡易説明]からも表示出来ます。）", "ＨＳヘロン＆平積展開図", MessageBoxButtons.YesNo, MessageBoxIcon.Question)
                Case Windows.Forms.DialogResult.Yes
                    myKey.SetValue("Ksetumei", "1")
                Case Windows.Forms.DialogResult.No
                    myKey.SetValue("Ksetumei", "2")
            End Select
        Else
            myKey.SetValue("Ksetumei", "2")

        End If

        ' The registry key is closed before the form, so its handle is released whichever value
        ' was written.
        myKey.Close()
        Me.Close()
    End Sub

    '平積
    Private Sub ButtonM1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonM1.Click

        ' Forward handler for the second sequence, built the same way as Button1 but driven by nM,
        ' LblMカウント and the M-named controls.
        GroupBoxM1.Visible = False
        PictureBoxM1.Visible = True

        ' The second sequence has pages 1 to 11, and page k shows PictureBoxM(k+1) with LabelMk.
        ' Once nM reaches 11, each further click shows the end message and redraws page 11 with
        ' PictureBoxM12 and LabelM11.
        If nM = 11 Then
            MessageBox.Show("簡易操作説明は終わりました、それでは新規よりお始め下さい。", "ＨＳヘロン＆平積展開図", MessageBoxButtons.OK, MessageBoxIcon.Information)
        Else
            nM = nM + 1
            LblMカウント.Text = nM
        End If
        If LblMカウント.Text = "1" Then
            PictureBoxM1.Image = PictureBoxM2.Image
            LabelタイトルM.Text = LabelM1.Text
        ElseIf LblMカウント.Text = "2" Then
            PictureBoxM1.Image = PictureBoxM3.Image
            LabelタイトルM.Text = LabelM2.Text
        ElseIf LblMカウント.Text = "3" Then
            PictureBoxM1.Image = PictureBoxM4.Image
            LabelタイトルM.Text = LabelM3.Text

        ElseIf LblMカウント.Text = "4" Then
            PictureBoxM1.Image = PictureBoxM5.Image
            LabelタイトルM.Text = LabelM4.Text
        ElseIf LblMカウント.Text = "5" Then
            PictureBoxM1.Image = PictureBoxM6.Image
            LabelタイトルM.Text = LabelM5.Text
        ElseIf LblMカウント.Text = "6" Then
            PictureBoxM1.Image = PictureBoxM7.Image
            LabelタイトルM.Text = LabelM6.Text
        ElseIf LblMカウント.Text = "7" Then
            PictureBoxM1.Image = PictureBoxM8.Image
            LabelタイトルM.Text = LabelM7.Text
        ElseIf LblMカウント.Text = "8" Then
            PictureBoxM1.Image = PictureBoxM9.Image
            LabelタイトルM.Text = LabelM8.Text
        ElseIf LblMカウント.Text = "9" Then
            PictureBoxM1.Image = PictureBoxM10.Image
            LabelタイトルM.Text = LabelM9.Text
        ElseIf LblMカウント.Text = "10" Then
            PictureBoxM1.Image = PictureBoxM11.Image
            LabelタイトルM.Text = LabelM10.Text
        ElseIf LblMカウント.Text = "11" Then
            PictureBoxM1.Image = PictureBoxM12.Image
            LabelタイトルM.Text = LabelM11.Text
        End If
    End Sub

    Private Sub ButtonM2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonM2.Click

        GroupBoxM1.Visible = False
        PictureBoxM1.Visible = True

        ' As in Button2, nM comes from the LblMカウント text by implicit conversion, so the label must
        ' hold a number. For example, from page 1 this click drops nM to 0, hides PictureBoxM1 and
        ' brings GroupBoxM1 back.
        nM = LblMカウント.Text
        If nM = 0 Then
            System.Windows.Forms.MessageBox.Show("これより前はありません。", "ＨＳヘロン＆平積展開図", MessageBoxButtons.OK, MessageBoxIcon.Question)
            PictureBoxM1.Visible = False
            GroupBoxM1.Visible = True
        Else
            nM = nM - 1
            LblMカウント.Text = nM
            PictureBoxM1.Visible = (nM <> 0)
            GroupBoxM1.Visible = (nM = 0)
        End If

        If LblMカウント.Text = "1" Then
            PictureBoxM1.Image = PictureBoxM2.Image
            LabelタイトルM.Text = LabelM1.Text
        ElseIf LblMカウント.Text = "2" Then
            PictureBoxM1.Image = PictureBoxM3.Image
            LabelタイトルM.Text = LabelM2.Text
        ElseIf LblMカウント.Text = "3" Then
            PictureBoxM1.Image = PictureBoxM4.Image
            LabelタイトルM.Text = LabelM3.Text
        ElseIf LblMカウント.Text = "4" Then
            PictureBoxM1.Image = PictureBoxM5.Image
            LabelタイトルM.Text = LabelM4.Text
        ElseIf LblMカウント.Text = "5" Then
            PictureBoxM1.Image = PictureBoxM6.Image
            LabelタイトルM.Text = LabelM5.Text
        ElseIf LblMカウント.Text = "6" Then
            PictureBoxM1.Image = PictureBoxM7.Image
            LabelタイトルM.Text = LabelM6.Text
        ElseIf LblMカウント.Text = "7" Then
            PictureBoxM1.Image = PictureBoxM8.Image
            LabelタイトルM.Text = LabelM7.Text
        ElseIf LblMカウント.Text = "8" Then
            PictureBoxM1.Image = PictureBoxM9.Image
            LabelタイトルM.Text = LabelM8.Text
        ElseIf LblMカウント.Text = "9" Then
            PictureBoxM1.Image = PictureBoxM10.Image
            LabelタイトルM.Text = LabelM9.Text
        ElseIf LblMカウント.Text = "10" Then
            PictureBoxM1.Image = PictureBoxM11.Image
            LabelタイトルM.Text = LabelM10.Text
        ElseIf LblMカウント.Text = "11" Then
            PictureBoxM1.Image = PictureBoxM12.Image
            LabelタイトルM.Text = LabelM11.Text
        End If

    End Sub
    '接続ヘロン
    Private Sub ButtonMH1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonMH1.Click

        GroupBoxMH1.Visible = False
        PictureBoxMH1.Visible = True

        ' Tab 3 has screenshots for pages 1 to 4. The end message appears on the click after page 4.
        If nMH = 4 Then
            MessageBox.Show("簡易操作説明は終わりました、それでは新規よりお始め下さい。", "ＨＳヘロン＆平積展開図", MessageBoxButtons.OK, MessageBoxIcon.Information)
        Else
            nMH = nMH + 1
            LblMHカウント.Text = nMH
        End If

        ' Page k of the third sequence shows PictureBoxMH(k+1) with LabelMHk, so page 4 shows
        ' PictureBoxMH5 and LabelMH4.
        If LblMHカウント.Text = "1" Then
            PictureBoxMH1.Image = PictureBoxMH2.Image
            LabelタイトルMH.Text = LabelMH1.Text
        ElseIf LblMHカウント.Text = "2" Then
            PictureBoxMH1.Image = PictureBoxMH3.Image
            LabelタイトルMH.Text = LabelMH2.Text
        ElseIf LblMHカウント.Text = "3" Then
            PictureBoxMH1.Image = PictureBoxMH4.Image
            LabelタイトルMH.Text = LabelMH3.Text
        ElseIf LblMHカウント.Text = "4" Then
            PictureBoxMH1.Image = PictureBoxMH5.Image
            LabelタイトルMH.Text = LabelMH4.Text
        End If

    End Sub

    Private Sub ButtonMH2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonMH2.Click

        GroupBoxMH1.Visible = False
        PictureBoxMH1.Visible = True

        ' nMH is read from the LblMHカウント text rather than trusted from the field. For example,
        ' from page 3 it drops to 2 and shows PictureBoxMH3 with LabelMH2, and at 0 it shows the
        ' message and keeps GroupBoxMH1 in front.
        nMH = LblMHカウント.Text
        If nMH = 0 Then
            System.Windows.Forms.MessageBox.Show("これより前はありません。", "ＨＳヘロン＆平積展開図", MessageBoxButtons.OK, MessageBoxIcon.Question)
            PictureBoxMH1.Visible = False
            GroupBoxMH1.Visible = True
        Else
            nMH = nMH - 1
            LblMHカウント.Text = nMH
            PictureBoxMH1.Visible = (nMH <> 0)
            GroupBoxMH1.Visible = (nMH = 0)
        End If

        If LblMHカウント.Text = "1" Then
            PictureBoxMH1.Image = PictureBoxMH2.Image
            LabelタイトルMH.Text = LabelMH1.Text
        ElseIf LblMHカウント.Text = "2" Then
            PictureBoxMH1.Image = PictureBoxMH3.Image
            LabelタイトルMH.Text = LabelMH2.Text
        ElseIf LblMHカウント.Text = "3" Then
            PictureBoxMH1.Image = PictureBoxMH4.Image
            LabelタイトルMH.Text = LabelMH3.Text
        ElseIf LblMHカウント.Text = "4" Then
            PictureBoxMH1.Image = PictureBoxMH5.Image
            LabelタイトルMH.Text = LabelMH4.Text
        End If

    End Sub
    Private Sub btnOK_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles BtnOK.MouseEnter
        '         ボタンの背景色をこの画面の水色にする
        BtnOK.BackColor = Color.FromArgb(181, 218, 255)

    End Sub

    Private Sub btnOK_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles BtnOK.MouseLeave
        '         ボタンの背景色をデフォルトのボタンの色に戻す
        BtnOK.BackColor = Color.FromArgb(240, 240, 240)
    End Sub
    ''' <summary>
    ''' Button1 and Button2 use the same light-blue hover colour and (240, 240, 240) resting colour
    ''' as BtnOK, so all the buttons on this form look alike on hover.
    ''' </summary>
    Private Sub Button1_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button1.MouseEnter
        Button1.BackColor = Color.FromArgb(181, 218, 255)
    End Sub
    Private Sub Button1_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button1.MouseLeave
        Button1.BackColor = Color.FromArgb(240, 240, 240)

    End Sub
    Private Sub Button2_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button2.MouseEnter
        Button2.BackColor = Color.FromArgb(181, 218, 255)

    End Sub
    Private Sub Button2_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button2.MouseLeave
        Button2.BackColor = Color.FromArgb(240, 240, 240)

    End Sub
    Private Sub ButtonM1_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles ButtonM1.MouseEnter
        '         ボタンの背景色をこの画面の水色にする
        ButtonM1.BackColor = Color.FromArgb(181, 218, 255)

    End Sub
    Private Sub ButtonM1_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles ButtonM1.MouseLeave
        '         ボタンの背景色をデフォルトのボタンの色に戻す
        ButtonM1.BackColor = Color.FromArgb(240, 240, 240)
    End Sub
    Private Sub ButtonM2_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles ButtonM2.MouseEnter
        '         ボタンの背景色をこの画面の水色にする
        ButtonM2.BackColor = Color.FromArgb(181, 218, 255)

    End Sub
    Private Sub ButtonM2_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles ButtonM2.MouseLeave
        '         ボタンの背景色をデフォルトのボタンの色に戻す
        ButtonM2.BackColor = Color.FromArgb(240, 240, 240)
    End Sub
    Private Sub ButtonMH1_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles ButtonMH1.MouseEnter
        '         ボタンの背景色をこの画面の水色にする
        ButtonMH1.BackColor = Color.FromArgb(181, 218, 255)

    End Sub
    Private Sub ButtonMH1_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles ButtonMH1.MouseLeave
        '         ボタンの背景色をデフォルトのボタンの色に戻す
        ButtonMH1.BackColor = Color.FromArgb(240, 240, 240)
    End Sub
    Private Sub ButtonMH2_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles ButtonMH2.MouseEnter
        '         ボタンの背景色をこの画面の水色にする
        ButtonMH2.BackColor = Color.FromArgb(181, 218, 255)

    End Sub
    Private Sub ButtonMH2_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles ButtonMH2.MouseLeave
        '         ボタンの背景色をデフォルトのボタンの色に戻す
        ButtonMH2.BackColor = Color.FromArgb(240, 240, 240)
    End Sub
    Private Sub CheckBox1_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckBox1.MouseEnter
        CheckBox1.BackColor = Color.FromArgb(181, 218, 255)
    End Sub

    ''' <summary>
    ''' Unlike the buttons, the check box goes back to white rather than the (240, 240, 240) grey
    ''' when the pointer leaves.
    ''' </summary>
    Private Sub CheckBox1_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckBox1.MouseLeave
        CheckBox1.BackColor = Color.White
    End Sub

End Class
