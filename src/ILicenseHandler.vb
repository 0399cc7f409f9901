''' <summary>
''' Holds license text and reads or writes it at a license file path.
''' </summary>
Public Interface ILicenseHandler

    ReadOnly Property LicenseContent As String
    Sub SaveLicense(license As String)
    Function GetLicenseFilePath() As String
    Function ReadLicense() As String
    Function SaveLicense() As Boolean
End Interface
