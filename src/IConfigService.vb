''' <summary>
''' Configuration service provides access to configuration data for Vista applications.
''' </summary>
Public Interface IConfigService
    ''' <summary>
    ''' Gets the configuration setting specified by name.
    ''' </summary>
    ''' <param name="name">The name of the configuration setting.</param>
    ''' <returns>The value of the specified configuration setting.</returns>
    Function GetConfigSetting(ByVal name As String) As Object
    ''' <summary>
    ''' Accepts only String values, while GetConfigSetting returns Object; readers may need to
    ''' convert back.
    ''' </summary>
    Function WriteConfigSetting(ByVal name As String, ByVal value As String) As Boolean
End Interface
