''' <summary>
''' Adds license generation from an expiry and audience, key access, validation against an audience
''' and parameter extraction to license storage.
''' </summary>
Public Interface ILocalLicenseHandler
    Inherits ILicenseHandler

    Function GenerateLicense(expires As DateTime, validAudience As String) As String
    Function GetKey() As String
    Function GetLicenseValidationResultAsync(License As String, Audience As String) As LocalLicenseValidationResult

    Function GetLicenseParameters(License As String) As LocalLicenseParameters
End Interface
