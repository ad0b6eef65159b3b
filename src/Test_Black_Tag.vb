' Runs a twelve-question multiple-choice quiz on a Windows form, keeping a running score and a
' best score stored in application settings. On load it resets the running count, shows the stored
' best and applies one colour theme chosen by settings flags. Each of the twelve check buttons
' tests one specific radio button and shows a picture and a message for correct or incorrect. It
' adds a point only if that question has never been answered wrongly. The running score lives in
' form fields shared by all check handlers. One closing button writes the score back as the new
' best when it is at least as high, and another closes without saving.
Partial Public Class Test_Black_Tag
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Controls declared WithEvents so the Handles clauses below can bind to them; the
    ''' ButtonN_Click handlers read their radio buttons and toggle their result text boxes and
    ''' paired picture boxes.
    ''' </summary>
    Friend WithEvents PictureBox10 As System.Windows.Forms.PictureBox
    Friend WithEvents RadioButton17 As System.Windows.Forms.RadioButton
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents TextBox11 As System.Windows.Forms.TextBox
    Friend WithEvents RadioButton18 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton19 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton20 As System.Windows.Forms.RadioButton
    Friend WithEvents TabPage4 As System.Windows.Forms.TabPage
    Friend WithEvents GroupBox12 As System.Windows.Forms.GroupBox
    Friend WithEvents TextBox24 As System.Windows.Forms.TextBox
    Friend WithEvents PictureBox23 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox24 As System.Windows.Forms.PictureBox
    Friend WithEvents RadioButton45 As System.Windows.Forms.RadioButton
    Friend WithEvents Button12 As System.Windows.Forms.Button
    Friend WithEvents TextBox25 As System.Windows.Forms.TextBox
    Friend WithEvents RadioButton46 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton47 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton48 As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBox9 As System.Windows.Forms.GroupBox
    Friend WithEvents TextBox18 As System.Windows.Forms.TextBox
    Friend WithEvents PictureBox17 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox18 As System.Windows.Forms.PictureBox
    Friend WithEvents RadioButton29 As System.Windows.Forms.RadioButton
    Friend WithEvents TextBox19 As System.Windows.Forms.TextBox
    Friend WithEvents RadioButton30 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton33 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton34 As System.Windows.Forms.RadioButton
    Friend WithEvents Button9 As System.Windows.Forms.Button
    Friend WithEvents GroupBox10 As System.Windows.Forms.GroupBox
    Friend WithEvents TextBox20 As System.Windows.Forms.TextBox
    Friend WithEvents PictureBox19 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox20 As System.Windows.Forms.PictureBox
    Friend WithEvents RadioButton35 As System.Windows.Forms.RadioButton
    Friend WithEvents Button10 As System.Windows.Forms.Button
    Friend WithEvents TextBox21 As System.Windows.Forms.TextBox
    Friend WithEvents RadioButton36 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton37 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton38 As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBox11 As System.Windows.Forms.GroupBox
    Friend WithEvents TextBox22 As System.Windows.Forms.TextBox
    Friend WithEvents PictureBox21 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox22 As System.Windows.Forms.PictureBox
    Friend WithEvents RadioButton39 As System.Windows.Forms.RadioButton
    Friend WithEvents Button11 As System.Windows.Forms.Button
    Friend WithEvents TextBox23 As System.Windows.Forms.TextBox
    Friend WithEvents RadioButton40 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton41 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton42 As System.Windows.Forms.RadioButton
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    ''' <summary>
    ''' Number of questions answered correctly on the first try; it is reset on load and only ever
    ''' incremented, at most once per question, so it stays between 0 and 12.
    ''' </summary>
    Dim counter As Integer
    ''' <summary>
    ''' Copy of counter used for the score label and for the best-score comparison on exit; nothing
    ''' assigns it except from counter.
    ''' </summary>
    Dim score As Integer
    ''' <summary>
    ''' One sticky flag per question, set when that question is checked with the wrong radio button
    ''' selected; nothing clears it, so after a wrong attempt the question can no longer score even
    ''' if it is later answered correctly.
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

    ''' <summary>
    ''' Only counter is reset here; score and the Wrong_Answer flags rely on their default values of
    ''' zero and False.
    ''' </summary>
    Private Sub Test_Black_Tag_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        counter = 0
        ' Shows the stored best, for example "Best Score:7/12"; the total of 12 matches the twelve
        ' check handlers.
        Label2.Text = "Best Score:" & My.Settings.BlackTag_Score & "/12"
        ' The theme flags are tested in a fixed order and only the first one that is True is
        ' applied, so if several are set Classic_Silver wins; if none is set, no theme method
        ' runs.
        If My.Settings.Classic_Silver = True Then
            Classic_Silver()
        ElseIf My.Settings.Default_Black = True Then
            Default_Black()
        ElseIf My.Settings.Pacific_Red = True Then
            Pacific_Red()
        ElseIf My.Settings.Pretty_Pink = True Then
            Pretty_Pink()
        End If
    End Sub

    ''' <summary>
    ''' Question one: only RadioButton3 counts as correct. Here PictureBox2 is shown for a correct
    ''' answer and PictureBox1 for a wrong one, while in every other question the lower-numbered
    ''' picture of the pair marks the correct answer. On success the check button is hidden, which
    ''' stops the same correct answer from being counted twice.
    ''' </summary>
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        If RadioButton3.Checked = True Then
            PictureBox2.Visible = True
            PictureBox1.Visible = False
            TextBox3.Text = "Correct"
            Button1.Visible = False
        Else
            PictureBox2.Visible = False
            PictureBox1.Visible = True
            TextBox3.Text = "Incorrect"
            ' Recording the wrong attempt here, before the scoring test below, is what keeps the
            ' question from scoring later.
            Wrong_Answer1 = True
        End If
        ' Scores only when no wrong attempt has been recorded. Example: a right answer on the
        ' first click moves counter from 0 to 1, and the label reads "Current Score:1/12". A wrong
        ' answer and then a right one shows "Correct" but leaves counter unchanged.
        If Wrong_Answer1 = False Then
            counter = counter + 1
            score = counter
            Label1.Text = "Current Score:" & score & "/12"
        End If
    End Sub

    ''' <summary>
    ''' Question two uses the same pattern with RadioButton6 as the correct choice; PictureBox3
    ''' marks correct and PictureBox4 incorrect.
    ''' </summary>
    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        If RadioButton6.Checked = True Then
            TextBox4.Text = "Correct"
            PictureBox4.Visible = False
            PictureBox3.Visible = True
            Button2.Visible = False
        Else
            TextBox4.Text = "Incorrect"
            PictureBox4.Visible = True
            PictureBox3.Visible = False
            Wrong_Answer2 = True
        End If
        If Wrong_Answer2 = False Then
            counter = counter + 1
            score = counter
            Label1.Text = "Current Score:" & score & "/12"
        End If
    End Sub

    ''' <summary>
    ''' Question three: RadioButton11 is correct; PictureBox5 marks correct and PictureBox6
    ''' incorrect.
    ''' </summary>
    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        If RadioButton11.Checked = True Then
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
            Label1.Text = "Current Score:" & score & "/12"
        End If
    End Sub

    ''' <summary>
    ''' Question four: RadioButton13 is correct; PictureBox7 marks correct and PictureBox8
    ''' incorrect.
    ''' </summary>
    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        If RadioButton13.Checked = True Then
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
            Label1.Text = "Current Score:" & score & "/12"
        End If
    End Sub

    ''' <summary>
    ''' Question five: RadioButton19 is correct, not RadioButton17, 18 or 20 declared alongside it;
    ''' PictureBox9 marks correct and PictureBox10 incorrect.
    ''' </summary>
    Private Sub Button5_Click(sender As Object, e As EventArgs) Handles Button5.Click
        If RadioButton19.Checked = True Then
            TextBox10.Text = "Correct"
            PictureBox10.Visible = False
            PictureBox9.Visible = True
            Button5.Visible = False
        Else
            TextBox10.Text = "Incorrect"
            PictureBox10.Visible = True
            PictureBox9.Visible = False
            Wrong_Answer5 = True
        End If
        If Wrong_Answer5 = False Then
            counter = counter + 1
            score = counter
            Label1.Text = "Current Score:" & score & "/12"
        End If
    End Sub

    ''' <summary>
    ''' Question six: RadioButton23 is the correct choice.
    ''' </summary>
    Private Sub Button6_Click(sender As Object, e As EventArgs) Handles Button6.Click
        If RadioButton23.Checked = True Then
            TextBox12.Text = "Correct"
            PictureBox12.Visible = False
            PictureBox11.Visible = True
            Button6.Visible = False
        Else
            TextBox12.Text = "Incorrect"
            PictureBox12.Visible = True
            PictureBox11.Visible = False
            Wrong_Answer6 = True
        End If
        If Wrong_Answer6 = False Then
            counter = counter + 1
            score = counter
            Label1.Text = "Current Score:" & score & "/12"
        End If
    End Sub

    ''' <summary>
    ''' Question seven: RadioButton25 is the correct choice.
    ''' </summary>
    Private Sub Button7_Click(sender As Object, e As EventArgs) Handles Button7.Click
        If RadioButton25.Checked = True Then
            TextBox14.Text = "Correct"
            PictureBox14.Visible = False
            PictureBox13.Visible = True
            Button7.Visible = False
        Else
            TextBox14.Text = "Incorrect"
            PictureBox14.Visible = True
            PictureBox13.Visible = False
            Wrong_Answer7 = True
        End If
        If Wrong_Answer7 = False Then
            counter = counter + 1
            score = counter
            Label1.Text = "Current Score:" & score & "/12"
        End If
    End Sub

    ''' <summary>
    ''' Question eight: RadioButton32 is the correct choice.
    ''' </summary>
    Private Sub Button8_Click(sender As Object, e As EventArgs) Handles Button8.Click
        If RadioButton32.Checked = True Then
            TextBox16.Text = "Correct"
            PictureBox16.Visible = False
            PictureBox15.Visible = True
            Button8.Visible = False
        Else
            TextBox16.Text = "Incorrect"
            PictureBox16.Visible = True
            PictureBox15.Visible = False
            Wrong_Answer8 = True
        End If
        If Wrong_Answer8 = False Then
            counter = counter + 1
            score = counter
            Label1.Text = "Current Score:" & score & "/12"
        End If
    End Sub

    ''' <summary>
    ''' Question nine: RadioButton29 counts, not RadioButton30, 33 or 34 declared with it.
    ''' </summary>
    Private Sub Button9_Click(sender As Object, e As EventArgs) Handles Button9.Click
        If RadioButton29.Checked = True Then
            TextBox18.Text = "Correct"
            PictureBox18.Visible = False
            PictureBox17.Visible = True
            Button9.Visible = False
        Else
            TextBox18.Text = "Incorrect"
            PictureBox18.Visible = True
            PictureBox17.Visible = False
            Wrong_Answer9 = True
        End If
        If Wrong_Answer9 = False Then
            counter = counter + 1
            score = counter
            Label1.Text = "Current Score:" & score & "/12"
        End If
    End Sub

    ''' <summary>
    ''' Question ten: RadioButton35 is the correct choice among the four declared with it.
    ''' </summary>
    Private Sub Button10_Click(sender As Object, e As EventArgs) Handles Button10.Click
        If RadioButton35.Checked = True Then
            TextBox20.Text = "Correct"
            PictureBox20.Visible = False
            PictureBox19.Visible = True
            Button10.Visible = False
        Else
            TextBox20.Text = "Incorrect"
            PictureBox20.Visible = True
            PictureBox19.Visible = False
            Wrong_Answer10 = True
        End If
        If Wrong_Answer10 = False Then
            counter = counter + 1
            score = counter
            Label1.Text = "Current Score:" & score & "/12"
        End If
    End Sub

    ''' <summary>
    ''' Question eleven: RadioButton40 is the correct choice.
    ''' </summary>
    Private Sub Button11_Click(sender As Object, e As EventArgs) Handles Button11.Click
        If RadioButton40.Checked = True Then
            TextBox22.Text = "Correct"
            PictureBox22.Visible = False
            PictureBox21.Visible = True
            Button11.Visible = False
        Else
            TextBox22.Text = "Incorrect"
            PictureBox22.Visible = True
            PictureBox21.Visible = False
            Wrong_Answer11 = True
        End If
        If Wrong_Answer11 = False Then
            counter = counter + 1
            score = counter
            Label1.Text = "Current Score:" & score & "/12"
        End If
    End Sub

    ''' <summary>
    ''' Question twelve: RadioButton47 is the correct choice. Because each of the twelve handlers
    ''' adds at most one point, the score can never exceed the 12 shown in the label.
    ''' </summary>
    Private Sub Button12_Click(sender As Object, e As EventArgs) Handles Button12.Click
        If RadioButton47.Checked = True Then
            TextBox24.Text = "Correct"
            PictureBox24.Visible = False
            PictureBox23.Visible = True
            Button12.Visible = False
        Else
            TextBox24.Text = "Incorrect"
            PictureBox24.Visible = True
            PictureBox23.Visible = False
            Wrong_Answer12 = True
        End If
        If Wrong_Answer12 = False Then
            counter = counter + 1
            score = counter
            Label1.Text = "Current Score:" & score & "/12"
        End If
    End Sub

    ''' <summary>
    ''' Stores the session score as the best score when it is at least as high, then closes.
    ''' </summary>
    Private Sub Button17_Click(sender As Object, e As EventArgs) Handles Button17.Click
        ' Comparison operators have equal precedence and bind left to right, so this reads (best >
        ' score) = False, which is true when score >= best. Example: best 7 and score 9 stores 9;
        ' best 9 and score 7 keeps 9; equal scores rewrite the same value. Both branches close the
        ' form.
        If My.Settings.BlackTag_Score > score = False Then
            My.Settings.BlackTag_Score = score
            Me.Close()
        Else
            Me.Close()
        End If
    End Sub

    ''' <summary>
    ''' Closes without touching the stored best score, so this session's result is discarded.
    ''' </summary>
    Private Sub Button18_Click(sender As Object, e As EventArgs) Handles Button18.Click
        Me.Close()

    End Sub

End Class
