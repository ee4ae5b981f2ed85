Imports System.IO
Imports System.Net.Http
Imports System.Threading

''' <summary>
''' Starts the site with the README's command, waits until the page answers, and ends that process tree at the end.
''' </summary>
Public Class SiteFixture
    Implements IDisposable

    ''' <summary>
    ''' This starts at the test output directory; the constructor moves it up to the folder that
    ''' holds serve.sh.
    ''' </summary>
    Public ReadOnly Root As String = AppContext.BaseDirectory
    Public ReadOnly Client As New HttpClient(New HttpClientHandler With {.AllowAutoRedirect = False}) With {.BaseAddress = New Uri("http://127.0.0.1:8080/")}
    Private ReadOnly _server As Process

    Public Sub New()
        Do Until File.Exists(Path.Combine(Root, "serve.sh"))
            Root = Path.GetDirectoryName(Root.TrimEnd(Path.DirectorySeparatorChar))
        Loop
        ' Polling GET faq.aspx every second; refused connections surface as AggregateException
        ' from Result and are ignored, while non-success codes also keep waiting.
        _server = Process.Start(New ProcessStartInfo("bash", "serve.sh") With {.WorkingDirectory = Root})
        Dim deadline As DateTime = DateTime.Now.AddMinutes(3)
        Do
            Try
                If Client.GetAsync("faq.aspx").Result.IsSuccessStatusCode Then Return
            Catch ex As AggregateException
            End Try
            If DateTime.Now > deadline Then
                ' The constructor throws here, so no fixture exists to be disposed later; the
                ' server is killed first.
                Dispose()
                Throw New TimeoutException("serve.sh did not serve /faq.aspx within 3 minutes")
            End If
            Thread.Sleep(1000)
        Loop
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        ' Passing True ends the whole process tree, including any children serve.sh started.
        _server.Kill(True)
        _server.WaitForExit()
    End Sub
End Class
