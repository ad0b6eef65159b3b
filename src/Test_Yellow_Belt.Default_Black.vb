' Gives the form a dark color scheme by setting control colors directly. Backgrounds become black
' and text becomes white on the form's tab pages, text boxes, radio buttons, group boxes and
' labels. Buttons get black text instead. The single method keeps no state of its own: its only
' effect is the changed color properties on the controls. Every control field it touches must
' already hold a control when it runs; a field that is still Nothing makes the property access
' throw a NullReferenceException at that line, and the assignments after it are skipped.
Partial Public Class Test_Yellow_Belt
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Assigns fixed colors from System.Drawing.Color to named controls, one property at a time. It
    ''' does not loop over the Controls collection, so a control added to the form later is not
    ''' recolored unless a line is added for it here. The assignments do not depend on each other,
    ''' so their order does not change the final look. Calling the method again sets the same values
    ''' and has no further effect. Each control that appears twice ends up with the same color both
    ''' times, because both assignments use the same value.
    ''' </summary>
    Private Sub default_black()
        ' The form's BackColor is ambient, so child controls that have not set their own BackColor
        ' take it. The explicit settings below also cover controls that carry their own value,
        ' whether it came from the designer or an earlier change.
        Me.BackColor = Color.Black
        ' Only TabPage1, TabPage5, TabPage3 and TabPage4 are set here. Any other tab page keeps
        ' the background it had before this call.
        Me.TabPage1.BackColor = Color.Black
        Me.TabPage5.BackColor = Color.Black
        Me.TabPage3.BackColor = Color.Black
        Me.TabPage4.BackColor = Color.Black
        ' White text is needed for contrast once the text box backgrounds are turned black further
        ' down. The text color is set first and the background later, which is safe because the
        ' form is repainted only after the method returns.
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
        ' Radio button text is white so the captions stay readable against the black background
        ' each radio button gets later in this method.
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
        ' Each group box's ForeColor affects its caption, and it is ambient for child controls
        ' that do not set their own ForeColor. The radio buttons are set explicitly above, so they
        ' do not rely on this.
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
        ' The two labels get white text here and a black background just below, matching the rest
        ' of the scheme.
        Me.Label1.ForeColor = Color.White
        Me.Label2.ForeColor = Color.White
        ' The black label backgrounds are set explicitly, so the labels no longer depend on the
        ' background of whichever container holds them.
        Me.Label1.BackColor = Color.Black
        Me.Label2.BackColor = Color.Black
        ' Text boxes get explicit black backgrounds, so they cannot keep the background they had
        ' before this call. This pairs with the white text set at the start of the method.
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
        ' Radio button backgrounds are set explicitly to black, matching their containers, so no
        ' block of another color shows behind their captions.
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
        ' Group box backgrounds are set to black so each box blends into the black tab page or
        ' form around it.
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
        ' Buttons get black text, not white. This method never changes a button's BackColor, so
        ' the buttons keep their own background and the dark text is drawn against it.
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
        ' Button18 is the last control this method changes. Any control not named in the method
        ' keeps whatever colors it already had, apart from what it takes from its parent through
        ' ambient properties.
        Me.Button18.ForeColor = Color.Black

    End Sub
End Class
