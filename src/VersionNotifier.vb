Imports NLog

Module VersionNotifier

    ''' <summary>
    ''' The logger name is kept as given. NLog rules match on this exact string.
    ''' </summary>
    Dim logger As NLog.Logger = LogManager.GetLogger("VgBlAHIAcwBpAG8AbgBOAG8AdABpAGYAaQBlAHIA")


    Public Sub StartNotifier()

    End Sub

    Sub Notifier()


    End Sub
End Module
