''' <summary>
''' Spells a numeric string as Arabic riyal words with an optional halala part, ending with the Ab
''' suffix. getWords calls SpellNumber, which reads the integer part in three-digit groups from the
''' right. Each group is spelled by GetHundreds, which calls GetTens and GetDigit. A scale word is
''' picked from the Dinar table by group position and by GetIndex.
''' </summary>
Public Class nbtolaterRial
    Private Const An As String = " و "
    Private Const Ab As String = " فقـط"

    ''' <summary>
    ''' The result always ends with Ab, including the zero case.
    ''' </summary>
    Function getWords(ByVal myNumber As String) As String
        Dim Temp As String = SpellNumber(myNumber) & Ab
        Return (Temp)
    End Function

    ''' <summary>
    ''' Chooses the Dinar column: 1 is singular, 2 is dual and 3 to 10 is plural. Any other value,
    ''' including 0 and 11 or more, falls back to column 1, so "005" gives 3 and "250" gives 1.
    ''' </summary>
    Private Function GetIndex(S As String) As Byte
        If Val(S) = 1 Then
            GetIndex = 1
        ElseIf Val(S) = 2 Then
            GetIndex = 2
        ElseIf Val(S) >= 3 And Val(S) <= 10 Then
            GetIndex = 3
        Else
            GetIndex = 1

        End If
    End Function
    Private Function SpellNumber(ByVal MyNumber As String)
        Dim Place, Temp, Dirhams, Cents, i
        ' The first index is the group position counted from the right. Only rows 2 to 5 are
        ' filled, so the units group and groups past the fifth get no scale word, because unset
        ' elements concatenate as empty.
        Dim Dinar(9, 3) As String

        Dinar(2, 1) = " ألف "
        Dinar(2, 2) = " ألفين "
        Dinar(2, 3) = " آلاف "
        Dinar(3, 1) = " مليون "
        Dinar(3, 2) = " مليونين "
        Dinar(3, 3) = " ملايين "
        Dinar(4, 1) = " بليون "
        Dinar(4, 2) = " بليونين "
        Dinar(4, 3) = " بلايين "
        Dinar(5, 1) = " تريليون "
        Dinar(5, 2) = " تريليونين "
        Dinar(5, 3) = " تريليون "

        MyNumber = Convert.ToString(MyNumber)
        Place = InStr(MyNumber, ".", CompareMethod.Binary)

        If Place > 0 Then
            ' Only the first two fraction digits are used, and short fractions are padded on the
            ' right: "12.5" becomes "500", then "50", then the word for fifty.
            Cents = GetTens(Left(Mid(MyNumber, Place + 1) & "00", 2))
            MyNumber = Trim(Left(MyNumber, Place - 1))
        End If

        i = 1

        Do While MyNumber <> ""
            Temp = GetHundreds(Right(MyNumber, 3))
            Dim A As String = Right(MyNumber, 3)

            If i = 1 Then
                If Temp <> "" Then
                    ' The units group is prepended without a trailing An, so a joiner appears only
                    ' between groups.
                    Dirhams = Temp & Dinar(i, GetIndex(A)) & Dirhams
                End If
            ElseIf Val(Right(MyNumber, 3)) <= 2 Then
                If Temp <> "" Then
                    Dirhams = Dinar(i, GetIndex(A)) + An & Dirhams
                End If
            Else
                ' Groups of "000" spell as empty and are skipped, so they add neither a scale word
                ' nor a joiner.
                If Temp <> "" Then
                    Dirhams = Temp & Dinar(i, GetIndex(A)) & An & Dirhams
                End If
            End If

            If Len(MyNumber) > 3 Then
                MyNumber = Left(MyNumber, Len(MyNumber) - 3)
            Else
                MyNumber = ""
            End If
            i = i + 1
        Loop

        ' A trailing An is left when every lower group was zero. For "2000", "000" adds nothing,
        ' then "2" adds the dual thousand word plus An, which is cut off here.
        If Right(Dirhams, 3) = An Then
            Dirhams = Left(Dirhams, Len(Dirhams) - 3)
        End If

        ' Exact matches happen only for single-group values 1 to 10, whose spelling is a bare word
        ' with no padding. All other amounts take the accusative riyal word.
        Select Case Dirhams
            Case ""

                Dirhams = "صفر ريـال"
            Case "واحد"
                Dirhams = "ريـال واحد"
            Case "اثنين"
                Dirhams = "ريـالان"
            Case "ثلاثة"
                Dirhams = "ثلاثة ريـالات"
            Case "اربعة"
                Dirhams = "اربعة ريـالات"
            Case "خمسة"
                Dirhams = "خمسة ريـالات"
            Case "ستة"
                Dirhams = "ستة ريـالات"
            Case "سبعة"
                Dirhams = "سبعة ريـالات"
            Case "ثمانية"
                Dirhams = "ثمانية ريـالات"
            Case "تسعة"
                Dirhams = "تسعة ريـالات"
            Case "عشرة"
                Dirhams = "عشرة ريـالات"
            Case Else
                Dirhams = Dirhams & " ريـالا"
        End Select

        ' ".00" spells as empty, so no halala part is added. ".01" spells as the word for one and
        ' uses the fixed phrase.
        Select Case Cents
            Case ""
                Cents = ""
            Case "واحد"
                Cents = " و واحد هلله"
            Case Else
                Cents = An & Cents & " هلله"
        End Select

        SpellNumber = Dirhams & Cents
    End Function

    Private Function GetHundreds(ByVal MyNumber As String)
        Dim Result As String
        ' Zero returns without setting a value, so callers see an empty result and skip the group.
        If Val(MyNumber) = 0 Then Exit Function
        ' Left-padding lets "2" and "25" be read by fixed positions, as "002" and "025".
        MyNumber = Right("000" & MyNumber, 3)

        ' Convert the hundreds place.
        If Mid(MyNumber, 1, 1) <> "0" Then
            Dim p As String = GetDigit(Mid(MyNumber, 1, 1))
            If p = "واحد" Then
                Result = " مئة "
            ElseIf p = "اثنين" Then
                Result = " مئتا "
            ElseIf p = "ثلاثة" Then
                Result = " ثلاثمائة "
            ElseIf p = "اربعة" Then
                Result = " اربعمائة "
            ElseIf p = "خمسة" Then
                Result = " خمسمائة "
            ElseIf p = "ستة" Then
                Result = " ستمائة "
            ElseIf p = "سبعة" Then
                Result = " سبعمائة "
            ElseIf p = "ثمانية" Then
                Result = " ثمانمائة "
            ElseIf p = "تسعة" Then
                Result = " تسعمائة "
            Else
                Result = p & " مئة "
            End If
        End If

        ' Convert the tens and units places.
        If Mid(MyNumber, 2, 1) <> "0" Then
            Dim p As String = GetTens(Mid(MyNumber, 2))
            If Result = "" Then
                Result = p
            Else
                Result = Result & "و " & p
            End If

        Else
            If Mid(MyNumber, 3, 1) <> "0" Then
                Dim p As String = GetDigit(Mid(MyNumber, 3))
                If Result = "" Then
                    Result = p
                Else
                    Result = Result & "و " & p
                End If

            End If
        End If

        GetHundreds = Result
    End Function

    ''' <summary>
    ''' Takes a two-character string. A leading "1" uses the 10 to 19 table. Otherwise units come
    ''' before tens, joined by An: "25" gives five, An, twenty. With a leading "0", only the units
    ''' word remains, so "05" gives five and "00" gives empty.
    ''' </summary>
    Private Function GetTens(ByVal TensText As String) As String
        Dim Result As String

        Result = "" ' Null out the temporary function value.

        If Val(Left(TensText, 1)) = 1 Then ' If value between 10-19...
            Select Case Val(TensText)
                Case 10
                    Result = "عشرة"
                Case 11
                    Result = "احد عشر"
                Case 12
                    Result = "اثنا عشر"
                Case 13
                    Result = "ثلاثة عشر"
                Case 14
                    Result = "أربعة عشر"
                Case 15
                    Result = "خمسة عشر"
                Case 16
                    Result = "ستة عشر"
                Case 17
                    Result = "سبعة عشر"
                Case 18
                    Result = "ثمانية عشر"
                Case 19
                    Result = "تسعة عشر"
                Case Else
            End Select
        Else ' If value between 20-99...
            Select Case Val(Left(TensText, 1))
                Case 2
                    Result = "عشرون "
                Case 3
                    Result = "ثلاثون "
                Case 4
                    Result = "أربعون "
                Case 5
                    Result = "خمسون "
                Case 6
                    Result = "ستون "
                Case 7
                    Result = "سبعون "
                Case 8
                    Result = "ثمانون "
                Case 9
                    Result = "تسعون "
                Case Else
            End Select

            If GetDigit(Right(TensText, 1)) = "" Or Result = "" Then
                Result = GetDigit(Right(TensText, 1)) & Result
            Else
                Result = GetDigit(Right(TensText, 1)) & An & Result
            End If

        End If

        GetTens = Result

    End Function
    Private Function GetDigit(ByVal Digit As String) As String
        ' Anything Val reads as 0 or outside 1 to 9 maps to an empty string, which callers use to
        ' drop the part.
        Select Case Val(Digit)
            Case 1
                GetDigit = "واحد"
            Case 2
                GetDigit = "اثنين"
            Case 3
                GetDigit = "ثلاثة"
            Case 4
                GetDigit = "اربعة"
            Case 5
                GetDigit = "خمسة"
            Case 6
                GetDigit = "ستة"
            Case 7
                GetDigit = "سبعة"
            Case 8
                GetDigit = "ثمانية"
            Case 9
                GetDigit = "تسعة"
            Case Else
                GetDigit = ""
        End Select
    End Function

End Class
