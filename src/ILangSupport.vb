''' <summary>
''' Interface for language support classes in Vista Applications.  
''' </summary>
Public Interface ILangSupport
    ''' <summary>
    ''' Path, name and base name can be set, but the file and default-flag properties below have no
    ''' setter, so callers can only read them.
    ''' </summary>
    Property LangPath() As String
    Property LangName() As String
    Property BaseLangName() As String
    ReadOnly Property BaseLangFile() As String
    ReadOnly Property LangFile() As String
    ReadOnly Property LangDefault() As Boolean
    ReadOnly Property BaseLangDefault() As Boolean
    Property LangProgram() As String
    Property LangMsgSystemModal() As Boolean
    ''' <summary>
    ''' Takes an application suffix and returns nothing, so any effect reaches callers through state
    ''' such as the properties above rather than through a return value.
    ''' </summary>
    Sub SelectLanguage(ByVal applicationSuffix As String)
    ''' <summary>
    ''' Returns the System.Windows.Forms.DialogResult of a message box whose body and title are
    ''' given as integer text codes; msgFieldsArray is optional and defaults to Nothing.
    ''' </summary>
    Function DispLangMsg(ByVal msgBodyCode As Integer, ByVal buttons As System.Windows.Forms.MessageBoxButtons, ByVal icon As System.Windows.Forms.MessageBoxIcon, ByVal msgTitleCode As Integer, Optional ByVal msgFieldsArray As Array = Nothing) As System.Windows.Forms.DialogResult
    ''' <summary>
    ''' Takes the same parameters as DispLangMsg plus optional body and title default texts, each of
    ''' which defaults to an empty string.
    ''' </summary>
    Function DispLangMsgEx(ByVal msgBodyCode As Integer, ByVal buttons As System.Windows.Forms.MessageBoxButtons, ByVal icon As System.Windows.Forms.MessageBoxIcon, ByVal msgTitleCode As Integer, Optional ByVal msgFieldsArray As Array = Nothing, Optional ByVal defaultMsgBodyText As String = "", Optional ByVal defaultMsgTitleText As String = "") As System.Windows.Forms.DialogResult
    ''' <summary>
    ''' These three setters take the target as Object, so no control type is checked at compile
    ''' time; each pairs it with one integer text code.
    ''' </summary>
    Sub SetLangMenuCaptionData(ByVal control As Object, ByVal textCode As Integer)
    Sub SetLangCaptionData(ByVal control As Object, ByVal textCode As Integer)
    Sub SetLangTextData(ByVal control As Object, ByVal textCode As Integer)
    ''' <summary>
    ''' GetLangIniEx differs from GetLangIni only by an optional defaultText, which defaults to an
    ''' empty string.
    ''' </summary>
    Function GetLangIniEx(ByVal textCode As Integer, ByVal section As String, Optional ByVal defaultText As String = "") As String
    Function GetLangIni(ByVal textCode As Integer, ByVal section As String) As String
    Function GetLangMenuTextEx(ByVal textCode As Integer, Optional ByVal defaultText As String = "") As String
    Function GetLangMenuText(ByVal textCode As Integer) As String
    ''' <summary>
    ''' Each of these three overloads adds one argument to the previous one: first section and code,
    ''' then defaultText, then msgFieldsArray; GetLangTextEx below follows the same pattern without
    ''' a section.
    ''' </summary>
    Function GetLangSectionTextEx(ByVal section As String, ByVal textCode As Integer) As String
    Function GetLangSectionTextEx(ByVal section As String, ByVal textCode As Integer, ByVal defaultText As String) As String
    Function GetLangSectionTextEx(ByVal section As String, ByVal textCode As Integer, ByVal defaultText As String, ByVal msgFieldsArray As Array) As String
    Function GetLangTextEx(ByVal textCode As Integer) As String
    Function GetLangTextEx(ByVal textCode As Integer, ByVal defaultText As String) As String
    Function GetLangTextEx(ByVal textCode As Integer, ByVal defaultText As String, ByVal msgFieldsArray As Array) As String
    ''' <summary>
    ''' Unlike GetLangTextEx, the base-language variant merges the two shorter forms into one
    ''' overload with an optional defaultText.
    ''' </summary>
    Function GetBaseLangTextEx(ByVal textCode As Integer, Optional ByVal defaultText As String = "") As String
    Function GetBaseLangTextEx(ByVal textCode As Integer, ByVal defaultText As String, ByVal msgFieldsArray As Array) As String
    Function GetLangSectionText(ByVal section As String, ByVal textCode As Integer) As String
    Function GetLangText(ByVal textCode As Integer) As String
    Function GetBaseLangText(ByVal textCode As Integer) As String
    ''' <summary>
    ''' Returns the section's entries keyed by integer text code.
    ''' </summary>
    Function GetLangSectionDictionary(ByVal section As String) As IDictionary(Of Integer, String)
    Function GetLangLookupDispName(ByVal inputObjectArray As IDictionary(Of String, String), ByVal name As String) As String
    Function GetLangLookupValue(ByVal inputObjectArray As IDictionary(Of String, String), ByVal value As String) As String
    ''' <summary>
    ''' English text codes are Long, while every other numeric text code in this interface is
    ''' Integer, so an Integer argument widens implicitly.
    ''' </summary>
    Function GetEnglishLangText(ByVal textCode As Long) As String
    Function GetEnglishLangTextEx(ByVal textCode As Long, Optional ByVal defaultText As String = "") As String
    ''' <summary>
    ''' Looks up text by a string code within a named section instead of by an integer code;
    ''' defaultText is optional and empty by default.
    ''' </summary>
    Function GetTextByStringCode(ByVal sectionName As String, ByVal code As String, Optional ByVal defaultText As String = "") As String
End Interface
