''' <summary>
''' Spells a numeric string out as Arabic words for an amount in dinars and two-digit cents,
''' followed by a fixed suffix. getWords is the only public entry and hands the string to
''' SpellNumber. SpellNumber splits off the fraction and walks the integer part three digits at a
''' time from the right. It spells each group with GetHundreds, which relies on GetTens and
''' GetDigit. GetIndex picks the singular, dual or plural place word for each group, and a final
''' pass chooses the dinar wording and appends the cents phrase.
''' </summary>
Public Class NumberToWords

    ''' <summary>
    ''' Joiner placed after every group above the units and before the cents; its three-character
    ''' length is what the trailing trim in SpellNumber relies on.
    ''' </summary>
    Const An As String = " و "
    ''' <summary>
    ''' Suffix appended by getWords to every spelled amount.
    ''' </summary>
    Const Ab As String = " فقـط"
    ''' <summary>
    ''' Returns the SpellNumber wording for myNumber with Ab appended.
    ''' </summary>
    Public Function getWords(ByVal myNumber As [String]) As [String]

        Dim Result As [String]

        Result = SpellNumber(myNumber) & Ab

        Return Result

    End Function

    ''' <summary>
    ''' Chooses the PlaceWords column for a three-digit group: 1 gives singular, 2 dual, 3 to 10
    ''' plural, and anything else, including 0 and 11 to 999, falls back to singular; e.g. group
    ''' "005" gives 3.
    ''' </summary>
    Private Function GetIndex(ByVal S As [String]) As [Byte]
        Dim Index As [Byte]

        If Val(S) = 1 Then
            Index = 1
        ElseIf Val(S) = 2 Then
            Index = 2
        ElseIf Val(S) >= 3 And Val(S) <= 10 Then
            Index = 3
        Else
            Index = 1
        End If

        Return Index

    End Function

    ''' <summary>
    ''' Only the first two digits after a decimal point count, padded with zeros, so ".5" is read as
    ''' 50 cents and ".123" as 12.
    ''' </summary>
    Private Function SpellNumber(ByVal MyNumber As [String])
        Dim Dinars, Fraction, Frana
        Dim Place, Words
        ' Row is the group position counted from the right and column the GetIndex form; row 1 is
        ' left unset, so the units group gets no place word.
        Dim PlaceWords(9, 3) As String

        PlaceWords(2, 1) = " ألف "
        PlaceWords(2, 2) = " ألفين "
        PlaceWords(2, 3) = " آلاف "

        PlaceWords(3, 1) = " مليون "
        PlaceWords(3, 2) = " مليونين "
        PlaceWords(3, 3) = " ملايين "

        PlaceWords(4, 1) = " بليون "
        PlaceWords(4, 2) = " بليونين "
        PlaceWords(4, 3) = " بلايين "

        PlaceWords(5, 1) = " تريليون "
        PlaceWords(5, 2) = " تريليونين "
        PlaceWords(5, 3) = " تريليون "


        MyNumber = Convert.ToString(MyNumber)
        Fraction = InStr(MyNumber, ".")

        If Fraction > 0 Then
            Frana = GetTens(Left(Mid(MyNumber, Fraction + 1) & "00", 2))

            MyNumber = Trim(Left(MyNumber, Fraction - 1))
        End If

        Place = 1

        ' Each pass consumes the rightmost three digits and prepends their words, so higher groups
        ' end up first in Dinars.
        Do While MyNumber <> ""

            Words = GetHundreds(Right(MyNumber, 3))

            Dim S = Right(MyNumber, 3)
            If Place = 1 Then
                If Words <> "" Then
                    Dinars = Words & PlaceWords(Place, GetIndex(S)) & Dinars
                End If
            Else
                ' A thousands or higher group of one or two is written by its singular or dual
                ' place word alone, with no number word before it; e.g. for "2000" the group "2"
                ' yields only the dual thousand word followed by An.
                If Val(Right(MyNumber, 3)) <= 2 Then
                    If Words <> "" Then
                        Dinars = PlaceWords(Place, GetIndex(S)) & An & Dinars
                    End If
                Else
                    If Words <> "" Then
                        Dinars = Words & PlaceWords(Place, GetIndex(S)) & An & Dinars
                    End If
                End If
            End If

            If Len(MyNumber) > 3 Then
                MyNumber = Left(MyNumber, Len(MyNumber) - 3)
            Else
                MyNumber = ""
            End If

            Place = Place + 1
        Loop

        ' A trailing joiner remains when every lower group is zero; e.g. "1000" leaves the
        ' thousand word followed by An, which this removes.
        If Right(Dinars, 3) = An Then
            Dinars = Left(Dinars, Len(Dinars) - 3)
        End If

        ' Only a bare number word from one to ten matches a fixed wording; every other result,
        ' including any with a place word, gets " دينارا" appended.
        Select Case Dinars
            Case ""
                Dinars = "صفر دينار"

            Case "واحد"
                Dinars = "دينار واحد"

            Case "اثنين"
                Dinars = "ديناران"

            Case "ثلاثة"
                Dinars = "ثلاثة دنانير"
            Case "اربعة"
                Dinars = "اربعة دنانير"
            Case "خمسة"
                Dinars = "خمسة دنانير"
            Case "ستة"
                Dinars = "ستة دنانير"
            Case "سبعة"
                Dinars = "سبعة دنانير"
            Case "ثمانية"
                Dinars = "ثمانية دنانير"
            Case "تسعة"
                Dinars = "تسعة دنانير"
            Case "عشرة"
                Dinars = "عشرة دنانير"
            Case Else
                Dinars = Dinars & " دينارا"
        End Select

        ' Cents of exactly one, as from ".01" where GetTens("01") returns the units word alone,
        ' get a fixed phrase; other cents follow An with the cents word.
        Select Case Frana
            Case ""
                Frana = ""
            Case "واحد"
                Frana = " و واحد سنتيم"
            Case Else
                Frana = An & Frana & " سنتيم"
        End Select

        SpellNumber = Dinars & Frana

    End Function

    ''' <summary>
    ''' Exits without assigning a result when the group's value is zero; otherwise builds the
    ''' hundreds word, then "و " and the tens-and-units words, e.g. "105" gives the hundred word
    ''' joined to "خمسة".
    ''' </summary>
    Private Function GetHundreds(ByVal MyNumber As [String])
        Dim Result As [String]

        If Val(MyNumber) = 0 Then Exit Function

        ' Pads to three digits so that short groups, such as the leading "1" of "1234", line up
        ' their hundreds, tens and units positions.
        MyNumber = Right("000" & MyNumber, 3)

        If Mid(MyNumber, 1, 1) <> "0" Then
            Dim digit = GetDigit(Mid(MyNumber, 1, 1))
            If (digit = "واحد") Then
                Result = " مئة "
            ElseIf (digit = "اثنين") Then
                Result = " مئتا "
            ElseIf (digit = "ثلاثة") Then
                Result = " ثلاثمائة "
            ElseIf (digit = "اربعة") Then
                Result = " اربعمائة "
            ElseIf (digit = "خمسة") Then
                Result = " خمسمائة "
            ElseIf (digit = "ستة") Then
                Result = " ستمائة "
            ElseIf (digit = "سبعة") Then
                Result = " سبعمائة "
            ElseIf (digit = "ثمانية") Then
                Result = " ثمانمائة "
            ElseIf (digit = "تسعة") Then
                Result = " تسعمائة "
            Else
                Result = digit & " مئة "
            End If
        End If

        ' A nonzero tens digit sends the last two digits to GetTens, which also covers the units
        ' digit; only when tens is zero is the units digit spelled alone.
        If Mid(MyNumber, 2, 1) <> "0" Then
            Dim tens = GetTens(Mid(MyNumber, 2))
            If (Result = "") Then
                Result = tens
            Else
                Result = Result & "و " & tens
            End If
        ElseIf Mid(MyNumber, 3, 1) <> "0" Then
            Dim digit = GetDigit(Mid(MyNumber, 3))
            If (Result = "") Then
                Result = digit
            Else
                Result = Result & "و " & digit
            End If
        End If

        GetHundreds = Result

    End Function

    ''' <summary>
    ''' Expects two digits; 10 to 19 are matched as whole values, otherwise the tens digit gives the
    ''' tens word and the units digit is put before it.
    ''' </summary>
    Private Function GetTens(ByVal TensText As [String]) As String
        Dim Result As String = ""
        If Val(Left(TensText, 1)) = 1 Then
            Dim universal As Double = Val(TensText)
            If universal = 10 Then
                Result = "عشرة"
            ElseIf universal = 11 Then
                Result = "احد عشر"
            ElseIf universal = 12 Then
                Result = "اثنا عشر"
            ElseIf universal = 13 Then
                Result = "ثلاثة عشر"
            ElseIf universal = 14 Then
                Result = "أربعة عشر"
            ElseIf universal = 15 Then
                Result = "خمسة عشر"
            ElseIf universal = 16 Then
                Result = "ستة عشر"
            ElseIf universal = 17 Then
                Result = "سبعة عشر"
            ElseIf universal = 18 Then
                Result = "ثمانية عشر"
            ElseIf universal = 19 Then
                Result = "تسعة عشر"
            Else : Result = ""
            End If
        Else
            ' E.g. "34" builds the tens word for 3, then the units word for 4 and An are put in
            ' front of it.
            Dim universal As Double = Val(Left(TensText, 1))
            If universal = 2 Then
                Result = "عشرون "
            ElseIf universal = 3 Then
                Result = "ثلاثون "
            ElseIf universal = 4 Then
                Result = "أربعون "
            ElseIf universal = 5 Then
                Result = "خمسون "
            ElseIf universal = 6 Then
                Result = "ستون "
            ElseIf universal = 7 Then
                Result = "سبعون "
            ElseIf universal = 8 Then
                Result = "ثمانون "
            ElseIf universal = 9 Then
                Result = "تسعون "
            End If

            ' With a zero units digit only the tens word is left, so 20 gives "عشرون"; with a zero
            ' tens digit, as in cents "05", only the unit.
            If GetDigit(Right(TensText, 1)) = "" Or Result = "" Then
                Result = GetDigit(Right(TensText, 1)) & Result
            Else
                Result = GetDigit(Right(TensText, 1)) & An & Result
            End If
        End If
        GetTens = Result
    End Function

    ''' <summary>
    ''' Val reads the leading numeric part, so zero, an empty string or a non-digit all yield an
    ''' empty result.
    ''' </summary>
    Private Function GetDigit(ByVal Digit As [String]) As String
        Dim m As Double = Val(Digit)
        If m = 1 Then
            GetDigit = "واحد"
        ElseIf m = 2 Then
            GetDigit = "اثنين"
        ElseIf m = 3 Then
            GetDigit = "ثلاثة"
        ElseIf m = 4 Then
            GetDigit = "اربعة"
        ElseIf m = 5 Then
            GetDigit = "خمسة"
        ElseIf m = 6 Then
            GetDigit = "ستة"
        ElseIf m = 7 Then
            GetDigit = "سبعة"
        ElseIf m = 8 Then
            GetDigit = "ثمانية"
        ElseIf m = 9 Then
            GetDigit = "تسعة"
        Else : GetDigit = ""
        End If

    End Function
End Class
