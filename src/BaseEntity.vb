Imports System.Data.SqlClient
Imports System.Net.Http
Imports System.Security.Claims
Imports System.Windows.Forms.VisualStyles.VisualStyleElement
Imports Newtonsoft.Json
''' <summary>
''' ID defaults to zero until assigned.
''' </summary>
Public Class BaseEntity
    Public Property ID As Long
End Class
