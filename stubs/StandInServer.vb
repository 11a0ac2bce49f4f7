' STAND-IN, not the real servers: a small local replacement for AlveNor's update server and
' licence server, so that the program can be tried here. It serves versioninf.txt (the list of
' current versions) and updatelink.txt (the download link) from the files of those names in the
' folder it is given, which a user edits, and answers every licence check (phcheck.php) with a
' refusal: it never confirms a licence.
' Usage: mono StandInServer.exe PORT [FOLDER]   (listens on http://127.0.0.1:PORT/)
Imports System.IO
Imports System.Net
Imports System.Text

Module StandInServer
    Sub Main(ByVal args() As String)
        Dim folder As String = If(args.Length > 1, args(1), ".")
        Dim listener As New HttpListener()
        listener.Prefixes.Add("http://127.0.0.1:" & args(0) & "/")
        listener.Start()
        Console.WriteLine("Stand-in update and licence server on http://127.0.0.1:" & args(0) & "/")
        Do
            Dim context As HttpListenerContext = listener.GetContext()
            Dim name As String = context.Request.Url.AbsolutePath.TrimStart("/"c)
            Dim body As String
            If name = "versioninf.txt" Or name = "updatelink.txt" Then
                body = File.ReadAllText(Path.Combine(folder, name))
            ElseIf name = "phcheck.php" Then
                body = "refused"
            Else
                context.Response.StatusCode = 404
                body = "not found"
            End If
            Dim bytes() As Byte = Encoding.UTF8.GetBytes(body)
            context.Response.OutputStream.Write(bytes, 0, bytes.Length)
            context.Response.Close()
        Loop
    End Sub
End Module
