''' <summary>
''' Declares the assembly-internal contract for reading and writing INI settings, writing log and
''' trace messages, resolving data, root, install and application paths, and looking up
''' per-application database type, switches and connection. Each INI getter and setter has an
''' overload that adds an explicit file name, while the shorter form leaves the file choice to the
''' implementation. GetIniSection takes its section and file arguments ByRef, so an implementation
''' may change the caller's variables. No call order is declared.
''' </summary>
Friend Interface IConfigProvider
    Function GetIniSetting(ByVal appName As String, ByVal section As String, ByVal setting As String, ByVal defaultValue As String) As String
    Function GetIniSetting(ByVal appName As String, ByVal section As String, ByVal setting As String, ByVal defaultValue As String, ByVal fileName As String) As String
    Function SetIniSetting(ByVal appName As String, ByVal section As String, ByVal setting As String, ByVal value As String) As Boolean
    Function SetIniSetting(ByVal appName As String, ByVal section As String, ByVal setting As String, ByVal value As String, ByVal fileName As String) As Boolean
    Function GetIniSection(ByRef sectionName As String, ByRef iniFile As String) As String
    Function LogMessage(ByVal appName As String, ByVal message As String, ByVal messageArray As Object) As Boolean
    Sub LogTraceMessage(ByVal appName As String, ByVal codeMember As String, ByVal codeStage As String, ByVal detail As String)
    Function GetDataPath(ByVal subdirectoryName As String) As String
    Function GetVistaRootPath(ByVal onlyIfExists As Boolean, ByVal excludeSharePaths As Boolean) As String
    Function GetAppPath() As String
    Function GetVistaInstallPathFromReg() As String
    Function GetConfigData(ByVal appName As String) As String
    Function GetCOMRegPath(ByVal progId As String, ByVal progType As Config.COMType) As String
    Function GetDBTypeFromAppId(ByVal appId As String) As String
    Function HasAppSwitch(ByVal appId As String) As Boolean
    Function GetAppSwitch(ByVal appId As String) As List(Of String)
    Function SetAppConnection(ByVal appId As String, ByVal appConnection As String) As Boolean
End Interface
