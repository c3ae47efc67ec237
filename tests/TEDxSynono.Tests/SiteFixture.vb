Imports System.Diagnostics
Imports System.IO
Imports System.Net.Http
Imports System.Threading

''' <summary>
''' Starts the site through serve.sh on a test port, as a visitor would reach it, and stops the
''' script with its servers at the end.
''' </summary>
Public Class SiteFixture
    Implements IDisposable

    ''' <summary>
    ''' The same port is passed to serve.sh through the PORT variable and used in the client's base
    ''' address, so the two always agree.
    ''' </summary>
    Private Const Port As Integer = 18080
    Private ReadOnly server As Process
    Public ReadOnly Client As New HttpClient With {.BaseAddress = New Uri("http://127.0.0.1:" & Port & "/")}

    Public Sub New()
        ' The search walks upward from the test output folder until a directory holding serve.sh
        ' is found.
        Dim root = New DirectoryInfo(AppContext.BaseDirectory)
        Do Until File.Exists(Path.Combine(root.FullName, "serve.sh"))
            root = root.Parent
        Loop
        Dim start As New ProcessStartInfo(Path.Combine(root.FullName, "serve.sh"))
        start.Environment("PORT") = Port.ToString()
        server = Process.Start(start)
        ' The root is polled up to 120 times, one second apart, and the first success status ends
        ' the wait. Because .Result is used, connection failures arrive wrapped in
        ' AggregateException and are ignored.
        For attempt = 1 To 120
            Try
                If Client.GetAsync("").Result.IsSuccessStatusCode Then Return
            Catch ex As AggregateException
            End Try
            ' If the script exits before the site answers, setup fails at once instead of waiting
            ' out the remaining attempts.
            Assert.False(server.HasExited, "serve.sh stopped")
            Thread.Sleep(1000)
        Next
        ' A constructor that throws leaves no instance for xUnit to dispose, so the script is
        ' stopped here before the error is raised.
        Dispose()
        Throw New InvalidOperationException("the site did not answer")
    End Sub

    Public Function Page(path As String) As String
        Dim response = Client.GetAsync(path).Result
        Assert.Equal(Net.HttpStatusCode.OK, response.StatusCode)
        Return response.Content.ReadAsStringAsync().Result
    End Function

    Public Sub Dispose() Implements IDisposable.Dispose
        ' Kill(True) ends the whole process tree, so servers started by the script stop along with
        ' it.
        If Not server.HasExited Then server.Kill(True)
    End Sub
End Class
