''' <summary>
''' Drives the quiz window Test and its statistics window. Answer reads the private field Qp as the
''' 1-based position of the right button. A right answer clicks index Qp - 1; a wrong one clicks Qp
''' Mod 3, the next button with wrap-around, so Qp = 3 clicks Ans1 and Qp = 1 clicks Ans2. StartQuiz
''' expects the answers disabled until Button2 starts the quiz. After 15 right answers the quiz
''' disposes itself and the statistics show 15, 15, 0, "100 %" and "Perfektní!". Button1 ends the
''' quiz early: one wrong and one right answer give 2, 1, 1 and "50 %". The bank test resets the
''' private limit to 0 before each DalsiOtazka and expects nahoda to reach every value from 0 to 50
''' within 3000 draws. The theory sets Module1.spravne and spatne directly, so the rating is worked
''' out when the statistics window is shown. For example, 3 right and 1 wrong give "75 %" and
''' "Nadprůměr", and 0 and 0 give "0 %" and "Mizerné!".
''' </summary>
Public Class QuizTests
    ''' <summary>Clicks the answer button that the question marks by Qp as right, or the next one.</summary>
    Private Shared Sub Answer(quiz As Test, right As Boolean)
        Dim marked = CInt(Field(quiz, "Qp").GetValue(quiz))
        Dim buttons = {quiz.Ans1, quiz.Ans2, quiz.Ans3}
        buttons(If(right, marked - 1, marked Mod 3)).PerformClick()
    End Sub

    Private Shared Function StartQuiz() As Test
        Raise(ShowMenu().PB_test, "OnClick")
        Dim quiz = Forms.Test
        Assert.False(quiz.Ans1.Enabled)
        quiz.Button2.PerformClick()
        Return quiz
    End Function

    <Fact>
    Sub StartShowsATimedQuestionAndFifteenRightAnswersEndInPerfectStatistics()
        Dim quiz = StartQuiz()
        Assert.True(quiz.RichTextBox1.Text.Length > 5)
        Assert.All({quiz.Ans1, quiz.Ans2, quiz.Ans3}, Sub(b) Assert.True(b.Enabled AndAlso b.Text <> "X"))
        Assert.True(WaitFor(Function() quiz.L_sec.Text = "1", 3000))

        For i = 1 To 15
            Assert.False(quiz.IsDisposed)
            Answer(quiz, True)
            Assert.Equal(CStr(i), quiz.L_spravne.Text)
        Next
        Assert.True(quiz.IsDisposed)

        Dim stats = Forms.TestStatistika
        Assert.True(stats.Visible)
        Assert.Equal({"15", "15", "0", "100 %", "Perfektní!"},
                     {stats.L_pocet.Text, stats.L_spravne.Text, stats.L_spatne.Text, stats.L_uspech.Text, stats.L_hodnoceni.Text})
        stats.Button1.PerformClick()
        Assert.True(Forms.Base.Visible)
    End Sub

    <Fact>
    Sub WrongAnswerCountsWrongAndKonecOpensTheStatistics()
        Dim quiz = StartQuiz()
        Answer(quiz, False)
        Answer(quiz, True)
        Assert.Equal("1", quiz.L_spatne.Text)
        Assert.Equal("1", quiz.L_spravne.Text)

        quiz.Button1.PerformClick()
        Dim stats = Forms.TestStatistika
        Assert.Equal({"2", "1", "1", "50 %"}, {stats.L_pocet.Text, stats.L_spravne.Text, stats.L_spatne.Text, stats.L_uspech.Text})
        stats.Button1.PerformClick()
        Assert.True(Forms.Base.Visible)
    End Sub

    <Fact>
    Sub EveryQuestionOfTheBankComesUpWithItsText()
        Dim quiz As New Test()
        Dim drawn As New Dictionary(Of Integer, String)
        For i = 1 To 3000
            Field(quiz, "limit").SetValue(quiz, 0)
            quiz.DalsiOtazka()
            drawn(CInt(Field(quiz, "nahoda").GetValue(quiz))) = quiz.RichTextBox1.Text
        Next
        Assert.Equal(Enumerable.Range(0, 51), drawn.Keys.OrderBy(Function(n) n))
        Assert.All(drawn.Values, Sub(question) Assert.True(question.Length > 5))
        quiz.Dispose()
    End Sub

    <Theory>
    <InlineData(15, 0, "100 %", "Perfektní!")>
    <InlineData(3, 1, "75 %", "Nadprůměr")>
    <InlineData(1, 1, "50 %", "Průměrné")>
    <InlineData(1, 3, "25 %", "Podprůměrné")>
    <InlineData(1, 4, "20 %", "Mizerné!")>
    <InlineData(0, 0, "0 %", "Mizerné!")>
    Sub StatisticsRateEachBand(right As Single, wrong As Single, success As String, rating As String)
        Blizky_vychod.Module1.spravne = right
        Blizky_vychod.Module1.spatne = wrong
        Dim stats = Forms.TestStatistika
        stats.Show()
        Assert.Equal(CStr(right + wrong), stats.L_pocet.Text)
        Assert.Equal(success, stats.L_uspech.Text)
        Assert.Equal(rating, stats.L_hodnoceni.Text)
        stats.Close()
    End Sub
End Class
