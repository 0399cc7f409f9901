''' <summary>
''' 类包含DIY参数便于用户修改内部值
''' </summary>
Public Class DiyEntity
    ''' <summary>
    ''' These are Shared, so a change applies program-wide.
    ''' </summary>
    Public Shared Property NGEmail As String() = {"hotmail", "gmail", "outlook", "live", "yahoo"}
    Public Shared Property 缩略图宽 As Integer = 320
    Public Shared Property 缩略图高 As Integer = 180

    ''' <summary>
    ''' TDOextUp holds the same extensions in upper case, entry for entry in the same order.
    ''' </summary>
    Public Shared Property TDOextLow As String() = {".sldprt", ".sldasm", ".slddrw", ".x_t", ".step", ".dwg", ".dxf", ".pdf"}
    Public Shared Property TDOextUp As String() = {".SLDPRT", ".SLDASM", ".SLDDRW", ".X_T", ".STEP", ".DWG", ".DXF", ".PDF"}

End Class
