''' <summary>
''' What every settings file object offers: Load reads (or defaults) the file of a tax year, Save
''' writes it back to the path Load chose, getSettingsInfo hands out the loaded settings.
''' </summary>
Public Interface ISettingsFile
    Property LastErrorMsg() As String
    Function Load(ByVal TaxYear As String) As Boolean
    Function Save() As Boolean
    Function getSettingsInfo() As Object
End Interface
