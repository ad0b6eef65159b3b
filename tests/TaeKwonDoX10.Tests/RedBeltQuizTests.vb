''' <summary>
''' The Red Belt quiz, reached from its study window: every question answered right scores 12/12.
''' </summary>
Public Class RedBeltQuizTests

    ''' <summary>
    ''' Red Belt has twelve questions and checks Button1 to Button12, yet Done is still Button17.
    ''' </summary>
    Public Sub All_twelve_right_answers_score_12_and_Done_stores_it()
        Dim study = Forms.Red_Belt_Terminology
        study.Show()
        study.Button5.PerformClick()
        Dim quiz = Forms.Test_Red_Belt
        Expect(True, quiz.Visible, "quiz shown by the study window")
        ' Out of twelve, and zero because Runner resets the saved settings before each test.
        Expect("Best Score:0/12", quiz.Label2.Text, "best score")
        Dim rights As RadioButton() = {quiz.RadioButton1, quiz.RadioButton7, quiz.RadioButton12, quiz.RadioButton14, quiz.RadioButton17, quiz.RadioButton23,
                                       quiz.RadioButton26, quiz.RadioButton32, quiz.RadioButton35, quiz.RadioButton37, quiz.RadioButton44, quiz.RadioButton46}
        Dim checks As Button() = {quiz.Button1, quiz.Button2, quiz.Button3, quiz.Button4, quiz.Button5, quiz.Button6,
                                  quiz.Button7, quiz.Button8, quiz.Button9, quiz.Button10, quiz.Button11, quiz.Button12}
        ' The result boxes run TextBox3, TextBox4, then the even numbers, stopping at TextBox24
        ' for question twelve.
        Dim results As TextBox() = {quiz.TextBox3, quiz.TextBox4, quiz.TextBox6, quiz.TextBox8, quiz.TextBox10, quiz.TextBox12,
                                    quiz.TextBox14, quiz.TextBox16, quiz.TextBox18, quiz.TextBox20, quiz.TextBox22, quiz.TextBox24}
        AnswerAllRight(rights, checks, results, quiz.Label1, "Current Score:12/12")
        quiz.Button17.PerformClick()
        ' The stored best must be an Integer 12, since Expect compares with Object.Equals.
        Expect(12, My.Settings.RedBelt_Score, "stored best")
        Expect(True, quiz.IsDisposed, "quiz closed by Done")
    End Sub
End Class
