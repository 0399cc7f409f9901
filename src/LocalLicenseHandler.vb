' Chooses which RSA public key and license file name apply locally, based on the string in
' ModelShare.TDOVER, and defines the plain data types a license check fills in. GetKey is the only
' place here that assigns LicenseFileName, so callers should run it before reading that name, or
' they get whatever else set it (Nothing by default). Each key is .NET's RSA XML form with only
' Modulus and Exponent, so it can verify a signature but not create one. LocalLicenseParameters
' and LocalLicenseValidationResult just carry values and have no logic.
Imports System.Security.Cryptography

''' <summary>
''' Supplies the values that BaseLocalLicenseHandler works with through the overridden properties
''' and GetKey.
''' </summary>
Public Class LocalLicenseHandler
    Inherits BaseLocalLicenseHandler
    ''' <summary>
    ''' The issuer is fixed when the object is built, unlike LicenseFileName, which changes each
    ''' time GetKey runs.
    ''' </summary>
    Public Sub New()
        Me.Issuer = "local"
    End Sub
    ''' <summary>
    ''' Written only by GetKey in this class, and kept in step with the key it returns.
    ''' </summary>
    Protected Overrides Property LicenseFileName As String
    Protected Overrides Property Issuer As String
    ''' <summary>
    ''' Returns the key for the current ModelShare.TDOVER and, as a side effect, sets
    ''' LicenseFileName to match. For example, "17" gives "MODLIC17" and that case's key. The value
    ''' is read fresh on every call, so a change to TDOVER between calls changes both the file name
    ''' and the key.
    ''' </summary>
    Public Overrides Function GetKey() As String
        ' An exact string match against the cases "2" through "20". "07" does not match "7" and
        ' falls through to the default, as do "1" and "21".
        Select Case ModelShare.TDOVER
            ' Each case assigns the file name before it returns. A new case must do both, or the
            ' file name would be left from an earlier call while the key changes.
            Case "20"
                Me.LicenseFileName = "MODLIC20"
                Return "<RSAKeyValue><Modulus>zgss0T8lTvf1E+F9nNLx9o5uZ6is0cA6Cb0ZHylU8etoQ9Q+J2LkQSvk8/g8RR3Tm02aiD/qqRhYtFi15I+NtE9DjALtjR/iKT8lTcpWSQQCVz1f6CI8bm8adyaHtIZczBGm6wZEy8ev75cXHxBWd0rkNmmfGdG3mNg9y4P18iE=</Modulus><Exponent>AQAB</Exponent></RSAKeyValue>"
            Case "19"
                Me.LicenseFileName = "MODLIC19"
                Return "<RSAKeyValue><Modulus>uDvlht7kcWPJmw73Jl8Ra3ZwlaiwsyJ+wsHtxnHwjXis+NMekB6aB03aEC3b22ZevutBIYtZijLKGyriNsyeUHbqZF79aDvybBVXCXGZZIop4atrrnu6Lo3YzArCmBCbqr91IROC3D75mQ4hqSIzitsLmz8R/wafNEcCWcp+BUM=</Modulus><Exponent>AQAB</Exponent></RSAKeyValue>"
            Case "18"
                Me.LicenseFileName = "MODLIC18"
                Return "<RSAKeyValue><Modulus>t2uoX4z2ajYqXko7NGWf/uPVSrbw9fki033do52zNwq8MIVTlqi69EL3ya60kplRg/OUk2J61DGOXFikBDqbFTog0+zr6gPtbGYbJ6keojzbHjbAPv2n3B82mg0CsL8bL3+TtrH3fwWNE7gVItBdXzNRZL6Pr94Gp2lZUNwrBGk=</Modulus><Exponent>AQAB</Exponent></RSAKeyValue>"
            Case "17"
                Me.LicenseFileName = "MODLIC17"
                Return "<RSAKeyValue><Modulus>6WzetS7rc7AhGK4XquDjkXMOkD4HigHkQGxIxM+gZWNZlAL9Hp4dyviG1HrVzQ6hUEhsTQhHGuPr7XZHpsnxYWfE+bUs62fkwLLPPwCvkT0+pBFwXU8PjBMCuDdHzIRiAGa2lBODjF3f9iBYsLZ0VvRywamYYJd6Q59uef6HKT0=</Modulus><Exponent>AQAB</Exponent></RSAKeyValue>"
            Case "16"
                Me.LicenseFileName = "MODLIC16"
                Return "<RSAKeyValue><Modulus>060/QIVns9d6GoFvaWg96lPDFeA1nS2lXZB3RWATFpKq/x/yOCHIAH2n3Xlc79pTmsFd1YTpaPXzOzRHhhmxuzg072Zaiw2xnTwqOLtC+M0DvNqGHn6XSfETP5+ePcnh7znRCIQP5ZqjWNcLmFhPLmgOTHr1vcOmdHU6g1F6jGk=</Modulus><Exponent>AQAB</Exponent></RSAKeyValue>"
            Case "15"
                Me.LicenseFileName = "MODLIC15"
                Return "<RSAKeyValue><Modulus>0uTmXw0IXRTVU07jWRsVR2hV1GmnPX7Agekwis/Q7oI1bVNDpbR8MLDQisakunxIW5gPhB8DhpbfB6agQU7Z0CR/1+pXfvjNLpN8jvjDaS2EKwGfDFHVFc4gAC+eBiDmfofUcvQeKlcv/jXv5boha+n7Lj125A3ROskSZ38d+XM=</Modulus><Exponent>AQAB</Exponent></RSAKeyValue>"
            Case "14"
                Me.LicenseFileName = "MODLIC14"
                Return "<RSAKeyValue><Modulus>nhkcDV+SaryendI/Umf5TuhLjGEV2Jbce3TmIAob8wTqm0+kJ+3VmPA6SSQY+sAS6pdeBi8QLkCAK2ghL7viH6zAWG9mVCFURPOdLgHl8MYq/e4XowILP2xoujA99ZBQFy9t5uxCRGPHywFCkJhl/wdlKO8T5SortSiBH0X1liU=</Modulus><Exponent>AQAB</Exponent></RSAKeyValue>"
            Case "13"
                Me.LicenseFileName = "MODLIC13"
                Return "<RSAKeyValue><Modulus>96q12eElaI85UmDX4X7ynM6A3E9alO+bOMKADPFecA91zkFjfOiW7YLRNmqSV9eECh5282B/yjfE5svGAP+5kHetOvrqDaRBr7RqRazhaIGKoeKozaqJ6SerUYnJ8oVtWTL52BD3SrSY8O7zqftAwKJYxL1UHvE3bEA4DZb8nEc=</Modulus><Exponent>AQAB</Exponent></RSAKeyValue>"
            Case "12"
                Me.LicenseFileName = "MODLIC12"
                Return "<RSAKeyValue><Modulus>6PXktruv4q2xy/90n8G+7bvF2nOjJsY5dktIoSnMM4v7nvgO6z36X05u/f5S5CQovDEXIKeJZOHhix9Yd/5irmy/U7zGmjwB7WYuaeD6hRlF7kQklmYrFU/d6jtuU5uQrw2l1IqAlYt3TzQb6glzeKoGjoihRA5z1Zc4Yab9WoU=</Modulus><Exponent>AQAB</Exponent></RSAKeyValue>"
            Case "11"
                Me.LicenseFileName = "MODLIC11"
                Return "<RSAKeyValue><Modulus>0/LfWQm4ACd5OvBDwuAslIXm8Pk4p2HIMlgETCELQj42gcaUn8ZxFvgZHFwWOmHDcEGjXs/FQiO4JK7VlAWZ4uUV/0tl7ECT+034ffURuC6pAEPBjp/ttIUD3LE1w7xC2+ujBwXIQhM6BJD1cwD7ANHnSxQ4yU/SR7FClUyhu3M=</Modulus><Exponent>AQAB</Exponent></RSAKeyValue>"
            Case "10"
                Me.LicenseFileName = "MODLIC10"
                Return "<RSAKeyValue><Modulus>pS106fV9mJdld5Pr1N3pE50vNkALicFHnfhNoR/1VA98DXuGNBTSPwE5nnIrRs85UJeEZ+mAPwJRhGnMVIYNPg+D8IYwe8IpH1acAntOdo7OVboF3kxH9fbFG43lEcvpHxcG8yZTEdmyIzWGge1b0JeggG0Q6JbztQlX+yB1UTM=</Modulus><Exponent>AQAB</Exponent></RSAKeyValue>"
            Case "9"
                Me.LicenseFileName = "MODLIC9"
                Return "<RSAKeyValue><Modulus>ysnmtc5AvBcD0uJ6WTuoyULuHsgl9k3FjtOSS2u17zhP26yfM+kola8jWEr+3CxtQNiRsBtZ3T4+XorwjF8Gc1pjeMiQKvzOAPu5GkOMNVbeXWy6oEHq26AHVfPtrK+SFJrcnpWL4ZWYgP2AfjranezR3l4qUk5oM6GzKtt4vI8=</Modulus><Exponent>AQAB</Exponent></RSAKeyValue>"
            Case "8"
                Me.LicenseFileName = "MODLIC8"
                Return "<RSAKeyValue><Modulus>q0UST00OOg1G53vshTh+5BAv6zES1hxaUIWZSEq6yAtFB/mAmBb++vd4Qil+pHkB381dfcA5ieiyO/TA/4YQ8lGRriaFzZZxXBZdXJRzUzMZ83DlVENQ0DMrcqDa7Uud3Yb0RY3KvZcKVOe7jhMQTM9zomJB/WqqlX69PquPNJk=</Modulus><Exponent>AQAB</Exponent></RSAKeyValue>"
            Case "7"
                Me.LicenseFileName = "MODLIC7"
                Return "<RSAKeyValue><Modulus>0En3JsrYVkjqu5kdjy8kLxTCSntdzujmRCq5FYN/e8W79G7HQ45bcCEabxD/fNkjQ0zLGBqEXod5wW4Er6MTYf65cVeM11DiTBfQ7zbWrTWU3isknAL4XJx6luJEXG9lSvAf6XCI2qvE45vcjrOUc1Az/L3owdYFrcNZeimmO70=</Modulus><Exponent>AQAB</Exponent></RSAKeyValue>"
            Case "6"
                Me.LicenseFileName = "MODLIC6"
                Return "<RSAKeyValue><Modulus>nNk5fr7HJC73D3oTeqmW/Vt4BTRHl3BUaFPQCtIERGj+E9Os8S4bsiAV63oVogcGmbqL2TsA1HfI52tq0NsFysqf78XYmXe+EwaC+fBqXXBEQwktx/SP5KvOUALN16s30VCnJ5s8YZYJk2KQ9mtgmC3SKbS6gYP+qJW16z3BgIU=</Modulus><Exponent>AQAB</Exponent></RSAKeyValue>"
            Case "5"
                Me.LicenseFileName = "MODLIC5"
                Return "<RSAKeyValue><Modulus>sEicva2uSyL+2Wwghszecncvls8Kn1c03p8B1PJfEj37UQ0Rc4e5aexaVz4W+VKhmn1ZoTVc67/ZnfimMFKn+APaRQnK0Rsy01lFQ7T6S6oS2kSPvWj4awGz2RXJvfIk6F5LxdhdxlahkbCbiDF8b7w7mbBKbOjifHwCwnc435E=</Modulus><Exponent>AQAB</Exponent></RSAKeyValue>"
            Case "4"
                Me.LicenseFileName = "MODLIC4"
                Return "<RSAKeyValue><Modulus>ovI2V2zZDfQMkauFBp0zgaI0Xbv9FTaw/mss9+RGn1QrXQlOgz4h3vt27uHf+xkOKkQVMG8gfRU+cm6zrTavgLj8NKZ7IPEHBUHYqFKoNtUiQ2Jd8xcj3snmnrcAAV390ceDMErei1HjI0hP+aYILYoSIoWGTKWfbUm6SyuFwCk=</Modulus><Exponent>AQAB</Exponent></RSAKeyValue>"
            Case "3"
                Me.LicenseFileName = "MODLIC3"
                Return "<RSAKeyValue><Modulus>vteVdlNBb9iUp+iuKHgn1pN5Pw9+sxEPy6IYBY0TVbjJ4nrO4Y/BANf3tbf24uj+JolH7WlSvgicJe6lTlKBlxvFILGG4F6bP8mKxEQwAzxXSW3E9VbYxdluZ/6bunCs53ycSH9IMrPKVz9GksgvTteZqggmjJaGzcRC7BXbgLs=</Modulus><Exponent>AQAB</Exponent></RSAKeyValue>"
            Case "2"
                Me.LicenseFileName = "MODLIC2"
                Return "<RSAKeyValue><Modulus>rNeLZRkGLAhYHilX+43WYgxckgpBlA0u9L0VODyUIQVETuCrHS9ZcKL9WBlGkVjI4De2a8G0jAdWSF3pnRA93gPqpraa3qhiQLIqiRHa+luwVSdoOLAA9tKg4CGhXRTsTiaOZ3a2/ChSuk+gclS6k7xOoFr8aNbKBHO5C1ZqfEE=</Modulus><Exponent>AQAB</Exponent></RSAKeyValue>"
        End Select
        ' The fallback for every value with no case, so GetKey never returns without a key or
        ' without setting LicenseFileName.
        Me.LicenseFileName = "License"
        Return "<RSAKeyValue><Modulus>tWgM7trFyE7rkdawHCAggcC2GltKbnzg+4WP31KxvsiFdxza4y3gTr6F9966bf/ZjLdnI+K9G7yoPuiyQTU6TzQzFJpAEYglP1ZoM18QVxNCIP1MZ8LQ19LV4Esm2k/OQkZroGKI4vmeRKg9BKAi8WY6/nilcdWoM8VLrksBDOU=</Modulus><Exponent>AQAB</Exponent></RSAKeyValue>"
    End Function
End Class

''' <summary>
''' Holds the values a license claims: who it is for, who issued it, and when it is valid.
''' </summary>
Public Class LocalLicenseParameters
    ''' <summary>
    ''' Not checked in this class; whatever reads it decides how it is matched.
    ''' </summary>
    Public Property ValidAudience As String
    ''' <summary>
    ''' Can be compared with the Issuer that the handler sets to "local".
    ''' </summary>
    Public Property ValidIssuer As String
    ''' <summary>
    ''' A DateTime defaults to DateTime.MinValue when nothing assigns it. A check such as "Expires
    ''' is after now" would then fail.
    ''' </summary>
    Public Property Expires As DateTime
    ''' <summary>
    ''' Also DateTime.MinValue when unset, which would pass any "ValidFrom is before now" check.
    ''' </summary>
    Public Property ValidFrom As DateTime
End Class

''' <summary>
''' Pairs the result of a check with the parameters it read.
''' </summary>
Public Class LocalLicenseValidationResult
    ''' <summary>
    ''' False by default, so a result that was never filled in reads as not valid.
    ''' </summary>
    Public Property IsValid As Boolean
    ''' <summary>
    ''' Nothing unless assigned. Check it before use, above all when IsValid is False.
    ''' </summary>
    Public Property LicenseParameters As LocalLicenseParameters
End Class
