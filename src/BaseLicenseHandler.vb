' Keeps a license string in memory and mirrors it to a file whose path joins IO.LICfolder with the
' file name each subclass supplies. ReadLicense refreshes the cached content from disk, or sets it
' to empty when the file is missing. LicenseContent therefore reflects the last read or save.
Imports System.IO
Public MustInherit Class BaseLicenseHandler
    Implements ILicenseHandler

    Private _LicenseContent As String

    Protected MustOverride Property LicenseFileName As String

    Public ReadOnly Property LicenseContent As String Implements ILicenseHandler.LicenseContent
        Get
            Return _LicenseContent
        End Get
    End Property

    ''' <summary>
    ''' Replaces the cached text first, then writes that same text to the file, creating or
    ''' overwriting it.
    ''' </summary>
    Public Sub SaveLicense(license As String) Implements ILicenseHandler.SaveLicense
        _LicenseContent = license
        File.WriteAllText(GetLicenseFilePath(), LicenseContent)
    End Sub

    Public Function GetLicenseFilePath() As String Implements ILicenseHandler.GetLicenseFilePath
        Dim folder As String = IO.LICfolder
        Dim filePath As String = Path.Combine(folder, LicenseFileName)
        Return filePath
    End Function

    Public Function ReadLicense() As String Implements ILicenseHandler.ReadLicense
        Dim licensePath As String = GetLicenseFilePath()
        If File.Exists(licensePath) Then
            Dim content As String = File.ReadAllText(licensePath)
            _LicenseContent = content
        Else
            _LicenseContent = String.Empty
        End If
        Return LicenseContent
    End Function

    ''' <summary>
    ''' Rewrites the cached content to disk. It returns False without touching the file when nothing
    ''' is cached, such as after a read of a missing file.
    ''' </summary>
    Public Function SaveLicense() As Boolean Implements ILicenseHandler.SaveLicense
        If String.IsNullOrEmpty(LicenseContent) Then
            Return False
        Else
            File.WriteAllText(GetLicenseFilePath(), LicenseContent)
            Return True
        End If
    End Function
End Class
