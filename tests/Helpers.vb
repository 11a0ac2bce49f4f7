Imports System.Net
Imports System.Reflection
Imports System.Threading

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' What the tests share: a fresh registry, one local update and licence server, a message
''' pump, and answers for the program's message boxes.
''' </summary>
Module Helpers
    Friend Const Key As String = "HKEY_CURRENT_USER\Software\AlveNor"
    Friend Versions As String
    Friend Link As String
    Friend Asked As New List(Of String)
    Private Listener As HttpListener

    ''' <summary>Empties the program's registry keys, closes every form and points both servers here.</summary>
    Sub Fresh(Optional ByVal licensed As Boolean = True)
        For Each f As Form In System.Windows.Forms.Application.OpenForms.Cast(Of Form).ToList()
            f.Dispose()
        Next
        For Each place In {"Software\AlveNor", "Software\WCheck", "Software\Microsoft\WR-ch"}
            My.Computer.Registry.CurrentUser.DeleteSubKeyTree(place, False)
            If licensed Then My.Computer.Registry.SetValue("HKEY_CURRENT_USER\" & place, "validation", "complete")
        Next
        If Listener Is Nothing Then
            Dim probe As New Sockets.TcpListener(IPAddress.Loopback, 0)
            probe.Start()
            Dim port As Integer = CType(probe.LocalEndpoint, IPEndPoint).Port
            probe.Stop()
            Listener = New HttpListener()
            Listener.Prefixes.Add("http://127.0.0.1:" & port & "/")
            Listener.Start()
            Dim worker As New Thread(AddressOf Serve) With {.IsBackground = True}
            worker.Start()
            AlveNor.My.Settings("UpdateServer") = "http://127.0.0.1:" & port & "/"
            AlveNor.My.Settings("LicenseServer") = "http://127.0.0.1:" & port & "/"
        End If
        Versions = "1.0.0.0"
        Link = "https://updates.example/AlveNor-setup.exe"
        Asked.Clear()
    End Sub

    Private Sub Serve()
        Do
            Dim context As HttpListenerContext = Listener.GetContext()
            Dim name As String = context.Request.Url.AbsolutePath.TrimStart("/"c)
            SyncLock Asked
                Asked.Add(context.Request.Url.PathAndQuery)
            End SyncLock
            Dim body As String = "refused"
            If name = "versioninf.txt" Then body = Versions
            If name = "updatelink.txt" Then body = Link
            Dim bytes() As Byte = Text.Encoding.UTF8.GetBytes(body)
            context.Response.OutputStream.Write(bytes, 0, bytes.Length)
            context.Response.Close()
        Loop
    End Sub

    ''' <summary>Runs the action with the update server pointed at a closed port on this machine.</summary>
    Sub WithoutUpdateServer(ByVal action As Action)
        Dim server As String = AlveNor.My.Settings("UpdateServer")
        AlveNor.My.Settings("UpdateServer") = "http://127.0.0.1:1/"
        Try
            action()
        Finally
            AlveNor.My.Settings("UpdateServer") = server
        End Try
    End Sub

    ''' <summary>Keeps the message loop running for the given time, or until done says so.</summary>
    Sub Pump(ByVal milliseconds As Integer, Optional ByVal done As Func(Of Boolean) = Nothing)
        Dim stopAt As Date = Now.AddMilliseconds(milliseconds)
        Do While Now < stopAt AndAlso (done Is Nothing OrElse Not done())
            System.Windows.Forms.Application.DoEvents()
            Thread.Sleep(20)
        Loop
    End Sub

    ''' <summary>Runs the action, answering OK to each message box it shows after wait milliseconds; returns their texts.</summary>
    Function Answer(ByVal action As Action, Optional ByVal wait As Integer = 100) As List(Of String)
        Dim texts As New List(Of String)
        Using closer As New System.Windows.Forms.Timer With {.Interval = wait}
            AddHandler closer.Tick,
                Sub()
                    For Each f As Form In System.Windows.Forms.Application.OpenForms.Cast(Of Form).ToList()
                        If f.GetType().Name = "MessageBoxForm" AndAlso f.Visible Then
                            texts.Add(f.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(f))
                            f.DialogResult = DialogResult.OK
                        End If
                    Next
                End Sub
            closer.Start()
            action()
        End Using
        Return texts
    End Function

    ''' <summary>A Friend member of a form, by name, such as a control or component.</summary>
    Function Part(ByVal form As Object, ByVal name As String) As Object
        Return form.GetType().GetProperty(name, BindingFlags.NonPublic Or BindingFlags.Public Or BindingFlags.Instance).GetValue(form)
    End Function

    ''' <summary>Clicks a control that has no PerformClick, such as a label.</summary>
    Sub Click(ByVal control As Control)
        GetType(Control).GetMethod("OnClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(control, {EventArgs.Empty})
    End Sub

    Function Stored(ByVal name As String) As Object
        Return My.Computer.Registry.GetValue(Key, name, Nothing)
    End Function

    Function OpenForm(ByVal type As Type) As Form
        Return System.Windows.Forms.Application.OpenForms.Cast(Of Form).FirstOrDefault(Function(f) f.GetType() Is type AndAlso Not f.IsDisposed)
    End Function

    ''' <summary>Opens the main window for lang as a first start does: through Setup and Langswitch.</summary>
    Function Open(ByVal lang As String) As Form
        Dim setup As New AlveNor.Setup
        setup.RadioButton2.Checked = (lang = "en")
        setup.Show()
        setup.Button1.PerformClick()
        Return MainWindow(lang)
    End Function

    Function MainWindow(ByVal lang As String) As Form
        Return OpenForm(If(lang = "nl", GetType(AlveNor.ApplicationNL), GetType(AlveNor.Application)))
    End Function
End Module
