Imports Microsoft.Win32
Public Class BackDialog
End Class
