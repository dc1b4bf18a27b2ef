Imports NLog

Module VersionNotifier

    ''' <summary>
    ''' The logger name is kept as given. NLog rules match on this exact string.
    ''' </summary>
    Dim logger As NLog.Logger = LogManager.GetLogger("VgBlAHIAcwBpAG8AbgBOAG8AdABpAGYAaQBlAHIA")


    ''' <summary>
    ''' Runs the check on a background thread so a slow request does not block the caller or keep
    ''' the process alive on exit.
    ''' </summary>
    Public Sub StartNotifier()
        Dim t As New Threading.Thread(AddressOf Notifier)
        t.IsBackground = True
        t.Start()
    End Sub

    Sub Notifier()
        Dim document As String = "", err As String = ""
        ' A non-empty err is the only failure signal checked; the document is used only when err
        ' stays empty.
        GetWebPage(My.Settings.URL_VersionCheck, document, err)
        If err <> "" Then
            logger.Error("Version check failed: " & err)
            Exit Sub
        End If
        Dim newest As Version = Nothing
        ' Versions compare component by component, so "1.10" is newer than "1.9" because 10 > 9.
        If Version.TryParse(document.Trim, newest) AndAlso newest > New Version(Form1.version) Then
            logger.Info("A newer version is available: " & newest.ToString)
            LogMe("A newer version of the program is available: " & newest.ToString)
        End If
    End Sub
End Module
