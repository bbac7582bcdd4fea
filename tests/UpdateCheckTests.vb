Imports System.ComponentModel
Imports System.Net
Imports System.Net.Sockets
Imports System.Reflection

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

Public Class UpdateCheckTests
    Private published As String
    Private ReadOnly requested As New List(Of String)
    Private ReadOnly messages As New List(Of String)
    Private ReadOnly thrown As New List(Of Exception)

    ' Shows Form1 as the program does, with an update server on 127.0.0.1 that publishes the given
    ' version; each message box is read and closed as it opens.
    Private Sub ShowWithPublished(version As String)
        published = version
        requested.Clear() : messages.Clear() : thrown.Clear()
        Dim probe As New TcpListener(IPAddress.Loopback, 0)
        probe.Start()
        Dim address = "http://127.0.0.1:" & CType(probe.LocalEndpoint, IPEndPoint).Port & "/"
        probe.Stop()
        Dim server As New HttpListener()
        server.Prefixes.Add(address)
        server.Start()
        server.BeginGetContext(AddressOf Answer, server)
        Environment.SetEnvironmentVariable("VA_UPDATE_SERVER", address)
        Dim timer As New Timer() With {.Interval = 100}
        AddHandler timer.Tick,
            Sub()
                For Each box In Application.OpenForms.Cast(Of Form).Where(Function(f) f.GetType().Name = "MessageBoxForm").ToList()
                    messages.Add(box.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(box))
                    box.Close()
                Next
            End Sub
        Dim failed As Threading.ThreadExceptionEventHandler = Sub(sender, e) thrown.Add(e.Exception)
        AddHandler Application.ThreadException, failed
        timer.Start()
        Using form As New Form1()
            form.Show()
        End Using
        timer.Stop()
        RemoveHandler Application.ThreadException, failed
        server.Close()
    End Sub

    Private Sub Answer(result As IAsyncResult)
        Dim server = CType(result.AsyncState, HttpListener)
        Dim context = server.EndGetContext(result)
        requested.Add(context.Request.RawUrl)
        If published Is Nothing Then context.Response.StatusCode = 404
        Dim body = Text.Encoding.ASCII.GetBytes(If(published, "Not found"))
        context.Response.OutputStream.Write(body, 0, body.Length)
        context.Response.Close()
        server.BeginGetContext(AddressOf Answer, server)
    End Sub

    <Fact>
    Public Sub LoadComparesThePublishedVersionWithTheRunningOne()
        ShowWithPublished("1.0.0.0")
        Assert.Equal({"/Update.txt?dl=1"}, requested)
        Assert.Equal({"HI JANE!.......SERVER UPDATE CHECK: Latest Version Running - ENJOY! :=D"}, messages)
        Assert.Empty(thrown)

        ' Another version: after the message, the download is opened with Process.Start, which
        ' Mono 6.8 refuses for any URL here; its exception is what can be seen of that.
        ShowWithPublished("2.0.0.0")
        Assert.Equal({"/Update.txt?dl=1"}, requested)
        Assert.StartsWith("UPDATE AVAILABLE JANE! Download Will Begin After You Close This Box.", messages.Single())
        Dim opening = Assert.IsType(Of Win32Exception)(thrown.Single())
        Assert.Matches("Process\.Start \(System\.String [^\n]*\n\s*at [^\n]*Form1\.CheckForUpdates", opening.StackTrace)

        ' The server answers with an error status: the window loads with no update message.
        ShowWithPublished(Nothing)
        Assert.Equal({"/Update.txt?dl=1"}, requested)
        Assert.Empty(messages)
        Assert.Empty(thrown)
    End Sub
End Class
