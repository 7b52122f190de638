' Runs the WaterOneFlow stand-in in the test process and points the web clients at it, as
' http_proxy does for the program.
Imports System.IO
Imports System.Net

Public Class WaterOneFlowFixture
    Implements IDisposable

    Private ReadOnly server As WaterOneFlowServer

    Public Sub New()
        Dim port As Integer = If(GetType(WaterOneFlowFixture).Assembly.GetName().Name.StartsWith("HydroGET"), 8767, 8766)
        server = New WaterOneFlowServer(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "data.txt"))
        server.Start(port)
        Environment.SetEnvironmentVariable("http_proxy", "http://127.0.0.1:" & port)
        WebRequest.DefaultWebProxy = New WebProxy("http://127.0.0.1:" & port)
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        server.Stop()
    End Sub
End Class
