Module Module1
    Public username As String
End Module
