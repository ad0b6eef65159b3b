''' <summary>
''' The White Belt quiz, reached from its study window: every question answered right scores 16/16,
''' and Done keeps it as the best.
''' </summary>
Public Class WhiteBeltQuizTests

    ''' <summary>
    ''' Walks the whole White Belt quiz from its study window, then checks Done's stored best and
    ''' that the quiz is gone.
    ''' </summary>
    Public Sub All_16_right_answers_score_16_and_Done_stores_it()
        Dim study = Forms.White_Belt_Terminology
        study.Show()
        study.Button5.PerformClick()
        Dim quiz = Forms.Test_White_belt
        Expect(True, quiz.Visible, "quiz shown")
        ' Zero, because the saved settings go back to their defaults in Runner before each test.
        Expect("Best Score:0/16", quiz.Label2.Text, "best score")
        ' One right option per question, in question order; each must match the Check button and
        ' result box at the same index.
        Dim rights As RadioButton() = {quiz.RadioButton2, quiz.RadioButton7, quiz.RadioButton9, quiz.RadioButton16,
                                       quiz.RadioButton18, quiz.RadioButton21, quiz.RadioButton27, quiz.RadioButton32,
                                       quiz.RadioButton34, quiz.RadioButton37, quiz.RadioButton43, quiz.RadioButton48,
                                       quiz.RadioButton50, quiz.RadioButton55, quiz.RadioButton57, quiz.RadioButton64}
        Dim checks As Button() = {quiz.Button1, quiz.Button2, quiz.Button3, quiz.Button4, quiz.Button5, quiz.Button6, quiz.Button7, quiz.Button8,
                                  quiz.Button9, quiz.Button10, quiz.Button11, quiz.Button12, quiz.Button13, quiz.Button14, quiz.Button15, quiz.Button16}
        ' Result boxes are TextBox3 and TextBox4 for the first two questions, then every even
        ' number up to TextBox32.
        Dim results As TextBox() = {quiz.TextBox3, quiz.TextBox4, quiz.TextBox6, quiz.TextBox8, quiz.TextBox10, quiz.TextBox12, quiz.TextBox14, quiz.TextBox16,
                                    quiz.TextBox18, quiz.TextBox20, quiz.TextBox22, quiz.TextBox24, quiz.TextBox26, quiz.TextBox28, quiz.TextBox30, quiz.TextBox32}
        AnswerAllRight(rights, checks, results, quiz.Label1, "Current Score:16/16")
        quiz.Button17.PerformClick()
        ' Expect uses Object.Equals, so the setting must hold an Integer 16 for this check to
        ' pass.
        Expect(16, My.Settings.WhiteBelt_Score, "best score stored")
        Expect(True, quiz.IsDisposed, "quiz closed by Done")
    End Sub
End Class
