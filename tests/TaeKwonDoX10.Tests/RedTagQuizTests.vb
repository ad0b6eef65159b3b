''' <summary>
''' The Red Tag quiz, reached from its study window: all sixteen questions answered right, and
''' the two lower questions of a page answered before either is checked.
''' </summary>
Public Class RedTagQuizTests

    ''' <summary>
    ''' Opens the quiz through the study window's Button5; both tests start from it.
    ''' </summary>
    Private Shared Function OpenQuiz() As Test_Red_Tag
        Dim study = Forms.Red_Tag_Terminology
        study.Show()
        study.Button5.PerformClick()
        ' Runner disposes every open form after each test, so this default instance is a fresh
        ' quiz with no answers and no score.
        Return Forms.Test_Red_Tag
    End Function

    Public Sub All_sixteen_right_scores_16_and_Done_stores_it()
        Dim quiz = OpenQuiz()
        Expect(True, quiz.Visible, "quiz shown")
        Expect("Best Score:0/16", quiz.Label2.Text, "best score")
        Dim radios = {quiz.RadioButton1, quiz.RadioButton6, quiz.RadioButton11, quiz.RadioButton16, quiz.RadioButton18, quiz.RadioButton23,
                      quiz.RadioButton28, quiz.RadioButton30, quiz.RadioButton34, quiz.RadioButton39, quiz.RadioButton41, quiz.RadioButton48,
                      quiz.RadioButton51, quiz.RadioButton53, quiz.RadioButton58, quiz.RadioButton64}
        Dim checks = {quiz.Button1, quiz.Button2, quiz.Button3, quiz.Button4, quiz.Button5, quiz.Button6, quiz.Button7, quiz.Button8,
                      quiz.Button9, quiz.Button10, quiz.Button11, quiz.Button12, quiz.Button13, quiz.Button14, quiz.Button15, quiz.Button16}
        Dim results = {quiz.TextBox3, quiz.TextBox4, quiz.TextBox6, quiz.TextBox8, quiz.TextBox10, quiz.TextBox12, quiz.TextBox14, quiz.TextBox16,
                       quiz.TextBox18, quiz.TextBox20, quiz.TextBox22, quiz.TextBox24, quiz.TextBox26, quiz.TextBox28, quiz.TextBox30, quiz.TextBox32}
        AnswerAllRight(radios, checks, results, quiz.Label1, "Current Score:16/16")
        quiz.Button17.PerformClick()
        Expect(16, My.Settings.RedTag_Score, "best score stored")
        Expect(True, quiz.IsDisposed, "quiz closed by Done")
    End Sub

    Public Sub Both_lower_questions_of_a_page_answered_before_checking_score_2()
        Dim quiz = OpenQuiz()
        ' The page is selected first, as a user would see it, before options on it are picked.
        quiz.TabControl1.SelectedTab = quiz.TabPage3
        quiz.RadioButton51.Checked = True
        ' RadioButtons that share a parent uncheck each other, so both staying checked needs the
        ' two questions in separate containers.
        quiz.RadioButton53.Checked = True
        quiz.Button13.PerformClick()
        ' Each Check button marks only its own question; pressing them in turn after both picks
        ' must still score each one.
        quiz.Button14.PerformClick()
        Expect("Correct", quiz.TextBox26.Text, "question 5")
        Expect("Correct", quiz.TextBox28.Text, "question 6")
        ' A fresh quiz with two right answers reads 2 out of the full 16.
        Expect("Current Score:2/16", quiz.Label1.Text, "current score")
    End Sub
End Class
