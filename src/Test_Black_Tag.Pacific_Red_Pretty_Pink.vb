Partial Public Class Test_Black_Tag
    Inherits System.Windows.Forms.Form

#Region "Change Colors"
    ''' <summary>
    ''' Pacific_Red sets each listed control's colours directly. It resets nothing it does not name.
    ''' Any control added to the form needs a line here and the matching line in Pretty_Pink, or it
    ''' keeps the previous scheme's colours after a switch.
    ''' </summary>
    Private Sub Pacific_Red()

        ' In Windows Forms a control with no BackColor of its own shows its parent's. Every
        ' control below is still set one by one, so the result does not depend on what the
        ' designer stored for each of them.
        Me.BackColor = Color.Black

        ''''''''''''''''''''''''''''''''' [TAB PAGES] '''''''''''''''''''''''''''''''''
        TabPage1.BackColor = Color.Black
        ' Only the page bodies are coloured here. Nothing in this method touches the tab headers,
        ' so the strip of tab captions keeps its own look in both schemes. A page whose BackColor
        ' is set explicitly no longer takes its colour from the form.
        TabPage3.BackColor = Color.Black
        TabPage4.BackColor = Color.Black

        ''''''''''''''''''''''''''''''''' [TEXT BOXES] '''''''''''''''''''''''''''''''''
        TextBox1.ForeColor = Color.Red
        ' ForeColor is set here and BackColor further down, so halfway through, a box briefly has
        ' red text on its old background. The whole method runs in one call on the UI thread, and
        ' repainting waits until it returns, so the user only ever sees the finished red-on-black
        ' state.
        TextBox2.ForeColor = Color.Red
        TextBox3.ForeColor = Color.Red
        TextBox4.ForeColor = Color.Red
        TextBox5.ForeColor = Color.Red
        TextBox6.ForeColor = Color.Red
        TextBox7.ForeColor = Color.Red
        TextBox8.ForeColor = Color.Red
        TextBox9.ForeColor = Color.Red
        TextBox10.ForeColor = Color.Red
        TextBox11.ForeColor = Color.Red
        TextBox12.ForeColor = Color.Red
        TextBox13.ForeColor = Color.Red
        TextBox14.ForeColor = Color.Red
        TextBox15.ForeColor = Color.Red
        TextBox16.ForeColor = Color.Red
        TextBox17.ForeColor = Color.Red
        TextBox18.ForeColor = Color.Red
        TextBox19.ForeColor = Color.Red
        TextBox20.ForeColor = Color.Red
        TextBox21.ForeColor = Color.Red
        TextBox22.ForeColor = Color.Red
        TextBox23.ForeColor = Color.Red
        TextBox24.ForeColor = Color.Red
        TextBox25.ForeColor = Color.Red

        ''''''''''''''''''''''''''''''''' [RADIO BUTTONS] '''''''''''''''''''''''''''''''''
        RadioButton1.ForeColor = Color.Red
        ' ForeColor colours only the caption text beside each radio button. Neither method reads
        ' or writes Checked, so switching schemes never changes which option in a group is
        ' selected. Any CheckedChanged handlers are not triggered by a colour switch.
        RadioButton2.ForeColor = Color.Red
        RadioButton3.ForeColor = Color.Red
        RadioButton4.ForeColor = Color.Red
        RadioButton5.ForeColor = Color.Red
        RadioButton6.ForeColor = Color.Red
        RadioButton7.ForeColor = Color.Red
        RadioButton8.ForeColor = Color.Red
        RadioButton9.ForeColor = Color.Red
        RadioButton10.ForeColor = Color.Red
        RadioButton11.ForeColor = Color.Red
        RadioButton12.ForeColor = Color.Red
        RadioButton13.ForeColor = Color.Red
        RadioButton14.ForeColor = Color.Red
        RadioButton15.ForeColor = Color.Red
        RadioButton16.ForeColor = Color.Red
        RadioButton17.ForeColor = Color.Red
        RadioButton18.ForeColor = Color.Red
        RadioButton19.ForeColor = Color.Red
        RadioButton20.ForeColor = Color.Red
        RadioButton21.ForeColor = Color.Red
        RadioButton22.ForeColor = Color.Red
        RadioButton23.ForeColor = Color.Red
        RadioButton24.ForeColor = Color.Red
        RadioButton25.ForeColor = Color.Red
        RadioButton26.ForeColor = Color.Red
        RadioButton25.ForeColor = Color.Red
        RadioButton26.ForeColor = Color.Red
        RadioButton27.ForeColor = Color.Red
        RadioButton28.ForeColor = Color.Red
        RadioButton29.ForeColor = Color.Red
        RadioButton30.ForeColor = Color.Red
        RadioButton31.ForeColor = Color.Red
        RadioButton32.ForeColor = Color.Red
        RadioButton33.ForeColor = Color.Red
        RadioButton34.ForeColor = Color.Red
        RadioButton35.ForeColor = Color.Red
        RadioButton36.ForeColor = Color.Red
        RadioButton37.ForeColor = Color.Red
        RadioButton38.ForeColor = Color.Red
        RadioButton39.ForeColor = Color.Red
        RadioButton40.ForeColor = Color.Red
        RadioButton41.ForeColor = Color.Red
        RadioButton42.ForeColor = Color.Red
        RadioButton45.ForeColor = Color.Red
        RadioButton46.ForeColor = Color.Red
        RadioButton47.ForeColor = Color.Red
        RadioButton48.ForeColor = Color.Red

        ''''''''''''''''''''''''''''''''' [GROUP BOXES] '''''''''''''''''''''''''''''''''

        GroupBox1.ForeColor = Color.Red
        ' A GroupBox's ForeColor colours its caption. It is also an ambient value that children
        ' with no ForeColor of their own would show. Every radio button inside is given its own
        ' ForeColor above, so their text colour does not depend on which group box holds them.
        GroupBox2.ForeColor = Color.Red
        GroupBox3.ForeColor = Color.Red
        GroupBox4.ForeColor = Color.Red
        GroupBox5.ForeColor = Color.Red
        GroupBox6.ForeColor = Color.Red
        GroupBox7.ForeColor = Color.Red
        GroupBox8.ForeColor = Color.Red
        GroupBox9.ForeColor = Color.Red
        GroupBox10.ForeColor = Color.Red
        GroupBox11.ForeColor = Color.Red
        GroupBox12.ForeColor = Color.Red

        ''''''''''''''''''''''''''''''''''' [LABELS] '''''''''''''''''''''''''''''''''''''
        Label1.ForeColor = Color.Red
        ' Labels are set explicitly, like the other controls, so a label with no stored ForeColor
        ' cannot fall back to a different inherited colour. For example, if it sat on a page whose
        ' ForeColor was never set, it would otherwise show the system default instead of red.
        Label2.ForeColor = Color.Red

        '''''''''''''''''''''''''''''''' [BACKROUND COLORS] ''''''''''''''''''''''''''''''
        ''''''''''''''''''''''''''''''////* [LABELS] */\\\\'''''''''''''''''''''
        Label1.BackColor = Color.Black
        ' A label paints its full bounds in BackColor. Matching the page colour keeps a label from
        ' showing as a visible rectangle, which can happen when the label is sized larger than its
        ' text.
        Label2.BackColor = Color.Black

        ''''''''''''''''''''''''''''''////* [TEXT BOXES] */\\\\'''''''''''''''''''''
        TextBox1.BackColor = Color.Black
        ' For a text box marked ReadOnly, Windows Forms normally paints the system control colour
        ' instead of the window colour, but only until BackColor is set explicitly. Setting it
        ' here means read-only and editable boxes both show black, whichever mode they are in.
        TextBox2.BackColor = Color.Black
        TextBox3.BackColor = Color.Black
        TextBox4.BackColor = Color.Black
        TextBox5.BackColor = Color.Black
        TextBox6.BackColor = Color.Black
        TextBox7.BackColor = Color.Black
        TextBox8.BackColor = Color.Black
        TextBox9.BackColor = Color.Black
        TextBox10.BackColor = Color.Black
        TextBox11.BackColor = Color.Black
        TextBox12.BackColor = Color.Black
        TextBox13.BackColor = Color.Black
        TextBox14.BackColor = Color.Black
        TextBox15.BackColor = Color.Black
        TextBox16.BackColor = Color.Black
        TextBox17.BackColor = Color.Black
        TextBox18.BackColor = Color.Black
        TextBox19.BackColor = Color.Black
        TextBox20.BackColor = Color.Black
        TextBox21.BackColor = Color.Black
        TextBox22.BackColor = Color.Black
        TextBox23.BackColor = Color.Black
        TextBox24.BackColor = Color.Black
        TextBox25.BackColor = Color.Black

        ''''''''''''''''''''''''''''''////* [RADIO BUTTONS] */\\\\'''''''''''''''''''''
        RadioButton1.BackColor = Color.Black
        ' A radio button fills its whole rectangle, not just the circle and caption, with
        ' BackColor. Giving each one the same black as its group box makes that rectangle blend
        ' in. Otherwise a radio button with a stored BackColor shows as a differently coloured
        ' block inside the group.
        RadioButton2.BackColor = Color.Black
        RadioButton3.BackColor = Color.Black
        RadioButton4.BackColor = Color.Black
        RadioButton5.BackColor = Color.Black
        RadioButton6.BackColor = Color.Black
        RadioButton7.BackColor = Color.Black
        RadioButton8.BackColor = Color.Black
        RadioButton9.BackColor = Color.Black
        RadioButton10.BackColor = Color.Black
        RadioButton11.BackColor = Color.Black
        RadioButton12.BackColor = Color.Black
        RadioButton13.BackColor = Color.Black
        RadioButton14.BackColor = Color.Black
        RadioButton15.BackColor = Color.Black
        RadioButton16.BackColor = Color.Black
        RadioButton17.BackColor = Color.Black
        RadioButton18.BackColor = Color.Black
        RadioButton19.BackColor = Color.Black
        RadioButton20.BackColor = Color.Black
        RadioButton21.BackColor = Color.Black
        RadioButton22.BackColor = Color.Black
        RadioButton23.BackColor = Color.Black
        RadioButton24.BackColor = Color.Black
        RadioButton25.BackColor = Color.Black
        RadioButton26.BackColor = Color.Black
        RadioButton25.BackColor = Color.Black
        RadioButton26.BackColor = Color.Black
        RadioButton27.BackColor = Color.Black
        RadioButton28.BackColor = Color.Black
        RadioButton29.BackColor = Color.Black
        RadioButton30.BackColor = Color.Black
        RadioButton31.BackColor = Color.Black
        RadioButton32.BackColor = Color.Black
        RadioButton33.BackColor = Color.Black
        RadioButton34.BackColor = Color.Black
        RadioButton35.BackColor = Color.Black
        RadioButton36.BackColor = Color.Black
        RadioButton37.BackColor = Color.Black
        RadioButton38.BackColor = Color.Black
        RadioButton39.BackColor = Color.Black
        RadioButton40.BackColor = Color.Black
        RadioButton41.BackColor = Color.Black
        RadioButton42.BackColor = Color.Black
        RadioButton45.BackColor = Color.Black
        RadioButton46.BackColor = Color.Black
        RadioButton47.BackColor = Color.Black
        RadioButton48.BackColor = Color.Black

        ''''''''''''''''''''''''''////* [GROUP BOXES] */\\\\''''''''''''''''''
        GroupBox1.BackColor = Color.Black
        ' Group boxes are set after the radio buttons they contain. Because every child already
        ' has its own BackColor, this order does not matter for the final result. Children with no
        ' stored BackColor would show whatever the group box is given here.
        GroupBox2.BackColor = Color.Black
        GroupBox3.BackColor = Color.Black
        GroupBox4.BackColor = Color.Black
        GroupBox5.BackColor = Color.Black
        GroupBox6.BackColor = Color.Black
        GroupBox7.BackColor = Color.Black
        GroupBox8.BackColor = Color.Black
        GroupBox9.BackColor = Color.Black
        GroupBox10.BackColor = Color.Black
        GroupBox11.BackColor = Color.Black
        GroupBox12.BackColor = Color.Black

        ''''''''''''''''''''''''''''''''''''' [BUTTONS] '''''''''''''''''''''''''''''''''
        Button1.ForeColor = Color.Black
        ' Buttons get black text in both schemes, and neither method sets a button's BackColor.
        ' Each button therefore keeps the face colour the designer gave it, and the same black
        ' caption sits on that face after any switch. On this form only the buttons look the same
        ' in both schemes.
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
        Button17.ForeColor = Color.Black
        Button18.ForeColor = Color.Black

    End Sub

    ''' <summary>
    ''' Pretty_Pink writes the same controls and properties as Pacific_Red, with pink backgrounds
    ''' and black text. Because each method overwrites every value the other one sets, they can be
    ''' called in either order to switch schemes.
    ''' </summary>
    Private Sub Pretty_Pink()

        ' The form, tab pages, labels, text boxes, radio buttons and group boxes all get the same
        ' pink, so no panel shows a leftover black background from the other scheme.
        Me.BackColor = Color.Pink

        ''''''''''''''''''''''''''''''''' [TAB PAGES] '''''''''''''''''''''''''''''''''
        TabPage1.BackColor = Color.Pink
        ' Pink pages replace the black that Pacific_Red gave these same three pages. A page left
        ' out here would stay black after switching back. For example, calling Pacific_Red and
        ' then Pretty_Pink turns TabPage1 from black to pink.
        TabPage3.BackColor = Color.Pink
        TabPage4.BackColor = Color.Pink

        ''''''''''''''''''''''''''''''''' [TEXT BOXES] '''''''''''''''''''''''''''''''''

        TextBox1.ForeColor = Color.Black
        ' Color.Pink is the named colour with red 255, green 192 and blue 203. Black text, 0, 0,
        ' 0, on it gives the dark-on-light opposite of Pacific_Red's red-on-black. After
        ' Pacific_Red then Pretty_Pink, TextBox1 goes from red on black to black on pink.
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

        ''''''''''''''''''''''''''''''''' [RADIO BUTTONS] '''''''''''''''''''''''''''''''''
        RadioButton1.ForeColor = Color.Black
        ' These lines overwrite the red caption text Pacific_Red set on each radio button with
        ' black. As in Pacific_Red, only the colour changes; Checked state, Enabled and text
        ' content are left as they are, so switching schemes has no effect on the user's choices.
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
        RadioButton45.ForeColor = Color.Black
        RadioButton46.ForeColor = Color.Black
        RadioButton47.ForeColor = Color.Black
        RadioButton48.ForeColor = Color.Black

        ''''''''''''''''''''''''''''''''' [GROUP BOXES] '''''''''''''''''''''''''''''''''

        GroupBox1.ForeColor = Color.Black
        ' Group box captions turn black here. Because ForeColor is ambient, any child of a group
        ' box that has no ForeColor of its own would also show black. Each listed radio button has
        ' its own value set above, so the result is the same either way.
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

        ''''''''''''''''''''''''''''''''''' [LABELS] '''''''''''''''''''''''''''''''''''''
        Label1.ForeColor = Color.Black
        ' These two labels switch from red to black text. Label text colour does not depend on the
        ' parent here, because each label carries its own explicit ForeColor after either method
        ' has run once.
        Label2.ForeColor = Color.Black

        '''''''''''''''''''''''''''''''' [BACKROUND COLORS] ''''''''''''''''''''''''''''''
        ''''''''''''''''''''''''''''''////* [LABELS] */\\\\'''''''''''''''''''''
        Label1.BackColor = Color.Pink
        ' Label backgrounds match the pink pages so that no label keeps the black block
        ' Pacific_Red painted behind its text. A label covered here but not in Pacific_Red, or the
        ' other way round, would keep mismatched colours after a switch.
        Label2.BackColor = Color.Pink

        ''''''''''''''''''''''''''''''////* [TEXT BOXES] */\\\\'''''''''''''''''''''
        TextBox1.BackColor = Color.Pink
        ' Setting BackColor explicitly again overrides the read-only default grey, so read-only
        ' text boxes show pink like the editable ones. Foreground and background are both
        ' overwritten here. Calling Pretty_Pink twice leaves the same state as calling it once,
        ' since nothing depends on the previous colour.
        TextBox2.BackColor = Color.Pink
        TextBox3.BackColor = Color.Pink
        TextBox4.BackColor = Color.Pink
        TextBox5.BackColor = Color.Pink
        TextBox6.BackColor = Color.Pink
        TextBox7.BackColor = Color.Pink
        TextBox8.BackColor = Color.Pink
        TextBox9.BackColor = Color.Pink
        TextBox10.BackColor = Color.Pink
        TextBox11.BackColor = Color.Pink
        TextBox12.BackColor = Color.Pink
        TextBox13.BackColor = Color.Pink
        TextBox14.BackColor = Color.Pink
        TextBox15.BackColor = Color.Pink
        TextBox16.BackColor = Color.Pink
        TextBox17.BackColor = Color.Pink
        TextBox18.BackColor = Color.Pink
        TextBox19.BackColor = Color.Pink
        TextBox20.BackColor = Color.Pink
        TextBox21.BackColor = Color.Pink
        TextBox22.BackColor = Color.Pink
        TextBox23.BackColor = Color.Pink
        TextBox24.BackColor = Color.Pink
        TextBox25.BackColor = Color.Pink

        ''''''''''''''''''''''''''''''////* [RADIO BUTTONS] */\\\\'''''''''''''''''''''
        RadioButton1.BackColor = Color.Pink
        ' Each radio button's full rectangle becomes pink to match its group box. The pink is the
        ' same Color.Pink value used for the pages and group boxes, so there is no visible edge
        ' between a radio button and the area around it.
        RadioButton2.BackColor = Color.Pink
        RadioButton3.BackColor = Color.Pink
        RadioButton4.BackColor = Color.Pink
        RadioButton5.BackColor = Color.Pink
        RadioButton6.BackColor = Color.Pink
        RadioButton7.BackColor = Color.Pink
        RadioButton8.BackColor = Color.Pink
        RadioButton9.BackColor = Color.Pink
        RadioButton10.BackColor = Color.Pink
        RadioButton11.BackColor = Color.Pink
        RadioButton12.BackColor = Color.Pink
        RadioButton13.BackColor = Color.Pink
        RadioButton14.BackColor = Color.Pink
        RadioButton15.BackColor = Color.Pink
        RadioButton16.BackColor = Color.Pink
        RadioButton17.BackColor = Color.Pink
        RadioButton18.BackColor = Color.Pink
        RadioButton19.BackColor = Color.Pink
        RadioButton20.BackColor = Color.Pink
        RadioButton21.BackColor = Color.Pink
        RadioButton22.BackColor = Color.Pink
        RadioButton23.BackColor = Color.Pink
        RadioButton24.BackColor = Color.Pink
        RadioButton25.BackColor = Color.Pink
        RadioButton26.BackColor = Color.Pink
        RadioButton25.BackColor = Color.Pink
        RadioButton26.BackColor = Color.Pink
        RadioButton27.BackColor = Color.Pink
        RadioButton28.BackColor = Color.Pink
        RadioButton29.BackColor = Color.Pink
        RadioButton30.BackColor = Color.Pink
        RadioButton31.BackColor = Color.Pink
        RadioButton32.BackColor = Color.Pink
        RadioButton33.BackColor = Color.Pink
        RadioButton34.BackColor = Color.Pink
        RadioButton35.BackColor = Color.Pink
        RadioButton36.BackColor = Color.Pink
        RadioButton37.BackColor = Color.Pink
        RadioButton38.BackColor = Color.Pink
        RadioButton39.BackColor = Color.Pink
        RadioButton40.BackColor = Color.Pink
        RadioButton41.BackColor = Color.Pink
        RadioButton42.BackColor = Color.Pink
        RadioButton45.BackColor = Color.Pink
        RadioButton46.BackColor = Color.Pink
        RadioButton47.BackColor = Color.Pink
        RadioButton48.BackColor = Color.Pink

        ''''''''''''''''''''''''''////* [GROUP BOXES] */\\\\''''''''''''''''''
        GroupBox1.BackColor = Color.Pink
        ' Group boxes are coloured last among the backgrounds, but because each child already has
        ' an explicit pink BackColor, the order within this method does not change what the user
        ' sees. Each assignment only marks its control for repaint, and all of them paint after
        ' the method returns.
        GroupBox2.BackColor = Color.Pink
        GroupBox3.BackColor = Color.Pink
        GroupBox4.BackColor = Color.Pink
        GroupBox5.BackColor = Color.Pink
        GroupBox6.BackColor = Color.Pink
        GroupBox7.BackColor = Color.Pink
        GroupBox8.BackColor = Color.Pink
        GroupBox9.BackColor = Color.Pink
        GroupBox10.BackColor = Color.Pink
        GroupBox11.BackColor = Color.Pink
        GroupBox12.BackColor = Color.Pink

        ''''''''''''''''''''''''''''''////* [BUTTONS] */\\\\''''''''''''''''''''''''
        Button1.ForeColor = Color.Black
        ' This block sets the same black button text that Pacific_Red sets. Its only effect is to
        ' restore black if some other code changed a button's ForeColor between switches. With no
        ' such change, running it leaves every button looking exactly as before.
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
        Button17.ForeColor = Color.Black
        Button18.ForeColor = Color.Black

    End Sub
#End Region

End Class
