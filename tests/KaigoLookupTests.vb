' One class: every test goes through the shared Siken_ fields of c_m_01_kaigo, and xunit runs
' separate classes in parallel.
Public Class KaigoLookupTests

    <Fact>
    Public Sub QuestionPageHoldsStemAndFiveChoices()
        ' Mode 1 returns the question page as HTML and also stores it in the shared field
        ' Siken_naiyo, which the last assert checks.
        Dim page As String = c_m_01_kaigo.c_03_kaigo(1, 103001, "")

        Assert.StartsWith("<html>", page)
        Assert.Contains("介護保険制度について、制度施行前の高齢者介護にかかる公的制度と比較して正しいものはどれか。", page)
        ' The number of pieces minus one is the number of separators found, so five choices are
        ' expected.
        Assert.Equal(5, page.Split("<li>").Length - 1)
        Assert.Equal(page, c_m_01_kaigo.Siken_naiyo)
    End Sub

    <Fact>
    Public Sub AnswerDigitsComeFromTheOnMarkers()
        ' Mode 3 returns the answer digits for 103001 and caches the same string in Siken_Kotae.
        Assert.Equal("12", c_m_01_kaigo.c_03_kaigo(3, 103001, ""))
        Assert.Equal("12", c_m_01_kaigo.Siken_Kotae)
    End Sub

    <Fact>
    Public Sub SubjectAreaFollowsTheQuestionRanges()
        ' Mode 2 returns the subject area and stores it in Siken_Kubun.
        Assert.Equal("保健医療サービス分野総合", c_m_01_kaigo.c_03_kaigo(2, 105043, ""))
        Assert.Equal("保健医療サービス分野総合", c_m_01_kaigo.Siken_Kubun)
    End Sub

    <Fact>
    Public Sub LabelledLineNamesYearQuestionAndSubject()
        ' Read as 1YYNNN, 112005 gives YY 12 and NNN 005, which the expected line shows as 2012
        ' and question 5.
        Assert.Equal("2012年 5 問 介護支援分野", c_m_01_kaigo.c_03_kaigo(8, 112005, ""))
    End Sub

    <Theory>
    <InlineData(1, 113001)>
    <InlineData(8, 103061)>
    Public Sub UnknownNumberGivesQuestionMark(com As Long, mm As Long)
        ' Both numbers are expected to fall outside the data, and the lookup then returns "?".
        Assert.Equal("?", c_m_01_kaigo.c_03_kaigo(com, mm, ""))
    End Sub

    <Fact>
    Public Sub StartWritesWhatTheLookUpReturns()
        Dim saved As TextWriter = Console.Out
        Dim written As New StringWriter()
        Console.SetOut(written)
        ' Console.Out is restored in Finally, so a throwing Main cannot leave later output going
        ' to the StringWriter.
        Try
            c_m_00_kaigo.Main(New String() {"3", "103001"})
        Finally
            Console.SetOut(saved)
        End Try
        Assert.Equal("12" & Environment.NewLine, written.ToString())
    End Sub

    ' Each year has a function of its own, so each gets one row.
    <Theory>
    <InlineData(103030, "234", "保健医療サービス分野")>
    <InlineData(104045, "125", "保健医療サービス分野総合")>
    <InlineData(105050, "235", "福祉サービス分野")>
    <InlineData(106010, "235", "介護支援分野")>
    <InlineData(107035, "134", "保健医療サービス分野")>
    <InlineData(108042, "135", "保健医療サービス分野総合")>
    <InlineData(109055, "235", "福祉サービス分野")>
    <InlineData(110020, "135", "介護支援分野")>
    <InlineData(111030, "235", "保健医療サービス分野")>
    <InlineData(112043, "34", "保健医療サービス分野総合")>
    Public Sub EachYearGivesItsAnswerAndSubject(mm As Long, answer As String, subject As String)
        Assert.Equal(answer, c_m_01_kaigo.c_03_kaigo(3, mm, ""))
        Assert.Equal(subject, c_m_01_kaigo.c_03_kaigo(2, mm, ""))
    End Sub

    ' The question asks for as many choices as it has On markers, so as many as the answer digits.
    <Theory>
    <InlineData(104023)>
    <InlineData(108048)>
    <InlineData(109021)>
    Public Sub QuestionAsksForAsManyChoicesAsTheAnswerHolds(mm As Long)
        ' The capture group holds the single digit written before "つ選べ", the count of choices the
        ' question asks for.
        Dim asked As Match = Regex.Match(c_m_01_kaigo.c_03_kaigo(1, mm, ""), "(\d)つ選べ")

        Assert.True(asked.Success)
        Assert.Equal(CInt(Char.GetNumericValue(asked.Groups(1).Value, 0)), c_m_01_kaigo.c_03_kaigo(3, mm, "").Length)
    End Sub

    <Fact>
    Public Sub AnswerOnlyLeavesThePreviousPage()
        ' The calls run in this order because the assertions below depend on shared state left by
        ' the earlier mode 1 call.
        Dim page As String = c_m_01_kaigo.c_03_kaigo(1, 108001, "")

        Assert.Equal("34", c_m_01_kaigo.c_03_kaigo(3, 112043, ""))
        ' A mode 3 lookup of another question does not overwrite the page stored by the earlier
        ' mode 1 call.
        Assert.Equal(page, c_m_01_kaigo.Siken_naiyo)
        Assert.Equal("34", c_m_01_kaigo.Siken_Kotae)
    End Sub

End Class
