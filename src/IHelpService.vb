''' <summary>
''' Shows help for an application object.
''' </summary>
Public Interface IHelpService
    ''' <summary>
    ''' The language INI file is passed per call rather than held by the service.
    ''' </summary>
    Sub ShowHelp(ByVal appCode As String, ByVal objectId As Integer, ByVal preferredLangIniFile As String)
End Interface
