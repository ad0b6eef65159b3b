' A sixteen-question multiple-choice quiz form. Each Check button tests one expected radio button,
' writes Correct or Incorrect into a text box and shows one of two pictures. It adds one to a
' shared running count only while that question has no recorded wrong try. The count, its score
' copy and the sixteen wrong-try flags are form fields, so they last as long as this form
' instance. On load the count is reset, the stored best score is shown and one colour theme is
' chosen from application settings. One close button writes the score back as the best when it
' ties or beats the stored value; the other closes without writing anything.
Partial Public Class Test_Blue_Belt
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' WithEvents is what lets the Handles clauses further down attach the click handlers to these
    ''' buttons; without it those handlers would not compile against the fields.
    ''' </summary>
    Friend WithEvents Button18 As System.Windows.Forms.Button
    Friend WithEvents Button17 As System.Windows.Forms.Button
    ''' <summary>
    ''' TextBox1 is recoloured with the other text boxes by the silver theme but is not read or
    ''' written by any handler in this code.
    ''' </summary>
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    ''' <summary>
    ''' TabPage1 and TabPage3 are among the tab pages the silver theme paints silver, so every
    ''' question page takes the theme background.
    ''' </summary>
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents TextBox8 As System.Windows.Forms.TextBox
    Friend WithEvents RadioButton13 As System.Windows.Forms.RadioButton
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents TextBox9 As System.Windows.Forms.TextBox
    Friend WithEvents RadioButton14 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton15 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton16 As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents TextBox6 As System.Windows.Forms.TextBox
    Friend WithEvents RadioButton9 As System.Windows.Forms.RadioButton
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents TextBox7 As System.Windows.Forms.TextBox
    Friend WithEvents RadioButton10 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton11 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton12 As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents TextBox4 As System.Windows.Forms.TextBox
    Friend WithEvents RadioButton5 As System.Windows.Forms.RadioButton
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents TextBox5 As System.Windows.Forms.TextBox
    Friend WithEvents RadioButton6 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton7 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton8 As System.Windows.Forms.RadioButton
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
    ''' Group boxes hold the answer choices. Radio buttons inside one group box exclude each other,
    ''' so at most one choice per question can be checked when its Check button is clicked.
    ''' </summary>
    Friend WithEvents GroupBox8 As System.Windows.Forms.GroupBox
    Friend WithEvents TextBox16 As System.Windows.Forms.TextBox
    Friend WithEvents RadioButton29 As System.Windows.Forms.RadioButton
    Friend WithEvents Button8 As System.Windows.Forms.Button
    Friend WithEvents TextBox17 As System.Windows.Forms.TextBox
    Friend WithEvents RadioButton30 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton31 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton32 As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBox7 As System.Windows.Forms.GroupBox
    Friend WithEvents TextBox14 As System.Windows.Forms.TextBox
    Friend WithEvents RadioButton25 As System.Windows.Forms.RadioButton
    Friend WithEvents Button7 As System.Windows.Forms.Button
    Friend WithEvents TextBox15 As System.Windows.Forms.TextBox
    Friend WithEvents RadioButton26 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton27 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton28 As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBox6 As System.Windows.Forms.GroupBox
    Friend WithEvents TextBox12 As System.Windows.Forms.TextBox
    Friend WithEvents RadioButton21 As System.Windows.Forms.RadioButton
    Friend WithEvents Button6 As System.Windows.Forms.Button
    Friend WithEvents TextBox13 As System.Windows.Forms.TextBox
    Friend WithEvents RadioButton22 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton23 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton24 As System.Windows.Forms.RadioButton
    Friend WithEvents Button14 As System.Windows.Forms.Button
    Friend WithEvents TextBox29 As System.Windows.Forms.TextBox
    Friend WithEvents RadioButton54 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton55 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton56 As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBox13 As System.Windows.Forms.GroupBox
    Friend WithEvents TextBox26 As System.Windows.Forms.TextBox
    Friend WithEvents RadioButton49 As System.Windows.Forms.RadioButton
    Friend WithEvents Button13 As System.Windows.Forms.Button
    Friend WithEvents TextBox27 As System.Windows.Forms.TextBox
    Friend WithEvents RadioButton50 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton51 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton52 As System.Windows.Forms.RadioButton
    ''' <summary>
    ''' Label2 shows the stored best score from settings; it is written once at load and not
    ''' refreshed when a new best is saved.
    ''' </summary>
    Friend WithEvents Label2 As System.Windows.Forms.Label
    ''' <summary>
    ''' Label1 shows the running score; it is first written by the first correct answer that counts,
    ''' so until then it keeps whatever text it was given at design time.
    ''' </summary>
    Friend WithEvents Label1 As System.Windows.Forms.Label

    ''' <summary>
    ''' Applies a fixed silver-and-black theme: silver backgrounds on the form, its tab pages, text
    ''' boxes 1 to 33, radio buttons 1 to 64, group boxes 1 to 16 and both labels, and black text on
    ''' those plus buttons 1 to 18. Button backgrounds are left alone. It is called only from the
    ''' load handler, so a theme change in settings takes effect the next time the form loads, not
    ''' on a form that is already open.
    ''' </summary>
    Private Sub Classic_silver()
        Me.BackColor = Color.Silver
        Me.TabPage1.BackColor = Color.Silver
        Me.TabPage5.BackColor = Color.Silver
        Me.TabPage3.BackColor = Color.Silver
        Me.TabPage4.BackColor = Color.Silver

        ' The Correct and Incorrect results are written into some of these text boxes, so black
        ' text on silver is what the user reads after each check.
        Me.TextBox1.ForeColor = Color.Black
        Me.TextBox2.ForeColor = Color.Black
        Me.TextBox3.ForeColor = Color.Black
        Me.TextBox4.ForeColor = Color.Black
        Me.TextBox5.ForeColor = Color.Black
        Me.TextBox6.ForeColor = Color.Black
        Me.TextBox7.ForeColor = Color.Black
        Me.TextBox8.ForeColor = Color.Black
        Me.TextBox9.ForeColor = Color.Black
        Me.TextBox10.ForeColor = Color.Black
        Me.TextBox11.ForeColor = Color.Black
        Me.TextBox12.ForeColor = Color.Black
        Me.TextBox13.ForeColor = Color.Black
        Me.TextBox14.ForeColor = Color.Black
        Me.TextBox15.ForeColor = Color.Black
        Me.TextBox16.ForeColor = Color.Black
        Me.TextBox17.ForeColor = Color.Black
        Me.TextBox18.ForeColor = Color.Black
        Me.TextBox19.ForeColor = Color.Black
        Me.TextBox20.ForeColor = Color.Black
        Me.TextBox21.ForeColor = Color.Black
        Me.TextBox22.ForeColor = Color.Black
        Me.TextBox23.ForeColor = Color.Black
        Me.TextBox24.ForeColor = Color.Black
        Me.TextBox25.ForeColor = Color.Black
        Me.TextBox26.ForeColor = Color.Black
        Me.TextBox27.ForeColor = Color.Black
        Me.TextBox28.ForeColor = Color.Black
        Me.TextBox29.ForeColor = Color.Black
        Me.TextBox30.ForeColor = Color.Black
        Me.TextBox31.ForeColor = Color.Black
        Me.TextBox32.ForeColor = Color.Black
        Me.TextBox33.ForeColor = Color.Black

        ' Radio button text is the answer wording, so it gets the same black foreground as the
        ' text boxes. Setting a property to the same value twice does no harm.
        Me.RadioButton1.ForeColor = Color.Black
        Me.RadioButton2.ForeColor = Color.Black
        Me.RadioButton3.ForeColor = Color.Black
        Me.RadioButton4.ForeColor = Color.Black
        Me.RadioButton5.ForeColor = Color.Black
        Me.RadioButton6.ForeColor = Color.Black
        Me.RadioButton7.ForeColor = Color.Black
        Me.RadioButton8.ForeColor = Color.Black
        Me.RadioButton9.ForeColor = Color.Black
        Me.RadioButton10.ForeColor = Color.Black
        Me.RadioButton11.ForeColor = Color.Black
        Me.RadioButton12.ForeColor = Color.Black
        Me.RadioButton13.ForeColor = Color.Black
        Me.RadioButton14.ForeColor = Color.Black
        Me.RadioButton15.ForeColor = Color.Black
        Me.RadioButton16.ForeColor = Color.Black
        Me.RadioButton17.ForeColor = Color.Black
        Me.RadioButton18.ForeColor = Color.Black
        Me.RadioButton19.ForeColor = Color.Black
        Me.RadioButton20.ForeColor = Color.Black
        Me.RadioButton21.ForeColor = Color.Black
        Me.RadioButton22.ForeColor = Color.Black
        Me.RadioButton23.ForeColor = Color.Black
        Me.RadioButton24.ForeColor = Color.Black
        Me.RadioButton25.ForeColor = Color.Black
        Me.RadioButton26.ForeColor = Color.Black
        Me.RadioButton25.ForeColor = Color.Black
        Me.RadioButton26.ForeColor = Color.Black
        Me.RadioButton27.ForeColor = Color.Black
        Me.RadioButton28.ForeColor = Color.Black
        Me.RadioButton29.ForeColor = Color.Black
        Me.RadioButton30.ForeColor = Color.Black
        Me.RadioButton31.ForeColor = Color.Black
        Me.RadioButton32.ForeColor = Color.Black
        Me.RadioButton33.ForeColor = Color.Black
        Me.RadioButton34.ForeColor = Color.Black
        Me.RadioButton35.ForeColor = Color.Black
        Me.RadioButton36.ForeColor = Color.Black
        Me.RadioButton37.ForeColor = Color.Black
        Me.RadioButton38.ForeColor = Color.Black
        Me.RadioButton39.ForeColor = Color.Black
        Me.RadioButton40.ForeColor = Color.Black
        Me.RadioButton41.ForeColor = Color.Black
        Me.RadioButton42.ForeColor = Color.Black
        Me.RadioButton43.ForeColor = Color.Black
        Me.RadioButton44.ForeColor = Color.Black
        Me.RadioButton45.ForeColor = Color.Black
        Me.RadioButton46.ForeColor = Color.Black
        Me.RadioButton47.ForeColor = Color.Black
        Me.RadioButton48.ForeColor = Color.Black
        Me.RadioButton49.ForeColor = Color.Black
        Me.RadioButton50.ForeColor = Color.Black
        Me.RadioButton51.ForeColor = Color.Black
        Me.RadioButton52.ForeColor = Color.Black
        Me.RadioButton53.ForeColor = Color.Black
        Me.RadioButton54.ForeColor = Color.Black
        Me.RadioButton55.ForeColor = Color.Black
        Me.RadioButton56.ForeColor = Color.Black
        Me.RadioButton57.ForeColor = Color.Black
        Me.RadioButton58.ForeColor = Color.Black
        Me.RadioButton59.ForeColor = Color.Black
        Me.RadioButton60.ForeColor = Color.Black
        Me.RadioButton61.ForeColor = Color.Black
        Me.RadioButton62.ForeColor = Color.Black
        Me.RadioButton63.ForeColor = Color.Black
        Me.RadioButton64.ForeColor = Color.Black

        ' A group box's foreground colour is its caption colour. Child controls that have not set
        ' their own colour inherit it, but they are also set explicitly above, so the order of
        ' these blocks does not change the result.
        Me.GroupBox1.ForeColor = Color.Black
        Me.GroupBox2.ForeColor = Color.Black
        Me.GroupBox3.ForeColor = Color.Black
        Me.GroupBox4.ForeColor = Color.Black
        Me.GroupBox5.ForeColor = Color.Black
        Me.GroupBox6.ForeColor = Color.Black
        Me.GroupBox7.ForeColor = Color.Black
        Me.GroupBox8.ForeColor = Color.Black
        Me.GroupBox9.ForeColor = Color.Black
        Me.GroupBox10.ForeColor = Color.Black
        Me.GroupBox11.ForeColor = Color.Black
        Me.GroupBox12.ForeColor = Color.Black
        Me.GroupBox13.ForeColor = Color.Black
        Me.GroupBox14.ForeColor = Color.Black
        Me.GroupBox15.ForeColor = Color.Black
        Me.GroupBox16.ForeColor = Color.Black

        Me.Label1.ForeColor = Color.Black
        Me.Label2.ForeColor = Color.Black

        ' The labels get the page background so their text appears to sit directly on the silver
        ' tab page rather than in a differently coloured box.
        Me.Label1.BackColor = Color.Silver
        Me.Label2.BackColor = Color.Silver

        ' Text box backgrounds are painted silver as well, so the result boxes blend with the page
        ' instead of showing the usual white input colour.
        Me.TextBox1.BackColor = Color.Silver
        Me.TextBox2.BackColor = Color.Silver
        Me.TextBox3.BackColor = Color.Silver
        Me.TextBox4.BackColor = Color.Silver
        Me.TextBox5.BackColor = Color.Silver
        Me.TextBox6.BackColor = Color.Silver
        Me.TextBox7.BackColor = Color.Silver
        Me.TextBox8.BackColor = Color.Silver
        Me.TextBox9.BackColor = Color.Silver
        Me.TextBox10.BackColor = Color.Silver
        Me.TextBox11.BackColor = Color.Silver
        Me.TextBox12.BackColor = Color.Silver
        Me.TextBox13.BackColor = Color.Silver
        Me.TextBox14.BackColor = Color.Silver
        Me.TextBox15.BackColor = Color.Silver
        Me.TextBox16.BackColor = Color.Silver
        Me.TextBox17.BackColor = Color.Silver
        Me.TextBox18.BackColor = Color.Silver
        Me.TextBox19.BackColor = Color.Silver
        Me.TextBox20.BackColor = Color.Silver
        Me.TextBox21.BackColor = Color.Silver
        Me.TextBox22.BackColor = Color.Silver
        Me.TextBox23.BackColor = Color.Silver
        Me.TextBox24.BackColor = Color.Silver
        Me.TextBox25.BackColor = Color.Silver
        Me.TextBox26.BackColor = Color.Silver
        Me.TextBox27.BackColor = Color.Silver
        Me.TextBox28.BackColor = Color.Silver
        Me.TextBox29.BackColor = Color.Silver
        Me.TextBox30.BackColor = Color.Silver
        Me.TextBox31.BackColor = Color.Silver
        Me.TextBox32.BackColor = Color.Silver
        Me.TextBox33.BackColor = Color.Silver

        Me.RadioButton1.BackColor = Color.Silver
        Me.RadioButton2.BackColor = Color.Silver
        Me.RadioButton3.BackColor = Color.Silver
        Me.RadioButton4.BackColor = Color.Silver
        Me.RadioButton5.BackColor = Color.Silver
        Me.RadioButton6.BackColor = Color.Silver
        Me.RadioButton7.BackColor = Color.Silver
        Me.RadioButton8.BackColor = Color.Silver
        Me.RadioButton9.BackColor = Color.Silver
        Me.RadioButton10.BackColor = Color.Silver
        Me.RadioButton11.BackColor = Color.Silver
        Me.RadioButton12.BackColor = Color.Silver
        Me.RadioButton13.BackColor = Color.Silver
        Me.RadioButton14.BackColor = Color.Silver
        Me.RadioButton15.BackColor = Color.Silver
        Me.RadioButton16.BackColor = Color.Silver
        Me.RadioButton17.BackColor = Color.Silver
        Me.RadioButton18.BackColor = Color.Silver
        Me.RadioButton19.BackColor = Color.Silver
        Me.RadioButton20.BackColor = Color.Silver
        Me.RadioButton21.BackColor = Color.Silver
        Me.RadioButton22.BackColor = Color.Silver
        Me.RadioButton23.BackColor = Color.Silver
        Me.RadioButton24.BackColor = Color.Silver
        Me.RadioButton25.BackColor = Color.Silver
        Me.RadioButton26.BackColor = Color.Silver
        Me.RadioButton25.BackColor = Color.Silver
        Me.RadioButton26.BackColor = Color.Silver
        Me.RadioButton27.BackColor = Color.Silver
        Me.RadioButton28.BackColor = Color.Silver
        Me.RadioButton29.BackColor = Color.Silver
        Me.RadioButton30.BackColor = Color.Silver
        Me.RadioButton31.BackColor = Color.Silver
        Me.RadioButton32.BackColor = Color.Silver
        Me.RadioButton33.BackColor = Color.Silver
        Me.RadioButton34.BackColor = Color.Silver
        Me.RadioButton35.BackColor = Color.Silver
        Me.RadioButton36.BackColor = Color.Silver
        Me.RadioButton37.BackColor = Color.Silver
        Me.RadioButton38.BackColor = Color.Silver
        Me.RadioButton39.BackColor = Color.Silver
        Me.RadioButton40.BackColor = Color.Silver
        Me.RadioButton41.BackColor = Color.Silver
        Me.RadioButton42.BackColor = Color.Silver
        Me.RadioButton43.BackColor = Color.Silver
        Me.RadioButton44.BackColor = Color.Silver
        Me.RadioButton45.BackColor = Color.Silver
        Me.RadioButton46.BackColor = Color.Silver
        Me.RadioButton47.BackColor = Color.Silver
        Me.RadioButton48.BackColor = Color.Silver
        Me.RadioButton49.BackColor = Color.Silver
        Me.RadioButton50.BackColor = Color.Silver
        Me.RadioButton51.BackColor = Color.Silver
        Me.RadioButton52.BackColor = Color.Silver
        Me.RadioButton53.BackColor = Color.Silver
        Me.RadioButton54.BackColor = Color.Silver
        Me.RadioButton55.BackColor = Color.Silver
        Me.RadioButton56.BackColor = Color.Silver
        Me.RadioButton57.BackColor = Color.Silver
        Me.RadioButton58.BackColor = Color.Silver
        Me.RadioButton59.BackColor = Color.Silver
        Me.RadioButton60.BackColor = Color.Silver
        Me.RadioButton61.BackColor = Color.Silver
        Me.RadioButton62.BackColor = Color.Silver
        Me.RadioButton63.BackColor = Color.Silver
        Me.RadioButton64.BackColor = Color.Silver

        Me.GroupBox1.BackColor = Color.Silver
        Me.GroupBox2.BackColor = Color.Silver
        Me.GroupBox3.BackColor = Color.Silver
        Me.GroupBox4.BackColor = Color.Silver
        Me.GroupBox5.BackColor = Color.Silver
        Me.GroupBox6.BackColor = Color.Silver
        Me.GroupBox7.BackColor = Color.Silver
        Me.GroupBox8.BackColor = Color.Silver
        Me.GroupBox9.BackColor = Color.Silver
        Me.GroupBox10.BackColor = Color.Silver
        Me.GroupBox11.BackColor = Color.Silver
        Me.GroupBox12.BackColor = Color.Silver
        Me.GroupBox13.BackColor = Color.Silver
        Me.GroupBox14.BackColor = Color.Silver
        Me.GroupBox15.BackColor = Color.Silver
        Me.GroupBox16.BackColor = Color.Silver

        ' Only button text is changed here, so buttons keep their design-time background under the
        ' silver theme.
        Me.Button1.ForeColor = Color.Black
        Me.Button2.ForeColor = Color.Black
        Me.Button3.ForeColor = Color.Black
        Me.Button4.ForeColor = Color.Black
        Me.Button5.ForeColor = Color.Black
        Me.Button6.ForeColor = Color.Black
        Me.Button7.ForeColor = Color.Black
        Me.Button8.ForeColor = Color.Black
        Me.Button9.ForeColor = Color.Black
        Me.Button10.ForeColor = Color.Black
        Me.Button11.ForeColor = Color.Black
        Me.Button12.ForeColor = Color.Black
        Me.Button13.ForeColor = Color.Black
        Me.Button14.ForeColor = Color.Black
        Me.Button15.ForeColor = Color.Black
        Me.Button16.ForeColor = Color.Black
        Me.Button17.ForeColor = Color.Black
        Me.Button18.ForeColor = Color.Black
    End Sub

    ''' <summary>
    ''' counter is the number of questions answered right on the first try during this load of the
    ''' form. Each question can add at most one. A right answer hides its button so it cannot be
    ''' clicked again, and a wrong answer sets that question's flag so it never adds, which keeps
    ''' the value between 0 and 16.
    ''' </summary>
    Dim counter As Integer
    ''' <summary>
    ''' score is the value shown in Label1 and the one compared against the stored best on save. It
    ''' is only ever assigned from counter, right after counter grows.
    ''' </summary>
    Dim score As Integer
    ''' <summary>
    ''' One flag per question, starting False. The first wrong check on a question sets it True and
    ''' nothing here clears it, so a later right answer to that question shows Correct but adds
    ''' nothing.
    ''' </summary>
    Dim Wrong_Answer1 As Boolean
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
    Private Sub Test_Blue_Belt_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' The count starts from zero on each load. score and the wrong-try flags are not reset
        ' here; they hold their field defaults from construction.
        counter = 0
        ' The stored best is joined into the text directly, so a stored value of 12 shows as "Best
        ' Score:12/16". The divisor 16 is fixed text and matches the sixteen Check buttons.
        Label2.Text = "Best Score:" & My.Settings.BlueBelt_Score & "/16"
        ' The chain stops at the first setting that is True, so silver outranks the others if more
        ' than one is set. If none is True, no theme method runs and controls keep their
        ' design-time colours.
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
        ' For question 1 the only accepted choice is RadioButton2. Any other checked option, or
        ' none at all, falls to the Incorrect branch.
        If RadioButton2.Checked = True Then
            TextBox3.Text = "Correct"
            ' The two pictures are toggled as a pair, so after any check exactly one of
            ' PictureBox1 and PictureBox2 is visible, matching the latest result.
            PictureBox1.Visible = True
            PictureBox2.Visible = False
            ' Hiding the button on a right answer is what stops the same question from being
            ' scored twice. A wrong answer leaves it visible so the user can try again.
            Button1.Visible = False
        Else
            TextBox3.Text = "Incorrect"
            PictureBox1.Visible = False
            PictureBox2.Visible = True
            ' The flag is set before the scoring test below, so a wrong click never adds to the
            ' count.
            Wrong_Answer1 = True
        End If
        ' The test runs after the branch, so it sees the flag as just updated. A first-try right
        ' answer with counter at 3 makes counter 4 and Label1 "Current Score:4/16". A right answer
        ' after an earlier miss passes the branch above but fails this test, so the score stays
        ' unchanged.
        If Wrong_Answer1 = False Then
            counter = counter + 1
            ' score is kept equal to counter after every increase, so the value saved by the save
            ' button is the same number the label shows.
            score = counter
            Label1.Text = "Current Score:" & score & "/16"
        End If
    End Sub

    ''' <summary>
    ''' Question 2 follows the same pattern as question 1: RadioButton8 is the only accepted choice,
    ''' TextBox4 receives the result, and PictureBox3 or PictureBox4 shows right or wrong.
    ''' </summary>
    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        If RadioButton8.Checked = True Then
            TextBox4.Text = "Correct"
            PictureBox3.Visible = True
            PictureBox4.Visible = False
            Button2.Visible = False
        Else
            TextBox4.Text = "Incorrect"
            PictureBox3.Visible = False
            PictureBox4.Visible = True
            ' Setting Wrong_Answer2 here shuts question 2 out of scoring for the rest of this
            ' form's life, even if a later attempt is right.
            Wrong_Answer2 = True
        End If
        If Wrong_Answer2 = False Then
            counter = counter + 1
            score = counter
            Label1.Text = "Current Score:" & score & "/16"
        End If
    End Sub

    ''' <summary>
    ''' Question 3 accepts only RadioButton9. The result goes to TextBox6 and the picture pair is
    ''' PictureBox5 and PictureBox6.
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
        ' As with every question, the count rises only when this question's flag is still False,
        ' so a retry after a miss can show Correct without changing the score.
        If Wrong_Answer3 = False Then
            counter = counter + 1
            score = counter
            Label1.Text = "Current Score:" & score & "/16"
        End If
    End Sub

    ''' <summary>
    ''' Question 4 accepts only RadioButton15, writes to TextBox8, and toggles PictureBox7 and
    ''' PictureBox8.
    ''' </summary>
    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        If RadioButton15.Checked = True Then
            TextBox8.Text = "Correct"
            PictureBox7.Visible = True
            PictureBox8.Visible = False
            ' Hiding Button4 after a right answer is what keeps question 4 from adding to counter
            ' more than once.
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
    ''' Question 5 accepts only RadioButton18, writes to TextBox10, and toggles PictureBox9 and
    ''' PictureBox10.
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
    ''' Question 6 accepts only RadioButton23, writes to TextBox12, and toggles PictureBox11 and
    ''' PictureBox12.
    ''' </summary>
    Private Sub Button6_Click(sender As Object, e As EventArgs) Handles Button6.Click
        If RadioButton23.Checked = True Then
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
        ' Worked example: a first-try right answer here with counter at 5 sets counter and score
        ' to 6 and shows "Current Score:6/16".
        If Wrong_Answer6 = False Then
            counter = counter + 1
            score = counter
            Label1.Text = "Current Score:" & score & "/16"
        End If
    End Sub

    ''' <summary>
    ''' Question 7 accepts only RadioButton25, writes to TextBox14, and toggles PictureBox13 and
    ''' PictureBox14.
    ''' </summary>
    Private Sub Button7_Click(sender As Object, e As EventArgs) Handles Button7.Click
        If RadioButton25.Checked = True Then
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
    ''' Question 8 accepts only RadioButton32, writes to TextBox16, and toggles PictureBox15 and
    ''' PictureBox16.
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
    ''' Question 9 accepts only RadioButton34, writes to TextBox18, and toggles PictureBox17 and
    ''' PictureBox18.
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
    ''' Question 10 accepts only RadioButton37, writes to TextBox20, and toggles PictureBox19 and
    ''' PictureBox20.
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
            ' Once set, Wrong_Answer10 keeps question 10 from adding to counter even after a later
            ' right answer.
            Wrong_Answer10 = True
        End If
        If Wrong_Answer10 = False Then
            counter = counter + 1
            score = counter
            Label1.Text = "Current Score:" & score & "/16"
        End If
    End Sub

    ''' <summary>
    ''' Question 11 accepts only RadioButton44, writes to TextBox22, and toggles PictureBox21 and
    ''' PictureBox22.
    ''' </summary>
    Private Sub Button11_Click(sender As Object, e As EventArgs) Handles Button11.Click
        If RadioButton44.Checked = True Then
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
    ''' Question 12 accepts only RadioButton47, writes to TextBox24, and toggles PictureBox23 and
    ''' PictureBox24.
    ''' </summary>
    Private Sub Button12_Click(sender As Object, e As EventArgs) Handles Button12.Click
        If RadioButton47.Checked = True Then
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
    ''' Question 13 accepts only RadioButton50, writes to TextBox26, and toggles PictureBox25 and
    ''' PictureBox26.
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
    ''' Question 14 accepts only RadioButton53, writes to TextBox28, and toggles PictureBox27 and
    ''' PictureBox28.
    ''' </summary>
    Private Sub Button14_Click(sender As Object, e As EventArgs) Handles Button14.Click
        If RadioButton53.Checked = True Then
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
    ''' Question 15 accepts only RadioButton59, writes to TextBox30, and toggles PictureBox29 and
    ''' PictureBox30.
    ''' </summary>
    Private Sub Button15_Click(sender As Object, e As EventArgs) Handles Button15.Click
        If RadioButton59.Checked = True Then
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
    ''' Question 16 accepts only RadioButton64, writes to TextBox32, and toggles PictureBox31 and
    ''' PictureBox32. With all sixteen right on the first try, counter reaches 16 and the label
    ''' reads "Current Score:16/16".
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
        ' The scoring test here works the same way as in the fifteen handlers above, so the
        ' running total stays a count of first-try right answers across all questions.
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
        ' The comparison uses less-than-or-equal, so a tie also writes. With a stored best of 10,
        ' a score of 10 writes 10 again, 11 replaces it, and 9 leaves it at 10. A score of 0 is
        ' written only when the stored value is 0 or below.
        If My.Settings.BlueBelt_Score <= score Then
            My.Settings.BlueBelt_Score = score
        End If
        ' Closing comes after the settings write, so the new best is already in My.Settings when
        ' the form goes away.
        Me.Close()
    End Sub

    ''' <summary>
    ''' Closes without storing the score.
    ''' </summary>
    Private Sub Button18_Click(sender As Object, e As EventArgs) Handles Button18.Click
        ' Nothing is written to settings here, so the stored best and the Label2 text shown next
        ' time stay as they were, whatever was scored in this session.
        Me.Close()
    End Sub
End Class
