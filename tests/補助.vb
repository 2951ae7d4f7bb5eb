Imports System.Reflection
Imports Microsoft.Win32

<Assembly: Apartment(Threading.ApartmentState.STA)>

''' <summary>
''' Opens the program as a user does, and answers the modal windows that a step opens.
''' </summary>
Module 補助

    ''' <summary>
    ''' Sets Ksetumei (Nothing removes it), then shows the main window as the program starts it.
    ''' </summary>
    Function 起動(Optional ByVal 説明 As String = "1") As frmMain
        Dim key As RegistryKey = Registry.CurrentUser.CreateSubKey("software\OBTARIX Office\heron")
        If 説明 Is Nothing Then key.DeleteValue("Ksetumei", False) Else key.SetValue("Ksetumei", 説明)
        key.Close()
        Dim m As New frmMain
        m.Show()
        Return m
    End Function

    ''' <summary>
    ''' Runs 操作 while a timer answers each modal window it opens, once: a message box with 返事, any
    ''' other window with 応答 (or closes it). Returns the message box texts and the other windows' names.
    ''' </summary>
    Function 実行(ByVal 操作 As Action, Optional ByVal 応答 As Action(Of Form) = Nothing,
                  Optional ByVal 返事 As DialogResult = DialogResult.OK) As List(Of String)
        Dim 記録 As New List(Of String)
        Dim 済み As New HashSet(Of Form)
        Dim t As New Timer With {.Interval = 200}
        AddHandler t.Tick,
            Sub()
                Dim f As Form = Application.OpenForms(Application.OpenForms.Count - 1)
                If Not f.Modal OrElse Not 済み.Add(f) Then Return
                Dim 文 As FieldInfo = f.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance)
                If 文 IsNot Nothing Then
                    記録.Add(文.GetValue(f))
                    f.DialogResult = 返事
                Else
                    記録.Add(f.Name)
                    '応答 may open a modal window of its own, so it runs after this Tick returns
                    If 応答 Is Nothing Then f.Close() Else f.BeginInvoke(Sub() 応答(f))
                End If
            End Sub
        t.Start()
        Try
            操作()
        Finally
            t.Stop()
        End Try
        Return 記録
    End Function

    ''' <summary>
    ''' Starts the program and opens a data sheet with 新規, closing the paper-size dialog.
    ''' </summary>
    Function 新規() As frmヘロンデータシート
        起動()
        実行(Sub() fMain.Mnu新規.PerformClick())
        Return fＨデータ
    End Function

    ''' <summary>
    ''' Adds one row through the input form as a user does: fills the text boxes of tab タブ in order
    ''' with 値 and clicks its 新規追加.
    ''' </summary>
    Sub 入力する(ByVal タブ As Integer, ByVal ParamArray 値() As String)
        Dim f As New frmヘロン入力
        f.Show()
        f.TabControl1.SelectedIndex = タブ
        Dim 欄() As TextBox = f.TabControl1.SelectedTab.Controls.OfType(Of TextBox)().OrderBy(Function(t) t.TabIndex).ToArray()
        For i As Integer = 0 To 値.Length - 1
            欄(i).Text = 値(i)
        Next
        f.TabControl1.SelectedTab.Controls.OfType(Of Button)().Single().PerformClick()
        f.Close()
    End Sub

    ''' <summary>
    ''' Raises a control's protected event method, such as OnMouseDown or OnPaint.
    ''' </summary>
    Sub 発生(ByVal c As Control, ByVal 名前 As String, ByVal e As EventArgs)
        GetType(Control).GetMethod(名前, BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(c, New Object() {e})
    End Sub

    ''' <summary>
    ''' A cell of the shown sheet's LVＨ基本.
    ''' </summary>
    Function 基本(ByVal 行 As Integer, ByVal 列 As Integer) As ListViewItem.ListViewSubItem
        Return fＨデータ.LVＨ基本.Items(行).SubItems(列)
    End Function

    Sub 全て閉じる()
        For Each f As Form In Application.OpenForms.Cast(Of Form)().Reverse().ToList()
            f.Dispose()
        Next
    End Sub

End Module

''' <summary>
''' Each test closes the windows it opened.
''' </summary>
Public MustInherit Class 画面試験
    <TearDown>
    Public Sub 後始末()
        全て閉じる()
    End Sub
End Class
