''' <summary>
''' The start (SplashScreen_Load calls Main first) and the handlers that write the messages of the sql library and the
''' card reader dialog into the program's log.
''' </summary>
Public Module main

    Public Sub Main()
        Jalnevan.EXEC_PATH = Application.StartupPath
        ' The data folder that the log (protokoll.txt) and the dock layout (layout.dbm) are written to.
        IO.Directory.CreateDirectory(Jalnevan.APPDATA_PATH)
    End Sub

    ''' <summary>sql.SQL.logEvent and egkDialog's logEvent: e is a tools.LogEventArgs.</summary>
    Public Sub logMain(ByVal sender As Object, ByVal e As EventArgs)
        Dim args As LogEventArgs = TryCast(e, LogEventArgs)
        If args IsNot Nothing Then logfile.log(args.msg, args.msg1)
    End Sub

    ''' <summary>sql.SQL.DBError: a statement failed; it is logged and shown.</summary>
    Public Sub DBErrorHandler(ByVal sender As Object, ByVal e As sql.ErrorEventArgs)
        logfile.log(e.funName & ": " & e.sqlCommand, e.exceptionText)
        UserErr(e.funName & vbCrLf & e.exceptionText, "Datenbankfehler")
    End Sub

End Module
