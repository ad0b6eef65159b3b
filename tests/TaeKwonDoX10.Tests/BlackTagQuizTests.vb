''' <summary>
''' The Black Tag quiz, reached from its study window, and the scoring rules that every quiz shares:
''' a wrong first try forfeits the point, Done keeps the best score, Cancel stores nothing.
''' </summary>
Public Class BlackTagQuizTests

    ''' <summary>
    ''' Reaches the quiz as a user does: it shows the study form and clicks its Button5, which shows
    ''' Test_Black_Tag and closes the study form, then returns that quiz's default instance.
    ''' </summary>
    Private Shared Function OpenQuiz() As Test_Black_Tag
        Dim study = Forms.Black_Tag_Terminology
        study.Show()
        study.Button5.PerformClick()
        Return Forms.Test_Black_Tag
    End Function

    Public Sub All_twelve_right_scores_12_and_Done_stores_it()
        Dim quiz = OpenQuiz()
        Expect(True, quiz.Visible, "quiz shown")
        Expect("Best Score:0/12", quiz.Label2.Text, "best score")
        ' The three arrays are matched by position, so each radio is the right option for the
        ' check button and result box at the same index; for example, RadioButton32 pairs with
        ' Button8 and RadioButton29 with Button9.
        Dim radios = {quiz.RadioButton3, quiz.RadioButton6, quiz.RadioButton11, quiz.RadioButton13, quiz.RadioButton19, quiz.RadioButton23,
                      quiz.RadioButton25, quiz.RadioButton32, quiz.RadioButton29, quiz.RadioButton35, quiz.RadioButton40, quiz.RadioButton47}
        Dim checks = {quiz.Button1, quiz.Button2, quiz.Button3, quiz.Button4, quiz.Button5, quiz.Button6,
                      quiz.Button7, quiz.Button8, quiz.Button9, quiz.Button10, quiz.Button11, quiz.Button12}
        Dim results = {quiz.TextBox3, quiz.TextBox4, quiz.TextBox6, quiz.TextBox8, quiz.TextBox10, quiz.TextBox12,
                       quiz.TextBox14, quiz.TextBox16, quiz.TextBox18, quiz.TextBox20, quiz.TextBox22, quiz.TextBox24}
        AnswerAllRight(radios, checks, results, quiz.Label1, "Current Score:12/12")
        ' Button17 is Done; it is expected to store the score and dispose the quiz.
        quiz.Button17.PerformClick()
        Expect(12, My.Settings.BlackTag_Score, "best score stored")
        Expect(True, quiz.IsDisposed, "quiz closed by Done")
    End Sub

    Public Sub A_wrong_first_try_forfeits_the_point()
        Dim quiz = OpenQuiz()
        ' Two tries on question one, wrong then right, lose its point; question two right on the
        ' first try brings the score to 1.
        Answer(quiz.RadioButton1, quiz.Button1)
        Expect("Incorrect", quiz.TextBox3.Text, "wrong option")
        Answer(quiz.RadioButton3, quiz.Button1)
        Expect("Correct", quiz.TextBox3.Text, "right option after a wrong one")
        Answer(quiz.RadioButton6, quiz.Button2)
        Expect("Current Score:1/12", quiz.Label1.Text, "only the right first try counts")
        quiz.Button17.PerformClick()
        Expect(1, My.Settings.BlackTag_Score, "score stored")
    End Sub

    Public Sub Done_keeps_the_higher_best_and_Cancel_stores_nothing()
        ' Seeds the saved best before opening, because the quiz shows it in Label2 when it opens.
        My.Settings.BlackTag_Score = 1
        Dim quiz = OpenQuiz()
        Expect("Best Score:1/12", quiz.Label2.Text, "saved best shown")
        Answer(quiz.RadioButton3, quiz.Button1)
        Answer(quiz.RadioButton6, quiz.Button2)
        quiz.Button17.PerformClick()
        ' Done disposed the quiz, so OpenQuiz gets a fresh instance, which shows the new best of
        ' 2.
        Expect("Best Score:2/12", OpenQuiz().Label2.Text, "a higher score is the new best")
        ' Closed here so the next OpenQuiz starts from a new form again.
        Forms.Test_Black_Tag.Close()
        My.Settings.BlackTag_Score = 5
        quiz = OpenQuiz()
        Answer(quiz.RadioButton3, quiz.Button1)
        quiz.Button17.PerformClick()
        Expect(5, My.Settings.BlackTag_Score, "a higher saved best is kept")
        My.Settings.BlackTag_Score = 0
        quiz = OpenQuiz()
        Answer(quiz.RadioButton3, quiz.Button1)
        quiz.Button18.PerformClick()
        Expect(0, My.Settings.BlackTag_Score, "Cancel stores nothing")
        Expect(True, quiz.IsDisposed, "quiz closed by Cancel")
    End Sub
End Class
