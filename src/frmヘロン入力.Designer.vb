Partial Class frmヘロン入力
    Inherits System.Windows.Forms.Form
End Class
