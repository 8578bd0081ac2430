''' <summary>
''' Help window, shown on the first start and by the options window's 关于 button.
''' </summary>
Public Class Form3_Help
End Class
