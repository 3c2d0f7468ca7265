Friend Enum LogLevel
    Critical = 1
    [Error] = 2
    Warning = 4
    Information = 8
    Trace = 16
End Enum

''' <summary>
''' Each level includes every more severe bit: Warning is 1 Or 2 Or 4 = 7.
''' </summary>
<Flags()> _
Friend Enum EnabledLogLevels
    All = -1
    Off = 0
    Critical = LogLevel.Critical
    [Error] = Critical Or [LogLevel].Error
    Warning = [Error] Or [LogLevel].Warning
    Information = Warning Or [LogLevel].Information
    Trace = Information Or [LogLevel].Trace
End Enum
