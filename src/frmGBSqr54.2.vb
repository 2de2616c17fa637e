Partial Public Class frmGBSqr54
     Inherits Form

#Region " Windows Form Designer generated code "

#End Region

End Class
