Imports System.Media
Partial Public Class Test_Yellow_Belt
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Each block of declarations below lists one GroupBox followed by two TextBoxes, four
    ''' RadioButtons and one Button. Classic_silver names every one of these fields, so adding or
    ''' removing a block needs matching lines there for both colours.
    ''' </summary>
    Friend WithEvents Button18 As System.Windows.Forms.Button
    ''' <summary>
    ''' WithEvents is what lets the Handles Button17.Click clause on Button17_Click bind to this
    ''' field, and assigning a different Button to the field moves that handler onto the new button.
    ''' </summary>
    Friend WithEvents Button17 As System.Windows.Forms.Button
    ''' <summary>
    ''' TextBox1, Button17 and Button18 sit outside the per-group blocks. That gives 16 × 2 + 1 = 33
    ''' text boxes and 16 + 2 = 18 buttons, the counts Classic_silver walks through.
    ''' </summary>
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    ''' <summary>
    ''' TabPage1 is one of the four pages Classic_silver paints by name, together with TabPage3,
    ''' TabPage4 and TabPage5.
    ''' </summary>
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    ''' <summary>
    ''' Group box 4 holds RadioButton13 to RadioButton16. Button4_Click accepts only RadioButton14
    ''' and writes its verdict into TextBox8.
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
    ''' Group box 3 holds RadioButton9 to RadioButton12. Button3_Click accepts RadioButton10 and
    ''' reports in TextBox6.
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
    ''' Group box 2 holds RadioButton5 to RadioButton8. Button2_Click accepts RadioButton7 and
    ''' reports in TextBox4.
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
    ''' Group box 1 holds RadioButton1 to RadioButton4. Button1_Click accepts RadioButton3 and
    ''' reports in TextBox3, the first of the two text boxes listed here.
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
    ''' Group box 8 holds RadioButton29 to RadioButton32. Button8_Click accepts RadioButton31 and
    ''' reports in TextBox16.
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
    ''' Group box 7 holds RadioButton25 to RadioButton28. Button7_Click accepts RadioButton25 and
    ''' reports in TextBox14.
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
    ''' Group box 6 holds RadioButton21 to RadioButton24. Button6_Click accepts RadioButton21, the
    ''' first option, and reports in TextBox12.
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
    ''' RadioButton54 to RadioButton56 sit with RadioButton53, the option Button14_Click accepts,
    ''' making the four options of that question. Its verdict goes to TextBox28.
    ''' </summary>
    Friend WithEvents Button14 As System.Windows.Forms.Button
    Friend WithEvents TextBox29 As System.Windows.Forms.TextBox
    Friend WithEvents RadioButton54 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton55 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton56 As System.Windows.Forms.RadioButton
    ''' <summary>
    ''' Group box 13 holds RadioButton49 to RadioButton52. Button13_Click accepts RadioButton51 and
    ''' reports in TextBox26.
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
    ''' Label2 receives the stored best when the form loads. Label1 receives the running score from
    ''' the Check handlers.
    ''' </summary>
    Friend WithEvents Label2 As System.Windows.Forms.Label
    ''' <summary>
    ''' The totals here are 4 tab pages, 16 group boxes, 33 text boxes, 64 radio buttons (16 × 4),
    ''' 18 buttons and 2 labels.
    ''' </summary>
    Friend WithEvents Label1 As System.Windows.Forms.Label

    ''' <summary>
    ''' Applies the silver scheme: silver backgrounds on the form, tab pages, labels, text boxes,
    ''' radio buttons and group boxes, with black text on all of them and on the buttons.
    ''' </summary>
    Private Sub Classic_silver()
        ' Only the form and the four tab pages get their own background here. Any other control on
        ' them that is not listed below keeps whatever colours it already had.
        Me.BackColor = Color.Silver
        ' Each page is coloured by name, so a page added to the tab control needs its own line
        ' here or it keeps its old background under this scheme.
        Me.TabPage1.BackColor = Color.Silver
        Me.TabPage5.BackColor = Color.Silver
        Me.TabPage3.BackColor = Color.Silver
        Me.TabPage4.BackColor = Color.Silver
        ' Text colours are set first and backgrounds second. No assignment reads another control's
        ' colour, so the order within this method does not change the result.
        Me.TextBox1.ForeColor = Color.Black
        ' TextBox1, the one text box outside the question blocks, gets the same black text as the
        ' 32 boxes that belong to the questions.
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
        ' Radio buttons 1 to 64 are the answer options, four per group box, in the same numbering
        ' as the field blocks.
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
        ' A GroupBox's ForeColor sets its caption colour. Setting each child separately keeps the
        ' options black even if a group box is later given a different colour.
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
        ' Both labels get black text on a silver background so they match the tab pages they sit
        ' on.
        Me.Label1.ForeColor = Color.Black
        ' Label1 keeps whatever text it was given at design time until the first scoring answer,
        ' but these colours apply from the moment the scheme runs.
        Me.Label2.ForeColor = Color.Black
        Me.Label1.BackColor = Color.Silver
        Me.Label2.BackColor = Color.Silver
        ' Text boxes get the same silver as the form, so their area does not stand out from the
        ' page behind them.
        Me.TextBox1.BackColor = Color.Silver
        ' Without a BackColor the text boxes would keep their default background and show as light
        ' patches on the silver pages.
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
        ' Radio button backgrounds are set so each option matches its silver group box instead of
        ' keeping a separate background.
        Me.RadioButton1.BackColor = Color.Silver
        ' Radio buttons default to the parent's background unless one was set on them, so writing
        ' Silver here also covers any option that had its own colour.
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
        ' Group box backgrounds are set separately from the tab pages. A tab page colour alone
        ' would not change a group box that already has its own background.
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
        ' Buttons get only a black text colour. Their backgrounds are never touched here, so they
        ' keep whatever background they already had.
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
        ' Button17 and Button18 are the two closing buttons handled at the end of the class. They
        ' get the same black text as the 16 Check buttons.
        Me.Button17.ForeColor = Color.Black
        Me.Button18.ForeColor = Color.Black
    End Sub

    ''' <summary>
    ''' Counts questions answered right at the first try. Only the Check handlers raise it, by one
    ''' per question, so it runs from 0 to 16. Answers can be checked in any order, because it
    ''' counts successes, not positions.
    ''' </summary>
    Dim counter As Integer
    ''' <summary>
    ''' Copied from counter after each increment, and read by Button17_Click when saving. It stays 0
    ''' if no question scores.
    ''' </summary>
    Dim score As Integer
    ''' <summary>
    ''' Each question has one of these flags, numbered like its Check button. The flag is False
    ''' until that button is pressed with the accepted option unselected, and nothing here sets it
    ''' back to False.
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
    Private Sub Test_Yellow_Belt_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Starting counter at 0 means Current Score counts only answers given since this load.
        ' score is brought back in line the next time counter changes.
        counter = 0
        ' The stored best is joined directly onto the text, so a saved 12 shows as Best
        ' Score:12/16, with no space after the colon.
        Label2.Text = "Best Score:" & My.Settings.YellowBelt_Score & "/16"
        ' Only the first flag found True is applied, so silver beats black even if both are set.
        ' If none is True, no scheme method runs and the controls keep their created colours.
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
        ' Radio buttons in one container uncheck each other by default, so at most one of
        ' RadioButton1 to RadioButton4 is checked. With none checked, the Else branch treats the
        ' press as a wrong answer.
        If RadioButton3.Checked = True Then
            TextBox3.Text = "Correct"
            ' Here PictureBox2 is the right-answer picture and PictureBox1 the wrong-answer one.
            ' Setting both on every press keeps the pair from showing together, and a later right
            ' answer replaces the wrong picture.
            PictureBox2.Visible = True
            PictureBox1.Visible = False
            ' The scoring block below runs on every press. Hiding the button after a right answer
            ' is what stops the same question from scoring twice.
            Button1.Visible = False
        Else
            TextBox3.Text = "Incorrect"
            PictureBox2.Visible = False
            PictureBox1.Visible = True
            ' Once True, this question cannot add to the score for the rest of the form's life,
            ' even when it is later answered correctly.
            Wrong_Answer1 = True
        End If
        ' This test runs after either branch. A wrong press has just set the flag, so only a right
        ' answer with no earlier miss adds a point. Example: right at the first try gives counter
        ' 0 to 1 and Current Score:1/16, while wrong then right leaves it at 0.
        If Wrong_Answer1 = False Then
            counter = counter + 1
            score = counter
            ' Label1 is rewritten only when a point is added, so a wrong press leaves the last
            ' shown score in place.
            Label1.Text = "Current Score:" & score & "/16"
        End If
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        ' Question 2 accepts RadioButton7. PictureBox3 is its right-answer picture and PictureBox4
        ' its wrong one.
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
        ' Example: if question 1 already scored, counter is 1, and a first-try right answer here
        ' makes it 2 and the label Current Score:2/16.
        If Wrong_Answer2 = False Then
            counter = counter + 1
            score = counter
            Label1.Text = "Current Score:" & score & "/16"
        End If
    End Sub

    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        ' Question 3 accepts RadioButton10. PictureBox5 shows for right and PictureBox6 for wrong,
        ' and TextBox6 carries the word.
        If RadioButton10.Checked = True Then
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
        ' A miss here sets only Wrong_Answer3, so the other questions can still score. Example:
        ' counter at 2 with this question failed stays 2 after a later right answer.
        If Wrong_Answer3 = False Then
            counter = counter + 1
            score = counter
            Label1.Text = "Current Score:" & score & "/16"
        End If
    End Sub

    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        ' Question 4 accepts RadioButton14. PictureBox7 and PictureBox8 are its right and wrong
        ' pictures.
        If RadioButton14.Checked = True Then
            TextBox8.Text = "Correct"
            PictureBox7.Visible = True
            PictureBox8.Visible = False
            ' From here on, Button4 stays hidden, so the Correct text and PictureBox7 remain as
            ' the final state of question 4.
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

    Private Sub Button5_Click(sender As Object, e As EventArgs) Handles Button5.Click
        ' Question 5 accepts RadioButton20, the last of RadioButton17 to RadioButton20.
        ' PictureBox9 is for right and PictureBox10 for wrong.
        If RadioButton20.Checked = True Then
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
        ' Pressing Button5 twice with a wrong option sets the flag twice with no further effect,
        ' because the flag is a simple Boolean rather than a count of misses.
        If Wrong_Answer5 = False Then
            counter = counter + 1
            score = counter
            Label1.Text = "Current Score:" & score & "/16"
        End If
    End Sub

    Private Sub Button6_Click(sender As Object, e As EventArgs) Handles Button6.Click
        ' Question 6 accepts RadioButton21. PictureBox11 is for right and PictureBox12 for wrong,
        ' and the word goes into TextBox12.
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

    Private Sub Button7_Click(sender As Object, e As EventArgs) Handles Button7.Click
        ' Question 7 accepts RadioButton25. PictureBox13 is for right and PictureBox14 for wrong.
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
        ' Example: after six first-try right answers, counter is 6, and a right answer here at the
        ' first try makes it 7 and shows Current Score:7/16.
        If Wrong_Answer7 = False Then
            counter = counter + 1
            score = counter
            Label1.Text = "Current Score:" & score & "/16"
        End If
    End Sub

    Private Sub Button8_Click(sender As Object, e As EventArgs) Handles Button8.Click
        ' Question 8 accepts RadioButton31. PictureBox15 and PictureBox16 are its right and wrong
        ' pictures.
        If RadioButton31.Checked = True Then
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

    Private Sub Button9_Click(sender As Object, e As EventArgs) Handles Button9.Click
        ' Question 9 accepts RadioButton36. PictureBox17 is for right, PictureBox18 for wrong, and
        ' TextBox18 shows the word.
        If RadioButton36.Checked = True Then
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

    Private Sub Button10_Click(sender As Object, e As EventArgs) Handles Button10.Click
        ' Question 10 accepts RadioButton38. PictureBox19 is for right and PictureBox20 for wrong.
        If RadioButton38.Checked = True Then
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
        ' The score can only go up. A miss never takes back a point already earned on another
        ' question, so the label never shows a smaller number than before.
        If Wrong_Answer10 = False Then
            counter = counter + 1
            score = counter
            Label1.Text = "Current Score:" & score & "/16"
        End If
    End Sub

    Private Sub Button11_Click(sender As Object, e As EventArgs) Handles Button11.Click
        ' Question 11 accepts RadioButton43. PictureBox21 is for right and PictureBox22 for wrong,
        ' with the word in TextBox22.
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

    Private Sub Button12_Click(sender As Object, e As EventArgs) Handles Button12.Click
        ' Question 12 accepts RadioButton45, the first option of its group. PictureBox23 is for
        ' right and PictureBox24 for wrong.
        If RadioButton45.Checked = True Then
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

    Private Sub Button13_Click(sender As Object, e As EventArgs) Handles Button13.Click
        ' Question 13 accepts RadioButton51. PictureBox25 is for right and PictureBox26 for wrong,
        ' reported in TextBox26.
        If RadioButton51.Checked = True Then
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

    Private Sub Button14_Click(sender As Object, e As EventArgs) Handles Button14.Click
        ' Question 14 accepts RadioButton53. PictureBox27 is for right and PictureBox28 for wrong,
        ' with the word in TextBox28.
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

    Private Sub Button15_Click(sender As Object, e As EventArgs) Handles Button15.Click
        ' Question 15 accepts RadioButton60. PictureBox29 is for right and PictureBox30 for wrong.
        If RadioButton60.Checked = True Then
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

    Private Sub Button16_Click(sender As Object, e As EventArgs) Handles Button16.Click
        ' Question 16 accepts RadioButton63. PictureBox31 is for right and PictureBox32 for wrong,
        ' reported in TextBox32.
        If RadioButton63.Checked = True Then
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
        ' Sixteen first-try right answers are the only way to reach counter 16 and Current
        ' Score:16/16, because each question adds at most one point.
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
        ' An equal score also passes the test, which just writes the same value again. Example: a
        ' stored 10 with score 12 stores 12, while a stored 12 with score 10 keeps 12.
        If My.Settings.YellowBelt_Score <= score Then
            My.Settings.YellowBelt_Score = score
        End If
        ' The setting is assigned before closing, so the new best is already in My.Settings when
        ' this form goes.
        Me.Close()
    End Sub

    ''' <summary>
    ''' Closes without storing the score.
    ''' </summary>
    Private Sub Button18_Click(sender As Object, e As EventArgs) Handles Button18.Click
        ' Even a full 16/16 leaves YellowBelt_Score untouched on this path. Only Button17_Click
        ' writes it.
        Me.Close()
    End Sub
End Class
