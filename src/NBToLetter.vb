''' <summary>
''' Writes an amount in French words, followed by the currency name and, when there are any, by
''' " et " the sub-units with their name: 1234.5 with "Dinar", "Centime" and 2 decimals gives
''' "mille deux cent trente-quatre Dinars et cinquante Centimes". Names take an s from two.
''' </summary>
Public Class NBToLetter
    Private Shared ReadOnly Units() As String = {"zéro", "un", "deux", "trois", "quatre", "cinq", "six", "sept", "huit", "neuf", "dix",
        "onze", "douze", "treize", "quatorze", "quinze", "seize", "dix-sept", "dix-huit", "dix-neuf"}
    Private Shared ReadOnly Tens() As String = {"", "", "vingt", "trente", "quarante", "cinquante", "soixante", "soixante", "quatre-vingt", "quatre-vingt"}

    ''' <summary>
    ''' amount is a number or its text, with or without group separators ("1,234.50").
    ''' </summary>
    Public Function NbEnLettres(amount As Object, currency As String, subunit As String, decimals As Integer) As String
        Dim value As Decimal
        If TypeOf amount Is String Then
            value = Decimal.Parse(CStr(amount), Globalization.NumberStyles.Number)
        Else
            value = CDec(amount)
        End If
        Dim factor As Decimal = CDec(10 ^ decimals)
        Dim whole As Decimal = Decimal.Truncate(value)
        Dim part As Decimal = Decimal.Round((value - whole) * factor)
        If part = factor Then
            whole += 1
            part = 0
        End If
        Dim text As String = Words(whole) & " " & Named(currency, whole)
        If part <> 0 Then text &= " et " & Words(part) & " " & Named(subunit, part)
        Return text.Trim()
    End Function

    Private Shared Function Named(name As String, count As Decimal) As String
        If count >= 2 AndAlso Not String.IsNullOrEmpty(name) AndAlso Not name.EndsWith("s") AndAlso Not name.EndsWith("x") Then Return name & "s"
        Return name
    End Function

    Private Shared Function Words(number As Decimal) As String
        If number = 0 Then Return Units(0)
        Dim groups As New List(Of String)
        Dim milliards As Integer = CInt(Decimal.Truncate(number / 1000000000D))
        Dim millions As Integer = CInt(Decimal.Truncate(number / 1000000D) Mod 1000)
        Dim thousands As Integer = CInt(Decimal.Truncate(number / 1000D) Mod 1000)
        Dim rest As Integer = CInt(number Mod 1000)
        If milliards > 0 Then groups.Add(Hundreds(milliards, True) & If(milliards > 1, " milliards", " milliard"))
        If millions > 0 Then groups.Add(Hundreds(millions, True) & If(millions > 1, " millions", " million"))
        If thousands = 1 Then groups.Add("mille")
        If thousands > 1 Then groups.Add(Hundreds(thousands, False) & " mille")
        If rest > 0 Then groups.Add(Hundreds(rest, True))
        Return String.Join(" ", groups)
    End Function

    ''' <summary>
    ''' 1 to 999. cents and quatre-vingts keep their s only at the end of the numeral or before
    ''' million and milliard (last), not before mille: deux cents, deux cent mille.
    ''' </summary>
    Private Shared Function Hundreds(number As Integer, last As Boolean) As String
        Dim hundred As Integer = number \ 100
        Dim rest As Integer = number Mod 100
        Dim text As String = ""
        If hundred = 1 Then text = "cent"
        If hundred > 1 Then text = Units(hundred) & If(rest = 0 AndAlso last, " cents", " cent")
        If rest > 0 Then text = (text & " " & BelowHundred(rest, last)).Trim()
        Return text
    End Function

    Private Shared Function BelowHundred(number As Integer, last As Boolean) As String
        If number < 20 Then Return Units(number)
        Dim ten As Integer = number \ 10
        Dim unit As Integer = number Mod 10
        ' 70 to 79 and 90 to 99 count on from dix: soixante-douze, quatre-vingt-dix-neuf.
        If ten = 7 OrElse ten = 9 Then unit += 10
        If unit = 0 Then Return Tens(ten) & If(ten = 8 AndAlso last, "s", "")
        ' vingt et un ... soixante et onze, but quatre-vingt-un.
        If ten < 8 AndAlso (unit = 1 OrElse unit = 11) Then Return Tens(ten) & " et " & Units(unit)
        Return Tens(ten) & "-" & Units(unit)
    End Function
End Class
