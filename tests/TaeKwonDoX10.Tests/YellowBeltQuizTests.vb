''' <summary>
''' The Yellow Belt quiz, reached from its study window: every question answered right scores 16/16
''' and Done stores it as the best.
''' </summary>
Public Class YellowBeltQuizTests

    Public Sub All_sixteen_right_score_16_and_Done_stores_it()
        Dim study = Forms.Yellow_Belt_Terminology : study.Show()
        study.Button5.PerformClick()
        Dim quiz = Forms.Test_Yellow_Belt
        Expect(True, quiz.Visible, "quiz shown")
        ' The stored best is zero here because Runner resets every saved setting before each test.
        Expect("Best Score:0/16", quiz.Label2.Text, "best score")
        ' Order matters: rights(i) belongs to checks(i) and results(i), and AnswerAllRight matches
        ' them by index only.
        Dim rights = {quiz.RadioButton3, quiz.RadioButton7, quiz.RadioButton10, quiz.RadioButton14, quiz.RadioButton20, quiz.RadioButton21,
                      quiz.RadioButton25, quiz.RadioButton31, quiz.RadioButton36, quiz.RadioButton38, quiz.RadioButton43, quiz.RadioButton45,
                      quiz.RadioButton51, quiz.RadioButton53, quiz.RadioButton60, quiz.RadioButton63}
        Dim checks = {quiz.Button1, quiz.Button2, quiz.Button3, quiz.Button4, quiz.Button5, quiz.Button6, quiz.Button7, quiz.Button8,
                      quiz.Button9, quiz.Button10, quiz.Button11, quiz.Button12, quiz.Button13, quiz.Button14, quiz.Button15, quiz.Button16}
        Dim results = {quiz.TextBox3, quiz.TextBox4, quiz.TextBox6, quiz.TextBox8, quiz.TextBox10, quiz.TextBox12, quiz.TextBox14, quiz.TextBox16,
                       quiz.TextBox18, quiz.TextBox20, quiz.TextBox22, quiz.TextBox24, quiz.TextBox26, quiz.TextBox28, quiz.TextBox30, quiz.TextBox32}
        ' Each Answer first selects the option's tab page, so all sixteen questions are reached
        ' through this one call.
        AnswerAllRight(rights, checks, results, quiz.Label1, "Current Score:16/16")
        quiz.Button17.PerformClick()
        ' Done is expected to save 16 as an Integer, since Expect compares with Object.Equals.
        Expect(16, My.Settings.YellowBelt_Score, "stored best")
        Expect(True, quiz.IsDisposed, "quiz closed")
    End Sub
End Class
