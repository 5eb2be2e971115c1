Namespace My
    ' The following events are available for MyApplication:
    ' Startup: Raised when the application starts, before the startup form is created.
    Partial Friend Class MyApplication
        ''' <summary>
        ''' A first command-line argument names the data folder instead of C:\tkt19\; _fchung was
        ''' built from the old folder when Module1 initialised, so it is built again here.
        ''' </summary>
        Private Sub MyApplication_Startup(sender As Object, e As ApplicationServices.StartupEventArgs) Handles Me.Startup
            If e.CommandLine.Count > 0 Then
                _thumuc = e.CommandLine(0)
                _fchung = _sdriver & "Data Source=" & _thumuc & "chung\chung.mdb"
            End If
        End Sub
    End Class
End Namespace
