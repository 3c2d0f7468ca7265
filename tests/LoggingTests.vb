''' <summary>
''' Checks the logging contract in two tests. The first ORs the LogLevel values together from most
''' to least severe and requires each EnabledLogLevels member to equal the running mask. The second
''' calls through a recording ILogger to see what optional arguments default to.
''' </summary>
Public Class LoggingTests
    <Fact>
    Public Sub EachEnabledLevelEnablesExactlyTheLevelsAtLeastAsSevere()
        Dim levels = {LogLevel.Critical, LogLevel.Error, LogLevel.Warning, LogLevel.Information, LogLevel.Trace}
        Dim enabled = {EnabledLogLevels.Critical, EnabledLogLevels.Error, EnabledLogLevels.Warning, EnabledLogLevels.Information, EnabledLogLevels.Trace}
        Dim expected As Integer = 0
        For i = 0 To levels.Length - 1
            ' The mask only grows, so a member missing or adding a level bit fails at its index.
            expected = expected Or levels(i)
            Assert.Equal(expected, CInt(enabled(i)))
        Next
        Assert.Equal(0, CInt(EnabledLogLevels.Off))
        ' All passes if it holds every level bit; extra bits are not rejected.
        Assert.Equal(expected, CInt(EnabledLogLevels.All) And expected)
    End Sub

    <Fact>
    Public Sub CallersMayOmitIncludeStackTraceAndFormatValues()
        Dim recorder As New RecordingLogger()
        Dim logger As ILogger = recorder
        ' No flag is passed, so the recorder sees the declared default, True.
        logger.WriteException(LogLevel.Error, New InvalidOperationException(), "failed")
        Assert.True(recorder.IncludedStackTrace)
        ' Without trailing arguments the ParamArray is an empty array, not Nothing.
        logger.WriteFormatted(LogLevel.Information, "no values")
        Assert.Empty(recorder.FormatValues)
    End Sub

    Private Class RecordingLogger
        Implements ILogger

        Public IncludedStackTrace As Boolean
        Public FormatValues() As Object

        Public Property Level() As EnabledLogLevels Implements ILogger.Level

        Public Sub Write(ByVal severity As LogLevel, ByVal message As String) Implements ILogger.Write
        End Sub

        Public Sub WriteFormatted(ByVal severity As LogLevel, ByVal message As String, ByVal ParamArray messageParams() As Object) Implements ILogger.WriteFormatted
            FormatValues = messageParams
        End Sub

        Public Sub WriteException(ByVal severity As LogLevel, ByVal ex As Exception, ByVal message As String, Optional ByVal includeStackTrace As Boolean = True) Implements ILogger.WriteException
            IncludedStackTrace = includeStackTrace
        End Sub
    End Class
End Class
