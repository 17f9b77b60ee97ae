''' <summary>
''' Shapes a scan result for JSON: file details plus a Result list of name and detection pairs. The
''' list starts empty rather than as Nothing.
''' </summary>
Public Class JsScan
    Public Property Result As New List(Of JsInfo)
    Public Property BBCode As String
    Public Property Image As String
    Public Property Nome As String
    Public Property Tamanho As String
    Public Property MD5 As String
    Public Property SHA1 As String
    Public Property Resultado As String
    Public Property DataHora As String
    Public Property URL As String
    Public Property Status As String
End Class
Public Class JsInfo
    Public Property Nome As String
    Public Property Detected As String
End Class
