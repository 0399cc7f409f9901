' Issues and checks signed licenses of the form "base64(JSON parameters).base64(RSA signature)".
' GenerateLicense serializes the parameters to UTF-8 JSON, signs them with the key loaded in the
' constructor and joins both parts with a dot. GetLicenseValidationResultAsync splits that format,
' verifies the signature with the same key, then checks audience, time window and issuer in turn.
' The parameterless ValidateLicenseAsync reads the stored license and validates it with the
' machine code as audience.
Imports System.Security.Cryptography
Imports System.Text
Imports Newtonsoft.Json
Public MustInherit Class BaseLocalLicenseHandler
    Inherits BaseLicenseHandler

    Implements ILocalLicenseHandler

    ''' <summary>
    ''' Shared by signing and verifying; loaded once in the constructor from the XML key that GetKey
    ''' returns.
    ''' </summary>
    Private ReadOnly rsaProvider As RSA
    Private _LicenseContent As String

    ''' <summary>
    ''' Written into each generated license and compared with ValidIssuer on validation, so
    ''' generator and validator must return the same value.
    ''' </summary>
    Protected MustOverride Property Issuer As String

    ''' <summary>
    ''' Gets RSA provider key needed to generate the license.
    ''' </summary>
    Public MustOverride Function GetKey() As String Implements ILocalLicenseHandler.GetKey

    Sub New()
        rsaProvider = RSA.Create()
        ' Signing needs the private key in this XML; verifying needs only the public parts.
        rsaProvider.FromXmlString(GetKey())
    End Sub

    Public Function GenerateLicense(expires As DateTime, validAudience As String) As String Implements ILocalLicenseHandler.GenerateLicense
        Dim parameters As LocalLicenseParameters = New LocalLicenseParameters() With {
            .Expires = expires,
            .ValidIssuer = Issuer,
            .ValidFrom = DateTime.Now,
            .ValidAudience = validAudience
        }

        Dim content As String = Newtonsoft.Json.JsonConvert.SerializeObject(parameters)
        Dim licenseData As Byte() = Encoding.UTF8.GetBytes(content)
        ' The signed input is the SHA-256 digest of the JSON bytes; verification hashes the same
        ' way, so both sides must keep this order.
        Dim signature As Byte() = rsaProvider.SignData(SHA256.Create().ComputeHash(licenseData), HashAlgorithmName.SHA256, RSASignaturePadding.Pkcs1)

        Dim base64LicenseContent As String = Convert.ToBase64String(licenseData)
        Dim base64Signature As String = Convert.ToBase64String(signature)

        Return String.Join(".", base64LicenseContent, base64Signature)
    End Function

    Public Function GetLicenseParameters(License As String) As LocalLicenseParameters Implements ILocalLicenseHandler.GetLicenseParameters
        Dim parameters As LocalLicenseParameters = New LocalLicenseParameters()

        ' Base64 never contains a dot, so a well-formed license splits into exactly two parts.
        Dim licenseParts As String() = License.Split("."c)

        If licenseParts.Length <> 2 Then
            ' Malformed input yields empty parameters; bad base64 or JSON further on still throws.
            Return parameters
        End If

        ' The signature part is never checked here, so these parameters are unverified.
        Dim licenseBytes As Byte() = Convert.FromBase64String(licenseParts(0))
        Dim licenseJson As String = Encoding.UTF8.GetString(licenseBytes)

        parameters = Newtonsoft.Json.JsonConvert.DeserializeObject(Of LocalLicenseParameters)(licenseJson)
        Return parameters
    End Function

    Public Function GetLicenseValidationResultAsync(License As String, Audience As String) As LocalLicenseValidationResult Implements ILocalLicenseHandler.GetLicenseValidationResultAsync
        Dim validationResult As LocalLicenseValidationResult = New LocalLicenseValidationResult() With {
            .IsValid = False,
            .LicenseParameters = New LocalLicenseParameters()
        }

        Dim licenseParts As String() = License.Split("."c)

        If licenseParts.Length <> 2 Then
            Return validationResult
        End If

        Dim sha256Hasher As SHA256 = SHA256.Create()

        Dim licenseBytes As Byte() = Convert.FromBase64String(licenseParts(0))
        Dim signatureBytes As Byte() = Convert.FromBase64String(licenseParts(1))

        Dim verificationResult As Boolean = rsaProvider.VerifyData(SHA256.Create().ComputeHash(licenseBytes), signatureBytes, HashAlgorithmName.SHA256, RSASignaturePadding.Pkcs1)

        If verificationResult Then
            Dim licenseJson As String = Encoding.UTF8.GetString(licenseBytes)
            validationResult.LicenseParameters = Newtonsoft.Json.JsonConvert.DeserializeObject(Of LocalLicenseParameters)(licenseJson)

            'Audience check
            If Audience <> validationResult.LicenseParameters.ValidAudience Then
                Return validationResult
            End If


            'Expiry Check
            If validationResult.LicenseParameters.Expires < DateTime.Now OrElse validationResult.LicenseParameters.ValidFrom > DateTime.Now Then
                Return validationResult
            End If

            'Issuer Check
            If Issuer <> validationResult.LicenseParameters.ValidIssuer Then
                Return validationResult
            End If

            ' Any earlier return leaves IsValid False, though LicenseParameters already holds the
            ' decoded values once the signature verified.
            validationResult.IsValid = True
        Else
            Return validationResult
        End If

        Return validationResult
    End Function

    Public Async Function ValidateLicenseAsync(license As String) As Task(Of Boolean)
        ' Used as the audience, so a license validates only where the machine code matches its
        ' ValidAudience.
        Dim machineCode = Await SecurityHelper.GetMachineCode2()

        Dim locResult = GetLicenseValidationResultAsync(license, machineCode)
        Return locResult.IsValid
    End Function

    Public Async Function ValidateLicenseAsync() As Task(Of Boolean)
        _LicenseContent = ReadLicense()

        Dim IsValid = Await ValidateLicenseAsync(_LicenseContent)

        Return IsValid

    End Function


End Class
