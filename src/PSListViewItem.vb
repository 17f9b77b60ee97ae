''' <summary>
''' A ListView row that also carries a scan's details in ScanInfo, which is a structure and so a
''' value type, and a list of name and result pairs in Result, which starts as Nothing.
''' </summary>
Public Class PSListViewItem
    Inherits ListViewItem
    Public Structure AntResult
        Public Property Nome As String
        Public Property Resultado As String
    End Structure
    Public Property Result As List(Of AntResult)
    Public Structure AntInfo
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
    End Structure
    Public ScanInfo As AntInfo
End Class
