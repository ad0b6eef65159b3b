Imports System.IO.Directory
Imports System.IO.Path
Imports System.IO.File


Partial Public Class Test_Red_Tag
    Inherits System.Windows.Forms.Form

#Region "Colors"
    ''' <summary>
    ''' Applies the silver theme with black text. It colours the same text boxes, radio buttons,
    ''' group boxes and labels as default_black; the buttons keep their own black text.
    ''' </summary>
    Private Sub Classic_silver()
        Me.BackColor = Color.Silver
        ' Only TabPage1, TabPage3 and TabPage4 are painted silver, the same three pages that the
        ' black and red themes paint black. The set of pages that change colour is therefore
        ' identical across these three themes.
        Me.TabPage1.BackColor = Color.Silver
        Me.TabPage3.BackColor = Color.Silver
        Me.TabPage4.BackColor = Color.Silver

        ' TextBox1 to TextBox33 get black text here and a silver background further down. Text box
        ' contents, including the Correct and Incorrect results that the Check handlers write,
        ' therefore read as black on silver.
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

        'Radio Buttons
        Me.RadioButton1.ForeColor = Color.Black
        ' The run from RadioButton1 to RadioButton64 covers every radio button that the Check
        ' handlers read. Each answer caption is black whichever choice is the right one for its
        ' question.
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

        ' Group box captions turn black to match the controls' text. This method sets every box
        ' from GroupBox1 to GroupBox16, just as the black and red themes do, so caption colour
        ' always follows the theme that ran last.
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

        ' Label1 and Label2 are the two labels whose text the code rewrites. Label1 gets the
        ' running score from each Check handler and Label2 gets the best score in Load, so they
        ' are themed together with the answer controls.
        Me.Label1.ForeColor = Color.Black
        Me.Label2.ForeColor = Color.Black

        ' Both labels get a silver background to match the form, while the black and red themes
        ' give them black. Each theme writes both colours of these labels, so neither result
        ' depends on which theme ran before it.
        Me.Label1.BackColor = Color.Silver
        Me.Label2.BackColor = Color.Silver

        ' Text box backgrounds are silver here rather than white, so the boxes blend into the
        ' page. A box listed in the ForeColor block above but missing from this one would show
        ' black text on whatever background it had before.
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

        'Radio Buttons
        Me.RadioButton1.BackColor = Color.Silver
        ' Radio button backgrounds are silver to match the group boxes and pages painted in this
        ' method. Each caption then sits on plain silver instead of on a strip of another colour.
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

        ' The group boxes are coloured last. As with the other blocks, the order inside this
        ' method does not matter, because each statement sets one property to a fixed value.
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
    End Sub

    ''' <summary>
    ''' Applies the black theme with white text. Every line sets a fixed value and reads no current
    ''' state, so the method can be called any number of times, in any order with Pacific_Red, and
    ''' gives the same result.
    ''' </summary>
    Private Sub default_black()
        ' The form background is set first, but tab pages, labels, text boxes, radio buttons and
        ' group boxes each get their own BackColor below. None of them depends on inheriting this
        ' value.
        Me.BackColor = Color.Black
        ' Tab pages are coloured one by one. A tab page that is not listed here keeps its existing
        ' background when this method runs.
        Me.TabPage1.BackColor = Color.Black
        Me.TabPage3.BackColor = Color.Black
        Me.TabPage4.BackColor = Color.Black

        ' White text here pairs with the black text box background set further down. The result
        ' boxes that the Check handlers fill, such as TextBox3 and TextBox4, therefore show
        ' Correct or Incorrect in white in this theme.
        Me.TextBox1.ForeColor = Color.White
        Me.TextBox2.ForeColor = Color.White
        Me.TextBox3.ForeColor = Color.White
        Me.TextBox4.ForeColor = Color.White
        Me.TextBox5.ForeColor = Color.White
        Me.TextBox6.ForeColor = Color.White
        Me.TextBox7.ForeColor = Color.White
        Me.TextBox8.ForeColor = Color.White
        Me.TextBox9.ForeColor = Color.White
        Me.TextBox10.ForeColor = Color.White
        Me.TextBox11.ForeColor = Color.White
        Me.TextBox12.ForeColor = Color.White
        Me.TextBox13.ForeColor = Color.White
        Me.TextBox14.ForeColor = Color.White
        Me.TextBox15.ForeColor = Color.White
        Me.TextBox16.ForeColor = Color.White
        Me.TextBox17.ForeColor = Color.White
        Me.TextBox18.ForeColor = Color.White
        Me.TextBox19.ForeColor = Color.White
        Me.TextBox20.ForeColor = Color.White
        Me.TextBox21.ForeColor = Color.White
        Me.TextBox22.ForeColor = Color.White
        Me.TextBox23.ForeColor = Color.White
        Me.TextBox24.ForeColor = Color.White
        Me.TextBox25.ForeColor = Color.White
        Me.TextBox26.ForeColor = Color.White
        Me.TextBox27.ForeColor = Color.White
        Me.TextBox28.ForeColor = Color.White
        Me.TextBox29.ForeColor = Color.White
        Me.TextBox30.ForeColor = Color.White
        Me.TextBox31.ForeColor = Color.White
        Me.TextBox32.ForeColor = Color.White
        Me.TextBox33.ForeColor = Color.White

        'Radio Buttons
        Me.RadioButton1.ForeColor = Color.White
        ' Radio button captions go white, on the black background set later in this method. Each
        ' answer choice stays readable against the black group boxes and tab pages.
        Me.RadioButton2.ForeColor = Color.White
        Me.RadioButton3.ForeColor = Color.White
        Me.RadioButton4.ForeColor = Color.White
        Me.RadioButton5.ForeColor = Color.White
        Me.RadioButton6.ForeColor = Color.White
        Me.RadioButton7.ForeColor = Color.White
        Me.RadioButton8.ForeColor = Color.White
        Me.RadioButton9.ForeColor = Color.White
        Me.RadioButton10.ForeColor = Color.White
        Me.RadioButton11.ForeColor = Color.White
        Me.RadioButton12.ForeColor = Color.White
        Me.RadioButton13.ForeColor = Color.White
        Me.RadioButton14.ForeColor = Color.White
        Me.RadioButton15.ForeColor = Color.White
        Me.RadioButton16.ForeColor = Color.White
        Me.RadioButton17.ForeColor = Color.White
        Me.RadioButton18.ForeColor = Color.White
        Me.RadioButton19.ForeColor = Color.White
        Me.RadioButton20.ForeColor = Color.White
        Me.RadioButton21.ForeColor = Color.White
        Me.RadioButton22.ForeColor = Color.White
        Me.RadioButton23.ForeColor = Color.White
        Me.RadioButton24.ForeColor = Color.White
        Me.RadioButton25.ForeColor = Color.White
        Me.RadioButton26.ForeColor = Color.White
        Me.RadioButton25.ForeColor = Color.White
        Me.RadioButton26.ForeColor = Color.White
        Me.RadioButton27.ForeColor = Color.White
        Me.RadioButton28.ForeColor = Color.White
        Me.RadioButton29.ForeColor = Color.White
        Me.RadioButton30.ForeColor = Color.White
        Me.RadioButton31.ForeColor = Color.White
        Me.RadioButton32.ForeColor = Color.White
        Me.RadioButton33.ForeColor = Color.White
        Me.RadioButton34.ForeColor = Color.White
        Me.RadioButton35.ForeColor = Color.White
        Me.RadioButton36.ForeColor = Color.White
        Me.RadioButton37.ForeColor = Color.White
        Me.RadioButton38.ForeColor = Color.White
        Me.RadioButton39.ForeColor = Color.White
        Me.RadioButton40.ForeColor = Color.White
        Me.RadioButton41.ForeColor = Color.White
        Me.RadioButton42.ForeColor = Color.White
        Me.RadioButton43.ForeColor = Color.White
        Me.RadioButton44.ForeColor = Color.White
        Me.RadioButton45.ForeColor = Color.White
        Me.RadioButton46.ForeColor = Color.White
        Me.RadioButton47.ForeColor = Color.White
        Me.RadioButton48.ForeColor = Color.White
        Me.RadioButton49.ForeColor = Color.White
        Me.RadioButton50.ForeColor = Color.White
        Me.RadioButton51.ForeColor = Color.White
        Me.RadioButton52.ForeColor = Color.White
        Me.RadioButton53.ForeColor = Color.White
        Me.RadioButton54.ForeColor = Color.White
        Me.RadioButton55.ForeColor = Color.White
        Me.RadioButton56.ForeColor = Color.White
        Me.RadioButton57.ForeColor = Color.White
        Me.RadioButton58.ForeColor = Color.White
        Me.RadioButton59.ForeColor = Color.White
        Me.RadioButton60.ForeColor = Color.White
        Me.RadioButton61.ForeColor = Color.White
        Me.RadioButton62.ForeColor = Color.White
        Me.RadioButton63.ForeColor = Color.White
        Me.RadioButton64.ForeColor = Color.White

        ' A group box's ForeColor colours its caption and is also inherited by child controls that
        ' have no colour of their own. The radio buttons and text boxes above set their colours
        ' directly, and a colour set on the control itself overrides the inherited one. Because of
        ' that, the order of these blocks within the method does not change the result.
        Me.GroupBox1.ForeColor = Color.White
        Me.GroupBox2.ForeColor = Color.White
        Me.GroupBox3.ForeColor = Color.White
        Me.GroupBox4.ForeColor = Color.White
        Me.GroupBox5.ForeColor = Color.White
        Me.GroupBox6.ForeColor = Color.White
        Me.GroupBox7.ForeColor = Color.White
        Me.GroupBox8.ForeColor = Color.White
        Me.GroupBox9.ForeColor = Color.White
        Me.GroupBox10.ForeColor = Color.White
        Me.GroupBox11.ForeColor = Color.White
        Me.GroupBox12.ForeColor = Color.White
        Me.GroupBox13.ForeColor = Color.White
        Me.GroupBox14.ForeColor = Color.White
        Me.GroupBox15.ForeColor = Color.White
        Me.GroupBox16.ForeColor = Color.White

        ' Only Label1 and Label2 are restyled. Their background is also set to black below, so
        ' their white text shows the same way wherever they are placed.
        Me.Label1.ForeColor = Color.White
        Me.Label2.ForeColor = Color.White

        Me.Label1.BackColor = Color.Black
        Me.Label2.BackColor = Color.Black

        ' Text box backgrounds are set one by one instead of being left to inherit from the form.
        ' A colour set directly on a box stays in place whatever its container is set to later.
        Me.TextBox1.BackColor = Color.Black
        Me.TextBox2.BackColor = Color.Black
        Me.TextBox3.BackColor = Color.Black
        Me.TextBox4.BackColor = Color.Black
        Me.TextBox5.BackColor = Color.Black
        Me.TextBox6.BackColor = Color.Black
        Me.TextBox7.BackColor = Color.Black
        Me.TextBox8.BackColor = Color.Black
        Me.TextBox9.BackColor = Color.Black
        Me.TextBox10.BackColor = Color.Black
        Me.TextBox11.BackColor = Color.Black
        Me.TextBox12.BackColor = Color.Black
        Me.TextBox13.BackColor = Color.Black
        Me.TextBox14.BackColor = Color.Black
        Me.TextBox15.BackColor = Color.Black
        Me.TextBox16.BackColor = Color.Black
        Me.TextBox17.BackColor = Color.Black
        Me.TextBox18.BackColor = Color.Black
        Me.TextBox19.BackColor = Color.Black
        Me.TextBox20.BackColor = Color.Black
        Me.TextBox21.BackColor = Color.Black
        Me.TextBox22.BackColor = Color.Black
        Me.TextBox23.BackColor = Color.Black
        Me.TextBox24.BackColor = Color.Black
        Me.TextBox25.BackColor = Color.Black
        Me.TextBox26.BackColor = Color.Black
        Me.TextBox27.BackColor = Color.Black
        Me.TextBox28.BackColor = Color.Black
        Me.TextBox29.BackColor = Color.Black
        Me.TextBox30.BackColor = Color.Black
        Me.TextBox31.BackColor = Color.Black
        Me.TextBox32.BackColor = Color.Black
        Me.TextBox33.BackColor = Color.Black

        'Radio Buttons
        Me.RadioButton1.BackColor = Color.Black
        ' Radio button backgrounds are black to match the group boxes and tab pages painted black
        ' in this method. No lighter strip shows behind the white captions.
        Me.RadioButton2.BackColor = Color.Black
        Me.RadioButton3.BackColor = Color.Black
        Me.RadioButton4.BackColor = Color.Black
        Me.RadioButton5.BackColor = Color.Black
        Me.RadioButton6.BackColor = Color.Black
        Me.RadioButton7.BackColor = Color.Black
        Me.RadioButton8.BackColor = Color.Black
        Me.RadioButton9.BackColor = Color.Black
        Me.RadioButton10.BackColor = Color.Black
        Me.RadioButton11.BackColor = Color.Black
        Me.RadioButton12.BackColor = Color.Black
        Me.RadioButton13.BackColor = Color.Black
        Me.RadioButton14.BackColor = Color.Black
        Me.RadioButton15.BackColor = Color.Black
        Me.RadioButton16.BackColor = Color.Black
        Me.RadioButton17.BackColor = Color.Black
        Me.RadioButton18.BackColor = Color.Black
        Me.RadioButton19.BackColor = Color.Black
        Me.RadioButton20.BackColor = Color.Black
        Me.RadioButton21.BackColor = Color.Black
        Me.RadioButton22.BackColor = Color.Black
        Me.RadioButton23.BackColor = Color.Black
        Me.RadioButton24.BackColor = Color.Black
        Me.RadioButton25.BackColor = Color.Black
        Me.RadioButton26.BackColor = Color.Black
        Me.RadioButton25.BackColor = Color.Black
        Me.RadioButton26.BackColor = Color.Black
        Me.RadioButton27.BackColor = Color.Black
        Me.RadioButton28.BackColor = Color.Black
        Me.RadioButton29.BackColor = Color.Black
        Me.RadioButton30.BackColor = Color.Black
        Me.RadioButton31.BackColor = Color.Black
        Me.RadioButton32.BackColor = Color.Black
        Me.RadioButton33.BackColor = Color.Black
        Me.RadioButton34.BackColor = Color.Black
        Me.RadioButton35.BackColor = Color.Black
        Me.RadioButton36.BackColor = Color.Black
        Me.RadioButton37.BackColor = Color.Black
        Me.RadioButton38.BackColor = Color.Black
        Me.RadioButton39.BackColor = Color.Black
        Me.RadioButton40.BackColor = Color.Black
        Me.RadioButton41.BackColor = Color.Black
        Me.RadioButton42.BackColor = Color.Black
        Me.RadioButton43.BackColor = Color.Black
        Me.RadioButton44.BackColor = Color.Black
        Me.RadioButton45.BackColor = Color.Black
        Me.RadioButton46.BackColor = Color.Black
        Me.RadioButton47.BackColor = Color.Black
        Me.RadioButton48.BackColor = Color.Black
        Me.RadioButton49.BackColor = Color.Black
        Me.RadioButton50.BackColor = Color.Black
        Me.RadioButton51.BackColor = Color.Black
        Me.RadioButton52.BackColor = Color.Black
        Me.RadioButton53.BackColor = Color.Black
        Me.RadioButton54.BackColor = Color.Black
        Me.RadioButton55.BackColor = Color.Black
        Me.RadioButton56.BackColor = Color.Black
        Me.RadioButton57.BackColor = Color.Black
        Me.RadioButton58.BackColor = Color.Black
        Me.RadioButton59.BackColor = Color.Black
        Me.RadioButton60.BackColor = Color.Black
        Me.RadioButton61.BackColor = Color.Black
        Me.RadioButton62.BackColor = Color.Black
        Me.RadioButton63.BackColor = Color.Black
        Me.RadioButton64.BackColor = Color.Black

        ' The group box backgrounds must match the tab pages behind them, or each box shows as a
        ' coloured panel on the black page.
        Me.GroupBox1.BackColor = Color.Black
        Me.GroupBox2.BackColor = Color.Black
        Me.GroupBox3.BackColor = Color.Black
        Me.GroupBox4.BackColor = Color.Black
        Me.GroupBox5.BackColor = Color.Black
        Me.GroupBox6.BackColor = Color.Black
        Me.GroupBox7.BackColor = Color.Black
        Me.GroupBox8.BackColor = Color.Black
        Me.GroupBox9.BackColor = Color.Black
        Me.GroupBox10.BackColor = Color.Black
        Me.GroupBox11.BackColor = Color.Black
        Me.GroupBox12.BackColor = Color.Black
        Me.GroupBox13.BackColor = Color.Black
        Me.GroupBox14.BackColor = Color.Black
        Me.GroupBox15.BackColor = Color.Black
        Me.GroupBox16.BackColor = Color.Black



        ' Buttons get black text in both themes, not the theme colour. Their BackColor is never
        ' set here, so they keep their own face colour and the black text is drawn against that
        ' instead of the black form.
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
        ' Button17 and Button18 are the form's two closing buttons: Button17 stores the score and
        ' Button18 does not. They take the same black text as the Check buttons listed above them.
        Me.Button17.ForeColor = Color.Black
        Me.Button18.ForeColor = Color.Black
    End Sub    'Default black

    ''' <summary>
    ''' Same as default_black except that the text of text boxes, radio buttons, group boxes and
    ''' labels is red instead of white. Backgrounds and button text are set the same way in both, so
    ''' switching between the two themes changes only those foreground colours. Any control added to
    ''' one method must be added to the other. Neither method resets controls it does not list, so
    ''' an unlisted control keeps whatever colour the previous call gave it.
    ''' </summary>
    Private Sub Pacific_Red()
        ' The background colours in this method repeat default_black exactly. Only the foreground
        ' lines differ between the two themes.
        Me.BackColor = Color.Black
        Me.TabPage1.BackColor = Color.Black
        Me.TabPage3.BackColor = Color.Black
        Me.TabPage4.BackColor = Color.Black

        ' Red here replaces the white used by default_black. The text box backgrounds below stay
        ' black, so typed text shows as red on black.
        Me.TextBox1.ForeColor = Color.Red
        Me.TextBox2.ForeColor = Color.Red
        Me.TextBox3.ForeColor = Color.Red
        Me.TextBox4.ForeColor = Color.Red
        Me.TextBox5.ForeColor = Color.Red
        Me.TextBox6.ForeColor = Color.Red
        Me.TextBox7.ForeColor = Color.Red
        Me.TextBox8.ForeColor = Color.Red
        Me.TextBox9.ForeColor = Color.Red
        Me.TextBox10.ForeColor = Color.Red
        Me.TextBox11.ForeColor = Color.Red
        Me.TextBox12.ForeColor = Color.Red
        Me.TextBox13.ForeColor = Color.Red
        Me.TextBox14.ForeColor = Color.Red
        Me.TextBox15.ForeColor = Color.Red
        Me.TextBox16.ForeColor = Color.Red
        Me.TextBox17.ForeColor = Color.Red
        Me.TextBox18.ForeColor = Color.Red
        Me.TextBox19.ForeColor = Color.Red
        Me.TextBox20.ForeColor = Color.Red
        Me.TextBox21.ForeColor = Color.Red
        Me.TextBox22.ForeColor = Color.Red
        Me.TextBox23.ForeColor = Color.Red
        Me.TextBox24.ForeColor = Color.Red
        Me.TextBox25.ForeColor = Color.Red
        Me.TextBox26.ForeColor = Color.Red
        Me.TextBox27.ForeColor = Color.Red
        Me.TextBox28.ForeColor = Color.Red
        Me.TextBox29.ForeColor = Color.Red
        Me.TextBox30.ForeColor = Color.Red
        Me.TextBox31.ForeColor = Color.Red
        Me.TextBox32.ForeColor = Color.Red
        Me.TextBox33.ForeColor = Color.Red

        'Radio Buttons
        Me.RadioButton1.ForeColor = Color.Red
        ' Radio button captions turn red, like the text boxes above. In this theme every answer
        ' choice and every result reads red on black.
        Me.RadioButton2.ForeColor = Color.Red
        Me.RadioButton3.ForeColor = Color.Red
        Me.RadioButton4.ForeColor = Color.Red
        Me.RadioButton5.ForeColor = Color.Red
        Me.RadioButton6.ForeColor = Color.Red
        Me.RadioButton7.ForeColor = Color.Red
        Me.RadioButton8.ForeColor = Color.Red
        Me.RadioButton9.ForeColor = Color.Red
        Me.RadioButton10.ForeColor = Color.Red
        Me.RadioButton11.ForeColor = Color.Red
        Me.RadioButton12.ForeColor = Color.Red
        Me.RadioButton13.ForeColor = Color.Red
        Me.RadioButton14.ForeColor = Color.Red
        Me.RadioButton15.ForeColor = Color.Red
        Me.RadioButton16.ForeColor = Color.Red
        Me.RadioButton17.ForeColor = Color.Red
        Me.RadioButton18.ForeColor = Color.Red
        Me.RadioButton19.ForeColor = Color.Red
        Me.RadioButton20.ForeColor = Color.Red
        Me.RadioButton21.ForeColor = Color.Red
        Me.RadioButton22.ForeColor = Color.Red
        Me.RadioButton23.ForeColor = Color.Red
        Me.RadioButton24.ForeColor = Color.Red
        Me.RadioButton25.ForeColor = Color.Red
        Me.RadioButton26.ForeColor = Color.Red
        Me.RadioButton25.ForeColor = Color.Red
        Me.RadioButton26.ForeColor = Color.Red
        Me.RadioButton27.ForeColor = Color.Red
        Me.RadioButton28.ForeColor = Color.Red
        Me.RadioButton29.ForeColor = Color.Red
        Me.RadioButton30.ForeColor = Color.Red
        Me.RadioButton31.ForeColor = Color.Red
        Me.RadioButton32.ForeColor = Color.Red
        Me.RadioButton33.ForeColor = Color.Red
        Me.RadioButton34.ForeColor = Color.Red
        Me.RadioButton35.ForeColor = Color.Red
        Me.RadioButton36.ForeColor = Color.Red
        Me.RadioButton37.ForeColor = Color.Red
        Me.RadioButton38.ForeColor = Color.Red
        Me.RadioButton39.ForeColor = Color.Red
        Me.RadioButton40.ForeColor = Color.Red
        Me.RadioButton41.ForeColor = Color.Red
        Me.RadioButton42.ForeColor = Color.Red
        Me.RadioButton43.ForeColor = Color.Red
        Me.RadioButton44.ForeColor = Color.Red
        Me.RadioButton45.ForeColor = Color.Red
        Me.RadioButton46.ForeColor = Color.Red
        Me.RadioButton47.ForeColor = Color.Red
        Me.RadioButton48.ForeColor = Color.Red
        Me.RadioButton49.ForeColor = Color.Red
        Me.RadioButton50.ForeColor = Color.Red
        Me.RadioButton51.ForeColor = Color.Red
        Me.RadioButton52.ForeColor = Color.Red
        Me.RadioButton53.ForeColor = Color.Red
        Me.RadioButton54.ForeColor = Color.Red
        Me.RadioButton55.ForeColor = Color.Red
        Me.RadioButton56.ForeColor = Color.Red
        Me.RadioButton57.ForeColor = Color.Red
        Me.RadioButton58.ForeColor = Color.Red
        Me.RadioButton59.ForeColor = Color.Red
        Me.RadioButton60.ForeColor = Color.Red
        Me.RadioButton61.ForeColor = Color.Red
        Me.RadioButton62.ForeColor = Color.Red
        Me.RadioButton63.ForeColor = Color.Red
        Me.RadioButton64.ForeColor = Color.Red

        ' Group box captions also turn red, so each box caption matches the answer text and labels
        ' in this theme. The box backgrounds are set to black further down.
        Me.GroupBox1.ForeColor = Color.Red
        Me.GroupBox2.ForeColor = Color.Red
        Me.GroupBox3.ForeColor = Color.Red
        Me.GroupBox4.ForeColor = Color.Red
        Me.GroupBox5.ForeColor = Color.Red
        Me.GroupBox6.ForeColor = Color.Red
        Me.GroupBox7.ForeColor = Color.Red
        Me.GroupBox8.ForeColor = Color.Red
        Me.GroupBox9.ForeColor = Color.Red
        Me.GroupBox10.ForeColor = Color.Red
        Me.GroupBox11.ForeColor = Color.Red
        Me.GroupBox12.ForeColor = Color.Red
        Me.GroupBox13.ForeColor = Color.Red
        Me.GroupBox14.ForeColor = Color.Red
        Me.GroupBox15.ForeColor = Color.Red
        Me.GroupBox16.ForeColor = Color.Red

        ' The labels follow the theme colour like the other text. Their background stays black
        ' below, as it does in default_black.
        Me.Label1.ForeColor = Color.Red
        Me.Label2.ForeColor = Color.Red

        Me.Label1.BackColor = Color.Black
        Me.Label2.BackColor = Color.Black

        ' The text box backgrounds are the same black as in default_black. If only one method is
        ' changed, the two themes will have different backgrounds.
        Me.TextBox1.BackColor = Color.Black
        Me.TextBox2.BackColor = Color.Black
        Me.TextBox3.BackColor = Color.Black
        Me.TextBox4.BackColor = Color.Black
        Me.TextBox5.BackColor = Color.Black
        Me.TextBox6.BackColor = Color.Black
        Me.TextBox7.BackColor = Color.Black
        Me.TextBox8.BackColor = Color.Black
        Me.TextBox9.BackColor = Color.Black
        Me.TextBox10.BackColor = Color.Black
        Me.TextBox11.BackColor = Color.Black
        Me.TextBox12.BackColor = Color.Black
        Me.TextBox13.BackColor = Color.Black
        Me.TextBox14.BackColor = Color.Black
        Me.TextBox15.BackColor = Color.Black
        Me.TextBox16.BackColor = Color.Black
        Me.TextBox17.BackColor = Color.Black
        Me.TextBox18.BackColor = Color.Black
        Me.TextBox19.BackColor = Color.Black
        Me.TextBox20.BackColor = Color.Black
        Me.TextBox21.BackColor = Color.Black
        Me.TextBox22.BackColor = Color.Black
        Me.TextBox23.BackColor = Color.Black
        Me.TextBox24.BackColor = Color.Black
        Me.TextBox25.BackColor = Color.Black
        Me.TextBox26.BackColor = Color.Black
        Me.TextBox27.BackColor = Color.Black
        Me.TextBox28.BackColor = Color.Black
        Me.TextBox29.BackColor = Color.Black
        Me.TextBox30.BackColor = Color.Black
        Me.TextBox31.BackColor = Color.Black
        Me.TextBox32.BackColor = Color.Black
        Me.TextBox33.BackColor = Color.Black

        'Radio Buttons
        Me.RadioButton1.BackColor = Color.Black
        ' Radio button backgrounds are black, as in default_black, so the red captions sit on the
        ' same black as the group boxes and pages.
        Me.RadioButton2.BackColor = Color.Black
        Me.RadioButton3.BackColor = Color.Black
        Me.RadioButton4.BackColor = Color.Black
        Me.RadioButton5.BackColor = Color.Black
        Me.RadioButton6.BackColor = Color.Black
        Me.RadioButton7.BackColor = Color.Black
        Me.RadioButton8.BackColor = Color.Black
        Me.RadioButton9.BackColor = Color.Black
        Me.RadioButton10.BackColor = Color.Black
        Me.RadioButton11.BackColor = Color.Black
        Me.RadioButton12.BackColor = Color.Black
        Me.RadioButton13.BackColor = Color.Black
        Me.RadioButton14.BackColor = Color.Black
        Me.RadioButton15.BackColor = Color.Black
        Me.RadioButton16.BackColor = Color.Black
        Me.RadioButton17.BackColor = Color.Black
        Me.RadioButton18.BackColor = Color.Black
        Me.RadioButton19.BackColor = Color.Black
        Me.RadioButton20.BackColor = Color.Black
        Me.RadioButton21.BackColor = Color.Black
        Me.RadioButton22.BackColor = Color.Black
        Me.RadioButton23.BackColor = Color.Black
        Me.RadioButton24.BackColor = Color.Black
        Me.RadioButton25.BackColor = Color.Black
        Me.RadioButton26.BackColor = Color.Black
        Me.RadioButton25.BackColor = Color.Black
        Me.RadioButton26.BackColor = Color.Black
        Me.RadioButton27.BackColor = Color.Black
        Me.RadioButton28.BackColor = Color.Black
        Me.RadioButton29.BackColor = Color.Black
        Me.RadioButton30.BackColor = Color.Black
        Me.RadioButton31.BackColor = Color.Black
        Me.RadioButton32.BackColor = Color.Black
        Me.RadioButton33.BackColor = Color.Black
        Me.RadioButton34.BackColor = Color.Black
        Me.RadioButton35.BackColor = Color.Black
        Me.RadioButton36.BackColor = Color.Black
        Me.RadioButton37.BackColor = Color.Black
        Me.RadioButton38.BackColor = Color.Black
        Me.RadioButton39.BackColor = Color.Black
        Me.RadioButton40.BackColor = Color.Black
        Me.RadioButton41.BackColor = Color.Black
        Me.RadioButton42.BackColor = Color.Black
        Me.RadioButton43.BackColor = Color.Black
        Me.RadioButton44.BackColor = Color.Black
        Me.RadioButton45.BackColor = Color.Black
        Me.RadioButton46.BackColor = Color.Black
        Me.RadioButton47.BackColor = Color.Black
        Me.RadioButton48.BackColor = Color.Black
        Me.RadioButton49.BackColor = Color.Black
        Me.RadioButton50.BackColor = Color.Black
        Me.RadioButton51.BackColor = Color.Black
        Me.RadioButton52.BackColor = Color.Black
        Me.RadioButton53.BackColor = Color.Black
        Me.RadioButton54.BackColor = Color.Black
        Me.RadioButton55.BackColor = Color.Black
        Me.RadioButton56.BackColor = Color.Black
        Me.RadioButton57.BackColor = Color.Black
        Me.RadioButton58.BackColor = Color.Black
        Me.RadioButton59.BackColor = Color.Black
        Me.RadioButton60.BackColor = Color.Black
        Me.RadioButton61.BackColor = Color.Black
        Me.RadioButton62.BackColor = Color.Black
        Me.RadioButton63.BackColor = Color.Black
        Me.RadioButton64.BackColor = Color.Black

        ' The group box backgrounds stay black so they blend with the tab pages, as in the white
        ' theme.
        Me.GroupBox1.BackColor = Color.Black
        Me.GroupBox2.BackColor = Color.Black
        Me.GroupBox3.BackColor = Color.Black
        Me.GroupBox4.BackColor = Color.Black
        Me.GroupBox5.BackColor = Color.Black
        Me.GroupBox6.BackColor = Color.Black
        Me.GroupBox7.BackColor = Color.Black
        Me.GroupBox8.BackColor = Color.Black
        Me.GroupBox9.BackColor = Color.Black
        Me.GroupBox10.BackColor = Color.Black
        Me.GroupBox11.BackColor = Color.Black
        Me.GroupBox12.BackColor = Color.Black
        Me.GroupBox13.BackColor = Color.Black
        Me.GroupBox14.BackColor = Color.Black
        Me.GroupBox15.BackColor = Color.Black
        Me.GroupBox16.BackColor = Color.Black
        ' Button text stays black in both themes for the same reason as in default_black. The
        ' button backgrounds are left alone, so black text does not end up on a black face.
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
        Me.Button17.ForeColor = Color.Black
        Me.Button18.ForeColor = Color.Black
    End Sub 'Pacific Red

#End Region

    ''' <summary>
    ''' Counts the questions answered right on the first try so far. Load sets it to 0, and a Check
    ''' handler adds 1 only when its question has had no wrong try. Each question adds at most once,
    ''' because a right answer hides its button and an invisible button takes no clicks.
    ''' </summary>
    Dim counter As Integer
    ''' <summary>
    ''' Holds a copy of counter, taken after each increment. Only Button17 reads it, when deciding
    ''' whether to store a new best. Load does not reset it, so it keeps its field default of 0
    ''' until the first point is scored.
    ''' </summary>
    Dim score As Integer
    ''' <summary>
    ''' Wrong_Answer1 to Wrong_Answer16 are one flag per question. Each is set True by its own Check
    ''' handler on any wrong try. No code in this class sets a flag back to False, so a single wrong
    ''' try costs that question's point for as long as the form lives.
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
    ''' <summary>
    ''' Question sixteen's flag belongs to Button16, whose right choice is RadioButton64. Like the
    ''' other fifteen flags, it starts False as a Boolean field default.
    ''' </summary>
    Dim Wrong_Answer16 As Boolean

    ''' <summary>
    ''' Resets the running count and shows the stored best out of 16, then applies the saved theme:
    ''' the first flag that is True wins, in the order silver, black, red, pink.
    ''' </summary>
    Private Sub Test_Red_Tag_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' counter restarts at 0 each time the form loads. Label1 is not written here, so it keeps
        ' its designer text until the first point is scored.
        counter = 0
        ' The stored best is joined into the caption with &, which turns the integer into text; a
        ' stored value of 12 shows as "Best Score:12/16". The theme colours applied below change
        ' colours only, never this text.
        Label2.Text = "Best Score:" & My.Settings.RedTag_Score & "/16"
        ' The flags are tried in a fixed order, and ElseIf stops at the first True one. If
        ' Default_Black and Pacific_Red are both True, only default_black runs. If none of the
        ' four flags is True, no theme method runs and every control keeps its designer colours.
        If My.Settings.Classic_Silver = True Then
            Classic_silver()
        ElseIf My.Settings.Default_Black = True Then
            default_black()
        ElseIf My.Settings.Pacific_Red = True Then
            Pacific_Red()
        ElseIf My.Settings.Pretty_Pink = True Then
            ' Pretty_Pink is reached only when the silver, black and red flags are all not True.
            Pretty_Pink()
        End If
    End Sub

    ''' <summary>
    ''' The pattern of every Check button: show the right or wrong picture, write Correct or Incorrect,
    ''' and score only while the question has had no wrong try. A right answer hides the button.
    ''' </summary>
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        ' RadioButton1 is the only choice counted as right for this question. Every other state
        ' goes to the Incorrect branch and costs the point, including clicking with no radio
        ' button checked at all.
        If RadioButton1.Checked = True Then
            TextBox3.Text = "Correct"
            ' PictureBox1 is the right-answer picture and PictureBox2 the wrong-answer one. Both
            ' are set on every click, so a picture from an earlier try never stays on screen
            ' beside the new one.
            PictureBox1.Visible = True
            PictureBox2.Visible = False
            ' Hiding the button after a right answer is what limits the question to one point. The
            ' scoring block below has no other guard against repeated clicks.
            Button1.Visible = False
        Else
            ' A wrong try leaves Button1 visible, so the question can be tried again. Because of
            ' the flag set below, a later right answer shows Correct and the right picture but
            ' scores nothing.
            TextBox3.Text = "Incorrect"
            PictureBox1.Visible = False
            PictureBox2.Visible = True
            Wrong_Answer1 = True
        End If
        ' This test runs after the If/Else, so it sees the flag as just updated. Right on the
        ' first try: counter goes from 0 to 1 and Label1 reads "Current Score:1/16". Wrong, then
        ' right: the flag is already True, so nothing is added and the score stays where it was.
        If Wrong_Answer1 = False Then
            counter = counter + 1
            ' score is set equal to counter before the label is built from it. If all sixteen
            ' questions are answered right first time, the handlers together bring both values to
            ' 16.
            score = counter
            Label1.Text = "Current Score:" & score & "/16"
        End If
    End Sub

    ''' <summary>
    ''' Question two: RadioButton6 is the right choice and Wrong_Answer2 is its flag. From this
    ''' handler on, question n writes its result to the text box numbered 2n and uses the picture
    ''' boxes numbered 2n-1 for right and 2n for wrong. Here that is TextBox4, PictureBox3 and
    ''' PictureBox4. Question one follows the same picture rule but writes its result to TextBox3.
    ''' </summary>
    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        If RadioButton6.Checked = True Then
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
    ''' Question three: RadioButton11 is right, the result goes to TextBox6, and PictureBox5 and
    ''' PictureBox6 are the pictures. If questions one and two were both right first time, counter
    ''' is 2 here, and a right first try makes it 3.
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
            Label1.Text = "Current Score:" & score & "/16"
        End If
    End Sub

    ''' <summary>
    ''' Question four: RadioButton16 is right. Any other radio button checked, or none, counts as a
    ''' wrong try, sets Wrong_Answer4 and shows PictureBox8 with "Incorrect" in TextBox8.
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
    ''' Question five: RadioButton18 is right, with TextBox10, PictureBox9 and PictureBox10. The
    ''' count is shared by all handlers, so the order in which the questions are answered does not
    ''' change the final total.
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
    ''' Question six: RadioButton23 is right, with TextBox12, PictureBox11 and PictureBox12. With
    ''' questions one to five all right first time, a right answer here moves the label to "Current
    ''' Score:6/16".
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
            Label1.Text = "Current Score:" & score & "/16"
        End If
    End Sub

    ''' <summary>
    ''' Question seven: RadioButton28 is right, with TextBox14, PictureBox13 and PictureBox14. A
    ''' wrong first try writes "Incorrect", shows PictureBox14 and sets Wrong_Answer7, and the label
    ''' keeps its previous score.
    ''' </summary>
    Private Sub Button7_Click(sender As Object, e As EventArgs) Handles Button7.Click
        If RadioButton28.Checked = True Then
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
    ''' Question eight: RadioButton30 is right, with TextBox16, PictureBox15 and PictureBox16.
    ''' Several wrong tries in a row each set Wrong_Answer8 to True again, which changes nothing
    ''' after the first.
    ''' </summary>
    Private Sub Button8_Click(sender As Object, e As EventArgs) Handles Button8.Click
        If RadioButton30.Checked = True Then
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
    ''' Question nine: RadioButton34 is right, with TextBox18, PictureBox17 and PictureBox18, and
    ''' Wrong_Answer9 blocks the point after any wrong try.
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
    ''' Question ten: RadioButton39 is right, with TextBox20, PictureBox19 and PictureBox20. The
    ''' label always shows the running total over all questions, not a result for this question
    ''' alone.
    ''' </summary>
    Private Sub Button10_Click(sender As Object, e As EventArgs) Handles Button10.Click
        If RadioButton39.Checked = True Then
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
    ''' Question eleven: RadioButton41 is right, with TextBox22, PictureBox21 and PictureBox22, and
    ''' Wrong_Answer11 is its flag.
    ''' </summary>
    Private Sub Button11_Click(sender As Object, e As EventArgs) Handles Button11.Click
        If RadioButton41.Checked = True Then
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
    ''' Question twelve: RadioButton48 is right, with TextBox24, PictureBox23 and PictureBox24, and
    ''' Wrong_Answer12 is its flag.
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
    ''' Question thirteen: RadioButton51 is right, with TextBox26, PictureBox25 and PictureBox26,
    ''' and Wrong_Answer13 is its flag.
    ''' </summary>
    Private Sub Button13_Click(sender As Object, e As EventArgs) Handles Button13.Click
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

    ''' <summary>
    ''' Question fourteen: RadioButton53 is right, with TextBox28, PictureBox27 and PictureBox28,
    ''' and Wrong_Answer14 is its flag.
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
    ''' Question fifteen: RadioButton58 is right, with TextBox30, PictureBox29 and PictureBox30, and
    ''' Wrong_Answer15 is its flag.
    ''' </summary>
    Private Sub Button15_Click(sender As Object, e As EventArgs) Handles Button15.Click
        If RadioButton58.Checked = True Then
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
    ''' Question sixteen: RadioButton64, the highest-numbered radio button, is right, with
    ''' TextBox32, PictureBox31 and PictureBox32. A right first try here can be the point that
    ''' brings the total to 16.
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
        ' Because the test is <=, an equal score just writes the same value again. If the stored
        ' best is 9 and the score is 7, 9 is kept; if the stored best is 7 and the score is 10, 10
        ' is stored. score is compared rather than counter, but both hold the same number once any
        ' point has been scored.
        If My.Settings.RedTag_Score <= score Then
            My.Settings.RedTag_Score = score
        End If
        ' The form closes only after the comparison, so a new best is assigned before the form
        ' goes away. Label2 is not refreshed here; the new value appears the next time Load runs.
        Me.Close()
    End Sub

    ''' <summary>
    ''' Closes without storing the score.
    ''' </summary>
    Private Sub Button18_Click(sender As Object, e As EventArgs) Handles Button18.Click
        ' RedTag_Score is left as it is, so the points held in score and counter are dropped with
        ' the form and the stored best does not change.
        Me.Close()
    End Sub
End Class
