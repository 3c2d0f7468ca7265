Public Enum LogLevel
    Critical = 1
    [Error] = 2
    Warning = 4
    Information = 8
    Trace = 16
End Enum

''' <summary>
''' Specifies which messages to write to log, specified by severity.
''' Allows to perform bitwise operations.
''' Each level includes every more severe bit: Warning is 1 Or 2 Or 4 = 7.
''' </summary>
<Flags()> _
Public Enum EnabledLogLevels
    ''' <summary>
    ''' Levels are cumulative, e.g. Information = 1 Or 2 Or 4 Or 8 = 15; All = -1 sets every bit.
    ''' </summary>
    Off = 0
    Critical = LogLevel.Critical
    [Error] = Critical Or LogLevel.Error
    Warning = [Error] Or LogLevel.Warning
    Information = Warning Or LogLevel.Information
    Trace = Information Or LogLevel.Trace
    All = -1
End Enum
