''' <summary>
''' The green tag quiz, reached from its study window: every right answer scores, and Done keeps
''' the best score.
''' </summary>
Public Class GreenTagQuizTests

    Public Sub All_right_answers_score_16_and_Done_stores_it()
        Dim study = Forms.Green_Tag_Terminology
        study.Show()
        study.Button5.PerformClick()
        Dim quiz = Forms.Test_Green_Tag
        Expect(True, quiz.Visible, "quiz shown")
        ' Zero, since Runner puts every saved setting back to its default before each test.
        Expect("Best Score:0/16", quiz.Label2.Text, "best score")
        ' Each right option lines up by index with its Check button and result box; AnswerAllRight
        ' relies only on that order.
        Dim rights = {quiz.RadioButton2, quiz.RadioButton8, quiz.RadioButton9, quiz.RadioButton14, quiz.RadioButton19, quiz.RadioButton24, quiz.RadioButton25, quiz.RadioButton30,
                      quiz.RadioButton35, quiz.RadioButton37, quiz.RadioButton44, quiz.RadioButton46, quiz.RadioButton51, quiz.RadioButton53, quiz.RadioButton60, quiz.RadioButton62}
        Dim checks = {quiz.Button1, quiz.Button2, quiz.Button3, quiz.Button4, quiz.Button5, quiz.Button6, quiz.Button7, quiz.Button8,
                      quiz.Button9, quiz.Button10, quiz.Button11, quiz.Button12, quiz.Button13, quiz.Button14, quiz.Button15, quiz.Button16}
        Dim results = {quiz.TextBox3, quiz.TextBox4, quiz.TextBox6, quiz.TextBox8, quiz.TextBox10, quiz.TextBox12, quiz.TextBox14, quiz.TextBox16,
                       quiz.TextBox18, quiz.TextBox20, quiz.TextBox22, quiz.TextBox24, quiz.TextBox26, quiz.TextBox28, quiz.TextBox30, quiz.TextBox32}
        ' Answer selects each option's tab page before picking it, so questions spread over
        ' several pages can all be answered in this one call.
        AnswerAllRight(rights, checks, results, quiz.Label1, "Current Score:16/16")
        quiz.Button17.PerformClick()
        ' Object.Equals against a boxed Integer: the stored setting must be an Integer equal to 16
        ' for this to pass.
        Expect(16, Global.Tae_Kwon_Do_X10.My.MySettings.Default.GreenTag_Score, "stored best")
        Expect(True, quiz.IsDisposed, "quiz closed")
    End Sub
End Class
