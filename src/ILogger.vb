''' <summary>
''' Provides methods for logging messages.
''' </summary>
Public Interface ILogger
#Region "Public Properties"
    ''' <summary>
    ''' Gets or sets log levels used in the logger.
    ''' </summary>
    ''' <value>Any value from <see cref="EnabledLogLevels">EnabledLogLevels</see> enumeration.</value>
    ''' <returns>Log levels used in the logger.</returns>
    Property Level() As EnabledLogLevels
#End Region

#Region "Methods"
    ''' <overloads>
    ''' Writes the message with specified severity to the log.
    ''' </overloads>
    ''' <param name="severity">The severity of this message.</param>
    ''' <param name="message">The message's text to write.</param>
    Sub Write(ByVal severity As LogLevel, ByVal message As String)

    ''' <summary>
    ''' Writes the formatted message with specified severity to the log.
    ''' messageParams is a ParamArray, so callers may pass zero or more values.
    ''' </summary>
    ''' <remarks><seealso cref="Write(LogLevel, String)">Write Sub</seealso></remarks>
    Sub WriteFormatted(ByVal severity As LogLevel, ByVal message As String, ByVal ParamArray messageParams() As Object)

    ''' <summary>
    ''' Writes the message with specified severity and exception info to the log.
    ''' </summary>
    ''' <param name="severity">The severity of this message.</param>
    ''' <param name="ex">Exception to log.</param>
    ''' <param name="message">The message's text to write.</param>
    ''' <param name="includeStackTrace">A value indicating whether include the exception stack trace.</param>
    ''' <remarks><seealso cref = "Write(LogLevel, String)">Write Sub</seealso></remarks>
    Sub WriteException(ByVal severity As LogLevel, ByVal ex As Exception, ByVal message As String, Optional ByVal includeStackTrace As Boolean = True)
#End Region

End Interface
