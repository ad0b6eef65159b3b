Imports System.IO.Directory
Imports System.IO.Path
Imports System.IO.File


Partial Public Class Test_Red_Tag
    Inherits System.Windows.Forms.Form

#Region "Colors"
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

        'Radio Buttons
        Me.RadioButton1.ForeColor = Color.White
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

        'Radio Buttons
        Me.RadioButton1.BackColor = Color.Black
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

        'Radio Buttons
        Me.RadioButton1.ForeColor = Color.Red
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

        'Radio Buttons
        Me.RadioButton1.BackColor = Color.Black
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

End Class
