''' <summary>
''' The Blue Tag quiz, reached from its study window: all sixteen answered right score 16/16, and
''' Done keeps that as the best score.
''' </summary>
Public Class BlueTagQuizTests

    Public Sub All_right_answers_score_16_and_Done_keeps_the_best()
        Dim study = Forms.Blue_Tag_Terminology : study.Show()
        ' Button5 of the study window opens this rank's quiz, which Forms then hands back as the
        ' default instance.
        study.Button5.PerformClick()
        Dim quiz = Forms.Test_Blue_Tag
        Expect(True, quiz.Visible, "quiz shown")
        ' Settings go back to their defaults before each test in Runner, so no earlier score can
        ' show up here.
        Expect("Best Score:0/16", quiz.Label2.Text, "best score")
        ' The same index across choices, checks and results is one question; the order matters,
        ' since they are matched by position alone.
        Dim choices = {quiz.RadioButton4, quiz.RadioButton6, quiz.RadioButton9, quiz.RadioButton15, quiz.RadioButton18, quiz.RadioButton24,
                       quiz.RadioButton26, quiz.RadioButton29, quiz.RadioButton35, quiz.RadioButton38, quiz.RadioButton41, quiz.RadioButton48,
                       quiz.RadioButton51, quiz.RadioButton53, quiz.RadioButton58, quiz.RadioButton64}
        Dim checks = {quiz.Button1, quiz.Button2, quiz.Button3, quiz.Button4, quiz.Button5, quiz.Button6, quiz.Button7, quiz.Button8,
                      quiz.Button9, quiz.Button10, quiz.Button11, quiz.Button12, quiz.Button13, quiz.Button14, quiz.Button15, quiz.Button16}
        Dim results = {quiz.TextBox3, quiz.TextBox4, quiz.TextBox6, quiz.TextBox8, quiz.TextBox10, quiz.TextBox12, quiz.TextBox14, quiz.TextBox16,
                       quiz.TextBox18, quiz.TextBox20, quiz.TextBox22, quiz.TextBox24, quiz.TextBox26, quiz.TextBox28, quiz.TextBox30, quiz.TextBox32}
        AnswerAllRight(choices, checks, results, quiz.Label1, "Current Score:16/16")
        quiz.Button17.PerformClick()
        ' Button17 is Done, and the test expects it to both save sixteen as the best and dispose
        ' the quiz.
        Expect(16, Global.Tae_Kwon_Do_X10.My.MySettings.Default.BlueTag_Score, "best score stored")
        Expect(True, quiz.IsDisposed, "quiz closed by Done")
    End Sub
End Class
