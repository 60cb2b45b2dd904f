Partial Class FrmHangman
    Inherits System.Windows.Forms.Form

End Class
