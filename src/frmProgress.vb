''' <summary>
''' A small modeless window; the settings forms write each step into Button1 while they save.
''' </summary>
Public Class frmProgress

End Class
