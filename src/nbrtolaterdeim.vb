''' <summary>
''' Turns a numeric string into Arabic words for an amount of money, with the integer part in a
''' currency unit and up to two decimal digits in a subunit, then adds a fixed closing word.
''' getWords calls SpellNumber. SpellNumber splits off the decimal digits and walks the integer part
''' in three-digit groups from the right. It spells each group through GetHundreds, GetTens and
''' GetDigit, then attaches a place word chosen by GetIndex. Each group is prepended, so the highest
''' group comes first, and groups are joined by the connector An. Integer values from one to ten get
''' fixed currency phrasing, and all other values get the currency word appended.
''' </summary>
Public Class nbrtolaterdeim
    ''' <summary>
    ''' The connector is three characters long, and the trailing-connector check in SpellNumber
    ''' depends on that length.
    ''' </summary>
    Const An As String = " و "
    ''' <summary>
    ''' getWords appends this closing word after the whole spelled amount.
    ''' </summary>
    Const Ab As String = " فقـط"

    Public Function getWords(ByVal myNumber As String) As String
        ' SpellNumber has already added both currency words, so the suffix always ends the text.
        getWords = SpellNumber(myNumber) & Ab
    End Function
    ''' <summary>
    ''' Chooses the placeValue column for a group: 1 gives the singular, 2 the dual, and 3 through
    ''' 10 the plural. Anything else, including 0 and 11 and up, uses the singular. For example,
    ''' "005" has value 5 and maps to 3.
    ''' </summary>
    Private Function GetIndex(ByVal S As String) As Byte
        If (Val(S) = 1) Then
            GetIndex = 1
        ElseIf (Val(S) = 2) Then
            GetIndex = 2
        ElseIf (Val(S) >= 3 And Val(S) <= 10) Then
            GetIndex = 3
        Else
            GetIndex = 1
        End If
    End Function

    Private Function SpellNumber(ByVal MyNumber As String) As Object
        ' Define array to hold tens and decimal places.
        Dim Dp, Dg, Temp, Words, Pos10 As Object
        Dim Dh As String
        Dim naz As Object
        ' Rows are group positions: 2 is thousands, 3 millions, and 4 and 5 the higher places. Row
        ' 1 and rows 6 to 9 are never set, so the lowest group gets no place word.
        Dim placeValue(9, 3) As String
        placeValue(2, 1) = " ألف " : placeValue(2, 2) = " ألفين " : placeValue(2, 3) = " آلاف " : placeValue(3, 1) = " مليون " : placeValue(3, 2) = " مليونين " : placeValue(3, 3) = " ملايين " : placeValue(4, 1) = " بليون " : placeValue(4, 2) = " بليونين " : placeValue(4, 3) = " بلايين " : placeValue(5, 1) = " تريليون " : placeValue(5, 2) = " تريليونين " : placeValue(5, 3) = " تريليون "
        MyNumber = CStr(MyNumber)
        Dp = InStr(MyNumber, ".") ' Find decimal place.
        If Dp > 0 Then ' Convert decimal places.

            ' The fraction is padded with "00" and cut to two digits. So ".5" becomes "50" and is
            ' spelled as fifty, while ".05" stays "05" and is spelled as five.
            Temp = GetTens(Left(Mid(MyNumber, Dp + 1) & "00", 2))
            MyNumber = Trim(Left(MyNumber, Dp - 1)) ' Trim decimal places.

        End If
        ' Dg counts groups from the right and selects the placeValue row: 1 for units, 2 for
        ' thousands.
        Dg = 1
        ' Convert last 3 digits of MyNumber to speech.
        While MyNumber <> ""
            ' A group of all zeros yields no text, so it adds neither a number word nor a place
            ' word.
            Pos10 = GetHundreds(Right(MyNumber, 3))
            Dh = Right(MyNumber, 3)
            If Dg = 1 Then ' Append place value.
                If Pos10 <> "" Then
                    Words = Pos10 & placeValue(Dg, GetIndex(Dh)) & Words
                End If
            Else
                ' For thousands and above, a group worth 1 or 2 drops its number word and keeps
                ' only the singular or dual place word. For example, "2000" yields the dual
                ' thousands word followed by the connector.
                If Val(Right(MyNumber, 3)) <= 2 Then
                    If Pos10 <> "" Then
                        Words = placeValue(Dg, GetIndex(Dh)) & An & Words
                    End If
                Else
                    If Pos10 <> "" Then
                        Words = Pos10 & placeValue(Dg, GetIndex(Dh)) & An & Words
                    End If
                End If
            End If

            ' Removes the group just spelled; a leftover of one or two digits becomes the final,
            ' highest group.
            If Len(MyNumber) > 3 Then
                ' Trim last 3 digits of MyNumber.
                MyNumber = Left(MyNumber, Len(MyNumber) - 3)
            Else
                MyNumber = ""
            End If
            Dg = Dg + 1
        End While
        ' Clean up returned string.
        If Right(Words, 3) = An Then
            Words = Left(Words, Len(Words) - 3)
        End If
        naz = Words
        ' Only integer values 1 to 10 produce exactly a bare digit word or ten, and they get fixed
        ' phrasing. Hundreds words carry padding spaces and tens words differ, so larger amounts
        ' fall to Case Else.
        Select Case naz
            Case "" : Words = "صفر درهم"
            Case "واحد" : Words = "درهم واحد"
            Case "اثنين" : Words = "درهمان"
            Case "ثلاثة" : Words = "ثلاثة دراهم"
            Case "اربعة" : Words = "اربعة دراهم"
            Case "خمسة" : Words = "خمسة دراهم"
            Case "ستة" : Words = "ستة دراهم"
            Case "سبعة" : Words = "سبعة دراهم"
            Case "ثمانية" : Words = "ثمانية دراهم"
            Case "تسعة" : Words = "تسعة دراهم"
            Case "عشرة" : Words = "عشرة دراهم"
            Case Else : Words = Words & " درهم"
        End Select
        ' Clean up decimal places.
        naz = Temp
        ' Two decimal digits of 00 spell as empty and add nothing; a single one has its own
        ' wording; other values get the connector and the subunit word.
        Select Case naz
            Case "" : Temp = ""
            Case "واحد" : Temp = " و واحد فلس"
            Case Else : Temp = An & Temp & " فلس"
        End Select

        ' Return converted speech.
        SpellNumber = Words & Temp
    End Function

    ''' <summary>
    ''' Spells a group of up to three digits: the hundreds word, then either GetTens for the last
    ''' two digits or, if the tens digit is 0, the ones word, joined by "و ". For example, "305"
    ''' gives three hundred, "و ", then five.
    ''' </summary>
    Private Function GetHundreds(ByVal MyNumber As String) As Object
        Dim Result As String
        ' A zero group returns without setting a result, so the caller's Pos10 <> "" test skips
        ' it.
        If Val(MyNumber) = 0 Then Exit Function
        ' Pads short groups, e.g. "7" becomes "007", so the position checks below read the right
        ' digits.
        MyNumber = Right("000" & MyNumber, 3)
        ' Convert hundreds place.
        If Mid(MyNumber, 1, 1) <> "0" Then
            Dim naz = GetDigit(Mid(MyNumber, 1, 1))
            If naz = "واحد" Then
                Result = " مئة "
            ElseIf naz = "اثنين" Then
                Result = " مئتا "
            ElseIf naz = "ثلاثة" Then
                Result = " ثلاثمائة "
            ElseIf naz = "اربعة" Then
                Result = " اربعمائة "
            ElseIf naz = "خمسة" Then
                Result = " خمسمائة "
            ElseIf naz = "ستة" Then
                Result = " ستمائة "
            ElseIf naz = "سبعة" Then
                Result = " سبعمائة "
            ElseIf naz = "ثمانية" Then
                Result = " ثمانمائة "
            ElseIf naz = "تسعة" Then
                Result = " تسعمائة "
            Else
                Result = naz + " مئة "
            End If
        End If
        ' Convert tens place.
        If Mid(MyNumber, 2, 1) <> "0" Then
            Dim naz2 = GetTens(Mid(MyNumber, 2))
            If (Result = "") Then
                Result = naz2
            Else
                ' Hundreds words end with a space, so only one space comes before the connector.
                Result = Result & "و " & naz2
            End If

        Else
            ' If tens place is zero, then convert ones place.
            If Mid(MyNumber, 3, 1) <> "0" Then
                Dim naz2 = GetDigit(Mid(MyNumber, 3))
                If (Result = "") Then
                    Result = naz2
                Else
                    Result = Result & "و " & naz2
                End If

            End If
        End If
        GetHundreds = Result
    End Function
    ''' <summary>
    ''' Values 10 to 19 come from a table. Otherwise the ones word is placed before the tens word,
    ''' joined by An, so "25" gives five, the connector, then twenty. A leading 0, as in "05",
    ''' leaves only the ones word.
    ''' </summary>
    Private Function GetTens(ByVal TensText As String) As String
        Dim Result As String
        Result = "" ' Null out the temporary function value.
        If Val(Left(TensText, 1)) = 1 Then ' If value between 10-19...
            Select Case Val(TensText)
                Case 10 : Result = "عشرة"
                Case 11 : Result = "احد عشر"
                Case 12 : Result = "اثنا عشر"
                Case 13 : Result = "ثلاثة عشر"
                Case 14 : Result = "أربعة عشر"
                Case 15 : Result = "خمسة عشر"
                Case 16 : Result = "ستة عشر"
                Case 17 : Result = "سبعة عشر"
                Case 18 : Result = "ثمانية عشر"
                Case 19 : Result = "تسعة عشر"
                Case Else
            End Select
        Else ' If value between 20-99...
            Select Case Val(Left(TensText, 1))
                Case 2 : Result = "عشرون "
                Case 3 : Result = "ثلاثون "
                Case 4 : Result = "أربعون "
                Case 5 : Result = "خمسون "
                Case 6 : Result = "ستون "
                Case 7 : Result = "سبعون "
                Case 8 : Result = "ثمانون "
                Case 9 : Result = "تسعون "
                Case Else
            End Select
            ' Retrieve ones place.
            If GetDigit(Right(TensText, 1)) = "" Or Result = "" Then
                Result = GetDigit(Right(TensText, 1)) & Result
            Else
                Result = GetDigit(Right(TensText, 1)) & An & Result
            End If

        End If
        GetTens = Result
    End Function

    ''' <summary>
    ''' Maps one digit to its Arabic word. Zero, or anything Val reads as zero, gives an empty
    ''' string, which callers treat as no digit.
    ''' </summary>
    Private Function GetDigit(ByVal Digit As String) As String
        Select Case Val(Digit)
            Case 1 : GetDigit = "واحد"
            Case 2 : GetDigit = "اثنين"
            Case 3 : GetDigit = "ثلاثة"
            Case 4 : GetDigit = "اربعة"
            Case 5 : GetDigit = "خمسة"
            Case 6 : GetDigit = "ستة"
            Case 7 : GetDigit = "سبعة"
            Case 8 : GetDigit = "ثمانية"
            Case 9 : GetDigit = "تسعة"
            Case Else : GetDigit = ""
        End Select
    End Function
End Class
