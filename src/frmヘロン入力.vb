Public Class frmヘロン入力
End Class
