''' <summary>
''' Records the chosen language and, on a first setup only, default reminder values under the
''' program's registry key, then marks setup finished and hands over to Langswitch.
''' </summary>
Public Class Setup

    Private Sub Button1_Click(sender As System.Object, e As System.EventArgs) Handles Button1.Click
        ' Dutch is the default; only RadioButton2 selects English.
        Dim lang As String = "nl"
        If RadioButton2.Checked Then lang = "en"
        My.Computer.Registry.CurrentUser.CreateSubKey("Software\AlveNor")
        My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\AlveNor", "lang", lang)
        ' A first setup stores the main window's own starting values as the reminder, dated today.
        If My.Computer.Registry.GetValue("HKEY_CURRENT_USER\Software\AlveNor", "NotificationTitle", Nothing) Is Nothing Then
            If lang = "nl" Then
                My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\AlveNor", "NotificationTitle", "Notificatie titel")
                My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\AlveNor", "NotificationMessage", "[REMINDER] Uw geplande evenement is nu!")
            Else
                My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\AlveNor", "NotificationTitle", "Notification title")
                My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\AlveNor", "NotificationMessage", "[REMINDER] Your scheduled event is now!")
            End If
            My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\AlveNor", "NotificationDate", Today)
            ' The time fields hold Decimal zeros, the same type the main window's Button1 saves
            ' from its NumericUpDown fields.
            My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\AlveNor", "NotificationTimeHour", 0D)
            My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\AlveNor", "NotificationTimeMinutes", 0D)
            My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\AlveNor", "NotificationTimeSeconds", 0D)
            ' 5000 ms is the lowest pop time allowed, so the main window's Load stays within
            ' NumericUpDown1's range.
            My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\AlveNor", "NotificationPopTime", 5000D)
        End If
        ' This replaces the "notfinished" value that the main window writes when validation fails.
        My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\AlveNor", "FirstSetup", "finished")
        ' Langswitch opens the main window for the stored language, so lang must be saved first.
        Langswitch.Show()
        Me.Close()
    End Sub
End Class
