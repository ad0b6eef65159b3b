Partial Public Class Test_Red_Belt
    Inherits System.Windows.Forms.Form
#Region "Form color."

    ''' <summary>
    ''' Applies the light theme by assigning fixed colours rather than toggling them, so calling it
    ''' twice, or right after default_black, gives the same result. It sets exactly the same
    ''' properties on the same controls as default_black, with Silver for each background and Black
    ''' for each text colour. A control added to one method has to be added to the other, or
    ''' switching themes leaves it in the previous theme's colours. Like any change to Windows Forms
    ''' control properties, it has to run on the thread that created the form.
    ''' </summary>
    Private Sub Classic_silver()
        ' The form's BackColor is ambient, so a child whose BackColor was never set explicitly
        ' inherits it. The controls below are each given their colour directly, so they take the
        ' theme whatever tab or group box they sit in.
        Me.BackColor = System.Drawing.Color.Silver
        ' Each tab page listed here gets the theme background directly. A tab page not listed is
        ' left with whatever background it already has.
        TabPage1.BackColor = System.Drawing.Color.Silver
        ' TabPage3 and TabPage4 take the same Silver as TabPage1. The three pages set here
        ' therefore share one background once the theme is applied.
        TabPage3.BackColor = System.Drawing.Color.Silver
        TabPage4.BackColor = System.Drawing.Color.Silver
        'For the labels.
        TextBox1.ForeColor = System.Drawing.Color.Black
        ' TextBox1 to TextBox25 include the boxes that the Check handlers fill with Correct or
        ' Incorrect (TextBox3, TextBox4, TextBox6, TextBox8 and so on), so the result words are
        ' drawn in this colour too. Changing ForeColor leaves Text alone, so a result already on
        ' screen keeps its wording across a theme change.
        TextBox2.ForeColor = System.Drawing.Color.Black
        TextBox3.ForeColor = System.Drawing.Color.Black
        TextBox4.ForeColor = System.Drawing.Color.Black
        TextBox5.ForeColor = System.Drawing.Color.Black
        TextBox6.ForeColor = System.Drawing.Color.Black
        TextBox7.ForeColor = System.Drawing.Color.Black
        TextBox8.ForeColor = System.Drawing.Color.Black
        TextBox9.ForeColor = System.Drawing.Color.Black
        TextBox10.ForeColor = System.Drawing.Color.Black
        TextBox11.ForeColor = System.Drawing.Color.Black
        TextBox12.ForeColor = System.Drawing.Color.Black
        TextBox13.ForeColor = System.Drawing.Color.Black
        TextBox14.ForeColor = System.Drawing.Color.Black
        TextBox15.ForeColor = System.Drawing.Color.Black
        TextBox16.ForeColor = System.Drawing.Color.Black
        TextBox17.ForeColor = System.Drawing.Color.Black
        TextBox18.ForeColor = System.Drawing.Color.Black
        TextBox19.ForeColor = System.Drawing.Color.Black
        TextBox20.ForeColor = System.Drawing.Color.Black
        TextBox21.ForeColor = System.Drawing.Color.Black
        TextBox22.ForeColor = System.Drawing.Color.Black
        TextBox23.ForeColor = System.Drawing.Color.Black
        TextBox24.ForeColor = System.Drawing.Color.Black
        TextBox25.ForeColor = System.Drawing.Color.Black
        ' Setting ForeColor explicitly on each answer choice overrides what it would inherit from
        ' its group box. Because both are set outright, the order of these blocks does not change
        ' the result.
        RadioButton1.ForeColor = System.Drawing.Color.Black
        ' Recolouring a radio button does not touch its Checked state. A choice the user picked
        ' before a theme switch is still picked afterwards, and a later Check click judges it the
        ' same way.
        RadioButton2.ForeColor = System.Drawing.Color.Black
        RadioButton3.ForeColor = System.Drawing.Color.Black
        RadioButton4.ForeColor = System.Drawing.Color.Black
        RadioButton5.ForeColor = System.Drawing.Color.Black
        RadioButton6.ForeColor = System.Drawing.Color.Black
        RadioButton7.ForeColor = System.Drawing.Color.Black
        RadioButton8.ForeColor = System.Drawing.Color.Black
        RadioButton9.ForeColor = System.Drawing.Color.Black
        RadioButton10.ForeColor = System.Drawing.Color.Black
        RadioButton11.ForeColor = System.Drawing.Color.Black
        RadioButton12.ForeColor = System.Drawing.Color.Black
        RadioButton13.ForeColor = System.Drawing.Color.Black
        RadioButton14.ForeColor = System.Drawing.Color.Black
        RadioButton15.ForeColor = System.Drawing.Color.Black
        RadioButton16.ForeColor = System.Drawing.Color.Black
        RadioButton17.ForeColor = System.Drawing.Color.Black
        RadioButton18.ForeColor = System.Drawing.Color.Black
        RadioButton19.ForeColor = System.Drawing.Color.Black
        RadioButton20.ForeColor = System.Drawing.Color.Black
        RadioButton21.ForeColor = System.Drawing.Color.Black
        RadioButton22.ForeColor = System.Drawing.Color.Black
        RadioButton23.ForeColor = System.Drawing.Color.Black
        RadioButton24.ForeColor = System.Drawing.Color.Black
        RadioButton25.ForeColor = System.Drawing.Color.Black
        RadioButton26.ForeColor = System.Drawing.Color.Black
        RadioButton25.ForeColor = System.Drawing.Color.Black
        RadioButton26.ForeColor = System.Drawing.Color.Black
        RadioButton27.ForeColor = System.Drawing.Color.Black
        RadioButton28.ForeColor = System.Drawing.Color.Black
        RadioButton29.ForeColor = System.Drawing.Color.Black
        RadioButton30.ForeColor = System.Drawing.Color.Black
        RadioButton31.ForeColor = System.Drawing.Color.Black
        RadioButton32.ForeColor = System.Drawing.Color.Black
        RadioButton33.ForeColor = System.Drawing.Color.Black
        RadioButton34.ForeColor = System.Drawing.Color.Black
        RadioButton35.ForeColor = System.Drawing.Color.Black
        RadioButton36.ForeColor = System.Drawing.Color.Black
        RadioButton37.ForeColor = System.Drawing.Color.Black
        RadioButton38.ForeColor = System.Drawing.Color.Black
        RadioButton39.ForeColor = System.Drawing.Color.Black
        RadioButton40.ForeColor = System.Drawing.Color.Black
        RadioButton41.ForeColor = System.Drawing.Color.Black
        RadioButton42.ForeColor = System.Drawing.Color.Black
        RadioButton43.ForeColor = System.Drawing.Color.Black
        RadioButton44.ForeColor = System.Drawing.Color.Black
        RadioButton45.ForeColor = System.Drawing.Color.Black
        RadioButton46.ForeColor = System.Drawing.Color.Black
        RadioButton47.ForeColor = System.Drawing.Color.Black
        RadioButton48.ForeColor = System.Drawing.Color.Black
        ' A group box's ForeColor colours its caption. Children that have their own ForeColor,
        ' like the choices above, are not affected by it.
        GroupBox1.ForeColor = System.Drawing.Color.Black
        ' There are twelve group boxes, the same count as the Check buttons Button1 to Button12
        ' and the 12 in the score text, and each one gets the same caption colour.
        GroupBox2.ForeColor = System.Drawing.Color.Black
        GroupBox3.ForeColor = System.Drawing.Color.Black
        GroupBox4.ForeColor = System.Drawing.Color.Black
        GroupBox5.ForeColor = System.Drawing.Color.Black
        GroupBox6.ForeColor = System.Drawing.Color.Black
        GroupBox7.ForeColor = System.Drawing.Color.Black
        GroupBox8.ForeColor = System.Drawing.Color.Black
        GroupBox9.ForeColor = System.Drawing.Color.Black
        GroupBox10.ForeColor = System.Drawing.Color.Black
        GroupBox11.ForeColor = System.Drawing.Color.Black
        GroupBox12.ForeColor = System.Drawing.Color.Black
        ' Label1 and Label2 are handled like the text boxes, with the fore colour set here and the
        ' back colour in the next block.
        Label1.ForeColor = System.Drawing.Color.Black
        ' Label1 shows the current score and Label2 shows the best score, as written by the Check
        ' handlers and the Load handler. Those handlers only change Text, so the colours set here
        ' stay until the next theme method runs.
        Label2.ForeColor = System.Drawing.Color.Black

        'For the labels.
        Me.Label1.BackColor = System.Drawing.Color.Silver
        ' Once a label or radio button has been given a BackColor, it no longer follows its
        ' parent's background. That is why both themes must assign it; otherwise a switch would
        ' leave the old colour behind.
        Me.Label2.BackColor = System.Drawing.Color.Silver
        ' A TextBox does not inherit its container's background and draws in the system window
        ' colour unless BackColor is set. The question texts therefore need Silver set explicitly
        ' to match the page behind them.
        TextBox1.BackColor = System.Drawing.Color.Silver
        ' For example, after Classic_silver TextBox3 has Black text on Silver. A later
        ' default_black call makes it White on Black and leaves nothing of the Silver behind,
        ' because both of its properties are overwritten.
        TextBox2.BackColor = System.Drawing.Color.Silver
        TextBox3.BackColor = System.Drawing.Color.Silver
        TextBox4.BackColor = System.Drawing.Color.Silver
        TextBox5.BackColor = System.Drawing.Color.Silver
        TextBox6.BackColor = System.Drawing.Color.Silver
        TextBox7.BackColor = System.Drawing.Color.Silver
        TextBox8.BackColor = System.Drawing.Color.Silver
        TextBox9.BackColor = System.Drawing.Color.Silver
        TextBox10.BackColor = System.Drawing.Color.Silver
        TextBox11.BackColor = System.Drawing.Color.Silver
        TextBox12.BackColor = System.Drawing.Color.Silver
        TextBox13.BackColor = System.Drawing.Color.Silver
        TextBox14.BackColor = System.Drawing.Color.Silver
        TextBox15.BackColor = System.Drawing.Color.Silver
        TextBox16.BackColor = System.Drawing.Color.Silver
        TextBox17.BackColor = System.Drawing.Color.Silver
        TextBox18.BackColor = System.Drawing.Color.Silver
        TextBox19.BackColor = System.Drawing.Color.Silver
        TextBox20.BackColor = System.Drawing.Color.Silver
        TextBox21.BackColor = System.Drawing.Color.Silver
        TextBox22.BackColor = System.Drawing.Color.Silver
        TextBox23.BackColor = System.Drawing.Color.Silver
        TextBox24.BackColor = System.Drawing.Color.Silver
        TextBox25.BackColor = System.Drawing.Color.Silver
        ' The choices that the Check handlers treat as right are RadioButton1, 7, 12, 14, 17, 23,
        ' 26, 32, 35, 37, 44 and 46. They get exactly the same colours as every other choice, so
        ' the theme gives no sign of which answer is correct.
        RadioButton1.BackColor = System.Drawing.Color.Silver
        RadioButton2.BackColor = System.Drawing.Color.Silver
        RadioButton3.BackColor = System.Drawing.Color.Silver
        RadioButton4.BackColor = System.Drawing.Color.Silver
        RadioButton5.BackColor = System.Drawing.Color.Silver
        RadioButton6.BackColor = System.Drawing.Color.Silver
        RadioButton7.BackColor = System.Drawing.Color.Silver
        RadioButton8.BackColor = System.Drawing.Color.Silver
        RadioButton9.BackColor = System.Drawing.Color.Silver
        RadioButton10.BackColor = System.Drawing.Color.Silver
        RadioButton11.BackColor = System.Drawing.Color.Silver
        RadioButton12.BackColor = System.Drawing.Color.Silver
        RadioButton13.BackColor = System.Drawing.Color.Silver
        RadioButton14.BackColor = System.Drawing.Color.Silver
        RadioButton15.BackColor = System.Drawing.Color.Silver
        RadioButton16.BackColor = System.Drawing.Color.Silver
        RadioButton17.BackColor = System.Drawing.Color.Silver
        RadioButton18.BackColor = System.Drawing.Color.Silver
        RadioButton19.BackColor = System.Drawing.Color.Silver
        RadioButton20.BackColor = System.Drawing.Color.Silver
        RadioButton21.BackColor = System.Drawing.Color.Silver
        RadioButton22.BackColor = System.Drawing.Color.Silver
        RadioButton23.BackColor = System.Drawing.Color.Silver
        RadioButton24.BackColor = System.Drawing.Color.Silver
        RadioButton25.BackColor = System.Drawing.Color.Silver
        RadioButton26.BackColor = System.Drawing.Color.Silver
        RadioButton25.BackColor = System.Drawing.Color.Silver
        RadioButton26.BackColor = System.Drawing.Color.Silver
        RadioButton27.BackColor = System.Drawing.Color.Silver
        RadioButton28.BackColor = System.Drawing.Color.Silver
        RadioButton29.BackColor = System.Drawing.Color.Silver
        RadioButton30.BackColor = System.Drawing.Color.Silver
        RadioButton31.BackColor = System.Drawing.Color.Silver
        RadioButton32.BackColor = System.Drawing.Color.Silver
        RadioButton33.BackColor = System.Drawing.Color.Silver
        RadioButton34.BackColor = System.Drawing.Color.Silver
        RadioButton35.BackColor = System.Drawing.Color.Silver
        RadioButton36.BackColor = System.Drawing.Color.Silver
        RadioButton37.BackColor = System.Drawing.Color.Silver
        RadioButton38.BackColor = System.Drawing.Color.Silver
        RadioButton39.BackColor = System.Drawing.Color.Silver
        RadioButton40.BackColor = System.Drawing.Color.Silver
        RadioButton41.BackColor = System.Drawing.Color.Silver
        RadioButton42.BackColor = System.Drawing.Color.Silver
        RadioButton43.BackColor = System.Drawing.Color.Silver
        RadioButton44.BackColor = System.Drawing.Color.Silver
        RadioButton45.BackColor = System.Drawing.Color.Silver
        RadioButton46.BackColor = System.Drawing.Color.Silver
        RadioButton47.BackColor = System.Drawing.Color.Silver
        RadioButton48.BackColor = System.Drawing.Color.Silver
        ' Group boxes get the page colour so each answer group matches the tab page behind it.
        GroupBox1.BackColor = System.Drawing.Color.Silver
        ' Setting GroupBox BackColor explicitly means the groups no longer follow the tab page
        ' colour. That is why each theme repeats this whole list rather than relying on the page
        ' assignment above.
        GroupBox2.BackColor = System.Drawing.Color.Silver
        GroupBox3.BackColor = System.Drawing.Color.Silver
        GroupBox4.BackColor = System.Drawing.Color.Silver
        GroupBox5.BackColor = System.Drawing.Color.Silver
        GroupBox6.BackColor = System.Drawing.Color.Silver
        GroupBox7.BackColor = System.Drawing.Color.Silver
        GroupBox8.BackColor = System.Drawing.Color.Silver
        GroupBox9.BackColor = System.Drawing.Color.Silver
        GroupBox10.BackColor = System.Drawing.Color.Silver
        GroupBox11.BackColor = System.Drawing.Color.Silver
        GroupBox12.BackColor = System.Drawing.Color.Silver
        'For the buttons.
        Button1.ForeColor = System.Drawing.Color.Black
        ' Only ForeColor is set for the buttons, and their BackColor is left as it is. The text is
        ' Black here and in default_black alike.
        Button2.ForeColor = System.Drawing.Color.Black
        ' A Check button that a right answer has already hidden still takes the new ForeColor
        ' here. The colour only shows if that button is made visible again.
        Button3.ForeColor = System.Drawing.Color.Black
        Button4.ForeColor = System.Drawing.Color.Black
        Button5.ForeColor = System.Drawing.Color.Black
        Button6.ForeColor = System.Drawing.Color.Black
        Button7.ForeColor = System.Drawing.Color.Black
        Button8.ForeColor = System.Drawing.Color.Black
        Button9.ForeColor = System.Drawing.Color.Black
        Button10.ForeColor = System.Drawing.Color.Black
        Button11.ForeColor = System.Drawing.Color.Black
        Button12.ForeColor = System.Drawing.Color.Black
        ' Button17 and Button18, the two buttons that close the form (Button17 after storing the
        ' best score), use the same text colour as the twelve Check buttons.
        Button17.ForeColor = System.Drawing.Color.Black
        Button18.ForeColor = System.Drawing.Color.Black

    End Sub
    ''' <summary>
    ''' Applies the dark theme, with Black backgrounds and White text, over the same controls and
    ''' properties as Classic_silver, so either method fully replaces the other's colours. The
    ''' values are fixed, so repeated calls are harmless.
    ''' </summary>
    Private Sub default_black()
        ' As in the light theme, controls without an explicit BackColor inherit this form colour.
        ' Those set below keep Black regardless.
        Me.BackColor = System.Drawing.Color.Black
        ' Only these tab pages are recoloured, matching the set in Classic_silver.
        TabPage1.BackColor = System.Drawing.Color.Black
        ' TabPage3 and TabPage4 switch to Black together with TabPage1. A page missing from this
        ' list would keep the Silver left by an earlier Classic_silver call.
        TabPage3.BackColor = System.Drawing.Color.Black
        TabPage4.BackColor = System.Drawing.Color.Black
        'For the labels.
        TextBox1.ForeColor = System.Drawing.Color.White
        ' White text on the question and result boxes pairs with the Black back colour those boxes
        ' receive further down. Together they replace both properties that Classic_silver set, so
        ' nothing of the light theme is left on these boxes.
        TextBox2.ForeColor = System.Drawing.Color.White
        TextBox3.ForeColor = System.Drawing.Color.White
        TextBox4.ForeColor = System.Drawing.Color.White
        TextBox5.ForeColor = System.Drawing.Color.White
        TextBox6.ForeColor = System.Drawing.Color.White
        TextBox7.ForeColor = System.Drawing.Color.White
        TextBox8.ForeColor = System.Drawing.Color.White
        TextBox9.ForeColor = System.Drawing.Color.White
        TextBox10.ForeColor = System.Drawing.Color.White
        TextBox11.ForeColor = System.Drawing.Color.White
        TextBox12.ForeColor = System.Drawing.Color.White
        TextBox13.ForeColor = System.Drawing.Color.White
        TextBox14.ForeColor = System.Drawing.Color.White
        TextBox15.ForeColor = System.Drawing.Color.White
        TextBox16.ForeColor = System.Drawing.Color.White
        TextBox17.ForeColor = System.Drawing.Color.White
        TextBox18.ForeColor = System.Drawing.Color.White
        TextBox19.ForeColor = System.Drawing.Color.White
        TextBox20.ForeColor = System.Drawing.Color.White
        TextBox21.ForeColor = System.Drawing.Color.White
        TextBox22.ForeColor = System.Drawing.Color.White
        TextBox23.ForeColor = System.Drawing.Color.White
        TextBox24.ForeColor = System.Drawing.Color.White
        TextBox25.ForeColor = System.Drawing.Color.White
        ' White text on each choice pairs with the Black back colour set for it further down. Both
        ' are explicit, so the group box colours below do not override them.
        RadioButton1.ForeColor = System.Drawing.Color.White
        ' As in the light theme, RadioButton1 to RadioButton48 are all given the same colour. The
        ' right answers read by the Check handlers therefore look no different from the wrong
        ' ones.
        RadioButton2.ForeColor = System.Drawing.Color.White
        RadioButton3.ForeColor = System.Drawing.Color.White
        RadioButton4.ForeColor = System.Drawing.Color.White
        RadioButton5.ForeColor = System.Drawing.Color.White
        RadioButton6.ForeColor = System.Drawing.Color.White
        RadioButton7.ForeColor = System.Drawing.Color.White
        RadioButton8.ForeColor = System.Drawing.Color.White
        RadioButton9.ForeColor = System.Drawing.Color.White
        RadioButton10.ForeColor = System.Drawing.Color.White
        RadioButton11.ForeColor = System.Drawing.Color.White
        RadioButton12.ForeColor = System.Drawing.Color.White
        RadioButton13.ForeColor = System.Drawing.Color.White
        RadioButton14.ForeColor = System.Drawing.Color.White
        RadioButton15.ForeColor = System.Drawing.Color.White
        RadioButton16.ForeColor = System.Drawing.Color.White
        RadioButton17.ForeColor = System.Drawing.Color.White
        RadioButton18.ForeColor = System.Drawing.Color.White
        RadioButton19.ForeColor = System.Drawing.Color.White
        RadioButton20.ForeColor = System.Drawing.Color.White
        RadioButton21.ForeColor = System.Drawing.Color.White
        RadioButton22.ForeColor = System.Drawing.Color.White
        RadioButton23.ForeColor = System.Drawing.Color.White
        RadioButton24.ForeColor = System.Drawing.Color.White
        RadioButton25.ForeColor = System.Drawing.Color.White
        RadioButton26.ForeColor = System.Drawing.Color.White
        RadioButton25.ForeColor = System.Drawing.Color.White
        RadioButton26.ForeColor = System.Drawing.Color.White
        RadioButton27.ForeColor = System.Drawing.Color.White
        RadioButton28.ForeColor = System.Drawing.Color.White
        RadioButton29.ForeColor = System.Drawing.Color.White
        RadioButton30.ForeColor = System.Drawing.Color.White
        RadioButton31.ForeColor = System.Drawing.Color.White
        RadioButton32.ForeColor = System.Drawing.Color.White
        RadioButton33.ForeColor = System.Drawing.Color.White
        RadioButton34.ForeColor = System.Drawing.Color.White
        RadioButton35.ForeColor = System.Drawing.Color.White
        RadioButton36.ForeColor = System.Drawing.Color.White
        RadioButton37.ForeColor = System.Drawing.Color.White
        RadioButton38.ForeColor = System.Drawing.Color.White
        RadioButton39.ForeColor = System.Drawing.Color.White
        RadioButton40.ForeColor = System.Drawing.Color.White
        RadioButton41.ForeColor = System.Drawing.Color.White
        RadioButton42.ForeColor = System.Drawing.Color.White
        RadioButton43.ForeColor = System.Drawing.Color.White
        RadioButton44.ForeColor = System.Drawing.Color.White
        RadioButton45.ForeColor = System.Drawing.Color.White
        RadioButton46.ForeColor = System.Drawing.Color.White
        RadioButton47.ForeColor = System.Drawing.Color.White
        RadioButton48.ForeColor = System.Drawing.Color.White
        ' Group box captions turn White to stay readable on the Black group background set below.
        GroupBox1.ForeColor = System.Drawing.Color.White
        ' The caption colour applies only to each group box's own title. The choices inside it
        ' keep the White set for them individually above.
        GroupBox2.ForeColor = System.Drawing.Color.White
        GroupBox3.ForeColor = System.Drawing.Color.White
        GroupBox4.ForeColor = System.Drawing.Color.White
        GroupBox5.ForeColor = System.Drawing.Color.White
        GroupBox6.ForeColor = System.Drawing.Color.White
        GroupBox7.ForeColor = System.Drawing.Color.White
        GroupBox8.ForeColor = System.Drawing.Color.White
        GroupBox9.ForeColor = System.Drawing.Color.White
        GroupBox10.ForeColor = System.Drawing.Color.White
        GroupBox11.ForeColor = System.Drawing.Color.White
        GroupBox12.ForeColor = System.Drawing.Color.White
        ' Label1 and Label2 text turns White, to pair with the Black back colour the labels are
        ' given a few lines below.
        Label1.ForeColor = System.Drawing.Color.White
        Label2.ForeColor = System.Drawing.Color.White

        'For the labels.
        Me.Label1.BackColor = System.Drawing.Color.Black
        ' The labels are set Black outright here, just as Classic_silver sets them Silver. Each
        ' method has to assign them, because an explicit BackColor stops them following the form.
        Me.Label2.BackColor = System.Drawing.Color.Black
        ' Without this, the text boxes would keep the system window colour instead of the page
        ' colour. The White text set above would then sit on that background rather than on Black.
        TextBox1.BackColor = System.Drawing.Color.Black
        ' A switch from the light theme, traced for TextBox4: Silver back and Black text become
        ' Black back and White text. Its Correct or Incorrect wording stays as it was.
        TextBox2.BackColor = System.Drawing.Color.Black
        TextBox3.BackColor = System.Drawing.Color.Black
        TextBox4.BackColor = System.Drawing.Color.Black
        TextBox5.BackColor = System.Drawing.Color.Black
        TextBox6.BackColor = System.Drawing.Color.Black
        TextBox7.BackColor = System.Drawing.Color.Black
        TextBox8.BackColor = System.Drawing.Color.Black
        TextBox9.BackColor = System.Drawing.Color.Black
        TextBox10.BackColor = System.Drawing.Color.Black
        TextBox11.BackColor = System.Drawing.Color.Black
        TextBox12.BackColor = System.Drawing.Color.Black
        TextBox13.BackColor = System.Drawing.Color.Black
        TextBox14.BackColor = System.Drawing.Color.Black
        TextBox15.BackColor = System.Drawing.Color.Black
        TextBox16.BackColor = System.Drawing.Color.Black
        TextBox17.BackColor = System.Drawing.Color.Black
        TextBox18.BackColor = System.Drawing.Color.Black
        TextBox19.BackColor = System.Drawing.Color.Black
        TextBox20.BackColor = System.Drawing.Color.Black
        TextBox21.BackColor = System.Drawing.Color.Black
        TextBox22.BackColor = System.Drawing.Color.Black
        TextBox23.BackColor = System.Drawing.Color.Black
        TextBox24.BackColor = System.Drawing.Color.Black
        TextBox25.BackColor = System.Drawing.Color.Black
        ' Because both fore and back colours of every choice are assigned outright, a later theme
        ' method overwrites both. No choice keeps a mix of the two themes.
        RadioButton1.BackColor = System.Drawing.Color.Black
        RadioButton2.BackColor = System.Drawing.Color.Black
        RadioButton3.BackColor = System.Drawing.Color.Black
        RadioButton4.BackColor = System.Drawing.Color.Black
        RadioButton5.BackColor = System.Drawing.Color.Black
        RadioButton6.BackColor = System.Drawing.Color.Black
        RadioButton7.BackColor = System.Drawing.Color.Black
        RadioButton8.BackColor = System.Drawing.Color.Black
        RadioButton9.BackColor = System.Drawing.Color.Black
        RadioButton10.BackColor = System.Drawing.Color.Black
        RadioButton11.BackColor = System.Drawing.Color.Black
        RadioButton12.BackColor = System.Drawing.Color.Black
        RadioButton13.BackColor = System.Drawing.Color.Black
        RadioButton14.BackColor = System.Drawing.Color.Black
        RadioButton15.BackColor = System.Drawing.Color.Black
        RadioButton16.BackColor = System.Drawing.Color.Black
        RadioButton17.BackColor = System.Drawing.Color.Black
        RadioButton18.BackColor = System.Drawing.Color.Black
        RadioButton19.BackColor = System.Drawing.Color.Black
        RadioButton20.BackColor = System.Drawing.Color.Black
        RadioButton21.BackColor = System.Drawing.Color.Black
        RadioButton22.BackColor = System.Drawing.Color.Black
        RadioButton23.BackColor = System.Drawing.Color.Black
        RadioButton24.BackColor = System.Drawing.Color.Black
        RadioButton25.BackColor = System.Drawing.Color.Black
        RadioButton26.BackColor = System.Drawing.Color.Black
        RadioButton25.BackColor = System.Drawing.Color.Black
        RadioButton26.BackColor = System.Drawing.Color.Black
        RadioButton27.BackColor = System.Drawing.Color.Black
        RadioButton28.BackColor = System.Drawing.Color.Black
        RadioButton29.BackColor = System.Drawing.Color.Black
        RadioButton30.BackColor = System.Drawing.Color.Black
        RadioButton31.BackColor = System.Drawing.Color.Black
        RadioButton32.BackColor = System.Drawing.Color.Black
        RadioButton33.BackColor = System.Drawing.Color.Black
        RadioButton34.BackColor = System.Drawing.Color.Black
        RadioButton35.BackColor = System.Drawing.Color.Black
        RadioButton36.BackColor = System.Drawing.Color.Black
        RadioButton37.BackColor = System.Drawing.Color.Black
        RadioButton38.BackColor = System.Drawing.Color.Black
        RadioButton39.BackColor = System.Drawing.Color.Black
        RadioButton40.BackColor = System.Drawing.Color.Black
        RadioButton41.BackColor = System.Drawing.Color.Black
        RadioButton42.BackColor = System.Drawing.Color.Black
        RadioButton43.BackColor = System.Drawing.Color.Black
        RadioButton44.BackColor = System.Drawing.Color.Black
        RadioButton45.BackColor = System.Drawing.Color.Black
        RadioButton46.BackColor = System.Drawing.Color.Black
        RadioButton47.BackColor = System.Drawing.Color.Black
        RadioButton48.BackColor = System.Drawing.Color.Black
        ' The group boxes go Black to match the tab pages and the form. The White captions set
        ' above stay readable on them.
        GroupBox1.BackColor = System.Drawing.Color.Black
        GroupBox2.BackColor = System.Drawing.Color.Black
        GroupBox3.BackColor = System.Drawing.Color.Black
        GroupBox4.BackColor = System.Drawing.Color.Black
        GroupBox5.BackColor = System.Drawing.Color.Black
        GroupBox6.BackColor = System.Drawing.Color.Black
        GroupBox7.BackColor = System.Drawing.Color.Black
        GroupBox8.BackColor = System.Drawing.Color.Black
        GroupBox9.BackColor = System.Drawing.Color.Black
        GroupBox10.BackColor = System.Drawing.Color.Black
        GroupBox11.BackColor = System.Drawing.Color.Black
        GroupBox12.BackColor = System.Drawing.Color.Black
        'For the buttons.
        Button1.ForeColor = System.Drawing.Color.Black
        ' Button text stays Black here, the same as in the light theme. Neither theme changes the
        ' buttons' BackColor.
        Button2.ForeColor = System.Drawing.Color.Black
        ' This list holds the same fourteen buttons as in Classic_silver: Button1 to Button12,
        ' Button17 and Button18.
        Button3.ForeColor = System.Drawing.Color.Black
        Button4.ForeColor = System.Drawing.Color.Black
        Button5.ForeColor = System.Drawing.Color.Black
        Button6.ForeColor = System.Drawing.Color.Black
        Button7.ForeColor = System.Drawing.Color.Black
        Button8.ForeColor = System.Drawing.Color.Black
        Button9.ForeColor = System.Drawing.Color.Black
        Button10.ForeColor = System.Drawing.Color.Black
        Button11.ForeColor = System.Drawing.Color.Black
        Button12.ForeColor = System.Drawing.Color.Black
        ' Button17 is the one that stores the best score before closing. It is coloured here like
        ' the rest, whether or not any question has been checked yet.
        Button17.ForeColor = System.Drawing.Color.Black
        Button18.ForeColor = System.Drawing.Color.Black
    End Sub
#End Region

    ''' <summary>
    ''' Counts the questions answered right with no earlier wrong try on that question. The Load
    ''' handler sets it to 0. A right answer hides its Check button, and each of the twelve handlers
    ''' can add 1 at most once, so it never goes above 12.
    ''' </summary>
    Dim counter As Integer
    ''' <summary>
    ''' Holds a copy of counter, refreshed after every increment. Button17 compares it with the
    ''' saved best. If no question scores, it stays 0 for this form instance, and the Label1 text is
    ''' never rewritten.
    ''' </summary>
    Dim score As Integer
    ''' <summary>
    ''' Wrong_Answer1 to Wrong_Answer12 each belong to one Check button. A flag turns True on that
    ''' question's first wrong try, and nothing in this class sets it back to False. After that the
    ''' question can no longer add to the score, even when it is later answered right.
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
    ''' Resets the running count and shows the stored best out of 12, then applies the saved theme:
    ''' the first flag that is True wins, in the order silver, black, red, pink.
    ''' </summary>
    Private Sub Test_Red_Belt_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Only counter is reset here. score and the Wrong_Answer flags start at their defaults of
        ' 0 and False when a new form instance is created.
        counter = 0
        ' Integer-to-text conversion is done by &. For example, a saved RedBelt_Score of 9 shows
        ' "Best Score:9/12", and a saved 0 shows "Best Score:0/12".
        Label2.Text = "Best Score:" & My.Settings.RedBelt_Score & "/12"
        ' Only one theme runs even if several flags are True, because the ElseIf chain stops at
        ' the first match. If every flag is False, no theme method runs and the controls keep
        ' their designer colours.
        If My.Settings.Classic_Silver = True Then
            Classic_silver()
        ElseIf My.Settings.Default_Black = True Then
            ' Reached only when Classic_silver is not True, so default_black can never be applied
            ' after the light theme in the same load.
            default_black()
        ElseIf My.Settings.Pacific_Red = True Then
            ' Pacific_Red is called only when neither Classic_Silver nor Default_Black is True.
            Pacific_Red()
        ElseIf My.Settings.Pretty_Pink = True Then
            ' Pretty_Pink is last in the chain and runs only when all three earlier flags are
            ' False.
            Pretty_Pink()
        End If
    End Sub

    ''' <summary>
    ''' The pattern of every Check button: show the right or wrong picture, write Correct or Incorrect,
    ''' and score only while the question has had no wrong try. A right answer hides the button.
    ''' </summary>
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        ' If no choice in this group is selected, the test fails and the Else branch runs.
        ' Checking with nothing selected therefore counts as a wrong try and sets Wrong_Answer1.
        If RadioButton1.Checked = True Then
            TextBox3.Text = "Correct"
            PictureBox1.Visible = True
            PictureBox2.Visible = False
            ' Hiding the button after a right answer is what stops this handler from adding to
            ' counter a second time for the same question.
            Button1.Visible = False
        Else
            TextBox3.Text = "Incorrect"
            PictureBox1.Visible = False
            PictureBox2.Visible = True
            ' The flag is set before the scoring test below runs, so a wrong try never adds to
            ' counter on the same click.
            Wrong_Answer1 = True
        End If
        ' The test runs after either branch. Trace: right on the first try moves counter from 0 to
        ' 1 and Label1 reads "Current Score:1/12". Wrong first sets the flag. A later right try
        ' then hides the button but skips this block, so Label1 keeps its previous text.
        If Wrong_Answer1 = False Then
            counter = counter + 1
            ' score is assigned only here and in the matching lines of the other Check handlers,
            ' so it always equals counter after a scoring click.
            score = counter
            Label1.Text = "Current Score:" & score & "/12"
        End If
    End Sub

    ''' <summary>
    ''' Same pattern as Button1_Click. RadioButton7 is the right choice, TextBox4 gets the result,
    ''' PictureBox3 and PictureBox4 are the right and wrong pictures, and Wrong_Answer2 records a
    ''' miss.
    ''' </summary>
    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        If RadioButton7.Checked = True Then
            TextBox4.Text = "Correct"
            PictureBox3.Visible = True
            PictureBox4.Visible = False
            Button2.Visible = False
        Else
            ' A second wrong try writes Incorrect again and leaves the flag True. Clicking
            ' repeatedly changes nothing beyond the first miss.
            TextBox4.Text = "Incorrect"
            PictureBox3.Visible = False
            PictureBox4.Visible = True
            Wrong_Answer2 = True
        End If
        If Wrong_Answer2 = False Then
            counter = counter + 1
            score = counter
            Label1.Text = "Current Score:" & score & "/12"
        End If
    End Sub

    ''' <summary>
    ''' RadioButton12 is the right choice here. The result goes to TextBox6, and PictureBox5 and
    ''' PictureBox6 swap visibility.
    ''' </summary>
    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        If RadioButton12.Checked = True Then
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
        ' The running total is shared by all twelve handlers. For example, with two questions
        ' already scored, a first-try right answer here moves counter from 2 to 3.
        If Wrong_Answer3 = False Then
            counter = counter + 1
            score = counter
            Label1.Text = "Current Score:" & score & "/12"
        End If
    End Sub

    ''' <summary>
    ''' RadioButton14 is the right choice. The result goes to TextBox8, with PictureBox7 or
    ''' PictureBox8 shown.
    ''' </summary>
    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        If RadioButton14.Checked = True Then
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
    ''' RadioButton17 is the right choice. The result goes to TextBox10, with PictureBox9 or
    ''' PictureBox10 shown.
    ''' </summary>
    Private Sub Button5_Click(sender As Object, e As EventArgs) Handles Button5.Click
        If RadioButton17.Checked = True Then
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
            Label1.Text = "Current Score:" & score & "/12"
        End If
    End Sub

    ''' <summary>
    ''' RadioButton23 is the right choice. The result goes to TextBox12, with PictureBox11 or
    ''' PictureBox12 shown.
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
        If Wrong_Answer6 = False Then
            counter = counter + 1
            score = counter
            Label1.Text = "Current Score:" & score & "/12"
        End If
    End Sub

    ''' <summary>
    ''' RadioButton26 is the right choice. The result goes to TextBox14, with PictureBox13 or
    ''' PictureBox14 shown.
    ''' </summary>
    Private Sub Button7_Click(sender As Object, e As EventArgs) Handles Button7.Click
        If RadioButton26.Checked = True Then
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
            Label1.Text = "Current Score:" & score & "/12"
        End If
    End Sub

    ''' <summary>
    ''' RadioButton32 is the right choice. The result goes to TextBox16, with PictureBox15 or
    ''' PictureBox16 shown.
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
            Label1.Text = "Current Score:" & score & "/12"
        End If
    End Sub

    ''' <summary>
    ''' RadioButton35 is the right choice. The result goes to TextBox18, with PictureBox17 or
    ''' PictureBox18 shown.
    ''' </summary>
    Private Sub Button9_Click(sender As Object, e As EventArgs) Handles Button9.Click
        If RadioButton35.Checked = True Then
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
            Label1.Text = "Current Score:" & score & "/12"
        End If
    End Sub

    ''' <summary>
    ''' RadioButton37 is the right choice. The result goes to TextBox20, with PictureBox19 or
    ''' PictureBox20 shown.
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
            Label1.Text = "Current Score:" & score & "/12"
        End If
    End Sub

    ''' <summary>
    ''' RadioButton44 is the right choice. The result goes to TextBox22, with PictureBox21 or
    ''' PictureBox22 shown.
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
            Label1.Text = "Current Score:" & score & "/12"
        End If
    End Sub

    ''' <summary>
    ''' RadioButton46 is the right choice. The result goes to TextBox24, with PictureBox23 or
    ''' PictureBox24 shown. This is the last of the twelve Check buttons counted in the "/12" total.
    ''' </summary>
    Private Sub Button12_Click(sender As Object, e As EventArgs) Handles Button12.Click
        If RadioButton46.Checked = True Then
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
        ' Once every question has been answered right on the first try, this block has run in all
        ' twelve handlers and Label1 reads "Current Score:12/12".
        If Wrong_Answer12 = False Then
            counter = counter + 1
            score = counter
            Label1.Text = "Current Score:" & score & "/12"
        End If
    End Sub

    ''' <summary>
    ''' Keeps the score as the best when the saved best is not higher, then closes.
    ''' </summary>
    Private Sub Button17_Click(sender As Object, e As EventArgs) Handles Button17.Click
        ' Because the test uses <=, an equal score is written again, which leaves the value the
        ' same. For example, a saved 7 and a score of 9 store 9, while a saved 10 and a score of 9
        ' keep 10.
        If My.Settings.RedBelt_Score <= score Then
            ' The new best goes into the application settings. The Load handler reads it back into
            ' Label2 the next time the form loads.
            My.Settings.RedBelt_Score = score
        End If
        ' Closing comes after the settings update, so the best score is assigned before the form
        ' goes away.
        Me.Close()
    End Sub

    ''' <summary>
    ''' Closes without storing the score.
    ''' </summary>
    Private Sub Button18_Click(sender As Object, e As EventArgs) Handles Button18.Click
        ' This leaves My.Settings.RedBelt_Score untouched, so any points earned in this run are
        ' not recorded as a best.
        Me.Close()
    End Sub
End Class
