Partial Class frmヘロン詳細設定
    Inherits System.Windows.Forms.Form

End Class
