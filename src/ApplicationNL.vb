' Keeps one timed reminder in the current user's registry and shows it as a tray balloon. Button1
' saves the title, message, date, hour, minute, second and balloon time, and Load reads them back
' into the same controls. Load also reads start-up arguments, checks three registry validation
' flags, applies a stored background theme and compares ProductVersion with a version file on the
' update server. Timer1 then compares the fields with the clock on each tick. FormClosing turns
' closing into hiding unless FormRestart is set. The update handlers fetch updatelink.txt and open
' it only when it is an absolute http or https address.
Imports System.Net
Imports System.IO
Public Class ApplicationNL

    ''' <summary>
    ''' While False, FormClosing cancels every close and hides the form instead. When True, exactly
    ''' one close is let through and the flag is reset to False, so it has to be set again before
    ''' each real close. It is Friend so other forms in the project can set it.
    ''' </summary>
    Friend FormRestart As Boolean = False

    Private Sub ApplicationNL_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim theme As String
        ' CommandLineArgs holds only the arguments, not the program path. Each one is compared
        ' exactly and case-sensitively, so "-Tray" is ignored; both flags may be given together.
        Dim Parameters() As String = My.Application.CommandLineArgs.ToArray

        For index As Integer = 0 To Parameters.Count - 1
            ' The Hide is queued instead of called directly, for the same reason the Close further
            ' down is queued, so the form ends up hidden in the tray after Load.
            If Parameters(index) = "-tray" Then Me.BeginInvoke(New MethodInvoker(AddressOf Hide))
            If Parameters(index) = "-minimize" Then Me.WindowState = FormWindowState.Minimized
        Next

        'Registry validation
        Dim validateresult As String = My.Computer.Registry.GetValue("HKEY_CURRENT_USER\Software\AlveNor", "validation", Nothing)
        ' The three flags sit under different keys, and each must be present for the check to
        ' pass.
        Dim validateresult2 As String = My.Computer.Registry.GetValue("HKEY_CURRENT_USER\Software\WCheck", "validation", Nothing)
        Dim validateresult3 As String = My.Computer.Registry.GetValue("HKEY_CURRENT_USER\Software\Microsoft\WR-ch", "validation", Nothing)

        ' Each value must equal "complete" exactly. A missing value reads as Nothing and fails the
        ' test, so one missing key is enough to take the Else branch.
        If validateresult = "complete" And validateresult2 = "complete" And validateresult3 = "complete" Then
            GoTo donewithit
        Else : MsgBox("Heb je het programma geïnstalleerd zonder het te kopen? Dat is niet aardig. Koop het programma om het te gebruiken.", MsgBoxStyle.Critical, "AlveNor")
            ' Close goes through FormClosing, which cancels it and hides the form unless
            ' FormRestart is True; it waits until Load is over, as Show undoes a Hide during Load.
            If MsgBox("Heb je het programma geïnstalleerd zonder het te kopen? Dat is niet aardig. Koop het programma om het te gebruiken.", MsgBoxStyle.Critical, "AlveNor") = MsgBoxResult.Ok Then Me.BeginInvoke(New MethodInvoker(AddressOf Close))
            ' Load does not stop in this branch. The Close is only queued, so the theme, update
            ' check and reminder restore below still run before the form closes or hides.
            My.Computer.Registry.CurrentUser.CreateSubKey("Software\AlveNor")
            My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\AlveNor", "FirstSetup", "notfinished")
        End If
donewithit:
        ' The stored name is matched against fixed strings, and an unknown or missing name leaves
        ' the designer look. Only "graycolor" turns the labels and group boxes black, and only
        ' "citybynight" sets Label17 to white. The other themes change only the background.
        theme = My.Computer.Registry.GetValue("HKEY_CURRENT_USER\Software\AlveNor", "background", Nothing)
        If theme = "sunriseisland" Then
            Me.BackgroundImage = My.Resources.wallpaper_949015
        End If
        If theme = "graycolor" Then
            Me.BackgroundImage = Nothing
            Me.BackColor = SystemColors.Control
            Me.Label1.ForeColor = Color.Black
            Me.GroupBox1.ForeColor = Color.Black
            Me.GroupBox2.ForeColor = Color.Black
            Me.GroupBox3.ForeColor = Color.Black
            Me.GroupBox4.ForeColor = Color.Black
            Me.GroupBox5.ForeColor = Color.Black
            Me.Label14.ForeColor = Color.Black
            Me.Label13.ForeColor = Color.Black
            Me.Label15.ForeColor = Color.Black
            Me.Label12.ForeColor = Color.Black
            Me.Label11.ForeColor = Color.Black
            Me.Label16.ForeColor = Color.Black
        End If
        If theme = "skyblue" Then
            Me.BackgroundImage = Nothing
            Me.BackColor = Color.DeepSkyBlue
        End If
        If theme = "citybynight" Then
            Me.BackgroundImage = My.Resources.wallpaper_851024
            Me.Label17.ForeColor = Color.White
        End If
        If theme = "snowmountains" Then
            Me.BackgroundImage = My.Resources.wallpaper_948933
        End If

        'Checking for updates.
        Dim currentversion As String
        Dim updatecheck As String
        ' An unreachable update server skips the check, so the rest of Load still runs.
        Try
        ' Create a request for the URL.		
        Dim request As HttpWebRequest = WebRequest.Create(My.Settings.UpdateServer & "versioninf.txt")
        ' Get the response.
        Dim response As HttpWebResponse = request.GetResponse()
        ' Get the stream containing content returned by the server.
        Dim dataStream As Stream = response.GetResponseStream()
        ' Open the stream using a StreamReader for easy access.
        Dim sr As StreamReader = New StreamReader(dataStream)
        ' Read the content.
        updatecheck = sr.ReadToEnd()
        response.Close()
        currentversion = Me.ProductVersion
        If updatecheck.Contains(currentversion) Then
        Else

            ' NotifyIcon2 is the update icon; its double-click handler fetches and opens the
            ' download link. Only WebException is caught around this block, so other exceptions
            ' from the request still propagate out of Load.
            NotifyIcon2.BalloonTipTitle = "Nieuwe versie beschikbaar!"
            NotifyIcon2.BalloonTipText = "Er is een nieuwe versie beschikbaar voor AlveNor." & vbNewLine & "Klik op dit bericht om de update te starten."
            NotifyIcon2.BalloonTipIcon = ToolTipIcon.Warning
            NotifyIcon2.Visible = True
            NotifyIcon2.ShowBalloonTip(10000)
            ' Swapping the two menu items offers "update now" in place of a second manual check
            ' for the rest of the session.
            CheckForUpdatesToolStripMenuItem1.Visible = False
            UpdateNuToolStripMenuItem1.Visible = True
           
        End If
        Catch ex As WebException
        End Try

        Dim textreminder As String
        ' The values restored from here on are the ones Button1 wrote, under the same value names.
        textreminder = My.Computer.Registry.GetValue("HKEY_CURRENT_USER\Software\AlveNor", "NotificationTitle", Nothing)
        TextBox1.Text = textreminder
        Dim calendarreminder As String
        calendarreminder = My.Computer.Registry.GetValue("HKEY_CURRENT_USER\Software\AlveNor", "NotificationDate", DateTimePicker1.Value)
        ' Registry text is converted to Date with the current culture, so it must be in the format
        ' Button1 wrote; a missing value keeps the picker's own date.
        DateTimePicker1.Value = calendarreminder
        Dim numHour As String
        numHour = My.Computer.Registry.GetValue("HKEY_CURRENT_USER\Software\AlveNor", "NotificationTimeHour", Nothing)
        ' Assigning the registry text converts it to Decimal. A NumericUpDown rejects a value
        ' outside its Minimum and Maximum with an ArgumentOutOfRangeException.
        NumericUpDown2.Value = numHour
        Dim numMins As String
        numMins = My.Computer.Registry.GetValue("HKEY_CURRENT_USER\Software\AlveNor", "NotificationTimeMinutes", Nothing)
        NumericUpDown3.Value = numMins
        Dim numSecs As String
        numSecs = My.Computer.Registry.GetValue("HKEY_CURRENT_USER\Software\AlveNor", "NotificationTimeSeconds", Nothing)
        NumericUpDown4.Value = numSecs
        Dim reminderNotif As String
        reminderNotif = My.Computer.Registry.GetValue("HKEY_CURRENT_USER\Software\AlveNor", "NotificationMessage", Nothing)
        RichTextBox1.Text = reminderNotif
        Dim reminderTime As String
        ' The default is the control's current value, so a missing entry leaves the designer's
        ' display time in place.
        reminderTime = My.Computer.Registry.GetValue("HKEY_CURRENT_USER\Software\AlveNor", "NotificationPopTime", NumericUpDown1.Value)
        NumericUpDown1.Value = reminderTime

        ' The check matches only the exact second of Load. For example, a reminder set for
        ' 14:30:05 today fires here only if Load runs during that second; otherwise Timer1 has to
        ' catch it.
        If DateTimePicker1.Value.Date = Today And NumericUpDown2.Value = Hour(Now) And NumericUpDown3.Value = Minute(Now) And NumericUpDown4.Value = Second(Now) Then
            NotifyIcon1.Visible = True
            NotifyIcon1.BalloonTipText = RichTextBox1.Text
            NotifyIcon1.BalloonTipTitle = TextBox1.Text
            ' ShowBalloonTip takes its timeout in milliseconds, and the Decimal value is converted
            ' to Integer for it.
            NotifyIcon1.ShowBalloonTip(NumericUpDown1.Value)

        End If
        ' The timer is started whether or not a reminder was restored, so a reminder saved later
        ' is watched without a restart.
        Timer1.Start()
    End Sub

  
    ''' <summary>
    ''' When the close is cancelled, the balloon tells the user the program has moved to the
    ''' background. When FormRestart is set, the close proceeds and the flag returns to False.
    ''' </summary>
    Private Sub ApplicationNL_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        If Not FormRestart Then
            e.Cancel = True
            Me.Hide()
            NotifyIcon1.BalloonTipTitle = "AlveNor"
            NotifyIcon1.BalloonTipText = "Programma afgesloten naar achtergrond."
            NotifyIcon1.ShowBalloonTip(5000)
        Else : FormRestart = False
        End If
    End Sub
    ''' <summary>
    ''' Shows the current, unsaved field values at once, so the user can preview a reminder without
    ''' waiting for its time.
    ''' </summary>
    Private Sub Button2_Click(sender As System.Object, e As System.EventArgs) Handles Button2.Click
        NotifyIcon1.BalloonTipText = RichTextBox1.Text
        NotifyIcon1.BalloonTipTitle = TextBox1.Text
        NotifyIcon1.Visible = True
        NotifyIcon1.ShowBalloonTip(NumericUpDown1.Value)

    End Sub

    Private Sub HideToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles HideToolStripMenuItem.Click
        ' Only the tray icon is hidden. Button1, Button2 or a firing reminder makes it visible
        ' again.
        NotifyIcon1.Visible = False
    End Sub

    Private Sub AboutToolStripMenuItem1_Click(sender As System.Object, e As System.EventArgs) Handles AboutToolStripMenuItem1.Click
        AboutNL.Show()
    End Sub

    Private Sub Button1_Click(sender As System.Object, e As System.EventArgs) Handles Button1.Click
        ' SetValue writes the Decimal and Date values as text. The Date uses the current culture's
        ' format, which Load must be able to convert back.
        My.Computer.Registry.CurrentUser.CreateSubKey("Software\AlveNor")
        My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\AlveNor", "NotificationTitle", TextBox1.Text)
        My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\AlveNor", "NotificationDate", DateTimePicker1.Value)
        My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\AlveNor", "NotificationTimeHour", NumericUpDown2.Value)
        My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\AlveNor", "NotificationTimeMinutes", NumericUpDown3.Value)
        My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\AlveNor", "NotificationTimeSeconds", NumericUpDown4.Value)
        My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\AlveNor", "NotificationMessage", RichTextBox1.Text)
        My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\AlveNor", "NotificationPopTime", NumericUpDown1.Value)
        ' Restarting the timer is needed because Tick stops it after a reminder fires. Starting a
        ' timer that is already running has no further effect.
        Timer1.Start()
        NotifyIcon1.Visible = True
        ' The confirmation joins the numbers without padding, so 9:05:03 appears as "9:5:3". It
        ' also shows the picker's full value, time included, although only its date is used.
        MsgBox("Uw evenement: " & TextBox1.Text & vbNewLine & "Gepland op: " & DateTimePicker1.Value & " om " & NumericUpDown2.Value & ":" & NumericUpDown3.Value & ":" & NumericUpDown4.Value, MsgBoxStyle.OkOnly)
    End Sub


    Private Sub Button3_Click(sender As System.Object, e As System.EventArgs) Handles Button3.Click
        ' Copies the current clock time into the three fields; the picker is left unchanged.
        NumericUpDown2.Value = Hour(Now)
        NumericUpDown3.Value = Minute(Now)
        NumericUpDown4.Value = Second(Now)
    End Sub

    Private Sub Button4_Click(sender As System.Object, e As System.EventArgs) Handles Button4.Click
        ' Today carries a midnight time, which does not matter because only the date part is
        ' compared.
        DateTimePicker1.Value = Today
    End Sub

    Private Sub Timer1_Tick(sender As System.Object, e As System.EventArgs) Handles Timer1.Tick
        ' Tick acts only when Interval is exactly 500, so any other interval makes it do nothing.
        ' At 500 ms each clock second is sampled about twice, which is enough for the exact-second
        ' match below.
        If Timer1.Interval = 500 Then
            ' Only the picker's date is compared with Today; the time comes from the three fields.
            If DateTimePicker1.Value.Date = Today And NumericUpDown2.Value = Hour(Now) And NumericUpDown3.Value = Minute(Now) And NumericUpDown4.Value = Second(Now) Then
                NotifyIcon1.Visible = True
                NotifyIcon1.BalloonTipText = RichTextBox1.Text
                NotifyIcon1.BalloonTipTitle = TextBox1.Text
                NotifyIcon1.ShowBalloonTip(NumericUpDown1.Value)
                ' Stopping after a match keeps the balloon from showing twice within the matching
                ' second, or again on the following ticks.
                Timer1.Stop()
            Else
                Timer1.Start()
            End If
        End If

    End Sub

    Private Sub Button5_Click(sender As System.Object, e As System.EventArgs) Handles Button5.Click
        ' AddDays keeps the current time of day in the picker, which is harmless because only the
        ' date is compared.
        DateTimePicker1.Value = Now.AddDays(14)
    End Sub

    Private Sub Label13_Click(sender As System.Object, e As System.EventArgs) Handles Label13.Click
        ' Each help label shows a fixed explanation of its field in a message box. Nothing in
        ' these handlers changes any state.
        MsgBox("Op deze datum is het evenement." & vbNewLine & "Indien de geselecteerde dag vandaag is, en de tijd nu is dan zal het notificatie scherm aan u melden dat uw evenement gaat beginnen." & vbNewLine & "Met de knoppen om 14 dagen en 30 dagen toe te voegen, zal de datum ingesteld worden op vandaag + 14 of 30 dagen.", MsgBoxStyle.Information, "AlveNor")
    End Sub

    Private Sub Label14_Click(sender As System.Object, e As System.EventArgs) Handles Label14.Click
        MsgBox("Dit is uw evenement naam. Deze naam zal weergegeven worden als titel in dikgedrukte letters in het notificatie scherm.", MsgBoxStyle.Information, "AlveNor")
    End Sub

    Private Sub Label15_Click(sender As System.Object, e As System.EventArgs) Handles Label15.Click
        MsgBox("Dit is het tijdstip wanneer het evenement is." & vbNewLine & "Indien de geselecteerde dag vandaag is, en de tijd nu is dan zal het notificatie scherm aan u melden dat uw evenement gaat beginnen." & vbNewLine & "Het eerste invoerveld is voor het uur (24u), het tweede invoerveld is voor de minuten van het evenement (0-59 min) en het laatste invoerveld is voor de seconden (0-59 seconden).", MsgBoxStyle.Information, "AlveNor")
    End Sub

    Private Sub Label12_Click(sender As System.Object, e As System.EventArgs) Handles Label12.Click
        MsgBox("Dit is het bericht dat u zult zien als waarschuwing in het notificatie bericht.", MsgBoxStyle.Information, "AlveNor")
    End Sub

    Private Sub Label11_Click(sender As System.Object, e As System.EventArgs) Handles Label11.Click
        MsgBox("Dit is de tijd in milliseconden waarin het notificatie bericht zal worden weergegeven. Nadat het aantal milliseconden voorbij is, zal het bericht verdwijnen." & vbNewLine & "Het minimum aantal milliseconden is 5.000 (5 seconden).", MsgBoxStyle.Information, "AlveNor")
    End Sub

    Private Sub Label16_Click(sender As System.Object, e As System.EventArgs) Handles Label16.Click
        MsgBox("De test knop laat u de titel en het bericht zien dat zal worden weergegeven in het door u gekozen aantal milliseconden." & vbNewLine & "Het minimum aantal milliseconden is 5.000 (5 seconden).", MsgBoxStyle.Information, "AlveNor")
    End Sub

    Private Sub Button6_Click(sender As System.Object, e As System.EventArgs) Handles Button6.Click
        ' Works like Button5, but 30 days ahead.
        DateTimePicker1.Value = Now.AddDays(30)
    End Sub

    Private Sub CheckForUpdatesToolStripMenuItem1_Click(sender As System.Object, e As System.EventArgs) Handles CheckForUpdatesToolStripMenuItem1.Click
        Dim currentversion As String
        Dim updatecheck As String
        Dim updateinfo As String
        ' An unreachable update server ends the check without a message.
        Try
        ' Create a request for the URL.		
        Dim request As HttpWebRequest = WebRequest.Create(My.Settings.UpdateServer & "versioninf.txt")
        ' Get the response.
        Dim response As HttpWebResponse = request.GetResponse()
        ' Get the stream containing content returned by the server.
        Dim dataStream As Stream = response.GetResponseStream()
        ' Open the stream using a StreamReader for easy access.
        Dim sr As StreamReader = New StreamReader(dataStream)
        '# update informatie
        ' Create a request for the URL.		
        Dim request2 As HttpWebRequest = WebRequest.Create(My.Settings.UpdateServer & "updatelink.txt")
        ' Get the response.
        Dim response2 As HttpWebResponse = request2.GetResponse()
        ' Get the stream containing content returned by the server.
        Dim dataStream2 As Stream = response2.GetResponseStream()
        ' Open the stream using a StreamReader for easy access.
        Dim sr2 As StreamReader = New StreamReader(dataStream2)

        ' Read the content.
        updatecheck = sr.ReadToEnd()
        currentversion = Me.ProductVersion
        updateinfo = sr2.ReadToEnd()
        response.Close()
        response2.Close()
        ' The same substring test as in Load decides between the "up to date" message and the
        ' download.
        If updatecheck.Contains(currentversion) Then
            MsgBox("U heeft de nieuwste versie!")
        Else : MsgBox("Er is een update beschikbaar. Wij zullen deze voor u downloaden." & vbNewLine & "Uw internet browser wordt geopend en het bestand wordt gedownload. Daarna kunt u zelf de update installeren.")
            Dim updateuri As Uri = Nothing
            ' Only an absolute http or https address is handed to Process.Start, which opens it
            ' with the default handler, normally the browser. Any other content in the file opens
            ' nothing, even after the message has announced a download.
            If Uri.TryCreate(updateinfo, UriKind.Absolute, updateuri) AndAlso (updateuri.Scheme = Uri.UriSchemeHttp OrElse updateuri.Scheme = Uri.UriSchemeHttps) Then
                Process.Start(updateinfo)
            End If

        End If
        Catch ex As WebException
        End Try
    End Sub

    Private Sub NumericUpDown5_ValueChanged(sender As System.Object, e As System.EventArgs) Handles NumericUpDown5.ValueChanged
        ' For example, 7 becomes "7 dagen".
        Button7.Text = NumericUpDown5.Value & " dagen"
        ' Only a value of exactly one gets the singular label.
        If NumericUpDown5.Value = 1 Then
            Button7.Text = "1 dag"
        End If
    End Sub

    Private Sub Button7_Click(sender As System.Object, e As System.EventArgs) Handles Button7.Click
        ' Adds the number of days chosen in NumericUpDown5, which Button7's label reflects.
        DateTimePicker1.Value = Now.AddDays(NumericUpDown5.Value)
    End Sub

    Private Sub OpenToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles OpenToolStripMenuItem.Click
        ' Show redisplays a form hidden by FormClosing or by the "-tray" argument; it is the tray
        ' menu's way back to the window.
        Me.MaximizeBox = True
        Me.Show()
    End Sub

    Private Sub ExitToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles ExitToolStripMenuItem.Click
        ' Every process named AlveNor is asked about in turn, this one included, and Kill ends it
        ' without running FormClosing.
        Dim processitems As Process() = Process.GetProcessesByName("AlveNor")
        ' The name is matched without the ".exe" extension. Answering No for one process leaves it
        ' running and moves on to the next one.
        For Each proc In processitems
            Dim yesno As MsgBoxResult
            yesno = MsgBox("Weet u zeker dat u AlveNor wilt sluiten?" & vbNewLine & vbNewLine & "Wij kunnen u niet helpen herinneren als AlveNor is afgesloten.", MsgBoxStyle.YesNo, "AlveNor")
            If yesno = vbYes Then
                proc.Kill()
            End If

        Next
    End Sub

    Private Sub NotifyIcon1_MouseDoubleClick(sender As System.Object, e As System.Windows.Forms.MouseEventArgs) Handles NotifyIcon1.MouseDoubleClick
        ' Does the same as the tray menu's Open item.
        Me.MaximizeBox = True
        Me.Show()
    End Sub

    Private Sub NotifyIcon2_MouseDoubleClick(sender As System.Object, e As System.Windows.Forms.MouseEventArgs) Handles NotifyIcon2.MouseDoubleClick
        ' The file is expected to hold a single download link as its whole content.
        ' An unreachable update server opens nothing.
        Try
        ' The same fetch and address check as in CheckForUpdatesToolStripMenuItem1_Click, without
        ' the version comparison or any message.
        Dim request2 As HttpWebRequest = WebRequest.Create(My.Settings.UpdateServer & "updatelink.txt")
        ' Get the response.
        Dim response2 As HttpWebResponse = request2.GetResponse()
        ' Get the stream containing content returned by the server.
        Dim dataStream2 As Stream = response2.GetResponseStream()
        ' Open the stream using a StreamReader for easy access.
        Dim sr2 As StreamReader = New StreamReader(dataStream2)
        Dim updateinfo As String
        updateinfo = sr2.ReadToEnd()
        response2.Close()
        Dim updateuri As Uri = Nothing
        If Uri.TryCreate(updateinfo, UriKind.Absolute, updateuri) AndAlso (updateuri.Scheme = Uri.UriSchemeHttp OrElse updateuri.Scheme = Uri.UriSchemeHttps) Then
            Process.Start(updateinfo)
        End If
        Catch ex As WebException
        End Try
    End Sub
    Private Sub InstellingenToolStripMenuItem1_Click(sender As System.Object, e As System.EventArgs) Handles InstellingenToolStripMenuItem1.Click
        SettingsNL.Show()
    End Sub

    Private Sub UpdateNuToolStripMenuItem1_Click(sender As System.Object, e As System.EventArgs) Handles UpdateNuToolStripMenuItem1.Click
        ' An unreachable update server opens nothing.
        Try
        ' Same fetch and http/https check as the NotifyIcon2 handler. It is reached after Load has
        ' found a newer version and made this menu item visible.
        Dim request2 As HttpWebRequest = WebRequest.Create(My.Settings.UpdateServer & "updatelink.txt")
        ' Get the response.
        Dim response2 As HttpWebResponse = request2.GetResponse()
        ' Get the stream containing content returned by the server.
        Dim dataStream2 As Stream = response2.GetResponseStream()
        ' Open the stream using a StreamReader for easy access.
        Dim sr2 As StreamReader = New StreamReader(dataStream2)
        Dim updateinfo As String
        updateinfo = sr2.ReadToEnd()
        response2.Close()
        Dim updateuri As Uri = Nothing
        If Uri.TryCreate(updateinfo, UriKind.Absolute, updateuri) AndAlso (updateuri.Scheme = Uri.UriSchemeHttp OrElse updateuri.Scheme = Uri.UriSchemeHttps) Then
            Process.Start(updateinfo)
        End If
        Catch ex As WebException
        End Try
    End Sub
End Class
