''' <summary>
''' Reverses the diagonal of a section of the strip: 反転 switches the chosen station's 線反転
''' (ListView3 column 2) between "1" and "2". The sheet creates one of these before fＨデータ is
''' set, so fＨデータ is read in Load and the handlers only.
''' </summary>
Public Class frm線反転

    Private Sub frm線反転_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        For Each r As ListViewItem In fＨデータ.ListView3.Items
            LV測点.Items.Add(New ListViewItem(New String() {r.SubItems(3).Text, r.SubItems(2).Text}))
        Next
    End Sub

    Private Sub Btn反転_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn反転.Click
        If LV測点.SelectedIndices.Count = 0 Then Exit Sub
        Dim i As Integer = LV測点.SelectedIndices(0)
        Dim 線 As ListViewItem.ListViewSubItem = fＨデータ.ListView3.Items(i).SubItems(2)
        If 線.Text = "2" Then 線.Text = "1" Else 線.Text = "2"
        LV測点.Items(i).SubItems(1).Text = 線.Text
        fＨデータ.Invalidate(True)
    End Sub

    Private Sub Btn閉じる_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn閉じる.Click
        Me.Close()
    End Sub

End Class
