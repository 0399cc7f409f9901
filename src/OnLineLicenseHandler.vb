''' <summary>
''' License handler that sets its file name to online.lic after base construction.
''' </summary>
Public Class OnLineLicenseHandler
    Inherits BaseLicenseHandler

    Public Sub New()
        MyBase.New()
        LicenseFileName = "online.lic"
    End Sub
    Protected Overrides Property LicenseFileName As String
End Class
