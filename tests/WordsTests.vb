''' <summary>
''' The amount in words: French (NBToLetter) and the Arabic converters the currency setting picks.
''' </summary>
Public Class WordsTests
    ''' <summary>
    ''' The cases cover "et" for 21 and 71, the "s" on quatre-vingts and cents only when the number
    ''' ends there, mille never taking "s", million and milliard taking "s", and the unit name
    ''' becoming plural above one.
    ''' </summary>
    <Theory>
    <InlineData(1, "un Dinar")>
    <InlineData(21, "vingt et un Dinars")>
    <InlineData(71, "soixante et onze Dinars")>
    <InlineData(80, "quatre-vingts Dinars")>
    <InlineData(81, "quatre-vingt-un Dinars")>
    <InlineData(97, "quatre-vingt-dix-sept Dinars")>
    <InlineData(100, "cent Dinars")>
    <InlineData(200, "deux cents Dinars")>
    <InlineData(201, "deux cent un Dinars")>
    <InlineData(1000, "mille Dinars")>
    <InlineData(80000, "quatre-vingt mille Dinars")>
    <InlineData(200000, "deux cent mille Dinars")>
    <InlineData(1000000, "un million Dinars")>
    <InlineData(2000000, "deux millions Dinars")>
    <InlineData(3000000000.0, "trois milliards Dinars")>
    Public Sub FrenchWordsFollowTheFrenchRules(amount As Double, words As String)
        Assert.Equal(words, New NBToLetter().NbEnLettres(amount, "Dinar", "Centime", 2))
    End Sub

    <Fact>
    Public Sub FrenchWordsReadGroupedTextAndNameTheSubUnits()
        Dim words As New NBToLetter()

        ' A string with a comma between thousands and a point before the decimals is accepted.
        ' Fifty sub-units are named in the plural.
        Assert.Equal("mille deux cent trente-quatre Dinars et cinquante Centimes", words.NbEnLettres("1,234.50", "Dinar", "Centime", 2))
        ' 1.01 keeps both the unit and the sub-unit names singular.
        Assert.Equal("un Dinar et un Centime", words.NbEnLettres(1.01, "Dinar", "Centime", 2))
    End Sub

    <Fact>
    Public Sub ArabicWordsForAFewCentsHaveNoDanglingAnd()
        ' All four Arabic converters get the same amount. Each must place و with a single space
        ' before the cents number, and leave no doubled space beside any و.
        For Each words In {New NumberToWords().getWords("12.05"), New nbtolaterDj().getWords("12.05"), New nbtolaterder().getWords("12.05"), New nbtolaterRial().getWords("12.05")}
            Assert.Contains("و خمسة ", words)
            Assert.DoesNotContain("  و ", words)
            ' The expected phrase is removed first, so this check looks only at the rest of the
            ' text.
            Assert.DoesNotContain("و  ", words.Replace("و خمسة", ""))
        Next
    End Sub
End Class
