''' <summary>
''' Splash form that fades in, checks a license recorded in the registry and then opens either
''' first-time setup or the main window for the saved language. The load handler reads the AlveNor
''' registry values, may validate them against the license server, and makes sure a FirstSetup
''' marker exists. SplashScreenTimer raises the opacity until the form is fully shown and then
''' starts Nextform. Nextform_Tick reads FirstSetup and lang to choose the next form, then closes
''' the splash.
''' </summary>
Public Class Loader
    Private Sub Loader_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        'Startup Settings
        Me.Opacity = 0%
        Me.SplashScreenTimer.Start()

        'Registry values
        Dim str As String
        Dim lcv2 As String
        Dim ld2 As String
        Dim ld2c As String
        Dim ld2ch As String
        Dim BEna As String
        Dim lcv As String
        ' GetValue returns Nothing when the key or value is absent, so any of these strings may be
        ' Nothing.
        lcv = My.Computer.Registry.GetValue("HKEY_CURRENT_USER\Software\AlveNor", "lcv", Nothing)
        ld2 = My.Computer.Registry.GetValue("HKEY_CURRENT_USER\Software\AlveNor", "ld", Nothing)
        ld2c = My.Computer.Registry.GetValue("HKEY_CURRENT_USER\Software\AlveNor\WCheck", "ld", Nothing)
        ld2ch = My.Computer.Registry.GetValue("HKEY_CURRENT_USER\Software\Microsoft\WR-ch", "ld", Nothing)
        BEna = My.Computer.Registry.GetValue("HKEY_CURRENT_USER\Software\AlveNor", "lu", Nothing)
        lcv2 = My.Computer.Registry.GetValue("HKEY_CURRENT_USER\Software\AlveNor", "lc", Nothing)

        ' Only when "lcv" exists is Contains called on it; a missing value skips the whole license
        ' check.
        If My.Computer.Registry.GetValue("HKEY_CURRENT_USER\Software\AlveNor", "lcv", Nothing) Is Nothing Then
        Else
            If lcv.Contains("1") = True Then
                ' The check only runs when one of the three stored "ld" values matches today's
                ' date, using VB's implicit conversion between the string and Today.
                If ld2 = Today Or ld2c = Today Or ld2ch = Today Then
                    If My.Computer.Network.IsAvailable Then
                    Else
                        ' When offline, every running process named AlveNor is killed, each after
                        ' its own message box is dismissed with OK.
                        Dim myprocess() As Process = Process.GetProcessesByName("AlveNor")
                        For Each myprorcess As Process In myprocess
                            Dim r As MsgBoxResult = MsgBox("Not connected to the internet, again." & vbCrLf & vbCrLf & "Niet verbonden met internet, alweer.", 0 & 16, "AlveNor")
                            If r = MsgBoxResult.Ok Then
                                myprorcess.Kill()
                            End If

                        Next
                    End If
                    Dim data As String
                    Dim wc As New System.Net.WebClient
                    ' The request sends the stored "lc" and "lu" values as query parameters to the
                    ' LicenseServer setting's phcheck.php.
                    data = wc.DownloadString(My.Settings.LicenseServer & "phcheck.php?BPCode=" & lcv2 & "&BEName=" & BEna)
                    ' The response is accepted only when it contains both the product name and the
                    ' stored "lu" value.
                    If data.Contains("AlveNor") And data.Contains(BEna) Then
                        ' CreateSubKey makes sure each key exists before SetValue marks validation
                        ' as complete under three separate keys.
                        My.Computer.Registry.CurrentUser.CreateSubKey("Software\AlveNor")
                        My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\AlveNor", "validation", "complete")
                        My.Computer.Registry.CurrentUser.CreateSubKey("Software\WCheck")
                        My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\WCheck", "validation", "complete")
                        My.Computer.Registry.CurrentUser.CreateSubKey("Software\Microsoft\WR-ch")
                        My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\Microsoft\WR-ch", "validation", "complete")
                    Else
                        'No window may open while the messages are up
                        Me.SplashScreenTimer.Stop()
                        Me.Nextform.Stop()
                        MsgBox("License validation failed. Please contact us via Item Support at www.reminder-support.example" & vbNewLine & "Licentie validatie mislukt. Neem a.u.b contact met ons op via Item Support op www.reminder-support.example", MsgBoxStyle.Critical, "AlveNor")
                        ' Only the result of this second message decides whether the splash
                        ' closes.
                        Dim l As MsgBoxResult = MsgBox("License validation failed. Please contact us via Item Support at www.reminder-support.example" & vbNewLine & "Licentie validatie mislukt. Neem a.u.b contact met ons op via Item Support op www.reminder-support.example", MsgBoxStyle.Critical, "AlveNor")
                        If l = MsgBoxResult.Ok Then
                            Me.Close()
                        End If
                    End If
                Else
                    IsArray(Nothing)
                End If
            End If
        End If
        'registry free
        str = My.Computer.Registry.GetValue("HKEY_CURRENT_USER\Software\AlveNor", "FirstSetup", Nothing)
        ' A missing marker means first run; "notfinished" makes Nextform_Tick open Setup instead
        ' of a main window.
        If str Is Nothing Then
            My.Computer.Registry.CurrentUser.CreateSubKey("Software\AlveNor")
            My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\AlveNor", "FirstSetup", "notfinished")
        End If
    End Sub

    Private Sub SplashScreenTimer_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SplashScreenTimer.Tick
        ' b is local, so it is False again on every tick and the fade-in step always runs; from 0,
        ' twenty ticks of 0.05 reach 1.0, after which every tick sets the interval to 5000 and
        ' starts Nextform again.
        Dim b As Boolean = False

        If b = False Then   'Fading in
            Me.Opacity = Me.Opacity + 0.05

            If Me.Opacity >= 1.0 Then
                b = True
                SplashScreenTimer.Interval = 5000
            End If
        End If

        If b = True Then   'Waiting some seconds
            Me.Opacity = Me.Opacity - 0
            Me.Nextform.Start()
        End If
    End Sub

    Private Sub Label2_Click(sender As Object, e As EventArgs) Handles Label2.Click
        Me.Close()
    End Sub

    Private Sub Nextform_Tick(sender As Object, e As EventArgs) Handles Nextform.Tick
        Dim Firstrun As String
        Dim LangSel As String
        ' Both values are read again on each tick, so registry changes made while the splash is
        ' shown are picked up.
        Firstrun = My.Computer.Registry.GetValue("HKEY_CURRENT_USER\Software\AlveNor", "FirstSetup", Nothing)
        LangSel = My.Computer.Registry.GetValue("HKEY_CURRENT_USER\Software\AlveNor", "lang", Nothing)
        ' Routing only happens when Nextform's interval is 5000; if FirstSetup is neither
        ' "notfinished" nor "finished", or lang is neither "nl" nor "en", the splash stays open
        ' and the tick repeats.
        If Nextform.Interval = 5000 Then
            If Firstrun = "notfinished" Then
                Setup.Show()
                Me.Close()
            End If
        End If
        If Nextform.Interval = 5000 Then
            If Firstrun = "finished" Then
                If LangSel = "nl" Then
                    ApplicationNL.Show()
                    Me.Close()
                End If
                If LangSel = "en" Then
                    Application.Show()
                    Me.Close()
                End If
            End If
        End If
    End Sub
End Class
