''' <summary>
''' On load, reads the saved "lang" registry value and opens the Dutch ("nl") or English ("en") main
''' window before closing itself; any other value leaves it open.
''' </summary>
Public Class Langswitch

    Private Sub Langswitch_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim lang As String
        lang = My.Computer.Registry.GetValue("HKEY_CURRENT_USER\Software\AlveNor", "lang", Nothing)
        If lang = "nl" Then
            ApplicationNL.Show()
            Close()
        End If
        If lang = "en" Then
            Application.Show()
            Close()
        End If
    End Sub
End Class
