Module Module1
    Public username As String

    ''' <summary>
    ''' The factor of an invoice line's Unité cell in its duty: the cell's number, or 1 for a text
    ''' or empty unit.
    ''' </summary>
    Public Function unitF(ByVal v As Object) As Double
        If IsNumeric(v) Then Return CDbl(v)
        Return 1
    End Function
End Module
