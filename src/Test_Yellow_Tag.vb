Partial Public Class Test_Yellow_Tag
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Each control field is Friend WithEvents, so Handles clauses attached to it follow the field.
    ''' Assigning a new instance to a field moves those handlers to the new control. Every field
    ''' stays Nothing until it is assigned, so any member that touches them must run only after
    ''' that.
    ''' </summary>
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    ''' <summary>
    ''' GroupBox4 is declared with TextBox8, TextBox9, Button4 and RadioButton13 to RadioButton16.
    ''' Button4_Click treats RadioButton16 as the right answer and writes its verdict into TextBox8,
    ''' so one declaration run like this is one question.
    ''' </summary>
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents TextBox8 As System.Windows.Forms.TextBox
    Friend WithEvents RadioButton13 As System.Windows.Forms.RadioButton
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents TextBox9 As System.Windows.Forms.TextBox
    Friend WithEvents RadioButton14 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton15 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton16 As System.Windows.Forms.RadioButton
    ''' <summary>
    ''' GroupBox3 is declared with RadioButton9 to RadioButton12. Button3_Click accepts
    ''' RadioButton9, the first of the four, and reports in TextBox6.
    ''' </summary>
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents TextBox6 As System.Windows.Forms.TextBox
    Friend WithEvents RadioButton9 As System.Windows.Forms.RadioButton
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents TextBox7 As System.Windows.Forms.TextBox
    Friend WithEvents RadioButton10 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton11 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton12 As System.Windows.Forms.RadioButton
    ''' <summary>
    ''' In GroupBox2's run, Button2_Click accepts RadioButton7 and writes its verdict into TextBox4.
    ''' </summary>
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents TextBox4 As System.Windows.Forms.TextBox
    Friend WithEvents RadioButton5 As System.Windows.Forms.RadioButton
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents TextBox5 As System.Windows.Forms.TextBox
    Friend WithEvents RadioButton6 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton7 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton8 As System.Windows.Forms.RadioButton
    ''' <summary>
    ''' GroupBox1 holds the first question. Button1_Click accepts RadioButton2 and reports in
    ''' TextBox3.
    ''' </summary>
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents TextBox3 As System.Windows.Forms.TextBox
    Friend WithEvents RadioButton4 As System.Windows.Forms.RadioButton
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents RadioButton3 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton2 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton1 As System.Windows.Forms.RadioButton
    Friend WithEvents TabPage3 As System.Windows.Forms.TabPage
    ''' <summary>
    ''' GroupBox8 is declared with RadioButton29 to RadioButton32. Button8_Click accepts
    ''' RadioButton32, the last of the four, and reports in TextBox16.
    ''' </summary>
    Friend WithEvents GroupBox8 As System.Windows.Forms.GroupBox
    Friend WithEvents TextBox16 As System.Windows.Forms.TextBox
    Friend WithEvents RadioButton29 As System.Windows.Forms.RadioButton
    Friend WithEvents Button8 As System.Windows.Forms.Button
    Friend WithEvents TextBox17 As System.Windows.Forms.TextBox
    Friend WithEvents RadioButton30 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton31 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton32 As System.Windows.Forms.RadioButton
    ''' <summary>
    ''' In GroupBox7's run, Button7_Click accepts RadioButton27 and reports in TextBox14.
    ''' </summary>
    Friend WithEvents GroupBox7 As System.Windows.Forms.GroupBox
    Friend WithEvents TextBox14 As System.Windows.Forms.TextBox
    Friend WithEvents RadioButton25 As System.Windows.Forms.RadioButton
    Friend WithEvents Button7 As System.Windows.Forms.Button
    Friend WithEvents TextBox15 As System.Windows.Forms.TextBox
    Friend WithEvents RadioButton26 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton27 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton28 As System.Windows.Forms.RadioButton
    ''' <summary>
    ''' In GroupBox6's run, Button6_Click accepts RadioButton21 and reports in TextBox12.
    ''' </summary>
    Friend WithEvents GroupBox6 As System.Windows.Forms.GroupBox
    Friend WithEvents TextBox12 As System.Windows.Forms.TextBox
    Friend WithEvents RadioButton21 As System.Windows.Forms.RadioButton
    Friend WithEvents Button6 As System.Windows.Forms.Button
    Friend WithEvents TextBox13 As System.Windows.Forms.TextBox
    Friend WithEvents RadioButton22 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton23 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton24 As System.Windows.Forms.RadioButton
    ''' <summary>
    ''' GroupBox5 starts with RadioButton17, and Button5_Click accepts RadioButton18 from that run
    ''' and reports in TextBox10.
    ''' </summary>
    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Friend WithEvents TextBox10 As System.Windows.Forms.TextBox
    Friend WithEvents RadioButton17 As System.Windows.Forms.RadioButton
    ''' <summary>
    ''' GroupBox13 is declared with RadioButton49 to RadioButton52. Button13_Click accepts
    ''' RadioButton50 and reports in TextBox26.
    ''' </summary>
    Friend WithEvents GroupBox13 As System.Windows.Forms.GroupBox
    Friend WithEvents TextBox26 As System.Windows.Forms.TextBox
    Friend WithEvents RadioButton49 As System.Windows.Forms.RadioButton
    Friend WithEvents Button13 As System.Windows.Forms.Button
    Friend WithEvents TextBox27 As System.Windows.Forms.TextBox
    Friend WithEvents RadioButton50 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton51 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton52 As System.Windows.Forms.RadioButton
    ''' <summary>
    ''' TextBox1 belongs to no question. No Check handler reads or writes it, and only
    ''' Classic_silver touches it, to colour it.
    ''' </summary>
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    ''' <summary>
    ''' Button17 stores the score as the best when it is not lower than the saved best and then
    ''' closes. Button18 closes without storing anything.
    ''' </summary>
    Friend WithEvents Button17 As System.Windows.Forms.Button
    Friend WithEvents Button18 As System.Windows.Forms.Button
    ''' <summary>
    ''' Label2 is filled once, with the saved best, when the form loads. Label1 is rewritten by
    ''' every scoring Check click.
    ''' </summary>
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label

    ' Code Start
    Private Sub Classic_silver()
        ' Applies the classic silver scheme: silver backgrounds and black text across the form,
        ' the tab pages, the group boxes, the text boxes, the radio buttons and the labels. The
        ' method only assigns fixed colours and keeps no state, so calling it again gives the same
        ' result. It reads every control field, so it must not run while any of them is still
        ' Nothing, or it throws a NullReferenceException. Silver is the named colour with red,
        ' green and blue all 192, and black text on it stays readable. The form colour is set
        ' first, but each control below also gets its own explicit colour. Explicit values stop a
        ' control from inheriting its parent's BackColor and ForeColor, so a later change to the
        ' form colour alone will not reach these controls.
        Me.BackColor = Color.Silver

        ' Only the tab pages listed here are recoloured, and their order does not matter.
        ' System.Drawing.Color and the shorter Color used elsewhere in this method name the same
        ' type, so the two spellings can be mixed.
        TabPage1.BackColor = System.Drawing.Color.Silver
        ' The tab pages are the containers behind the group boxes, so their BackColor shows in the
        ' gaps between the question blocks.
        TabPage5.BackColor = System.Drawing.Color.Silver
        TabPage3.BackColor = System.Drawing.Color.Silver
        TabPage4.BackColor = System.Drawing.Color.Silver


        ' All 33 text boxes get black text and, further down, a silver background. These counts
        ' fit the declarations: two text boxes beside each of the 16 group boxes make 32, plus
        ' TextBox1.
        TextBox1.ForeColor = Color.Black
        ' The verdict text from the Check handlers lands in TextBox3, TextBox4, TextBox6,
        ' TextBox8, and then every even-numbered box up to TextBox32. That text is drawn in this
        ' black on silver.
        TextBox2.ForeColor = Color.Black
        TextBox3.ForeColor = Color.Black
        TextBox4.ForeColor = Color.Black
        TextBox5.ForeColor = Color.Black
        TextBox6.ForeColor = Color.Black
        TextBox7.ForeColor = Color.Black
        TextBox8.ForeColor = Color.Black
        TextBox9.ForeColor = Color.Black
        TextBox10.ForeColor = Color.Black
        TextBox11.ForeColor = Color.Black
        TextBox12.ForeColor = Color.Black
        TextBox13.ForeColor = Color.Black
        TextBox14.ForeColor = Color.Black
        TextBox15.ForeColor = Color.Black
        TextBox16.ForeColor = Color.Black
        TextBox17.ForeColor = Color.Black
        TextBox18.ForeColor = Color.Black
        TextBox19.ForeColor = Color.Black
        TextBox20.ForeColor = Color.Black
        TextBox21.ForeColor = Color.Black
        TextBox22.ForeColor = Color.Black
        TextBox23.ForeColor = Color.Black
        TextBox24.ForeColor = Color.Black
        TextBox25.ForeColor = Color.Black
        TextBox26.ForeColor = Color.Black
        TextBox27.ForeColor = Color.Black
        TextBox28.ForeColor = Color.Black
        TextBox29.ForeColor = Color.Black
        TextBox30.ForeColor = Color.Black
        TextBox31.ForeColor = Color.Black
        TextBox32.ForeColor = Color.Black
        TextBox33.ForeColor = Color.Black


        ' All 64 radio buttons are covered here, and their backgrounds are set further down. 64 is
        ' four radio buttons for each of the 16 group boxes, matching the declarations. Radio
        ' buttons are mutually exclusive only within the same container, so recolouring them
        ' leaves the answer grouping unchanged.
        RadioButton1.ForeColor = Color.Black
        ' Each handler checks one button from a run of four: question n uses RadioButton 4n−3 to
        ' 4n. For example, question 5 covers RadioButton17 to RadioButton20, and Button5_Click
        ' checks RadioButton18.
        RadioButton2.ForeColor = Color.Black
        RadioButton3.ForeColor = Color.Black
        RadioButton4.ForeColor = Color.Black
        RadioButton5.ForeColor = Color.Black
        RadioButton6.ForeColor = Color.Black
        RadioButton7.ForeColor = Color.Black
        RadioButton8.ForeColor = Color.Black
        RadioButton9.ForeColor = Color.Black
        RadioButton10.ForeColor = Color.Black
        RadioButton11.ForeColor = Color.Black
        RadioButton12.ForeColor = Color.Black
        RadioButton13.ForeColor = Color.Black
        RadioButton14.ForeColor = Color.Black
        RadioButton15.ForeColor = Color.Black
        RadioButton16.ForeColor = Color.Black
        RadioButton17.ForeColor = Color.Black
        RadioButton18.ForeColor = Color.Black
        RadioButton19.ForeColor = Color.Black
        RadioButton20.ForeColor = Color.Black
        RadioButton21.ForeColor = Color.Black
        RadioButton22.ForeColor = Color.Black
        RadioButton23.ForeColor = Color.Black
        RadioButton24.ForeColor = Color.Black
        RadioButton25.ForeColor = Color.Black
        RadioButton26.ForeColor = Color.Black
        RadioButton25.ForeColor = Color.Black
        RadioButton26.ForeColor = Color.Black
        RadioButton27.ForeColor = Color.Black
        RadioButton28.ForeColor = Color.Black
        RadioButton29.ForeColor = Color.Black
        RadioButton30.ForeColor = Color.Black
        RadioButton31.ForeColor = Color.Black
        RadioButton32.ForeColor = Color.Black
        RadioButton33.ForeColor = Color.Black
        RadioButton34.ForeColor = Color.Black
        RadioButton35.ForeColor = Color.Black
        RadioButton36.ForeColor = Color.Black
        RadioButton37.ForeColor = Color.Black
        RadioButton38.ForeColor = Color.Black
        RadioButton39.ForeColor = Color.Black
        RadioButton40.ForeColor = Color.Black
        RadioButton41.ForeColor = Color.Black
        RadioButton42.ForeColor = Color.Black
        RadioButton43.ForeColor = Color.Black
        RadioButton44.ForeColor = Color.Black
        RadioButton45.ForeColor = Color.Black
        RadioButton46.ForeColor = Color.Black
        RadioButton47.ForeColor = Color.Black
        RadioButton48.ForeColor = Color.Black
        RadioButton49.ForeColor = Color.Black
        RadioButton50.ForeColor = Color.Black
        RadioButton51.ForeColor = Color.Black
        RadioButton52.ForeColor = Color.Black
        RadioButton53.ForeColor = Color.Black
        RadioButton54.ForeColor = Color.Black
        RadioButton55.ForeColor = Color.Black
        RadioButton56.ForeColor = Color.Black
        RadioButton57.ForeColor = Color.Black
        RadioButton58.ForeColor = Color.Black
        RadioButton59.ForeColor = Color.Black
        RadioButton60.ForeColor = Color.Black
        RadioButton61.ForeColor = Color.Black
        RadioButton62.ForeColor = Color.Black
        RadioButton63.ForeColor = Color.Black
        RadioButton64.ForeColor = Color.Black


        ' A group box's ForeColor colours its caption text. The controls inside it have their
        ' ForeColor set explicitly in this method, so this line does not decide their colour.
        GroupBox1.ForeColor = Color.Black
        GroupBox2.ForeColor = Color.Black
        GroupBox3.ForeColor = Color.Black
        GroupBox4.ForeColor = Color.Black
        GroupBox5.ForeColor = Color.Black
        GroupBox6.ForeColor = Color.Black
        GroupBox7.ForeColor = Color.Black
        GroupBox8.ForeColor = Color.Black
        GroupBox9.ForeColor = Color.Black
        GroupBox10.ForeColor = Color.Black
        GroupBox11.ForeColor = Color.Black
        GroupBox12.ForeColor = Color.Black
        GroupBox13.ForeColor = Color.Black
        GroupBox14.ForeColor = Color.Black
        GroupBox15.ForeColor = Color.Black
        GroupBox16.ForeColor = Color.Black

        ' The two labels get black text here and a silver background just below, so they blend
        ' into the silver form.
        Label1.ForeColor = Color.Black
        Label2.ForeColor = Color.Black

        Label1.BackColor = Color.Silver
        Label2.BackColor = Color.Silver

        ' A text box background is set explicitly, not inherited from its container. Without these
        ' lines the text boxes would keep their own background against the silver pages.
        TextBox1.BackColor = Color.Silver
        TextBox2.BackColor = Color.Silver
        TextBox3.BackColor = Color.Silver
        TextBox4.BackColor = Color.Silver
        TextBox5.BackColor = Color.Silver
        TextBox6.BackColor = Color.Silver
        TextBox7.BackColor = Color.Silver
        TextBox8.BackColor = Color.Silver
        TextBox9.BackColor = Color.Silver
        TextBox10.BackColor = Color.Silver
        TextBox11.BackColor = Color.Silver
        TextBox12.BackColor = Color.Silver
        TextBox13.BackColor = Color.Silver
        TextBox14.BackColor = Color.Silver
        TextBox15.BackColor = Color.Silver
        TextBox16.BackColor = Color.Silver
        TextBox17.BackColor = Color.Silver
        TextBox18.BackColor = Color.Silver
        TextBox19.BackColor = Color.Silver
        TextBox20.BackColor = Color.Silver
        TextBox21.BackColor = Color.Silver
        TextBox22.BackColor = Color.Silver
        TextBox23.BackColor = Color.Silver
        TextBox24.BackColor = Color.Silver
        TextBox25.BackColor = Color.Silver
        TextBox26.BackColor = Color.Silver
        TextBox27.BackColor = Color.Silver
        TextBox28.BackColor = Color.Silver
        TextBox29.BackColor = Color.Silver
        TextBox30.BackColor = Color.Silver
        TextBox31.BackColor = Color.Silver
        TextBox32.BackColor = Color.Silver
        TextBox33.BackColor = Color.Silver


        ' Radio buttons are set to silver explicitly, so the area behind their text matches the
        ' group box behind them.
        RadioButton1.BackColor = Color.Silver
        RadioButton2.BackColor = Color.Silver
        RadioButton3.BackColor = Color.Silver
        RadioButton4.BackColor = Color.Silver
        RadioButton5.BackColor = Color.Silver
        RadioButton6.BackColor = Color.Silver
        RadioButton7.BackColor = Color.Silver
        RadioButton8.BackColor = Color.Silver
        RadioButton9.BackColor = Color.Silver
        RadioButton10.BackColor = Color.Silver
        RadioButton11.BackColor = Color.Silver
        RadioButton12.BackColor = Color.Silver
        RadioButton13.BackColor = Color.Silver
        RadioButton14.BackColor = Color.Silver
        RadioButton15.BackColor = Color.Silver
        RadioButton16.BackColor = Color.Silver
        RadioButton17.BackColor = Color.Silver
        RadioButton18.BackColor = Color.Silver
        RadioButton19.BackColor = Color.Silver
        RadioButton20.BackColor = Color.Silver
        RadioButton21.BackColor = Color.Silver
        RadioButton22.BackColor = Color.Silver
        RadioButton23.BackColor = Color.Silver
        RadioButton24.BackColor = Color.Silver
        RadioButton25.BackColor = Color.Silver
        RadioButton26.BackColor = Color.Silver
        RadioButton25.BackColor = Color.Silver
        RadioButton26.BackColor = Color.Silver
        RadioButton27.BackColor = Color.Silver
        RadioButton28.BackColor = Color.Silver
        RadioButton29.BackColor = Color.Silver
        RadioButton30.BackColor = Color.Silver
        RadioButton31.BackColor = Color.Silver
        RadioButton32.BackColor = Color.Silver
        RadioButton33.BackColor = Color.Silver
        RadioButton34.BackColor = Color.Silver
        RadioButton35.BackColor = Color.Silver
        RadioButton36.BackColor = Color.Silver
        RadioButton37.BackColor = Color.Silver
        RadioButton38.BackColor = Color.Silver
        RadioButton39.BackColor = Color.Silver
        RadioButton40.BackColor = Color.Silver
        RadioButton41.BackColor = Color.Silver
        RadioButton42.BackColor = Color.Silver
        RadioButton43.BackColor = Color.Silver
        RadioButton44.BackColor = Color.Silver
        RadioButton45.BackColor = Color.Silver
        RadioButton46.BackColor = Color.Silver
        RadioButton47.BackColor = Color.Silver
        RadioButton48.BackColor = Color.Silver
        RadioButton49.BackColor = Color.Silver
        RadioButton50.BackColor = Color.Silver
        RadioButton51.BackColor = Color.Silver
        RadioButton52.BackColor = Color.Silver
        RadioButton53.BackColor = Color.Silver
        RadioButton54.BackColor = Color.Silver
        RadioButton55.BackColor = Color.Silver
        RadioButton56.BackColor = Color.Silver
        RadioButton57.BackColor = Color.Silver
        RadioButton58.BackColor = Color.Silver
        RadioButton59.BackColor = Color.Silver
        RadioButton60.BackColor = Color.Silver
        RadioButton61.BackColor = Color.Silver
        RadioButton62.BackColor = Color.Silver
        RadioButton63.BackColor = Color.Silver
        RadioButton64.BackColor = Color.Silver

        ' Group boxes get the same silver as the tab pages, so their borders and captions sit on
        ' one flat colour.
        GroupBox1.BackColor = Color.Silver
        GroupBox2.BackColor = Color.Silver
        GroupBox3.BackColor = Color.Silver
        GroupBox4.BackColor = Color.Silver
        GroupBox5.BackColor = Color.Silver
        GroupBox6.BackColor = Color.Silver
        GroupBox7.BackColor = Color.Silver
        GroupBox8.BackColor = Color.Silver
        GroupBox9.BackColor = Color.Silver
        GroupBox10.BackColor = Color.Silver
        GroupBox11.BackColor = Color.Silver
        GroupBox12.BackColor = Color.Silver
        GroupBox13.BackColor = Color.Silver
        GroupBox14.BackColor = Color.Silver
        GroupBox15.BackColor = Color.Silver
        GroupBox16.BackColor = Color.Silver

        ' All 18 buttons get black text: 16 sit beside the group boxes, and Button17 and Button18
        ' are declared with TextBox1 and the labels. Button backgrounds are not touched in this
        ' method, so the buttons keep whatever background they already had.
        Button1.ForeColor = Color.Black
        Button2.ForeColor = Color.Black
        Button3.ForeColor = Color.Black
        Button4.ForeColor = Color.Black
        Button5.ForeColor = Color.Black
        Button6.ForeColor = Color.Black
        Button7.ForeColor = Color.Black
        Button8.ForeColor = Color.Black
        Button9.ForeColor = Color.Black
        Button10.ForeColor = Color.Black
        Button11.ForeColor = Color.Black
        Button12.ForeColor = Color.Black
        Button13.ForeColor = Color.Black
        Button14.ForeColor = Color.Black
        Button15.ForeColor = Color.Black
        Button16.ForeColor = Color.Black
        Button17.ForeColor = Color.Black
        Button18.ForeColor = Color.Black
    End Sub

    ''' <summary>
    ''' counter counts the questions answered right on the first try. A question can add to it only
    ''' once, because a right answer hides its button and a wrong one blocks scoring, so counter
    ''' stays between 0 and 16.
    ''' </summary>
    Dim counter As Integer
    ''' <summary>
    ''' score is only ever a copy of counter, made on a scoring click. Until the first such click it
    ''' keeps the Integer default of 0, which is what Button17 would store.
    ''' </summary>
    Dim score As Integer
    ''' <summary>
    ''' Wrong_Answer1 turns True on the first wrong check of question 1, and nothing here sets it
    ''' back to False. So a later right answer shows Correct but adds no point.
    ''' </summary>
    Dim Wrong_Answer1 As Boolean
    ''' <summary>
    ''' Wrong_Answer2 to Wrong_Answer16 follow the same rule, each one set and read only by the
    ''' Check handler with the same number.
    ''' </summary>
    Dim Wrong_Answer2 As Boolean
    Dim Wrong_Answer3 As Boolean
    Dim Wrong_Answer4 As Boolean
    Dim Wrong_Answer5 As Boolean
    Dim Wrong_Answer6 As Boolean
    Dim Wrong_Answer7 As Boolean
    Dim Wrong_Answer8 As Boolean
    Dim Wrong_Answer9 As Boolean
    Dim Wrong_Answer10 As Boolean
    Dim Wrong_Answer11 As Boolean
    Dim Wrong_Answer12 As Boolean
    Dim Wrong_Answer13 As Boolean
    Dim Wrong_Answer14 As Boolean
    Dim Wrong_Answer15 As Boolean
    Dim Wrong_Answer16 As Boolean

    ''' <summary>
    ''' Resets the running count and shows the stored best out of 16, then applies the saved theme:
    ''' the first flag that is True wins, in the order silver, black, red, pink.
    ''' </summary>
    Private Sub Test_Yellow_Tag_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' score is not reset here. A newly created form already has 0 in it, so a close through
        ' Button17 before any right answer offers 0 as the score.
        counter = 0
        ' The best score is joined with no space after the colon. With a saved best of 12, Label2
        ' reads Best Score:12/16.
        Label2.Text = "Best Score:" & My.Settings.YellowTag_Score & "/16"
        ' When none of the four flags is True, no theme method runs and every control keeps the
        ' colours it already has.
        If My.Settings.Classic_Silver = True Then
            Classic_silver()
        ElseIf My.Settings.Default_Black = True Then
            default_black()
        ElseIf My.Settings.Pacific_Red = True Then
            Pacific_Red()
        ElseIf My.Settings.Pretty_Pink = True Then
            Pretty_Pink()
        End If
    End Sub

    ''' <summary>
    ''' The pattern of every Check button: show the right or wrong picture, write Correct or Incorrect,
    ''' and score only while the question has had no wrong try. A right answer hides the button.
    ''' </summary>
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        ' If no radio button in the group is checked, the test fails and the Else branch treats it
        ' as a wrong answer. That sets the flag and loses the point for good.
        If RadioButton2.Checked = True Then
            TextBox3.Text = "Correct"
            ' PictureBox1 marks right and PictureBox2 marks wrong, and each branch shows one and
            ' hides the other. After a wrong try followed by a right one, only the right picture
            ' remains.
            PictureBox1.Visible = True
            PictureBox2.Visible = False
            ' A hidden button cannot be clicked, so hiding Button1 on a right answer stops a
            ' second click from adding another point.
            Button1.Visible = False
        Else
            TextBox3.Text = "Incorrect"
            PictureBox1.Visible = False
            PictureBox2.Visible = True
            ' The button stays visible after a wrong answer, so the question can be tried again.
            ' This flag makes sure a retry never scores.
            Wrong_Answer1 = True
        End If
        ' Trace of a right first try with counter at 3: the flag is still False, counter becomes
        ' 4, score copies it, and Label1 shows Current Score:4/16.
        If Wrong_Answer1 = False Then
            counter = counter + 1
            score = counter
            Label1.Text = "Current Score:" & score & "/16"
        End If
    End Sub

    ''' <summary>
    ''' Same pattern as Button1_Click for question 2. Right answer RadioButton7, verdict in
    ''' TextBox4, PictureBox3 for right and PictureBox4 for wrong, flag Wrong_Answer2. Question n
    ''' always uses PictureBox 2n−1 and 2n.
    ''' </summary>
    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        If RadioButton7.Checked = True Then
            TextBox4.Text = "Correct"
            PictureBox3.Visible = True
            PictureBox4.Visible = False
            Button2.Visible = False
        Else
            TextBox4.Text = "Incorrect"
            PictureBox3.Visible = False
            PictureBox4.Visible = True
            Wrong_Answer2 = True
        End If
        If Wrong_Answer2 = False Then
            counter = counter + 1
            score = counter
            Label1.Text = "Current Score:" & score & "/16"
        End If
    End Sub

    ''' <summary>
    ''' Question 3 accepts RadioButton9, the first button of its run, and reports in TextBox6 with
    ''' PictureBox5 and PictureBox6. Any other choice, or none, sets Wrong_Answer3.
    ''' </summary>
    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        If RadioButton9.Checked = True Then
            TextBox6.Text = "Correct"
            PictureBox5.Visible = True
            PictureBox6.Visible = False
            Button3.Visible = False
        Else
            TextBox6.Text = "Incorrect"
            PictureBox5.Visible = False
            PictureBox6.Visible = True
            Wrong_Answer3 = True
        End If
        If Wrong_Answer3 = False Then
            counter = counter + 1
            score = counter
            Label1.Text = "Current Score:" & score & "/16"
        End If
    End Sub

    ''' <summary>
    ''' Question 4 accepts RadioButton16, the last of RadioButton13 to RadioButton16. It reports in
    ''' TextBox8 and shows PictureBox7 or PictureBox8.
    ''' </summary>
    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        If RadioButton16.Checked = True Then
            TextBox8.Text = "Correct"
            PictureBox7.Visible = True
            PictureBox8.Visible = False
            Button4.Visible = False
        Else
            TextBox8.Text = "Incorrect"
            PictureBox7.Visible = False
            PictureBox8.Visible = True
            Wrong_Answer4 = True
        End If
        If Wrong_Answer4 = False Then
            counter = counter + 1
            score = counter
            Label1.Text = "Current Score:" & score & "/16"
        End If
    End Sub

    ''' <summary>
    ''' Question 5 accepts RadioButton18 and reports in TextBox10. From here on, question n writes
    ''' to TextBox 2n: for example, question 5 uses TextBox10 and question 16 uses TextBox32.
    ''' </summary>
    Private Sub Button5_Click(sender As Object, e As EventArgs) Handles Button5.Click
        If RadioButton18.Checked = True Then
            TextBox10.Text = "Correct"
            PictureBox9.Visible = True
            PictureBox10.Visible = False
            Button5.Visible = False
        Else
            TextBox10.Text = "Incorrect"
            PictureBox9.Visible = False
            PictureBox10.Visible = True
            Wrong_Answer5 = True
        End If
        If Wrong_Answer5 = False Then
            counter = counter + 1
            score = counter
            Label1.Text = "Current Score:" & score & "/16"
        End If
    End Sub

    ''' <summary>
    ''' Question 6 accepts RadioButton21, the first of RadioButton21 to RadioButton24. It uses
    ''' TextBox12 and PictureBox11 and PictureBox12.
    ''' </summary>
    Private Sub Button6_Click(sender As Object, e As EventArgs) Handles Button6.Click
        If RadioButton21.Checked = True Then
            TextBox12.Text = "Correct"
            PictureBox11.Visible = True
            PictureBox12.Visible = False
            Button6.Visible = False
        Else
            TextBox12.Text = "Incorrect"
            PictureBox11.Visible = False
            PictureBox12.Visible = True
            Wrong_Answer6 = True
        End If
        If Wrong_Answer6 = False Then
            counter = counter + 1
            score = counter
            Label1.Text = "Current Score:" & score & "/16"
        End If
    End Sub

    ''' <summary>
    ''' Question 7 accepts RadioButton27 from RadioButton25 to RadioButton28. It uses TextBox14 and
    ''' PictureBox13 and PictureBox14, and its flag is Wrong_Answer7.
    ''' </summary>
    Private Sub Button7_Click(sender As Object, e As EventArgs) Handles Button7.Click
        If RadioButton27.Checked = True Then
            TextBox14.Text = "Correct"
            PictureBox13.Visible = True
            PictureBox14.Visible = False
            Button7.Visible = False
        Else
            TextBox14.Text = "Incorrect"
            PictureBox13.Visible = False
            PictureBox14.Visible = True
            Wrong_Answer7 = True
        End If
        If Wrong_Answer7 = False Then
            counter = counter + 1
            score = counter
            Label1.Text = "Current Score:" & score & "/16"
        End If
    End Sub

    ''' <summary>
    ''' Question 8 accepts RadioButton32 and uses TextBox16 and PictureBox15 and PictureBox16. The
    ''' point is added only while Wrong_Answer8 is still False.
    ''' </summary>
    Private Sub Button8_Click(sender As Object, e As EventArgs) Handles Button8.Click
        If RadioButton32.Checked = True Then
            TextBox16.Text = "Correct"
            PictureBox15.Visible = True
            PictureBox16.Visible = False
            Button8.Visible = False
        Else
            TextBox16.Text = "Incorrect"
            PictureBox15.Visible = False
            PictureBox16.Visible = True
            Wrong_Answer8 = True
        End If
        If Wrong_Answer8 = False Then
            counter = counter + 1
            score = counter
            Label1.Text = "Current Score:" & score & "/16"
        End If
    End Sub

    ''' <summary>
    ''' Question 9 accepts RadioButton34 from RadioButton33 to RadioButton36. It uses TextBox18 and
    ''' PictureBox17 and PictureBox18.
    ''' </summary>
    Private Sub Button9_Click(sender As Object, e As EventArgs) Handles Button9.Click
        If RadioButton34.Checked = True Then
            TextBox18.Text = "Correct"
            PictureBox17.Visible = True
            PictureBox18.Visible = False
            Button9.Visible = False
        Else
            TextBox18.Text = "Incorrect"
            PictureBox17.Visible = False
            PictureBox18.Visible = True
            Wrong_Answer9 = True
        End If
        If Wrong_Answer9 = False Then
            counter = counter + 1
            score = counter
            Label1.Text = "Current Score:" & score & "/16"
        End If
    End Sub

    ''' <summary>
    ''' Question 10 accepts RadioButton37, the first of its run. It uses TextBox20 and PictureBox19
    ''' and PictureBox20.
    ''' </summary>
    Private Sub Button10_Click(sender As Object, e As EventArgs) Handles Button10.Click
        If RadioButton37.Checked = True Then
            TextBox20.Text = "Correct"
            PictureBox19.Visible = True
            PictureBox20.Visible = False
            Button10.Visible = False
        Else
            TextBox20.Text = "Incorrect"
            PictureBox19.Visible = False
            PictureBox20.Visible = True
            Wrong_Answer10 = True
        End If
        If Wrong_Answer10 = False Then
            counter = counter + 1
            score = counter
            Label1.Text = "Current Score:" & score & "/16"
        End If
    End Sub

    ''' <summary>
    ''' Question 11 accepts RadioButton43 from RadioButton41 to RadioButton44. It uses TextBox22 and
    ''' PictureBox21 and PictureBox22.
    ''' </summary>
    Private Sub Button11_Click(sender As Object, e As EventArgs) Handles Button11.Click
        If RadioButton43.Checked = True Then
            TextBox22.Text = "Correct"
            PictureBox21.Visible = True
            PictureBox22.Visible = False
            Button11.Visible = False
        Else
            TextBox22.Text = "Incorrect"
            PictureBox21.Visible = False
            PictureBox22.Visible = True
            Wrong_Answer11 = True
        End If
        If Wrong_Answer11 = False Then
            counter = counter + 1
            score = counter
            Label1.Text = "Current Score:" & score & "/16"
        End If
    End Sub

    ''' <summary>
    ''' Question 12 accepts RadioButton48, the last of RadioButton45 to RadioButton48. It uses
    ''' TextBox24 and PictureBox23 and PictureBox24.
    ''' </summary>
    Private Sub Button12_Click(sender As Object, e As EventArgs) Handles Button12.Click
        If RadioButton48.Checked = True Then
            TextBox24.Text = "Correct"
            PictureBox23.Visible = True
            PictureBox24.Visible = False
            Button12.Visible = False
        Else
            TextBox24.Text = "Incorrect"
            PictureBox23.Visible = False
            PictureBox24.Visible = True
            Wrong_Answer12 = True
        End If
        If Wrong_Answer12 = False Then
            counter = counter + 1
            score = counter
            Label1.Text = "Current Score:" & score & "/16"
        End If
    End Sub

    ''' <summary>
    ''' Question 13 accepts RadioButton50 from RadioButton49 to RadioButton52. It uses TextBox26 and
    ''' PictureBox25 and PictureBox26.
    ''' </summary>
    Private Sub Button13_Click(sender As Object, e As EventArgs) Handles Button13.Click
        If RadioButton50.Checked = True Then
            TextBox26.Text = "Correct"
            PictureBox25.Visible = True
            PictureBox26.Visible = False
            Button13.Visible = False
        Else
            TextBox26.Text = "Incorrect"
            PictureBox25.Visible = False
            PictureBox26.Visible = True
            Wrong_Answer13 = True
        End If
        If Wrong_Answer13 = False Then
            counter = counter + 1
            score = counter
            Label1.Text = "Current Score:" & score & "/16"
        End If
    End Sub

    ''' <summary>
    ''' Question 14 accepts RadioButton55 from RadioButton53 to RadioButton56. It uses TextBox28 and
    ''' PictureBox27 and PictureBox28.
    ''' </summary>
    Private Sub Button14_Click(sender As Object, e As EventArgs) Handles Button14.Click
        If RadioButton55.Checked = True Then
            TextBox28.Text = "Correct"
            PictureBox27.Visible = True
            PictureBox28.Visible = False
            Button14.Visible = False
        Else
            TextBox28.Text = "Incorrect"
            PictureBox27.Visible = False
            PictureBox28.Visible = True
            Wrong_Answer14 = True
        End If
        If Wrong_Answer14 = False Then
            counter = counter + 1
            score = counter
            Label1.Text = "Current Score:" & score & "/16"
        End If
    End Sub

    ''' <summary>
    ''' Question 15 accepts RadioButton57, the first of its run. It uses TextBox30 and PictureBox29
    ''' and PictureBox30.
    ''' </summary>
    Private Sub Button15_Click(sender As Object, e As EventArgs) Handles Button15.Click
        If RadioButton57.Checked = True Then
            TextBox30.Text = "Correct"
            PictureBox29.Visible = True
            PictureBox30.Visible = False
            Button15.Visible = False
        Else
            TextBox30.Text = "Incorrect"
            PictureBox29.Visible = False
            PictureBox30.Visible = True
            Wrong_Answer15 = True
        End If
        If Wrong_Answer15 = False Then
            counter = counter + 1
            score = counter
            Label1.Text = "Current Score:" & score & "/16"
        End If
    End Sub

    ''' <summary>
    ''' Question 16 accepts RadioButton64, the last radio button of all. It uses TextBox32 and
    ''' PictureBox31 and PictureBox32. When all 16 are right on the first try, Label1 ends at
    ''' Current Score:16/16.
    ''' </summary>
    Private Sub Button16_Click(sender As Object, e As EventArgs) Handles Button16.Click
        If RadioButton64.Checked = True Then
            TextBox32.Text = "Correct"
            PictureBox31.Visible = True
            PictureBox32.Visible = False
            Button16.Visible = False
        Else
            TextBox32.Text = "Incorrect"
            PictureBox31.Visible = False
            PictureBox32.Visible = True
            Wrong_Answer16 = True
        End If
        If Wrong_Answer16 = False Then
            counter = counter + 1
            score = counter
            Label1.Text = "Current Score:" & score & "/16"
        End If
    End Sub

    ''' <summary>
    ''' Keeps the score as the best when the saved best is not higher, then closes.
    ''' </summary>
    Private Sub Button17_Click(sender As Object, e As EventArgs) Handles Button17.Click
        ' The test uses less-or-equal, so a tie writes the same value back. With a saved best of
        ' 10, a score of 12 is stored. With a saved best of 12, a score of 10 leaves it at 12.
        If My.Settings.YellowTag_Score <= score Then
            My.Settings.YellowTag_Score = score
        End If
        ' The form closes only after the comparison, so the best score is already updated by the
        ' time the form goes away.
        Me.Close()
    End Sub

    ''' <summary>
    ''' Closes without storing the score.
    ''' </summary>
    Private Sub Button18_Click(sender As Object, e As EventArgs) Handles Button18.Click
        ' counter, score and the wrong-answer flags are simply dropped.
        ' My.Settings.YellowTag_Score keeps whatever value it had.
        Me.Close()
    End Sub
End Class
