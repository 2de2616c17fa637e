Partial Public Class frmGBSqr54
    Inherits Form

    ' Move buttons

    ' Status labels

    ' Timers

    ' Display pane

    ' Progress bar

    ' Image list collections

End Class
