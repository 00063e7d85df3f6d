''' <summary>
''' Help window, opened from the main window's help menu, holding help text.
''' </summary>
Public Class frmBTHelp

End Class
