Partial Public Class FrmHangman
    Inherits Form

    '-------------------------------------
    '-------------------------------------
    ' Controls for Main Form
    '-------------------------------------
    '-------------------------------------

End Class
