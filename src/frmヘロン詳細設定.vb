' Edits one block of settings held as text in the cells of the list view LVＨ基本 on the form fＨデータ,
' using two parallel sets of controls whose names carry H and M. Load copies cells into the
' controls, and Btn決定 copies combo, text and spinner values back, derives two cells from the paper
' size, adjusts fＨデータ's panels and closes the form. Check boxes skip that step: each
' CheckedChanged handler writes its "1" or "2" flag into the list view at once and, for paired
' boxes, sets the partner box to match. The standard-setting buttons only fill controls and rely
' on those same handlers and on the combo mirrors to carry the values on.
Partial Public Class frmヘロン詳細設定
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Reads rows 1, 2, 3, 5, 7, 9 and 10 of LVＨ基本 by fixed sub-item index, so each row must
    ''' already have enough sub-items; row 10 needs at least 26. Because the assignments below raise
    ''' TextChanged and CheckedChanged whenever a value actually changes, loading can also write
    ''' flags back to the list view and change which group boxes and labels are visible.
    ''' </summary>
    Private Sub frmヘロン詳細設定_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ComboH1.Text = fＨデータ.LVＨ基本.Items(3).SubItems(7).Text '地質
        ComboH2.Text = fＨデータ.LVＨ基本.Items(3).SubItems(8).Text '橋台
        ' Setting ComboH3 makes its TextChanged handler copy the value into ComboM3, which is then
        ' given the same cell again three lines below.
        ComboH3.Text = fＨデータ.LVＨ基本.Items(3).SubItems(9).Text
        ComboM1.Text = fＨデータ.LVＨ基本.Items(5).SubItems(11).Text '地質
        ComboM2.Text = fＨデータ.LVＨ基本.Items(5).SubItems(12).Text '橋台
        ' ComboM3 shares the cell Items(3).SubItems(9) with ComboH3, so both combos always start
        ' with the same text.
        ComboM3.Text = fＨデータ.LVＨ基本.Items(3).SubItems(9).Text
        ComboH4.Text = fＨデータ.LVＨ基本.Items(7).SubItems(4).Text '縮尺
        ' ComboH4 and ComboM4 both read Items(7).SubItems(4), so the two combos start equal, as
        ' their mirror handlers expect.
        ComboM4.Text = fＨデータ.LVＨ基本.Items(7).SubItems(4).Text
        Combo図面サイズ.Text = fＨデータ.LVＨ基本.Items(1).SubItems(11).Text
        TextBox7.Text = fＨデータ.LVＨ基本.Items(1).SubItems(1).Text
        TextBox8.Text = fＨデータ.LVＨ基本.Items(1).SubItems(2).Text
        TextBox9.Text = fＨデータ.LVＨ基本.Items(1).SubItems(3).Text
        TextBox10.Text = fＨデータ.LVＨ基本.Items(1).SubItems(4).Text
        TextBox11.Text = fＨデータ.LVＨ基本.Items(1).SubItems(5).Text
        TextBox12.Text = fＨデータ.LVＨ基本.Items(1).SubItems(6).Text
        TextBox13.Text = fＨデータ.LVＨ基本.Items(1).SubItems(7).Text
        TextBox14.Text = fＨデータ.LVＨ基本.Items(1).SubItems(8).Text
        TextBox15.Text = fＨデータ.LVＨ基本.Items(1).SubItems(9).Text

        ' Flags are stored as "1" for checked, and any other text loads as unchecked. Paired boxes
        ' such as CheckH1 and CheckM2 both follow the same cell.
        If fＨデータ.LVＨ基本.Items(3).SubItems(1).Text = "1" Then
            CheckH1.Checked = True
            CheckM2.Checked = True
        Else
            CheckH1.Checked = False
            CheckM2.Checked = False
        End If
        If fＨデータ.LVＨ基本.Items(3).SubItems(2).Text = "1" Then
            CheckH2.Checked = True
            CheckM3.Checked = True
        Else
            CheckH2.Checked = False
            CheckM3.Checked = False
        End If
        If fＨデータ.LVＨ基本.Items(3).SubItems(3).Text = "1" Then
            CheckH3.Checked = True
            CheckM4.Checked = True
        Else
            CheckH3.Checked = False
            CheckM4.Checked = False
        End If


        If fＨデータ.LVＨ基本.Items(3).SubItems(12).Text = "1" Then
            CheckH6.Checked = True
        Else
            CheckH6.Checked = False
        End If

        If fＨデータ.LVＨ基本.Items(5).SubItems(3).Text = "1" Then
            CheckH7.Checked = True
        Else
            CheckH7.Checked = False
        End If
        If fＨデータ.LVＨ基本.Items(5).SubItems(1).Text = "1" Then
            CheckM1.Checked = True
        Else
            CheckM1.Checked = False
        End If
        If fＨデータ.LVＨ基本.Items(5).SubItems(5).Text = "1" Then
            CheckM5.Checked = True
        Else
            CheckM5.Checked = False
        End If
        If fＨデータ.LVＨ基本.Items(5).SubItems(6).Text = "1" Then
            CheckM6.Checked = True
        Else
            CheckM6.Checked = False
        End If

        ' CheckM7 reads the same cell as CheckM6 but tests for "2", so "1" checks CheckM6 and "2"
        ' checks CheckM7. For any other value, the result depends on the boxes' prior states,
        ' because their handlers force one of the two on only when a state actually changes.
        If fＨデータ.LVＨ基本.Items(5).SubItems(6).Text = "2" Then
            CheckM7.Checked = True
        Else
            CheckM7.Checked = False
        End If

        ' CheckH5 and CheckM9 share Items(7).SubItems(3), just as their handlers keep them in
        ' step.
        If fＨデータ.LVＨ基本.Items(7).SubItems(3).Text = "1" Then
            CheckH5.Checked = True
            CheckM9.Checked = True
        Else
            CheckH5.Checked = False
            CheckM9.Checked = False
        End If

        ' Row 9 holds 13 combo values in sub-items 1 to 13, followed by 10 spinner values in
        ' sub-items 14 to 23. Btn決定 writes back to the same indices.
        ComboBoxH1.Text = fＨデータ.LVＨ基本.Items(9).SubItems(1).Text
        ComboBoxH2.Text = fＨデータ.LVＨ基本.Items(9).SubItems(2).Text
        ComboBoxH3.Text = fＨデータ.LVＨ基本.Items(9).SubItems(3).Text
        ComboBoxH4.Text = fＨデータ.LVＨ基本.Items(9).SubItems(4).Text
        ComboBoxH5.Text = fＨデータ.LVＨ基本.Items(9).SubItems(5).Text
        ComboBoxH6.Text = fＨデータ.LVＨ基本.Items(9).SubItems(6).Text
        ComboBoxH7.Text = fＨデータ.LVＨ基本.Items(9).SubItems(7).Text
        ComboBoxH8.Text = fＨデータ.LVＨ基本.Items(9).SubItems(8).Text
        ComboBoxH9.Text = fＨデータ.LVＨ基本.Items(9).SubItems(9).Text
        ComboBoxH10.Text = fＨデータ.LVＨ基本.Items(9).SubItems(10).Text
        ComboBoxH11.Text = fＨデータ.LVＨ基本.Items(9).SubItems(11).Text
        ComboBoxH12.Text = fＨデータ.LVＨ基本.Items(9).SubItems(12).Text
        ComboBoxH13.Text = fＨデータ.LVＨ基本.Items(9).SubItems(13).Text
        NUpDownH1.Text = fＨデータ.LVＨ基本.Items(9).SubItems(14).Text
        NUpDownH2.Text = fＨデータ.LVＨ基本.Items(9).SubItems(15).Text
        NUpDownH3.Text = fＨデータ.LVＨ基本.Items(9).SubItems(16).Text
        NUpDownH4.Text = fＨデータ.LVＨ基本.Items(9).SubItems(17).Text
        NUpDownH5.Text = fＨデータ.LVＨ基本.Items(9).SubItems(18).Text
        NUpDownH6.Text = fＨデータ.LVＨ基本.Items(9).SubItems(19).Text
        NUpDownH7.Text = fＨデータ.LVＨ基本.Items(9).SubItems(20).Text
        NUpDownH8.Text = fＨデータ.LVＨ基本.Items(9).SubItems(21).Text
        NUpDownH9.Text = fＨデータ.LVＨ基本.Items(9).SubItems(22).Text
        NUpDownH10.Text = fＨデータ.LVＨ基本.Items(9).SubItems(23).Text

        ' Row 10 follows the same pattern with 15 combos in sub-items 1 to 15 and 10 spinners in
        ' sub-items 16 to 25.
        ComboBoxM1.Text = fＨデータ.LVＨ基本.Items(10).SubItems(1).Text
        ComboBoxM2.Text = fＨデータ.LVＨ基本.Items(10).SubItems(2).Text
        ComboBoxM3.Text = fＨデータ.LVＨ基本.Items(10).SubItems(3).Text
        ComboBoxM4.Text = fＨデータ.LVＨ基本.Items(10).SubItems(4).Text
        ComboBoxM5.Text = fＨデータ.LVＨ基本.Items(10).SubItems(5).Text
        ComboBoxM6.Text = fＨデータ.LVＨ基本.Items(10).SubItems(6).Text
        ComboBoxM7.Text = fＨデータ.LVＨ基本.Items(10).SubItems(7).Text
        ComboBoxM8.Text = fＨデータ.LVＨ基本.Items(10).SubItems(8).Text
        ComboBoxM9.Text = fＨデータ.LVＨ基本.Items(10).SubItems(9).Text
        ComboBoxM10.Text = fＨデータ.LVＨ基本.Items(10).SubItems(10).Text
        ComboBoxM11.Text = fＨデータ.LVＨ基本.Items(10).SubItems(11).Text
        ComboBoxM12.Text = fＨデータ.LVＨ基本.Items(10).SubItems(12).Text
        ComboBoxM13.Text = fＨデータ.LVＨ基本.Items(10).SubItems(13).Text
        ComboBoxM14.Text = fＨデータ.LVＨ基本.Items(10).SubItems(14).Text
        ComboBoxM15.Text = fＨデータ.LVＨ基本.Items(10).SubItems(15).Text

        NUpDownM1.Text = fＨデータ.LVＨ基本.Items(10).SubItems(16).Text
        NUpDownM2.Text = fＨデータ.LVＨ基本.Items(10).SubItems(17).Text
        NUpDownM3.Text = fＨデータ.LVＨ基本.Items(10).SubItems(18).Text
        NUpDownM4.Text = fＨデータ.LVＨ基本.Items(10).SubItems(19).Text
        NUpDownM5.Text = fＨデータ.LVＨ基本.Items(10).SubItems(20).Text
        NUpDownM6.Text = fＨデータ.LVＨ基本.Items(10).SubItems(21).Text
        NUpDownM7.Text = fＨデータ.LVＨ基本.Items(10).SubItems(22).Text
        NUpDownM8.Text = fＨデータ.LVＨ基本.Items(10).SubItems(23).Text
        NUpDownM9.Text = fＨデータ.LVＨ基本.Items(10).SubItems(24).Text
        NUpDownM10.Text = fＨデータ.LVＨ基本.Items(10).SubItems(25).Text
        ' When Items(2).SubItems(1) converts to 0, the form opens on the second tab. CInt needs
        ' numeric text here, and text that cannot convert raises an exception out of Load.
        If CInt(fＨデータ.LVＨ基本.Items(2).SubItems(1).Text) = 0 Then
            TabControl1.SelectedIndex = 1
        End If

    End Sub

    ''' <summary>
    ''' Commits the combo, text box and spinner values to LVＨ基本. Check box flags are not written
    ''' here because their handlers already stored them the moment they changed. The form then
    ''' closes.
    ''' </summary>
    Private Sub Btn決定_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn決定.Click
        '線路条件の入力
        fＨデータ.LVＨ基本.Items(3).SubItems(7).Text = ComboH1.Text
        fＨデータ.LVＨ基本.Items(3).SubItems(8).Text = ComboH2.Text
        ' ComboM3 is written to this same cell a few lines later. The two combos mirror each
        ' other, so both writes store the same text.
        fＨデータ.LVＨ基本.Items(3).SubItems(9).Text = ComboH3.Text
        ' Only ComboH4 is stored. ComboM4 always mirrors it through the TextChanged handlers, so
        ' it has no cell write of its own.
        fＨデータ.LVＨ基本.Items(7).SubItems(4).Text = ComboH4.Text

        fＨデータ.LVＨ基本.Items(5).SubItems(11).Text = ComboM1.Text
        fＨデータ.LVＨ基本.Items(5).SubItems(12).Text = ComboM2.Text
        fＨデータ.LVＨ基本.Items(3).SubItems(9).Text = ComboM3.Text

        ' TextBox7 to TextBox15 map in order to sub-items 1 to 9 of row 1, the same indices Load
        ' reads.
        fＨデータ.LVＨ基本.Items(1).SubItems(1).Text = TextBox7.Text
        fＨデータ.LVＨ基本.Items(1).SubItems(2).Text = TextBox8.Text
        fＨデータ.LVＨ基本.Items(1).SubItems(3).Text = TextBox9.Text
        fＨデータ.LVＨ基本.Items(1).SubItems(4).Text = TextBox10.Text
        fＨデータ.LVＨ基本.Items(1).SubItems(5).Text = TextBox11.Text
        fＨデータ.LVＨ基本.Items(1).SubItems(6).Text = TextBox12.Text
        fＨデータ.LVＨ基本.Items(1).SubItems(7).Text = TextBox13.Text
        fＨデータ.LVＨ基本.Items(1).SubItems(8).Text = TextBox14.Text
        fＨデータ.LVＨ基本.Items(1).SubItems(9).Text = TextBox15.Text


        fＨデータ.LVＨ基本.Items(9).SubItems(1).Text = ComboBoxH1.Text
        fＨデータ.LVＨ基本.Items(9).SubItems(2).Text = ComboBoxH2.Text
        fＨデータ.LVＨ基本.Items(9).SubItems(3).Text = ComboBoxH3.Text
        fＨデータ.LVＨ基本.Items(9).SubItems(4).Text = ComboBoxH4.Text
        fＨデータ.LVＨ基本.Items(9).SubItems(5).Text = ComboBoxH5.Text
        fＨデータ.LVＨ基本.Items(9).SubItems(6).Text = ComboBoxH6.Text
        fＨデータ.LVＨ基本.Items(9).SubItems(7).Text = ComboBoxH7.Text
        fＨデータ.LVＨ基本.Items(9).SubItems(8).Text = ComboBoxH8.Text
        fＨデータ.LVＨ基本.Items(9).SubItems(9).Text = ComboBoxH9.Text
        fＨデータ.LVＨ基本.Items(9).SubItems(10).Text = ComboBoxH10.Text
        fＨデータ.LVＨ基本.Items(9).SubItems(11).Text = ComboBoxH11.Text
        fＨデータ.LVＨ基本.Items(9).SubItems(12).Text = ComboBoxH12.Text
        fＨデータ.LVＨ基本.Items(9).SubItems(13).Text = ComboBoxH13.Text
        fＨデータ.LVＨ基本.Items(9).SubItems(14).Text = NUpDownH1.Text
        fＨデータ.LVＨ基本.Items(9).SubItems(15).Text = NUpDownH2.Text
        fＨデータ.LVＨ基本.Items(9).SubItems(16).Text = NUpDownH3.Text
        fＨデータ.LVＨ基本.Items(9).SubItems(17).Text = NUpDownH4.Text
        fＨデータ.LVＨ基本.Items(9).SubItems(18).Text = NUpDownH5.Text
        fＨデータ.LVＨ基本.Items(9).SubItems(19).Text = NUpDownH6.Text
        ' Sub-items 20 and 21 of row 9 receive the spinner values here, but the paper-size block
        ' below overwrites both cells when the size is A1 to A4.
        fＨデータ.LVＨ基本.Items(9).SubItems(20).Text = NUpDownH7.Text
        fＨデータ.LVＨ基本.Items(9).SubItems(21).Text = NUpDownH8.Text
        fＨデータ.LVＨ基本.Items(9).SubItems(22).Text = NUpDownH9.Text
        fＨデータ.LVＨ基本.Items(9).SubItems(23).Text = NUpDownH10.Text

        fＨデータ.LVＨ基本.Items(10).SubItems(1).Text = ComboBoxM1.Text
        fＨデータ.LVＨ基本.Items(10).SubItems(2).Text = ComboBoxM2.Text
        fＨデータ.LVＨ基本.Items(10).SubItems(3).Text = ComboBoxM3.Text
        fＨデータ.LVＨ基本.Items(10).SubItems(4).Text = ComboBoxM4.Text
        fＨデータ.LVＨ基本.Items(10).SubItems(5).Text = ComboBoxM5.Text
        fＨデータ.LVＨ基本.Items(10).SubItems(6).Text = ComboBoxM6.Text
        fＨデータ.LVＨ基本.Items(10).SubItems(7).Text = ComboBoxM7.Text
        fＨデータ.LVＨ基本.Items(10).SubItems(8).Text = ComboBoxM8.Text
        fＨデータ.LVＨ基本.Items(10).SubItems(9).Text = ComboBoxM9.Text
        fＨデータ.LVＨ基本.Items(10).SubItems(10).Text = ComboBoxM10.Text
        fＨデータ.LVＨ基本.Items(10).SubItems(11).Text = ComboBoxM11.Text
        fＨデータ.LVＨ基本.Items(10).SubItems(12).Text = ComboBoxM12.Text
        fＨデータ.LVＨ基本.Items(10).SubItems(13).Text = ComboBoxM13.Text
        fＨデータ.LVＨ基本.Items(10).SubItems(14).Text = ComboBoxM14.Text
        fＨデータ.LVＨ基本.Items(10).SubItems(15).Text = ComboBoxM15.Text

        fＨデータ.LVＨ基本.Items(10).SubItems(16).Text = NUpDownM1.Text
        fＨデータ.LVＨ基本.Items(10).SubItems(17).Text = NUpDownM2.Text
        fＨデータ.LVＨ基本.Items(10).SubItems(18).Text = NUpDownM3.Text
        fＨデータ.LVＨ基本.Items(10).SubItems(19).Text = NUpDownM4.Text
        fＨデータ.LVＨ基本.Items(10).SubItems(20).Text = NUpDownM5.Text
        fＨデータ.LVＨ基本.Items(10).SubItems(21).Text = NUpDownM6.Text
        fＨデータ.LVＨ基本.Items(10).SubItems(22).Text = NUpDownM7.Text
        fＨデータ.LVＨ基本.Items(10).SubItems(23).Text = NUpDownM8.Text
        fＨデータ.LVＨ基本.Items(10).SubItems(24).Text = NUpDownM9.Text
        fＨデータ.LVＨ基本.Items(10).SubItems(25).Text = NUpDownM10.Text
        '図面サイズ
        fＨデータ.LVＨ基本.Items(1).SubItems(11).Text = Combo図面サイズ.Text
        '幅杭根入れ深さ
        If Combo図面サイズ.Text = "A1" Then
            ' Each recognised size writes one fixed value into both cells. For example, "A3"
            ' stores "6.5" in sub-items 20 and 21. Any other text, including an empty combo, keeps
            ' the NUpDownH7 and NUpDownH8 values written above.
            fＨデータ.LVＨ基本.Items(9).SubItems(20).Text = "8.0"
            fＨデータ.LVＨ基本.Items(9).SubItems(21).Text = "8.0"
        ElseIf Combo図面サイズ.Text = "A2" Then
            fＨデータ.LVＨ基本.Items(9).SubItems(20).Text = "7.0"
            fＨデータ.LVＨ基本.Items(9).SubItems(21).Text = "7.0"
        ElseIf Combo図面サイズ.Text = "A3" Then
            fＨデータ.LVＨ基本.Items(9).SubItems(20).Text = "6.5"
            fＨデータ.LVＨ基本.Items(9).SubItems(21).Text = "6.5"
        ElseIf Combo図面サイズ.Text = "A4" Then
            fＨデータ.LVＨ基本.Items(9).SubItems(20).Text = "5.5"
            fＨデータ.LVＨ基本.Items(9).SubItems(21).Text = "5.5"

        End If

        ' Leaves fＨデータ with Panel3 hidden and Panel1 shown. Panel1 is switched off and back on, so
        ' it ends visible whatever its state was before.
        fＨデータ.Panel1.Visible = False
        fＨデータ.Panel3.Visible = False

        fＨデータ.Panel1.Visible = True
        ' The list view is owned by fＨデータ, so the committed values outlive this form after it
        ' closes.
        Me.Close()
    End Sub


    ''' <summary>
    ''' Fills the H-side controls with default values. Each assignment that changes a state runs the
    ''' matching handler, so CheckH1 to CheckH3 also check CheckM2 to CheckM4 and write their flags
    ''' at once.
    ''' </summary>
    Private Sub btnH標準設定_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnH標準設定.Click
        CheckH1.Checked = True
        CheckH2.Checked = True
        CheckH3.Checked = True
        CheckH6.Checked = True
        CheckH7.Checked = True
        ComboH1.Text = "1" '地質
        ComboH2.Text = "1"
        ComboH3.Text = "5" '脚幅
        ' ComboH3 and ComboH4 forward their new text to ComboM3 and ComboM4 through the
        ' TextChanged mirrors.
        ComboH4.Text = "1"
        CheckH5.Checked = False
    End Sub

    ''' <summary>
    ''' Fills the M-side defaults. CheckM2 to CheckM4 also check CheckH1 to CheckH3 through their
    ''' handlers.
    ''' </summary>
    Private Sub btnM標準設定_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnM標準設定.Click
        CheckM1.Checked = True
        CheckM2.Checked = True
        CheckM3.Checked = True
        CheckM4.Checked = True
        CheckM5.Checked = True
        CheckM6.Checked = True
        ' CheckM6 was just checked, and its handler already cleared CheckM7, so this line normally
        ' causes no further change and row 5's sub-item 6 stays "1".
        CheckM7.Checked = False
        ComboM1.Text = "1" '地質
        ComboM2.Text = "1"
        ComboM3.Text = "5" '脚幅
        ComboM4.Text = "1"
        CheckM9.Checked = False
    End Sub

    ''' <summary>
    ''' Resets the 13 row-9 combos and the 10 row-9 spinners in the controls only. Nothing reaches
    ''' the list view until Btn決定.
    ''' </summary>
    Private Sub btn標準設定HO1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn標準設定HO1.Click
        ComboBoxH1.Text = "2"
        ComboBoxH2.Text = "1"
        ComboBoxH3.Text = "2"
        ComboBoxH4.Text = "1"
        ComboBoxH5.Text = "2"
        ComboBoxH6.Text = "1"
        ComboBoxH7.Text = "3"
        ComboBoxH8.Text = "1"
        ComboBoxH9.Text = "2"
        ComboBoxH10.Text = "2"
        ComboBoxH11.Text = "2"
        ComboBoxH12.Text = "2"
        ComboBoxH13.Text = "2"

        NUpDownH1.Text = "3.0"
        NUpDownH2.Text = "3.0"
        NUpDownH3.Text = "3.0"
        NUpDownH4.Text = "3.0"
        NUpDownH5.Text = "3.5"
        NUpDownH6.Text = "3.5"
        ' These two spinner defaults feed sub-items 20 and 21 of row 9. When the paper size is A1
        ' to A4, Btn決定 replaces them with the size-based value.
        NUpDownH7.Text = "8.0"
        NUpDownH8.Text = "8.0"
        NUpDownH9.Text = "4.0"
        NUpDownH10.Text = "4.0"
    End Sub

    ''' <summary>
    ''' Resets the 15 row-10 combos and the 10 row-10 spinners in the controls only, mirroring the
    ''' H-side defaults for the spinner values.
    ''' </summary>
    Private Sub btn標準設定HO２_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn標準設定HO２.Click
        ComboBoxM1.Text = "2"
        ComboBoxM2.Text = "5"
        ComboBoxM3.Text = "2"
        ComboBoxM4.Text = "2"
        ComboBoxM5.Text = "2"
        ComboBoxM6.Text = "1"
        ComboBoxM7.Text = "2"
        ComboBoxM8.Text = "1"
        ComboBoxM9.Text = "3"
        ComboBoxM10.Text = "1"
        ComboBoxM11.Text = "2"
        ComboBoxM12.Text = "2"
        ComboBoxM13.Text = "2"
        ComboBoxM14.Text = "2"
        ComboBoxM15.Text = "2"

        NUpDownM1.Text = "3.0"
        NUpDownM2.Text = "3.0"
        NUpDownM3.Text = "3.0"
        NUpDownM4.Text = "3.0"
        NUpDownM5.Text = "3.5"
        NUpDownM6.Text = "3.5"
        NUpDownM7.Text = "8.0"
        NUpDownM8.Text = "8.0"
        NUpDownM9.Text = "4.0"
        NUpDownM10.Text = "4.0"
    End Sub

    ''' <summary>
    ''' Draws a fixed figure of three triangles sharing edges, spanning x 60 to 180 and y 50 to 100
    ''' in panel pixels, with a 2-pixel black pen. The Using block disposes the pen after each
    ''' paint.
    ''' </summary>
    Private Sub Panel1_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles Panel1.Paint
        Using p As New Pen(Color.Black, 2)
            e.Graphics.DrawLine(p, 60, 100, 120, 100)
            e.Graphics.DrawLine(p, 60, 100, 90, 50)
            e.Graphics.DrawLine(p, 90, 50, 120, 100)
            e.Graphics.DrawLine(p, 90, 50, 150, 50)
            e.Graphics.DrawLine(p, 150, 50, 120, 100)
            e.Graphics.DrawLine(p, 120, 100, 180, 100)
            e.Graphics.DrawLine(p, 150, 50, 180, 100)
        End Using

    End Sub

    ''' <summary>
    ''' Writes the shared flag in Items(3).SubItems(1) and drives CheckM2 to the same state, along
    ''' with GroupBox9 to GroupBox12.
    ''' </summary>
    Private Sub CheckH1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckH1.CheckedChanged
        If CheckH1.Checked = True Then
            fＨデータ.LVＨ基本.Items(3).SubItems(1).Text = "1"
            ' CheckM2's handler sets CheckH1 back to True, but CheckH1 is already checked, so no
            ' further event fires and the two-way link stops after one round.
            CheckM2.Checked = True
            GroupBox9.Visible = True
            GroupBox10.Visible = True
            GroupBox11.Visible = True
            GroupBox12.Visible = True

        Else
            fＨデータ.LVＨ基本.Items(3).SubItems(1).Text = "2"
            CheckM2.Checked = False
            GroupBox9.Visible = False
            GroupBox10.Visible = False
            GroupBox11.Visible = False
            GroupBox12.Visible = False
        End If

    End Sub

    ''' <summary>
    ''' Keeps CheckM3 and Items(3).SubItems(2) in step and shows or hides GroupBox13 to GroupBox18
    ''' together.
    ''' </summary>
    Private Sub CheckH2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckH2.CheckedChanged
        If CheckH2.Checked = True Then
            fＨデータ.LVＨ基本.Items(3).SubItems(2).Text = "1"
            CheckM3.Checked = True
            GroupBox13.Visible = True
            GroupBox14.Visible = True
            GroupBox15.Visible = True
            GroupBox16.Visible = True
            GroupBox17.Visible = True
            GroupBox18.Visible = True

        Else
            fＨデータ.LVＨ基本.Items(3).SubItems(2).Text = "2"
            CheckM3.Checked = False
            GroupBox13.Visible = False
            GroupBox14.Visible = False
            GroupBox15.Visible = False
            GroupBox16.Visible = False
            GroupBox17.Visible = False
            GroupBox18.Visible = False

        End If
    End Sub

    ''' <summary>
    ''' Keeps CheckM4 and Items(3).SubItems(3) in step and toggles Label48.
    ''' </summary>
    Private Sub CheckH3_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckH3.CheckedChanged
        If CheckH3.Checked = True Then
            fＨデータ.LVＨ基本.Items(3).SubItems(3).Text = "1"
            CheckM4.Checked = True
            Label48.Visible = True
        Else
            fＨデータ.LVＨ基本.Items(3).SubItems(3).Text = "2"
            CheckM4.Checked = False
            Label48.Visible = False
        End If
    End Sub

    ''' <summary>
    ''' Keeps CheckM9 in step through the shared flag in Items(7).SubItems(3). Only visibility-free
    ''' state is involved.
    ''' </summary>
    Private Sub CheckH5_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckH5.CheckedChanged
        If CheckH5.Checked = True Then
            fＨデータ.LVＨ基本.Items(7).SubItems(3).Text = "1"
            CheckM9.Checked = True
        Else
            fＨデータ.LVＨ基本.Items(7).SubItems(3).Text = "2"
            CheckM9.Checked = False
        End If

    End Sub

    ''' <summary>
    ''' Label123 and Label82 are shown oppositely, so exactly one of them is visible after any
    ''' change.
    ''' </summary>
    Private Sub CheckH6_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckH6.CheckedChanged
        If CheckH6.Checked = True Then
            fＨデータ.LVＨ基本.Items(3).SubItems(12).Text = "1"
            Label123.Visible = True
            Label82.Visible = False
        Else
            fＨデータ.LVＨ基本.Items(3).SubItems(12).Text = "2"
            Label123.Visible = False
            Label82.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' This box has no partner. It only records its flag in Items(5).SubItems(3).
    ''' </summary>
    Private Sub CheckH7_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckH7.CheckedChanged
        If CheckH7.Checked = True Then
            fＨデータ.LVＨ基本.Items(5).SubItems(3).Text = "1"
        Else
            fＨデータ.LVＨ基本.Items(5).SubItems(3).Text = "2"
        End If
    End Sub

    ''' <summary>
    ''' This box has no partner. It records Items(5).SubItems(1) and toggles GroupBox37.
    ''' </summary>
    Private Sub CheckM1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckM1.CheckedChanged
        If CheckM1.Checked = True Then
            fＨデータ.LVＨ基本.Items(5).SubItems(1).Text = "1"
            GroupBox37.Visible = True
        Else
            fＨデータ.LVＨ基本.Items(5).SubItems(1).Text = "2"
            GroupBox37.Visible = False
        End If
    End Sub

    ''' <summary>
    ''' This is the M-side twin of CheckH1. It writes the same cell, sets CheckH1 and toggles its
    ''' own group boxes.
    ''' </summary>
    Private Sub CheckM2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckM2.CheckedChanged
        If CheckM2.Checked = True Then
            fＨデータ.LVＨ基本.Items(3).SubItems(1).Text = "1"
            CheckH1.Checked = True

            GroupBox49.Visible = True

            GroupBox51.Visible = True
            GroupBox55.Visible = True

            GroupBox63.Visible = True

        Else
            fＨデータ.LVＨ基本.Items(3).SubItems(1).Text = "2"
            CheckH1.Checked = False
            GroupBox49.Visible = False

            GroupBox51.Visible = False
            GroupBox55.Visible = False

            GroupBox63.Visible = False

        End If
    End Sub

    ''' <summary>
    ''' This is the twin of CheckH2 for Items(3).SubItems(2). It shows or hides the M-side group
    ''' boxes linked to that flag.
    ''' </summary>
    Private Sub CheckM3_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckM3.CheckedChanged
        If CheckM3.Checked = True Then
            fＨデータ.LVＨ基本.Items(3).SubItems(2).Text = "1"
            CheckH2.Checked = True

            GroupBox34.Visible = True

            GroupBox41.Visible = True
            GroupBox47.Visible = True

            GroupBox53.Visible = True

            GroupBox58.Visible = True
            GroupBox60.Visible = True
        Else
            fＨデータ.LVＨ基本.Items(3).SubItems(2).Text = "2"
            CheckH2.Checked = False
            GroupBox34.Visible = False

            GroupBox41.Visible = False
            GroupBox47.Visible = False

            GroupBox53.Visible = False

            GroupBox58.Visible = False
            GroupBox60.Visible = False
        End If
    End Sub

    ''' <summary>
    ''' This is the twin of CheckH3 for Items(3).SubItems(3), with Label91 as its M-side indicator.
    ''' </summary>
    Private Sub CheckM4_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckM4.CheckedChanged
        If CheckM4.Checked = True Then
            fＨデータ.LVＨ基本.Items(3).SubItems(3).Text = "1"
            CheckH3.Checked = True

            Label91.Visible = True

        Else
            fＨデータ.LVＨ基本.Items(3).SubItems(3).Text = "2"
            CheckH3.Checked = False

            Label91.Visible = False

        End If
    End Sub

    ''' <summary>
    ''' This box has no partner. It records Items(5).SubItems(5) and toggles Label81 and Label84
    ''' together.
    ''' </summary>
    Private Sub CheckM5_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckM5.CheckedChanged
        If CheckM5.Checked = True Then
            fＨデータ.LVＨ基本.Items(5).SubItems(5).Text = "1"

            Label81.Visible = True
            Label84.Visible = True

        Else
            fＨデータ.LVＨ基本.Items(5).SubItems(5).Text = "2"

            Label81.Visible = False
            Label84.Visible = False
        End If
    End Sub

    ''' <summary>
    ''' CheckM6 and CheckM7 act as a pair of exclusive options on Items(5).SubItems(6): checking one
    ''' clears the other, and clearing one checks the other. After any user change, exactly one box
    ''' is checked, with "1" meaning CheckM6 and "2" meaning CheckM7.
    ''' </summary>
    Private Sub CheckM6_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckM6.CheckedChanged
        If CheckM6.Checked = True Then
            fＨデータ.LVＨ基本.Items(5).SubItems(6).Text = "1"

            CheckM7.Checked = False

            Label86.Visible = True
            Label87.Visible = True
            Label89.Visible = True
            Label90.Visible = True
        Else
            fＨデータ.LVＨ基本.Items(5).SubItems(6).Text = "2"
            CheckM7.Checked = True

            Label86.Visible = False
            Label87.Visible = False
            Label89.Visible = False
            Label90.Visible = False
        End If
    End Sub

    ''' <summary>
    ''' This handler is the mirror of CheckM6. When CheckM6 calls in here by clearing this box, the
    ''' else branch re-checks CheckM6, which is already checked, so the chain ends.
    ''' </summary>
    Private Sub CheckM7_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckM7.CheckedChanged
        If CheckM7.Checked = True Then
            fＨデータ.LVＨ基本.Items(5).SubItems(6).Text = "2"
            CheckM6.Checked = False

            Label85.Visible = True

            Label88.Visible = True

        Else
            ' Unchecking CheckM7 means the CheckM6 option, so the cell gets "1" to match the
            ' encoding used in Load.
            fＨデータ.LVＨ基本.Items(5).SubItems(6).Text = "1"
            CheckM6.Checked = True

            Label85.Visible = False

            Label88.Visible = False

        End If
    End Sub

    ''' <summary>
    ''' This is the twin of CheckH5 for the shared flag in Items(7).SubItems(3).
    ''' </summary>
    Private Sub CheckM9_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckM9.CheckedChanged
        If CheckM9.Checked = True Then
            fＨデータ.LVＨ基本.Items(7).SubItems(3).Text = "1"
            CheckH5.Checked = True
        Else
            fＨデータ.LVＨ基本.Items(7).SubItems(3).Text = "2"
            CheckH5.Checked = False
        End If

    End Sub

    ''' <summary>
    ''' ComboH3 and ComboM3 copy into each other. The second copy assigns equal text, so TextChanged
    ''' does not fire again and the loop stops.
    ''' </summary>
    Private Sub ComboH3_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboH3.TextChanged
        ComboM3.Text = ComboH3.Text
    End Sub

    Private Sub ComboM3_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboM3.TextChanged
        ComboH3.Text = ComboM3.Text
    End Sub

    ''' <summary>
    ''' ComboH4 and ComboM4 are mirrored in the same way as ComboH3 and ComboM3, so setting either
    ''' one keeps the pair equal.
    ''' </summary>
    Private Sub ComboH4_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboH4.TextChanged
        ComboM4.Text = ComboH4.Text
    End Sub

    Private Sub ComboM4_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboM4.TextChanged
        ComboH4.Text = ComboM4.Text
    End Sub

    ''' <summary>
    ''' Pressing Enter in TextBox7 commits its text to Items(1).SubItems(1) at once and moves focus
    ''' to TextBox8, ahead of Btn決定 writing the same cell again.
    ''' </summary>
    Private Sub TextBox7_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox7.KeyPress
        ' Any runtime error in this handler jumps to L0 and ends the handler silently, so the key
        ' press is not reported as a failure.
        On Error GoTo L0
        If e.KeyChar = ChrW(Keys.Enter) Then
            fＨデータ.LVＨ基本.Items(1).SubItems(1).Text = TextBox7.Text
            TextBox8.Focus()
        End If
        ' Returning here keeps the normal path from reaching the error label.
        Return
L0:
    End Sub

End Class
