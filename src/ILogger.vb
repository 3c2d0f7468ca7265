Friend Interface ILogger
    Property Level() As EnabledLogLevels

    Sub Write(ByVal severity As LogLevel, ByVal message As String)

    ''' <summary>
    ''' messageParams is a ParamArray, so callers may pass zero or more values.
    ''' </summary>
    Sub WriteFormatted(ByVal severity As LogLevel, ByVal message As String, ByVal ParamArray messageParams() As Object)

    Sub WriteException(ByVal severity As LogLevel, ByVal ex As Exception, ByVal message As String, Optional ByVal includeStackTrace As Boolean = True)
End Interface
