''' <summary>
''' A caller's console logger: writes a message only when its Level enables the message's LogLevel.
''' </summary>
Public Class ConsoleLogger
    Implements ILogger

    Public Property Level() As EnabledLogLevels Implements ILogger.Level

    Public Sub Write(ByVal severity As LogLevel, ByVal message As String) Implements ILogger.Write
        If (Level And CType(severity, EnabledLogLevels)) <> 0 Then Console.WriteLine("{0}: {1}", severity, message)
    End Sub

    Public Sub WriteFormatted(ByVal severity As LogLevel, ByVal message As String, ByVal ParamArray messageParams() As Object) Implements ILogger.WriteFormatted
        Write(severity, String.Format(message, messageParams))
    End Sub

    Public Sub WriteException(ByVal severity As LogLevel, ByVal ex As Exception, ByVal message As String, Optional ByVal includeStackTrace As Boolean = True) Implements ILogger.WriteException
        Write(severity, message & ": " & If(includeStackTrace, ex.ToString(), ex.Message))
    End Sub
End Class

Module Program
    ''' <summary>
    ''' Sets the logger's Level from the first argument, an EnabledLogLevels name, and writes one message at each LogLevel.
    ''' </summary>
    Sub Main(ByVal args() As String)
        Dim logger As ILogger = New ConsoleLogger()
        logger.Level = CType([Enum].Parse(GetType(EnabledLogLevels), args(0)), EnabledLogLevels)
        logger.Write(LogLevel.Critical, "the data store cannot be reached")
        logger.WriteException(LogLevel.Error, New InvalidOperationException("no such setting"), "reading the configuration failed")
        logger.WriteFormatted(LogLevel.Warning, "{0} of {1} language files are missing", 2, 5)
        logger.Write(LogLevel.Information, "language loaded")
        logger.Write(LogLevel.Trace, "entering SelectLanguage")
    End Sub
End Module
