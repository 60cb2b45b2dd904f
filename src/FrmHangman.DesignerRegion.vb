Option Strict On

Partial Public Class FrmHangman

    Inherits System.Windows.Forms.Form

#Region " Windows Form designer "

#End Region

End Class
