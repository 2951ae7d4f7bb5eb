Partial Class frm線反転
    Inherits System.Windows.Forms.Form
End Class
