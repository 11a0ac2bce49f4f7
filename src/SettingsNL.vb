Public Class SettingsNL

    Private Sub SettingsNL_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        ' A missing or unknown background selects the first theme.
        ComboBox1.SelectedIndex = Math.Max(0, Array.IndexOf(BackDialog.Themes, My.Computer.Registry.GetValue("HKEY_CURRENT_USER\Software\AlveNor", "background", Nothing)))
        ComboBox2.SelectedIndex = 0
    End Sub

    Private Sub Button1_Click(sender As System.Object, e As System.EventArgs) Handles Button1.Click
        BackDialog.Preview(BackDialog.Themes(ComboBox1.SelectedIndex))
    End Sub

    Private Sub Button2_Click(sender As System.Object, e As System.EventArgs) Handles Button2.Click
        My.Computer.Registry.CurrentUser.CreateSubKey("Software\AlveNor")
        My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\AlveNor", "background", BackDialog.Themes(ComboBox1.SelectedIndex))
        My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\AlveNor", "lang", If(ComboBox2.SelectedIndex = 1, "en", "nl"))
        ' FormRestart lets this close go through instead of hiding to the tray; Langswitch then
        ' opens the main window anew for the stored language, and its Load sets the background.
        ApplicationNL.FormRestart = True
        ApplicationNL.Close()
        Langswitch.Show()
        Me.Close()
    End Sub
End Class
