' Names the program's files and folders and builds their full paths from the folder holding the
' running assembly, so they resolve beside the executable whatever the working directory.
Imports System.IO
Imports System.Reflection

Public Class IO
    Public Shared ReadOnly BaseDBName As String = "Database.dll"
    Public Shared ReadOnly BaseConfigName As String = "Config.config"
    Public Shared ReadOnly EntDBName As String = "tdoentdb.dll"
    Public Shared ReadOnly C端导Numbers As String = "Numbers.config"
    Public Shared ReadOnly ConfFilelocalbakName As String = "Configbak.config"
    Public Shared ReadOnly EntModelFolder As String = "EntModel"

    ''' <summary>
    ''' Set once when the class is first used; the paths below read it, so it must stay declared
    ''' above them, as shared fields are initialized in declaration order.
    ''' </summary>
    Public Shared ReadOnly DirectoryName As String = System.IO.Path.GetDirectoryName(Assembly.GetExecutingAssembly().Location)
    Public Shared ReadOnly LICfolder As String = Path.Combine(DirectoryName, "Backup")
    Public Shared ReadOnly configjsonFilePath As String = Path.Combine(LICfolder, "config.json")
    Public Shared ReadOnly LicensePath As String = Path.Combine(LICfolder, "License")
    Public Shared ReadOnly OnlinLicensePath As String = Path.Combine(LICfolder, "online.lic")
    ''' <summary>
    ''' Joined with literal backslashes rather than Path.Combine, so these assume Windows
    ''' separators.
    ''' </summary>
    Public Shared ReadOnly ResourcesEnPath As String = DirectoryName & "\Resources" & "\" & "libraryEn"
    Public Shared ReadOnly ResourcesZhPath As String = DirectoryName & "\Resources" & "\" & "libraryZh"
    Public Shared ReadOnly TDOextType As String() = {"STEP", "X_T", "DWG", "DXF", "PDF"}
    Public Shared ReadOnly BaseDBPath As String = DirectoryName & "\" & BaseDBName
    Public Shared ReadOnly LockedPath As String = DirectoryName & "\" & "Locked"
    Public Shared ReadOnly BaseConfigPath As String = Path.Combine(DirectoryName, BaseConfigName)
    Public Shared ReadOnly ConfFilelocalbakPath As String = DirectoryName & "\" & ConfFilelocalbakName
End Class
