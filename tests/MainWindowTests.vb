''' <summary>
''' Each job of the main window, run in ApplicationNL and in its English twin Application.
''' </summary>
Public Class MainWindowTests

    <Theory, InlineData("nl", "Heb je het programma geïnstalleerd zonder het te kopen?"), InlineData("en", "Did you install the program without buying it?")>
    Sub ValidationMissingFromOneKeyWarnsAndAsksForSetupAgain(lang As String, warning As String)
        Fresh()
        ' Only the WR-ch key has its validation value emptied; the other keys the test touches
        ' keep whatever Fresh left there.
        My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\Microsoft\WR-ch", "validation", "")
        Dim window As Form = Nothing
        ' Answer gathers the text of each message shown while the window opens. Two are expected,
        ' and the second one carries the warning.
        Dim texts = Answer(Sub() window = Open(lang))
        Assert.Equal(2, texts.Count)
        Assert.StartsWith(warning, texts(1))
        Assert.Equal("notfinished", Stored("FirstSetup"))
        ' The window is still visible just after the messages, so the test waits up to 1000 ms for
        ' it to hide before asserting.
        Pump(1000, Function() Not window.Visible)
        Assert.False(window.Visible)
    End Sub

    <Theory, InlineData("nl"), InlineData("en")>
    Sub GrayThemeSetsPlainBackgroundAndBlackText(lang As String)
        Fresh()
        ' graycolor is the stored background choice that gives a plain window. The window then
        ' drops its image, uses SystemColors.Control and turns the group box and help label text
        ' black.
        My.Computer.Registry.SetValue(Key, "background", "graycolor")
        Dim window = Open(lang)
        Assert.Null(window.BackgroundImage)
        Assert.Equal(SystemColors.Control, window.BackColor)
        Assert.Equal(Color.Black, Part(window, "GroupBox1").ForeColor)
        Assert.Equal(Color.Black, Part(window, "Label16").ForeColor)
    End Sub

    <Theory, InlineData("nl", "Nieuwe versie beschikbaar!"), InlineData("en", "New version available!")>
    Sub AnotherVersionOnTheServerOffersUpdateNowAtLoad(lang As String, title As String)
        Fresh()
        Versions = "0.9.0.0" & vbNewLine & "2.0.0.0"
        Dim window = Open(lang)
        Assert.True(Part(window, "NotifyIcon2").Visible)
        Assert.Equal(title, Part(window, "NotifyIcon2").BalloonTipTitle)
        Assert.False(Part(window, "CheckForUpdatesToolStripMenuItem1").Available)
        Assert.True(Part(window, "UpdateNuToolStripMenuItem1").Available)
        Asked.Clear()
        ' Record.Exception absorbs whatever opening the link throws. Only the request for
        ' /updatelink.txt is checked.
        Record.Exception(Sub() Part(window, "UpdateNuToolStripMenuItem1").PerformClick())
        Assert.Equal({"/updatelink.txt"}, Asked)
        ' An unreachable update server skips the check, and the stored reminder still loads.
        window.Dispose()
        ' The title is stored before reopening, so seeing it in TextBox1 proves loading carried on
        ' past the failed update check.
        My.Computer.Registry.SetValue(Key, "NotificationTitle", "Tandarts")
        WithoutUpdateServer(Sub() window = Open(lang))
        Assert.Equal("Tandarts", Part(window, "TextBox1").Text)
    End Sub

    <Theory, InlineData("nl", "U heeft de nieuwste versie!", "Er is een update beschikbaar."), InlineData("en", "You have the latest version!", "An update is available.")>
    Sub CheckForUpdatesTellsUpToDateOrUpdate(lang As String, upToDate As String, update As String)
        Fresh()
        Dim window = Open(lang)
        ' Before Versions is changed, the window offers no update at load.
        Assert.False(Part(window, "UpdateNuToolStripMenuItem1").Available)
        Dim check As ToolStripItem = Part(window, "CheckForUpdatesToolStripMenuItem1")
        ' Exactly one message, the up-to-date text, is expected for a click.
        Assert.Equal({upToDate}, Answer(Sub() check.PerformClick()))
        ' A link that is not an absolute web address is not opened.
        Versions = "2.0.0.0"
        Link = "setup.exe"
        ' Single also fails if a second message follows the update notice, for example one caused
        ' by the refused link.
        Assert.StartsWith(update, Answer(Sub() check.PerformClick()).Single())
        ' An unreachable update server ends the check without a message.
        WithoutUpdateServer(Sub() Assert.Empty(Answer(Sub() check.PerformClick())))
    End Sub

    ''' <summary>
    ''' Each row saves a reminder in one language and reads it back in the other. The confirmation
    ''' is in the saving window's language.
    ''' </summary>
    <Theory, InlineData("en", "nl", "Your event: Tandarts"), InlineData("nl", "en", "Uw evenement: Tandarts")>
    Sub ReminderSavedInOneWindowLoadsInTheOther(lang As String, other As String, confirmation As String)
        Fresh()
        ' Before any reminder is stored, the window keeps its own date and pop time and reads on
        ' to the message, which is empty.
        My.Computer.Registry.SetValue(Key, "lang", lang)
        ' Langswitch picks the main window from the stored lang, and MainWindow then returns the
        ' window it opened.
        AlveNor.My.MyProject.Forms.Langswitch.Show()
        Dim window = MainWindow(lang)
        Assert.Equal({New Date(2013, 11, 10), 5000D}, {Part(window, "DateTimePicker1").Value, Part(window, "NumericUpDown1").Value})
        Assert.Equal("", Part(window, "RichTextBox1").Text)
        window.Dispose()
        window = Open(lang)
        Part(window, "TextBox1").Text = "Tandarts"
        Part(window, "DateTimePicker1").Value = Today.AddDays(3)
        Part(window, "NumericUpDown2").Value = 9
        Part(window, "NumericUpDown3").Value = 30
        Part(window, "NumericUpDown4").Value = 15
        Part(window, "RichTextBox1").Text = "Om half tien"
        Part(window, "NumericUpDown1").Value = 8000
        ' Stopping Timer1 first lets the Enabled check below prove that saving restarts it.
        Part(window, "Timer1").Stop()
        ' The confirmation starts with the event title, which here is Tandarts.
        Assert.StartsWith(confirmation, Answer(Sub() Part(window, "Button1").PerformClick()).Single())
        Assert.True(Part(window, "Timer1").Enabled)
        window.Dispose()
        My.Computer.Registry.SetValue(Key, "lang", other)
        AlveNor.My.MyProject.Forms.Langswitch.Show()
        ' Reopening in the other language shows that the reminder comes from storage and not from
        ' the disposed form.
        window = MainWindow(other)
        Assert.Equal("Tandarts", Part(window, "TextBox1").Text)
        Assert.Equal(Today.AddDays(3), Part(window, "DateTimePicker1").Value)
        ' NumericUpDown.Value is Decimal, hence the D suffixes. The order is hour, minute, second,
        ' then the pop time.
        Assert.Equal({9D, 30D, 15D, 8000D}, {Part(window, "NumericUpDown2").Value, Part(window, "NumericUpDown3").Value, Part(window, "NumericUpDown4").Value, Part(window, "NumericUpDown1").Value})
        Assert.Equal("Om half tien", Part(window, "RichTextBox1").Text)
    End Sub

    <Theory, InlineData("nl"), InlineData("en")>
    Sub TestShowsTheBalloonWithTitleAndMessage(lang As String)
        Fresh()
        Dim window = Open(lang)
        Part(window, "TextBox1").Text = "Tandarts"
        Part(window, "RichTextBox1").Text = "Om half tien"
        ' Hiding the icon first shows that Button2 makes it visible again while it fills the
        ' balloon.
        Part(window, "NotifyIcon1").Visible = False
        Part(window, "Button2").PerformClick()
        Assert.True(Part(window, "NotifyIcon1").Visible)
        Assert.Equal("Tandarts", Part(window, "NotifyIcon1").BalloonTipTitle)
        Assert.Equal("Om half tien", Part(window, "NotifyIcon1").BalloonTipText)
    End Sub

    <Theory, InlineData("nl"), InlineData("en")>
    Sub ReminderSetWithADayButtonFiresOnThatDayOnce(lang As String)
        Fresh()
        Dim window = Open(lang)
        Dim picker As DateTimePicker = Part(window, "DateTimePicker1")
        ' Button5 moves the date 14 days ahead.
        Part(window, "Button5").PerformClick()
        Assert.Equal(Today.AddDays(14), picker.Value.Date)
        ' On that day the picker holds today with the time of day the button left in it.
        picker.Value = Now
        ' A due time two seconds ahead is still in the future when saved and falls well inside the
        ' 5000 ms wait below.
        Dim due As Date = Now.AddSeconds(2)
        Part(window, "NumericUpDown2").Value = due.Hour
        Part(window, "NumericUpDown3").Value = due.Minute
        Part(window, "NumericUpDown4").Value = due.Second
        Part(window, "RichTextBox1").Text = "Om half tien"
        Answer(Sub() Part(window, "Button1").PerformClick())
        Dim timer As Timer = Part(window, "Timer1")
        ' The timer switching itself off after firing is what makes the reminder fire once. The
        ' balloon text shows it fired rather than being cancelled.
        Pump(5000, Function() Not timer.Enabled)
        Assert.False(timer.Enabled)
        Assert.Equal("Om half tien", Part(window, "NotifyIcon1").BalloonTipText)
    End Sub

    <Theory, InlineData("nl", "1 dag", "3 dagen"), InlineData("en", "1 day", "3 days")>
    Sub QuickButtonsSetDateAndTime(lang As String, oneDay As String, threeDays As String)
        Fresh()
        Dim window = Open(lang)
        Dim picker As DateTimePicker = Part(window, "DateTimePicker1")
        ' Button6 adds 30 days. Button4 sets Value to exactly Today, so the time of day becomes
        ' 00:00. Button3 sets the hour field to the current hour.
        Part(window, "Button6").PerformClick()
        Assert.Equal(Today.AddDays(30), picker.Value.Date)
        Part(window, "Button4").PerformClick()
        Assert.Equal(Today, picker.Value)
        Part(window, "Button3").PerformClick()
        Assert.Equal(Now.Hour, CInt(Part(window, "NumericUpDown2").Value))
        ' NumericUpDown5 drives Button7's caption, singular for 1 and plural for 3, and a click
        ' adds that many days to today.
        Part(window, "NumericUpDown5").Value = 3
        Assert.Equal(threeDays, Part(window, "Button7").Text)
        Part(window, "Button7").PerformClick()
        Assert.Equal(Today.AddDays(3), picker.Value.Date)
        Part(window, "NumericUpDown5").Value = 1
        Assert.Equal(oneDay, Part(window, "Button7").Text)
    End Sub

    <Theory, InlineData("nl", "Op deze datum is het evenement."), InlineData("en", "Your event is on this date.")>
    Sub EachHelpLabelExplainsItsField(lang As String, dateHelp As String)
        Fresh()
        Dim window = Open(lang)
        Dim texts As New List(Of String)
        ' Label13 comes first, so texts(0) must be the date help. Six distinct texts means no two
        ' labels gave the same message.
        For Each label In {"Label13", "Label14", "Label15", "Label12", "Label11", "Label16"}
            texts.AddRange(Answer(Sub() Click(Part(window, label))))
        Next
        Assert.Equal(6, texts.Distinct().Count())
        Assert.StartsWith(dateHelp, texts(0))
    End Sub

    <Theory, InlineData("nl", "Programma afgesloten naar achtergrond."), InlineData("en", "Program closed to the background.")>
    Sub ClosingHidesToTheTrayWhereOpenAndHideWork(lang As String, balloon As String)
        Fresh()
        Dim window = Open(lang)
        ' Close becomes a hide: the form stays undisposed, and the tray balloon reports it.
        window.Close()
        Assert.False(window.IsDisposed)
        Assert.False(window.Visible)
        Assert.Equal(balloon, Part(window, "NotifyIcon1").BalloonTipText)
        Part(window, "OpenToolStripMenuItem").PerformClick()
        Assert.True(window.Visible)
        ' Hide removes the tray icon itself, not only the window.
        Part(window, "HideToolStripMenuItem").PerformClick()
        Assert.False(Part(window, "NotifyIcon1").Visible)
    End Sub

    <Theory, InlineData("nl", GetType(AlveNor.AboutNL), "Versie 1.0.0.0"), InlineData("en", GetType(AlveNor.About), "Version 1.0.0.0")>
    Sub AboutShowsNameAndVersion(lang As String, aboutType As Type, version As String)
        Fresh()
        ' The About form is found by type. In both languages its Button1 closes and disposes it.
        Part(Open(lang), "AboutToolStripMenuItem1").PerformClick()
        Dim about = OpenForm(aboutType)
        Assert.Equal("AlveNor", Part(about, "Label1").Text)
        Assert.Equal(version, Part(about, "Label2").Text)
        Part(about, "Button1").PerformClick()
        Assert.True(about.IsDisposed)
    End Sub

    <Theory, InlineData("nl", GetType(AlveNor.SettingsNL), "en"), InlineData("en", GetType(AlveNor.Settings), "nl")>
    Sub SettingsPreviewThenSaveReopensTheMainWindow(lang As String, settingsType As Type, other As String)
        Fresh()
        Dim window = Open(lang)
        Part(window, "InstellingenToolStripMenuItem1").PerformClick()
        Dim settings = OpenForm(settingsType)
        ' Index 2 is the deep sky blue choice. Button1 previews it on BackDialog before anything
        ' is saved.
        Part(settings, "ComboBox1").SelectedIndex = 2
        Part(settings, "Button1").PerformClick()
        Assert.Equal(Color.DeepSkyBlue, OpenForm(GetType(AlveNor.BackDialog)).BackColor)
        ' Saving disposes both the settings form and the old main window and opens a new window
        ' with the saved color.
        Part(settings, "Button2").PerformClick()
        Assert.True(window.IsDisposed)
        Assert.True(settings.IsDisposed)
        Assert.Equal(Color.DeepSkyBlue, MainWindow(lang).BackColor)
        Part(MainWindow(lang), "InstellingenToolStripMenuItem1").PerformClick()
        ' Per the If, index 1 picks English and 0 picks Dutch. After saving, the window in the
        ' other language opens and keeps the saved color.
        Part(OpenForm(settingsType), "ComboBox2").SelectedIndex = If(other = "en", 1, 0)
        Part(OpenForm(settingsType), "Button2").PerformClick()
        Assert.Equal(other, Stored("lang"))
        Assert.Equal(Color.DeepSkyBlue, MainWindow(other).BackColor)
    End Sub
End Class
