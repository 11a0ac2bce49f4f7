Imports System.Reflection

Public Class StartTests

    <Fact>
    Sub FirstStartShowsTheSplashThenSetup()
        Fresh(licensed:=False)
        Dim app As Object = AlveNor.My.Application
        ' OnCreateMainForm and MainForm are not public, so reflection calls the method and reads
        ' the form the application would start with.
        app.GetType().GetMethod("OnCreateMainForm", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(app, Nothing)
        Dim splash As Form = app.GetType().GetProperty("MainForm", BindingFlags.NonPublic Or BindingFlags.Public Or BindingFlags.Instance).GetValue(app)
        Assert.IsType(Of AlveNor.Loader)(splash)
        ' With licensed False, showing the splash marks setup unfinished; it then disposes itself
        ' within 8000 ms and leaves Setup open.
        splash.Show()
        Assert.Equal("notfinished", Stored("FirstSetup"))
        Pump(8000, Function() splash.IsDisposed)
        Assert.True(splash.IsDisposed)
        Assert.NotNull(OpenForm(GetType(AlveNor.Setup)))
    End Sub

    <Fact>
    Sub RefusedLicenceRecheckShowsTheFailureAndEnds()
        Fresh(licensed:=False)
        My.Computer.Registry.SetValue(Key, "FirstSetup", "finished")
        My.Computer.Registry.SetValue(Key, "lang", "en")
        My.Computer.Registry.SetValue(Key, "lcv", "1")
        My.Computer.Registry.SetValue(Key, "lc", "ABC-123")
        My.Computer.Registry.SetValue(Key, "lu", "jan")
        ' ld is written as today's date under all three keys, so each place holds the same value.
        For Each place In {Key, Key & "\WCheck", "HKEY_CURRENT_USER\Software\Microsoft\WR-ch"}
            My.Computer.Registry.SetValue(place, "ld", Today.ToString())
        Next
        Dim splash As New AlveNor.Loader
        ' Each message is answered only after the splash's own wait has passed.
        Dim texts = Answer(Sub() splash.Show(), 7000)
        Assert.Equal(2, texts.Count)
        Assert.StartsWith("License validation failed", texts(1))
        ' The licence code and user name travel as query values in the recheck request.
        Assert.Contains("/phcheck.php?BPCode=ABC-123&BEName=jan", Asked)
        Pump(500, Function() splash.IsDisposed)
        Assert.True(splash.IsDisposed)
        ' A refused recheck opens neither window and stores no validation value.
        Assert.Null(MainWindow("en"))
        Assert.Null(OpenForm(GetType(AlveNor.Setup)))
        Assert.Null(Stored("validation"))
    End Sub

    <Theory, InlineData("nl", "Notificatie titel"), InlineData("en", "Notification title")>
    Sub SetupStoresTheLanguageAndOpensThatMainWindowWithTheStartingReminder(lang As String, title As String)
        Fresh()
        ' After setup runs through Open, both markers are stored and neither Setup nor Langswitch
        ' stays open.
        Dim window = Open(lang)
        Assert.NotNull(window)
        Assert.Equal(lang, Stored("lang"))
        Assert.Equal("finished", Stored("FirstSetup"))
        Assert.Equal(title, Part(window, "TextBox1").Text)
        Assert.Equal(Today, Part(window, "DateTimePicker1").Value)
        Assert.Null(OpenForm(GetType(AlveNor.Setup)))
        Assert.Null(OpenForm(GetType(AlveNor.Langswitch)))
    End Sub

    <Fact>
    Sub SetupKeepsAStoredReminder()
        Fresh()
        ' The Dutch run finishes setup first. The title stored afterwards survives an English
        ' setup, so setup does not overwrite an existing reminder.
        Open("nl").Dispose()
        My.Computer.Registry.SetValue(Key, "NotificationTitle", "Tandarts")
        Assert.Equal("Tandarts", Part(Open("en"), "TextBox1").Text)
    End Sub
End Class
