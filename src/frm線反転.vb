Public Class frm線反転
End Class
