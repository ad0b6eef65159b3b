' Switches the form and its controls between two fixed palettes: one paints backgrounds silver
' with black text, the other paints backgrounds black with white text. Both methods walk the same
' targets in the same order: form, tab pages, text boxes, radio buttons, group boxes, labels, then
' buttons. Each line assigns an absolute value rather than toggling, so whichever method ran last
' decides the colors of everything it touches. The control fields are the only shared state, and
' both methods depend on every referenced control already existing. Neither method changes a
' button's background color.
Partial Public Class Test_Black_Tag
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The controls are Friend fields declared WithEvents. Any handler in this class whose Handles
    ''' clause names one of them is wired to whatever control the field currently holds. Until a
    ''' control is assigned, its field is Nothing.
    ''' </summary>
    Friend WithEvents Button18 As System.Windows.Forms.Button
    Friend WithEvents Button17 As System.Windows.Forms.Button
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    ''' <summary>
    ''' TabPage1 and TabPage3 are recolored directly by both theme methods. Once a tab page's
    ''' BackColor is set explicitly, it no longer inherits the form's color.
    ''' </summary>
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    ''' <summary>
    ''' The declarations come in clusters of a group box followed by text boxes, radio buttons and a
    ''' button. Declaration order alone does not decide which container a control sits in.
    ''' </summary>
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
    Friend WithEvents GroupBox8 As System.Windows.Forms.GroupBox
    Friend WithEvents TextBox16 As System.Windows.Forms.TextBox
    Friend WithEvents Button8 As System.Windows.Forms.Button
    Friend WithEvents TextBox17 As System.Windows.Forms.TextBox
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
    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Friend WithEvents TextBox10 As System.Windows.Forms.TextBox

    ''' <summary>
    ''' Applies the silver palette: System.Drawing's Silver (RGB 192,192,192) for backgrounds and
    ''' Black for foregrounds. Every statement dereferences a control field. If it is called before
    ''' those fields are assigned, it throws NullReferenceException at the first Nothing field and
    ''' leaves the earlier assignments in place, giving a half-applied palette. Calling it twice has
    ''' no further effect, because each line writes a fixed value.
    ''' </summary>
    Private Sub Classic_Silver()

        ' The form is painted first. Controls whose BackColor is never set follow the form through
        ' WinForms ambient properties. Every control assigned below gets its own explicit color
        ' and stops following the form.
        Me.BackColor = Color.Silver

        ' Three tab pages are covered, numbered 1, 3 and 4. A tab page not listed here keeps its
        ' previous background when the palette changes.
        TabPage1.BackColor = Color.Silver
        TabPage3.BackColor = Color.Silver
        TabPage4.BackColor = Color.Silver

        ' Text boxes 1 through 25 get black text here and, further down, a silver background.
        ' Foreground and background are set in separate blocks, so a control added to one block
        ' must also be added to the matching block, or it ends up with only half the palette.
        TextBox1.ForeColor = Color.Black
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

        ' Radio buttons 1 to 42 and 45 to 48 get black text, 48 assignments covering 46 distinct
        ' buttons.
        RadioButton1.ForeColor = Color.Black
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
        ' RadioButton25 and RadioButton26 are written a second time with the same color, so the
        ' outcome equals a single write.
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
        ' The numbering jumps from 42 to 45. RadioButton43 and RadioButton44 are not assigned by
        ' either theme method, so they keep whatever colors they had before the call.
        RadioButton45.ForeColor = Color.Black
        RadioButton46.ForeColor = Color.Black
        RadioButton47.ForeColor = Color.Black
        RadioButton48.ForeColor = Color.Black

        ' A group box's ForeColor sets its caption color. It is also an ambient property, so a
        ' child without its own ForeColor picks it up. The text boxes, radio buttons and labels
        ' listed in this method get theirs explicitly anyway.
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

        ' Labels get both colors set here, so they match the silver palette regardless of what
        ' their container holds.
        Label1.ForeColor = Color.Black
        Label2.ForeColor = Color.Black

        Label1.BackColor = Color.Silver
        Label2.BackColor = Color.Silver

        ' Text box backgrounds also become silver, so the text areas blend with the form instead
        ' of keeping their earlier background. Against the black ForeColor above, that leaves 192
        ' levels of difference in each color channel.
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

        ' Radio button backgrounds mirror the ForeColor block above: the same 46 distinct buttons,
        ' with 25 and 26 repeated and 43 and 44 left out.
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
        RadioButton45.BackColor = Color.Silver
        RadioButton46.BackColor = Color.Silver
        RadioButton47.BackColor = Color.Silver
        RadioButton48.BackColor = Color.Silver

        ' Group boxes 1 through 12 take silver. Because their BackColor is explicit, a child
        ' without its own BackColor shows silver from the group box rather than from the form.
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

        ' Only ForeColor is set for buttons, 14 in all (1 to 12, 17 and 18). Their backgrounds are
        ' left alone, so each button keeps its prior back color under either palette.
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
        Button17.ForeColor = Color.Black
        Button18.ForeColor = Color.Black
    End Sub

    ''' <summary>
    ''' Applies the dark palette: black backgrounds with white foregrounds, for the same targets as
    ''' Classic_Silver and in the same order. The two methods must be kept in step whenever a
    ''' control is added or removed. Like Classic_Silver, it needs every referenced field assigned;
    ''' a Nothing field stops it part way, with the earlier colors already changed.
    ''' </summary>
    Private Sub Default_Black()
        ' The form background goes to black first. The explicit colors on the controls listed
        ' below override what those controls would otherwise inherit from it.
        Me.BackColor = Color.Black

        ' These are the same three tab pages, 1, 3 and 4, as in Classic_Silver, so switching
        ' palettes recolors exactly the same pages.
        TabPage1.BackColor = Color.Black
        TabPage3.BackColor = Color.Black
        TabPage4.BackColor = Color.Black

        ' White on black inverts the silver palette's text and background roles. Text boxes 1 to
        ' 25 get white text here and a black background further down.
        TextBox1.ForeColor = Color.White
        TextBox2.ForeColor = Color.White
        TextBox3.ForeColor = Color.White
        TextBox4.ForeColor = Color.White
        TextBox5.ForeColor = Color.White
        TextBox6.ForeColor = Color.White
        TextBox7.ForeColor = Color.White
        TextBox8.ForeColor = Color.White
        TextBox9.ForeColor = Color.White
        TextBox10.ForeColor = Color.White
        TextBox11.ForeColor = Color.White
        TextBox12.ForeColor = Color.White
        TextBox13.ForeColor = Color.White
        TextBox14.ForeColor = Color.White
        TextBox15.ForeColor = Color.White
        TextBox16.ForeColor = Color.White
        TextBox17.ForeColor = Color.White
        TextBox18.ForeColor = Color.White
        TextBox19.ForeColor = Color.White
        TextBox20.ForeColor = Color.White
        TextBox21.ForeColor = Color.White
        TextBox22.ForeColor = Color.White
        TextBox23.ForeColor = Color.White
        TextBox24.ForeColor = Color.White
        TextBox25.ForeColor = Color.White

        ' This is the same radio button list as in Classic_Silver: 48 assignments covering 46
        ' distinct buttons, now in white.
        RadioButton1.ForeColor = Color.White
        RadioButton2.ForeColor = Color.White
        RadioButton3.ForeColor = Color.White
        RadioButton4.ForeColor = Color.White
        RadioButton5.ForeColor = Color.White
        RadioButton6.ForeColor = Color.White
        RadioButton7.ForeColor = Color.White
        RadioButton8.ForeColor = Color.White
        RadioButton9.ForeColor = Color.White
        RadioButton10.ForeColor = Color.White
        RadioButton11.ForeColor = Color.White
        RadioButton12.ForeColor = Color.White
        RadioButton13.ForeColor = Color.White
        RadioButton14.ForeColor = Color.White
        RadioButton15.ForeColor = Color.White
        RadioButton16.ForeColor = Color.White
        RadioButton17.ForeColor = Color.White
        RadioButton18.ForeColor = Color.White
        RadioButton19.ForeColor = Color.White
        RadioButton20.ForeColor = Color.White
        RadioButton21.ForeColor = Color.White
        RadioButton22.ForeColor = Color.White
        RadioButton23.ForeColor = Color.White
        RadioButton24.ForeColor = Color.White
        RadioButton25.ForeColor = Color.White
        RadioButton26.ForeColor = Color.White
        RadioButton25.ForeColor = Color.White
        RadioButton26.ForeColor = Color.White
        RadioButton27.ForeColor = Color.White
        RadioButton28.ForeColor = Color.White
        RadioButton29.ForeColor = Color.White
        RadioButton30.ForeColor = Color.White
        RadioButton31.ForeColor = Color.White
        RadioButton32.ForeColor = Color.White
        RadioButton33.ForeColor = Color.White
        RadioButton34.ForeColor = Color.White
        RadioButton35.ForeColor = Color.White
        RadioButton36.ForeColor = Color.White
        RadioButton37.ForeColor = Color.White
        RadioButton38.ForeColor = Color.White
        RadioButton39.ForeColor = Color.White
        RadioButton40.ForeColor = Color.White
        RadioButton41.ForeColor = Color.White
        RadioButton42.ForeColor = Color.White
        RadioButton45.ForeColor = Color.White
        RadioButton46.ForeColor = Color.White
        RadioButton47.ForeColor = Color.White
        RadioButton48.ForeColor = Color.White

        ' Group box captions turn white so they stay visible against the black group box
        ' background set further down.
        GroupBox1.ForeColor = Color.White
        GroupBox2.ForeColor = Color.White
        GroupBox3.ForeColor = Color.White
        GroupBox4.ForeColor = Color.White
        GroupBox5.ForeColor = Color.White
        GroupBox6.ForeColor = Color.White
        GroupBox7.ForeColor = Color.White
        GroupBox8.ForeColor = Color.White
        GroupBox9.ForeColor = Color.White
        GroupBox10.ForeColor = Color.White
        GroupBox11.ForeColor = Color.White
        GroupBox12.ForeColor = Color.White

        ' Labels get white text and, next, a black background, just as the silver palette sets
        ' both label colors.
        Label1.ForeColor = Color.White
        Label2.ForeColor = Color.White

        Label1.BackColor = Color.Black
        Label2.BackColor = Color.Black

        ' Text box backgrounds become black. With the white ForeColor above, text has full
        ' contrast: 0 against 255 in each channel.
        TextBox1.BackColor = Color.Black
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

        ' Radio button backgrounds go black, so the white text set above stays readable against
        ' them.
        RadioButton1.BackColor = Color.Black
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

        ' Visual Basic accepts the parentheses after Black on a parameterless property, and the
        ' expression returns the same Color.Black value as the other lines.
        GroupBox1.BackColor = Color.Black()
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

        ' Buttons keep black text in this palette too. Their BackColor is not assigned, so the
        ' text is drawn over each button's own back color, not the black form.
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
        Button17.ForeColor = Color.Black
        Button18.ForeColor = Color.Black
    End Sub
End Class
