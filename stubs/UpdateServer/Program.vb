' Stand-in for the program's update server (remindboard.example), which can't be had here. It serves
' aktual/vergrb.txt, one line with the newest version, on this machine. Home reaches it when its
' requests go through this server as their HTTP proxy (http_proxy=http://127.0.0.1:PORT).
Imports System.Net
Imports System.Text

Public Class Program
    Private ReadOnly listener As New HttpListener
    Private ReadOnly version As String

    Public Sub New(ByVal port As Integer, ByVal version As String)
        Me.version = version
        listener.Prefixes.Add("http://*:" & port & "/")
        listener.Start()
        listener.BeginGetContext(AddressOf Answer, Nothing)
    End Sub

    Private Sub Answer(ByVal result As IAsyncResult)
        If Not listener.IsListening Then Return
        Dim context As HttpListenerContext = listener.EndGetContext(result)
        listener.BeginGetContext(AddressOf Answer, Nothing)
        Dim body As Byte() = Encoding.ASCII.GetBytes(version & vbCrLf)
        If context.Request.Url.AbsolutePath.EndsWith("/aktual/vergrb.txt") Then
            context.Response.OutputStream.Write(body, 0, body.Length)
        Else
            context.Response.StatusCode = 404
        End If
        context.Response.Close()
    End Sub

    Public Sub [Stop]()
        listener.Close()
    End Sub

    ''' <summary>UpdateServer PORT VERSION: serves until Enter is pressed.</summary>
    Public Shared Sub Main(ByVal args As String())
        Dim server As New Program(CInt(args(0)), args(1))
        Console.WriteLine("Serving version " & args(1) & " on port " & args(0) & "; Enter stops.")
        Console.ReadLine()
        server.Stop()
    End Sub
End Class
