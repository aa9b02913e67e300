''' <summary>
''' Turns a numeric string into Arabic words for an amount of money with a main unit and a hundredth
''' unit, and appends a closing word. Each class handles one currency; nbtolaterDj uses جنيه with
''' ملليم, and nbtolaterliral uses ليرة with قرش. The public getWords calls SpellNumber. SpellNumber
''' splits off up to two fraction digits and walks the integer part in three-digit groups from the
''' right. It uses GetHundreds, GetTens and GetDigit for the number words, and GetIndex to pick the
''' singular, dual or plural scale word from the Place table. Nothing is kept between calls, since
''' every table and buffer is local to SpellNumber.
''' </summary>
Public Class nbtolaterDj

    ''' <summary>
    ''' Connector placed between scale groups and between the main and fraction amounts; it is
    ''' exactly three characters, which the trailing-connector trim in SpellNumber relies on.
    ''' </summary>
    Const An = " و "
    ''' <summary>
    ''' Closing word that getWords always appends, even for a zero amount.
    ''' </summary>
    Const Ab = " فقـط"


    ''' <summary>
    ''' The string is passed to SpellNumber without any check. An empty string gives the zero-amount
    ''' wording, and text after a "." is read as the fraction.
    ''' </summary>
    Function getWords(ByVal myNumber As String) As String
        'this function using numbers from 1 to 999 999 999 999
        Dim strWord As String = SpellNumber(myNumber) & Ab
        Return strWord
    End Function


    ''' <summary>
    ''' Maps a group's value to the second index of Place: 1 gives the singular form, 2 the dual and
    ''' 3 to 10 the plural. Everything else, including 0 and 11 and above, falls back to 1, so "015"
    ''' (Val 15) picks " ألف " for 15,000.
    ''' </summary>
    Private Function GetIndex(ByVal S As String) As Byte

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


    ''' <summary>
    ''' Builds the words from the lowest three-digit group upward, prefixing each new group to
    ''' Dinar. Count is the group number, so Count 2 means thousands and Count 5 trillions. The
    ''' first row of Place is never filled, so the lowest group gets an empty scale word.
    ''' </summary>
    Private Function SpellNumber(ByVal MyNumber As String)

        ' Variable Declarations
        Dim Dinar
        Dim Temp
        Dim Triplet As String
        Dim DecimalPlace, Count
        ' Indexed as Place(group, form), where the form comes from GetIndex.
        Dim Place(9, 3) As String
        Dim MlyText

        ' Initialize Place array
        Place(2, 1) = " ألف "          'Thousands
        Place(2, 2) = " ألفين "           'Thousands
        Place(2, 3) = " آلاف "   'Thousands
        Place(3, 1) = " مليون "          'Millions
        Place(3, 2) = " مليونين "           'Millions
        Place(3, 3) = " ملايين "       'Millions
        Place(4, 1) = " بليون "      'Billions
        Place(4, 2) = " بليونين "      'Billions
        Place(4, 3) = " بلايين "      'Billions
        Place(5, 1) = " تريليون "      'Trillions
        Place(5, 2) = " تريليونين "      'Trillions
        Place(5, 3) = " تريليون "      'Trillions

        MyNumber = Convert.ToString(MyNumber)
        ' Convert to Dinar and Mly portion of the number
        DecimalPlace = InStr(MyNumber, ".")

        'find if the number containe "."
        ' Convert Mly portion of the number into words.
        If DecimalPlace > 0 Then
            ' The fraction is padded to at least two digits and cut to two, so "12.5" gives "50"
            ' and reads as fifty, while "12.567" gives "56".
            MlyText = GetTens(Left(Mid(MyNumber, DecimalPlace + 1) & "00", 2))
            ' Only the digits before the first "." stay. A leading "." leaves an empty integer
            ' part, which later becomes the zero wording.
            MyNumber = Trim(Left(MyNumber, DecimalPlace - 1))


        End If

        Count = 1
        Do While MyNumber <> ""
            ' Right returns the whole string when fewer than three digits remain, so the top group
            ' may be one or two digits long.
            Temp = GetHundreds(Right(MyNumber, 3))
            Triplet = Right(MyNumber, 3)


            If Count = 1 Then

                ' The lowest group has no connector after it. A group that is all zeros returns
                ' nothing from GetHundreds and adds nothing.
                If Temp <> "" Then Dinar = Temp & Place(Count, GetIndex(Triplet)) & Dinar

            ElseIf Val(Right(MyNumber, 3)) <= 2 Then
                ' For a group worth 1 or 2, the digit word is dropped, because the dual or
                ' singular scale word already carries the count. For example, 2,000 becomes "
                ' ألفين " followed by the connector.
                If Temp <> "" Then Dinar = Place(Count, GetIndex(Triplet)) & An & Dinar

            Else
                ' Other groups keep their words in front of the scale word. For example, 5,000 is
                ' GetHundreds("5") = "خمسة" plus Place(2, 3).
                If Temp <> "" Then Dinar = Temp & Place(Count, GetIndex(Triplet)) & An & Dinar

            End If


            ' Drops the group just handled. When three or fewer digits remain, the string is
            ' emptied to end the loop.
            If Len(MyNumber) > 3 Then
                MyNumber = Left(MyNumber, Len(MyNumber) - 3)
            Else
                MyNumber = ""

            End If
            Count = Count + 1
        Loop

        ' A zero lower part leaves the connector added by a higher group dangling at the end. For
        ' example, "2000" ends in the connector after " ألفين ", and this line cuts it off.
        If Right(Dinar, 3) = An Then Dinar = Left(Dinar, Len(Dinar) - 3)

        ' Only a whole amount that is a single bare word matches a named case, which means an
        ' integer part from 1 to 10 or an empty result. Larger amounts, such as 11 ("احد عشر"),
        ' fall to Case Else and get the suffix form.
        Select Case Dinar
            Case ""
                Dinar = "صفر جنيه"
            Case "واحد"
                Dinar = "جنيه واحد"
            Case "اثنين"

                Dinar = "جنيهان"
            Case "ثلاثة"

                Dinar = "ثلاثة جنيهات"
            Case "اربعة"

                Dinar = "اربعة جنيهات"
            Case "خمسة"

                Dinar = "خمسة جنيهات"
            Case "ستة"

                Dinar = "ستة جنيهات"
            Case "سبعة"

                Dinar = "سبعة جنيهات"
            Case "ثمانية"

                Dinar = "ثمانية جنيهات"
            Case "تسعة"

                Dinar = "تسعة جنيهات"
            Case "عشرة"

                Dinar = "عشرة جنيهات"
            Case Else
                Dinar = Dinar & " جنيها"

        End Select

        ' An input without ".", or with a fraction of "00", leaves MlyText empty, so no fraction
        ' text is added.
        Select Case MlyText
            Case ""
                MlyText = ""
            Case "واحد"


                ' A fraction of "01" spells as "واحد" through GetTens and gets this fixed wording
                ' instead of the general pattern.
                MlyText = " و واحد ملليم"
            Case Else    ' mly only
                MlyText = An & MlyText & " ملليم"

        End Select

        Return Dinar & MlyText
    End Function


    ''' <summary>
    ''' Spells one group of up to three digits. A value of 0 returns before DinarCond is set, which
    ''' callers treat as empty.
    ''' </summary>
    Private Function GetHundreds(ByVal MyNumber As String)

        Dim DinarCond As String
        If Val(MyNumber) = 0 Then Exit Function

        ' Left-pads to three digits, so "5" becomes "005" and the fixed positions 1 to 3 below
        ' always mean hundreds, tens and ones.
        MyNumber = Right("000" & MyNumber, 3)
        'convert the hundred place of only number totext 
        If Mid(MyNumber, 1, 1) <> "0" Then

            Dim ValText As String = GetDigit(Mid(MyNumber, 1, 1))
            Select Case ValText
                Case "واحد"

                    DinarCond = " مئة "
                Case "اثنين"


                    DinarCond = " مئتا "
                Case "ثلاثة"

                    DinarCond = " ثلاثمائة "

                Case "اربعة"

                    DinarCond = " اربعمائة "
                Case "خمسة"

                    DinarCond = " خمسمائة "

                Case "ستة"

                    DinarCond = " ستمائة "

                Case "سبعة"


                    DinarCond = " سبعمائة "

                Case "ثمانية"

                    DinarCond = " ثمانمائة "

                Case "تسعة"
                    DinarCond = " تسعمائة "

                Case Else
                    DinarCond = ValText + " مئة "

            End Select

        End If


        'convert the tens and ones place 
        If Mid(MyNumber, 2, 1) <> "0" Then
            Dim ValTens As String = GetTens(Mid(MyNumber, 2))
            ' With no hundreds digit, the tens text stands alone. Otherwise "و " joins it, so 250
            ' gives " مئتا و خمسون ".
            If DinarCond = "" Then
                DinarCond = ValTens
            Else

                DinarCond = DinarCond & "و " & ValTens
            End If

        Else
            ' Reached only when the tens digit is 0, so the ones digit is spelled alone. For
            ' example, 305 gives " ثلاثمائة و خمسة".
            If Mid(MyNumber, 3, 1) <> "0" Then
                Dim ValDigit As String = GetDigit(Mid(MyNumber, 3))
                If DinarCond = "" Then
                    DinarCond = ValDigit
                Else
                    DinarCond = DinarCond & "و " & ValDigit

                End If

            End If
        End If

        GetHundreds = DinarCond

    End Function


    ''' <summary>
    ''' Expects a two-character string. A tens digit of 1 selects a fixed teen word. Otherwise the
    ''' ones word comes first, then the connector, then the tens word; for example, "25" gives "خمسة
    ''' و عشرون ".
    ''' </summary>
    Private Function GetTens(ByVal TensText As String) As String

        Dim Result As String
        Result = ""           'null out the temporary function value
        ' Val reads the single character, so "1x" takes the teen branch and "0x" or "2x" to "9x"
        ' take the other branch.
        If Val(Left(TensText, 1)) = 1 Then   ' If value between 10-19...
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
                    Result = ""
            End Select
        Else                                 ' If value between 20-99...
            ' A tens digit of 0 leaves Result empty, so "05" yields only the ones word, as the
            ' next step shows.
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

            ' A zero ones or tens digit adds no connector, so "30" yields just "ثلاثون " and "05" "خمسة".
            If GetDigit(Right(TensText, 1)) = "" Or Result = "" Then    'Retrieve ones place
                Result = GetDigit(Right(TensText, 1)) & Result
            Else
                Result = GetDigit(Right(TensText, 1)) & An & Result

            End If

        End If
        GetTens = Result
    End Function

    ''' <summary>
    ''' Returns the word for 1 to 9. Zero, an empty string and anything else give "", which callers
    ''' use to mean the position adds no text.
    ''' </summary>
    Private Function GetDigit(ByVal Digit As String) As String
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

''' <summary>
''' Follows the same steps as nbtolaterDj, differing only in the currency words for the whole and
''' fraction amounts.
''' </summary>
Public Class nbtolaterliral

    Const An = " و "
    Const Ab = " فقـط"


    ''' <summary>
    ''' The same rule as nbtolaterDj.getWords applies: the closing word is always appended and the
    ''' input is not checked.
    ''' </summary>
    Function getWords(ByVal myNumber As String) As String
        'this function using numbers from 1 to 999 999 999 999
        Dim strWord As String = SpellNumber(myNumber) & Ab
        Return strWord
    End Function


    Private Function GetIndex(ByVal S As String) As Byte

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


    ''' <summary>
    ''' Builds the lira wording with the same group walk and Place table as nbtolaterDj.SpellNumber.
    ''' </summary>
    Private Function SpellNumber(ByVal MyNumber As String)

        ' Variable Declarations
        Dim Liral
        Dim Temp
        Dim Triplet As String
        Dim DecimalPlace, Count
        Dim Place(9, 3) As String
        Dim MlyText

        ' Initialize Place array
        Place(2, 1) = " ألف "          'Thousands
        Place(2, 2) = " ألفين "           'Thousands
        Place(2, 3) = " آلاف "   'Thousands
        Place(3, 1) = " مليون "          'Millions
        Place(3, 2) = " مليونين "           'Millions
        Place(3, 3) = " ملايين "       'Millions
        Place(4, 1) = " بليون "      'Billions
        Place(4, 2) = " بليونين "      'Billions
        Place(4, 3) = " بلايين "      'Billions
        Place(5, 1) = " تريليون "      'Trillions
        Place(5, 2) = " تريليونين "      'Trillions
        Place(5, 3) = " تريليون "      'Trillions

        MyNumber = Convert.ToString(MyNumber)
        ' Convert to Liral and Mly portion of the number
        DecimalPlace = InStr(MyNumber, ".")

        'find if the number containe "."
        ' Convert Mly portion of the number into words.
        If DecimalPlace > 0 Then
            ' The fraction is padded and truncated to two digits, so "7.3" yields "30", read as
            ' thirty قرش.
            MlyText = GetTens(Left(Mid(MyNumber, DecimalPlace + 1) & "00", 2))
            MyNumber = Trim(Left(MyNumber, DecimalPlace - 1))


        End If

        Count = 1
        Do While MyNumber <> ""
            Temp = GetHundreds(Right(MyNumber, 3))
            Triplet = Right(MyNumber, 3)


            If Count = 1 Then

                If Temp <> "" Then Liral = Temp & Place(Count, GetIndex(Triplet)) & Liral

            ElseIf Val(Right(MyNumber, 3)) <= 2 Then
                ' Groups worth 1 or 2 above the lowest use only the singular or dual scale word,
                ' followed by the connector.
                If Temp <> "" Then Liral = Place(Count, GetIndex(Triplet)) & An & Liral

            Else
                If Temp <> "" Then Liral = Temp & Place(Count, GetIndex(Triplet)) & An & Liral

            End If


            If Len(MyNumber) > 3 Then
                MyNumber = Left(MyNumber, Len(MyNumber) - 3)
            Else
                MyNumber = ""

            End If
            Count = Count + 1
        Loop

        ' Removes the connector left at the end when the lower groups are all zero, for example in
        ' "3000000".
        If Right(Liral, 3) = An Then Liral = Left(Liral, Len(Liral) - 3)

        ' The named cases match only an integer part from 1 to 10 spelled as a single word, or an
        ' empty result. Every other amount takes the " ليرة" suffix.
        Select Case Liral
            Case ""
                Liral = "صفر ليرة"
            Case "واحد"
                Liral = "ليرة واحد"
            Case "اثنين"

                Liral = "ليرتان"
            Case "ثلاثة"

                Liral = "ثلاثة ليرات"
            Case "اربعة"

                Liral = "اربعة ليرات"
            Case "خمسة"

                Liral = "خمسة ليرات"
            Case "ستة"

                Liral = "ستة ليرات"
            Case "سبعة"

                Liral = "سبعة ليرات"
            Case "ثمانية"

                Liral = "ثمانية ليرات"
            Case "تسعة"

                Liral = "تسعة ليرات"
            Case "عشرة"

                Liral = "عشرة ليرات"
            Case Else
                Liral = Liral & " ليرة"

        End Select

        ' An empty or "00" fraction adds nothing. "01" gets the fixed single-قرش wording, and any
        ' other fraction is joined with the connector.
        Select Case MlyText
            Case ""
                MlyText = ""
            Case "واحد"


                MlyText = " و واحد قرش"
            Case Else    ' قرش only
                MlyText = An & MlyText & " قرش"

        End Select

        Return Liral & MlyText
    End Function


    ''' <summary>
    ''' Spells one group exactly as in nbtolaterDj. It pads to three digits and returns nothing for
    ''' a zero group.
    ''' </summary>
    Private Function GetHundreds(ByVal MyNumber As String)

        Dim LiralCond As String
        If Val(MyNumber) = 0 Then Exit Function

        MyNumber = Right("000" & MyNumber, 3)
        'convert the hundred place of only number totext 
        If Mid(MyNumber, 1, 1) <> "0" Then

            Dim ValText As String = GetDigit(Mid(MyNumber, 1, 1))
            Select Case ValText
                Case "واحد"

                    LiralCond = " مئة "
                Case "اثنين"


                    LiralCond = " مئتا "
                Case "ثلاثة"

                    LiralCond = " ثلاثمائة "

                Case "اربعة"

                    LiralCond = " اربعمائة "
                Case "خمسة"

                    LiralCond = " خمسمائة "

                Case "ستة"

                    LiralCond = " ستمائة "

                Case "سبعة"


                    LiralCond = " سبعمائة "

                Case "ثمانية"

                    LiralCond = " ثمانمائة "

                Case "تسعة"
                    LiralCond = " تسعمائة "

                Case Else
                    LiralCond = ValText + " مئة "

            End Select

        End If


        'convert the tens and ones place 
        If Mid(MyNumber, 2, 1) <> "0" Then
            Dim ValTens As String = GetTens(Mid(MyNumber, 2))
            If LiralCond = "" Then
                LiralCond = ValTens
            Else

                LiralCond = LiralCond & "و " & ValTens
            End If

        Else
            If Mid(MyNumber, 3, 1) <> "0" Then
                Dim ValDigit As String = GetDigit(Mid(MyNumber, 3))
                If LiralCond = "" Then
                    LiralCond = ValDigit
                Else
                    LiralCond = LiralCond & "و " & ValDigit

                End If

            End If
        End If

        GetHundreds = LiralCond

    End Function


    ''' <summary>
    ''' The teen words come from a fixed table. Twenty to ninety-nine are built as the ones word,
    ''' the connector and the tens word; for example, "47" gives "سبعة و أربعون ".
    ''' </summary>
    Private Function GetTens(ByVal TensText As String) As String

        Dim Result As String
        Result = ""           'null out the temporary function value
        If Val(Left(TensText, 1)) = 1 Then   ' If value between 10-19...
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
                    Result = ""
            End Select
        Else                                 ' If value between 20-99...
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

            If GetDigit(Right(TensText, 1)) = "" Or Result = "" Then    'Retrieve ones place
                Result = GetDigit(Right(TensText, 1)) & Result
            Else
                Result = GetDigit(Right(TensText, 1)) & An & Result

            End If

        End If
        GetTens = Result
    End Function

    ''' <summary>
    ''' An empty result marks a zero digit, which lets GetTens and GetHundreds skip connectors for
    ''' positions that add no text.
    ''' </summary>
    Private Function GetDigit(ByVal Digit As String) As String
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
