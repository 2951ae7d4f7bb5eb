' Pressing Enter in a chain of text boxes writes each box's text straight into row index 1 of
' fＨデータ.LVＨ基本, one sub-item per box, and then moves focus to the next box. The list view therefore
' holds each edited value as soon as Enter is pressed, not when the form closes. The other
' handlers give the form's buttons and check boxes a hover highlight: MouseEnter paints light blue
' 181,218,255 and MouseLeave restores the resting colour. The only state shared with the rest of
' the program is fＨデータ.LVＨ基本, which needs at least two rows, and enough sub-items in the second,
' for a write to land.
Partial Public Class frmヘロン詳細設定
    Inherits System.Windows.Forms.Form

    Private Sub TextBox8_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox8.KeyPress
        ' On Error GoTo L0 sends any failure straight to the end of the handler with no message,
        ' for example when LVＨ基本 has fewer than two rows or too few sub-items. In that case
        ' nothing is written and focus stays in TextBox8.
        On Error GoTo L0
        ' Only Enter writes anything. Other keys reach the text box untouched, so text typed
        ' without pressing Enter is never copied by this handler.
        If e.KeyChar = vbCr Then
            ' Items.Item(1) is the second row because the collection is zero-based. The sub-item
            ' index is the box number minus 6, so TextBox8 goes to sub-item 2 and TextBox15 to
            ' sub-item 9.
            fＨデータ.LVＨ基本.Items.Item(1).SubItems.Item(2).Text = TextBox8.Text
            ' Focus moves only after the write succeeds, so the user steps through boxes 8 to 15
            ' in order by pressing Enter.
            TextBox9.Focus()
        End If
L0:
    End Sub

    Private Sub TextBox9_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox9.KeyPress
        ' Same error handling as TextBox8: if the write fails, focus does not advance.
        On Error GoTo L0
        If e.KeyChar = vbCr Then
            ' TextBox9 maps to sub-item 3 (9 minus 6), following the same box-to-column rule.
            fＨデータ.LVＨ基本.Items.Item(1).SubItems.Item(3).Text = TextBox9.Text
            TextBox10.Focus()
        End If
L0:
    End Sub

    Private Sub TextBox10_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox10.KeyPress
        On Error GoTo L0
        If e.KeyChar = vbCr Then
            fＨデータ.LVＨ基本.Items.Item(1).SubItems.Item(4).Text = TextBox10.Text
            TextBox11.Focus()
        End If
L0:
    End Sub

    Private Sub TextBox11_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox11.KeyPress
        On Error GoTo L0
        If e.KeyChar = vbCr Then
            fＨデータ.LVＨ基本.Items.Item(1).SubItems.Item(5).Text = TextBox11.Text
            TextBox12.Focus()
        End If
L0:
    End Sub

    Private Sub TextBox12_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox12.KeyPress
        On Error GoTo L0
        If e.KeyChar = vbCr Then
            ' TextBox12 maps to sub-item 6 (12 minus 6).
            fＨデータ.LVＨ基本.Items.Item(1).SubItems.Item(6).Text = TextBox12.Text
            TextBox13.Focus()
        End If
L0:
    End Sub

    Private Sub TextBox13_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox13.KeyPress
        On Error GoTo L0
        If e.KeyChar = vbCr Then
            fＨデータ.LVＨ基本.Items.Item(1).SubItems.Item(7).Text = TextBox13.Text
            TextBox14.Focus()
        End If
L0:
    End Sub

    Private Sub TextBox14_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox14.KeyPress
        On Error GoTo L0
        If e.KeyChar = vbCr Then
            fＨデータ.LVＨ基本.Items.Item(1).SubItems.Item(8).Text = TextBox14.Text
            TextBox15.Focus()
        End If
L0:
    End Sub

    Private Sub TextBox15_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox15.KeyPress
        ' Same error handling as the other boxes: a failed write skips the focus change below.
        On Error GoTo L0
        If e.KeyChar = vbCr Then
            ' TextBox15 is the last box in the chain and fills sub-item 9.
            fＨデータ.LVＨ基本.Items.Item(1).SubItems.Item(9).Text = TextBox15.Text
            ' After the last box, focus returns to TextBox7, so repeated Enter presses cycle
            ' through the boxes.
            TextBox7.Focus()
        End If
L0:
    End Sub

    Private Sub Btn閉じる_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn閉じる.Click
        ' Closing needs no save step because every value already reached LVＨ基本 when Enter was
        ' pressed. Text still sitting in a box without Enter is not copied.
        Me.Close()
    End Sub

    Private Sub CheckH1_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckH1.MouseEnter

        ' Hover highlight. The matching MouseLeave must restore exactly the resting colour, or the
        ' control would keep looking hovered after the pointer leaves.
        CheckH1.BackColor = Color.FromArgb(181, 218, 255)

    End Sub

    Private Sub CheckH1_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckH1.MouseLeave

        ' 240,240,240 is the resting background shared by the ordinary check boxes and buttons on
        ' this form.
        Me.CheckH1.BackColor = System.Drawing.Color.FromArgb(240, 240, 240)

    End Sub

    Private Sub CheckH2_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckH2.MouseEnter

        CheckH2.BackColor = Color.FromArgb(181, 218, 255)

    End Sub

    Private Sub CheckH2_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckH2.MouseLeave

        Me.CheckH2.BackColor = System.Drawing.Color.FromArgb(240, 240, 240)

    End Sub

    Private Sub CheckH3_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckH3.MouseEnter

        CheckH3.BackColor = Color.FromArgb(181, 218, 255)

    End Sub

    Private Sub CheckH3_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckH3.MouseLeave

        Me.CheckH3.BackColor = System.Drawing.Color.FromArgb(240, 240, 240)

    End Sub


    Private Sub CheckH5_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckH5.MouseEnter

        ' CheckH5 rests as white text on gray, unlike its neighbours. On hover it switches to
        ' black text so the label stays readable on the light blue.
        CheckH5.BackColor = Color.FromArgb(181, 218, 255)
        Me.CheckH5.ForeColor = System.Drawing.Color.Black
    End Sub

    Private Sub CheckH5_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckH5.MouseLeave

        ' Leave must restore both colours. Restoring only BackColor would leave black text on the
        ' gray background.
        Me.CheckH5.BackColor = System.Drawing.Color.Gray
        Me.CheckH5.ForeColor = System.Drawing.Color.White

    End Sub

    Private Sub CheckH6_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckH6.MouseEnter

        CheckH6.BackColor = Color.FromArgb(181, 218, 255)

    End Sub

    Private Sub CheckH6_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckH6.MouseLeave

        Me.CheckH6.BackColor = System.Drawing.Color.FromArgb(240, 240, 240)

    End Sub

    Private Sub CheckH7_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckH7.MouseEnter

        CheckH7.BackColor = Color.FromArgb(181, 218, 255)

    End Sub

    Private Sub CheckH7_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckH7.MouseLeave

        Me.CheckH7.BackColor = System.Drawing.Color.FromArgb(240, 240, 240)

    End Sub

    Private Sub btn決定_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Btn決定.MouseEnter

        Btn決定.BackColor = Color.FromArgb(181, 218, 255)

    End Sub

    Private Sub btn決定_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Btn決定.MouseLeave

        ' Each MouseLeave is the exact counterpart of its MouseEnter. A control added to the form
        ' needs both handlers, or its highlight will stick.
        Me.Btn決定.BackColor = System.Drawing.Color.FromArgb(240, 240, 240)

    End Sub

    Private Sub btn閉じる_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Btn閉じる.MouseEnter

        Btn閉じる.BackColor = Color.FromArgb(181, 218, 255)

    End Sub

    Private Sub btn閉じる_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Btn閉じる.MouseLeave

        Me.Btn閉じる.BackColor = System.Drawing.Color.FromArgb(240, 240, 240)

    End Sub

    Private Sub btnH標準設定_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnH標準設定.MouseEnter

        btnH標準設定.BackColor = Color.FromArgb(181, 218, 255)

    End Sub

    Private Sub btnH標準設定_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnH標準設定.MouseLeave

        Me.btnH標準設定.BackColor = System.Drawing.Color.FromArgb(240, 240, 240)

    End Sub


    Private Sub CheckM1_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckM1.MouseEnter

        CheckM1.BackColor = Color.FromArgb(181, 218, 255)

    End Sub

    Private Sub CheckM1_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckM1.MouseLeave

        Me.CheckM1.BackColor = System.Drawing.Color.FromArgb(240, 240, 240)

    End Sub

    Private Sub CheckM2_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckM2.MouseEnter

        CheckM2.BackColor = Color.FromArgb(181, 218, 255)

    End Sub

    Private Sub CheckM2_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckM2.MouseLeave

        Me.CheckM2.BackColor = System.Drawing.Color.FromArgb(240, 240, 240)

    End Sub

    Private Sub CheckM3_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckM3.MouseEnter

        CheckM3.BackColor = Color.FromArgb(181, 218, 255)

    End Sub

    Private Sub CheckM3_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckM3.MouseLeave

        Me.CheckM3.BackColor = System.Drawing.Color.FromArgb(240, 240, 240)

    End Sub

    Private Sub CheckM4_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckM4.MouseEnter

        CheckM4.BackColor = Color.FromArgb(181, 218, 255)

    End Sub

    Private Sub CheckM4_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckM4.MouseLeave

        Me.CheckM4.BackColor = System.Drawing.Color.FromArgb(240, 240, 240)

    End Sub


    Private Sub CheckM5_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckM5.MouseEnter

        CheckM5.BackColor = Color.FromArgb(181, 218, 255)

    End Sub

    Private Sub CheckM5_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckM5.MouseLeave

        Me.CheckM5.BackColor = System.Drawing.Color.FromArgb(240, 240, 240)

    End Sub

    Private Sub CheckM6_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckM6.MouseEnter

        CheckM6.BackColor = Color.FromArgb(181, 218, 255)

    End Sub

    Private Sub CheckM6_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckM6.MouseLeave

        Me.CheckM6.BackColor = System.Drawing.Color.FromArgb(240, 240, 240)

    End Sub

    Private Sub CheckM7_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckM7.MouseEnter

        CheckM7.BackColor = Color.FromArgb(181, 218, 255)

    End Sub

    Private Sub CheckM7_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckM7.MouseLeave

        Me.CheckM7.BackColor = System.Drawing.Color.FromArgb(240, 240, 240)

    End Sub

    Private Sub CheckM9_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckM9.MouseEnter

        ' CheckM9 follows the same two-colour scheme as CheckH5: black text on light blue while
        ' hovered.
        CheckM9.BackColor = Color.FromArgb(181, 218, 255)
        Me.CheckM9.ForeColor = System.Drawing.Color.Black
    End Sub

    Private Sub CheckM9_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckM9.MouseLeave

        ' Back to white text on gray when the pointer leaves, so both colours are reset together.
        Me.CheckM9.BackColor = System.Drawing.Color.Gray
        Me.CheckM9.ForeColor = System.Drawing.Color.White
    End Sub

    Private Sub btnM標準設定_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnM標準設定.MouseEnter

        btnM標準設定.BackColor = Color.FromArgb(181, 218, 255)

    End Sub

    Private Sub btnM標準設定_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnM標準設定.MouseLeave

        Me.btnM標準設定.BackColor = System.Drawing.Color.FromArgb(240, 240, 240)

    End Sub

    Private Sub btn標準設定HO1_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles btn標準設定HO1.MouseEnter

        btn標準設定HO1.BackColor = Color.FromArgb(181, 218, 255)

    End Sub

    Private Sub btn標準設定HO1_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles btn標準設定HO1.MouseLeave

        Me.btn標準設定HO1.BackColor = System.Drawing.Color.FromArgb(240, 240, 240)

    End Sub

    Private Sub btn標準設定HO２_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles btn標準設定HO２.MouseEnter

        btn標準設定HO２.BackColor = Color.FromArgb(181, 218, 255)

    End Sub

    Private Sub btn標準設定HO２_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles btn標準設定HO２.MouseLeave

        Me.btn標準設定HO２.BackColor = System.Drawing.Color.FromArgb(240, 240, 240)

    End Sub

End Class
