' Stand-in for System.ServiceProcess.ServiceController, the client of the Windows service manager,
' which machines other than Windows lack (Mono's throws NotImplementedException once ServiceName is set).
' Only what UBOX uses: the class, as the designer creates it, and ServiceName. A build on Windows keeps the framework's.
Namespace Global.System.ServiceProcess
    Public Class ServiceController
        Public Property ServiceName As String
    End Class
End Namespace
