' Shows a purchase-procedure screen. On load it reads a provisional pass value from the current
' user's registry and displays it in Label4. Two buttons open order pages in the default browser,
' and the close button ends the program. All three buttons turn light blue while the pointer is
' over them.
Imports Microsoft.Win32

Public Class frm購入手続


    Private Sub 購入手続_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        'レジストリーからパスワードを読み込む
        Dim key As RegistryKey = Registry.CurrentUser
        ' The subkey is opened read-only, and the form expects it to exist when it loads.
        key = key.OpenSubKey("Software\OBTARIX Office\heron")
        Dim 仮Pass As String = CStr(key.GetValue("仮PassNO"))
        Label4.Text = 仮Pass
    End Sub

    Private Sub 閉じる_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 閉じる.Click
        ' Application.Exit closes every open form and ends the program, not just this window.
        Application.Exit()
    End Sub

    Private Sub Vector_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Vector.Click
        ' Process.Start hands the URL to the shell, which opens it in the default browser.
        System.Diagnostics.Process.Start("http://n.shop.vector.co.jp/service/servlet/Catalogue.Detail.Top?ITEM_NO=SR086489")
    End Sub

    Private Sub Btn銀行振込_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn銀行振込.Click
        System.Diagnostics.Process.Start("http://www.shop-order.example/mail_v2/hrnKoonyuMail.htm")
    End Sub

    Private Sub Vector_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Vector.MouseEnter
        Vector.BackColor = Color.FromArgb(181, 218, 255)
    End Sub

    Private Sub Vector_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Vector.MouseLeave
        ' Each MouseLeave handler restores RGB 240,240,240, and each MouseEnter handler sets
        ' 181,218,255, so all three buttons share one colour pair.
        Vector.BackColor = Color.FromArgb(240, 240, 240)
    End Sub

    Private Sub btn銀行振込_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn銀行振込.MouseEnter
        Btn銀行振込.BackColor = Color.FromArgb(181, 218, 255)
    End Sub

    Private Sub btn銀行振込_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn銀行振込.MouseLeave
        Btn銀行振込.BackColor = Color.FromArgb(240, 240, 240)
    End Sub

    Private Sub 閉じる_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 閉じる.MouseEnter
        閉じる.BackColor = Color.FromArgb(181, 218, 255)
    End Sub

    Private Sub 閉じる_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 閉じる.MouseLeave
        閉じる.BackColor = Color.FromArgb(240, 240, 240)
    End Sub



End Class
