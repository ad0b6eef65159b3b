' Applies a dark color scheme to this form: black backgrounds with white text for the form, four
' tab pages, the text boxes, radio buttons, group boxes and two labels, and black text for the
' buttons. The single private routine only assigns properties, so it reads no state, returns
' nothing and gives the same result however often it runs. Colors in place before the call are
' overwritten, not saved, so going back to another scheme means assigning every color again.
' Because it names many controls directly, it has to run after those controls exist on the form.
Partial Public Class Test_Green_Tag
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Works by plain property assignment, one control at a time, with no loop over the Controls
    ''' collection, so only the controls named below change. A new control added to the form stays
    ''' in its old colors until a line is added here. Every member referenced must already hold a
    ''' control: one that is still Nothing raises NullReferenceException at its line, and every
    ''' control after that line keeps its previous colors.
    ''' </summary>
    Private Sub default_black()
        ' BackColor is an ambient property in Windows Forms, so child controls that never set
        ' their own BackColor follow the form and turn black from this line alone. The explicit
        ' assignments below cover controls that do carry their own value or that do not follow the
        ' parent this way.
        Me.BackColor = Color.Black
        ' Each tab page is set individually because a page's own BackColor decides what its child
        ' controls inherit. A control on one of these pages with no BackColor of its own takes
        ' black from the page.
        TabPage1.BackColor = Color.Black
        TabPage5.BackColor = Color.Black
        TabPage3.BackColor = Color.Black
        TabPage4.BackColor = Color.Black

        ' Text boxes get white text here and a black background further down. The two groups of
        ' lines belong together: changing only one of them would leave white text on the default
        ' light text box background, or black text on black, and either would be unreadable.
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
        TextBox26.ForeColor = Color.White
        TextBox27.ForeColor = Color.White
        TextBox28.ForeColor = Color.White
        TextBox29.ForeColor = Color.White
        TextBox30.ForeColor = Color.White
        TextBox31.ForeColor = Color.White
        TextBox32.ForeColor = Color.White
        TextBox33.ForeColor = Color.White

        ' The form's ForeColor is never changed in this routine, so controls that rely on
        ' inheriting ForeColor would keep default dark text on the new black background. That is
        ' why each radio button's text color is set explicitly.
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
        RadioButton43.ForeColor = Color.White
        RadioButton44.ForeColor = Color.White
        RadioButton45.ForeColor = Color.White
        RadioButton46.ForeColor = Color.White
        RadioButton47.ForeColor = Color.White
        RadioButton48.ForeColor = Color.White
        RadioButton49.ForeColor = Color.White
        RadioButton50.ForeColor = Color.White
        RadioButton51.ForeColor = Color.White
        RadioButton52.ForeColor = Color.White
        RadioButton53.ForeColor = Color.White
        RadioButton54.ForeColor = Color.White
        RadioButton55.ForeColor = Color.White
        RadioButton56.ForeColor = Color.White
        RadioButton57.ForeColor = Color.White
        RadioButton58.ForeColor = Color.White
        RadioButton59.ForeColor = Color.White
        RadioButton60.ForeColor = Color.White
        RadioButton61.ForeColor = Color.White
        RadioButton62.ForeColor = Color.White
        RadioButton63.ForeColor = Color.White
        RadioButton64.ForeColor = Color.White

        ' A group box's ForeColor colors its caption text. It also flows to any child control
        ' without its own ForeColor, although the radio buttons have already been given white
        ' explicitly above.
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
        GroupBox13.ForeColor = Color.White
        GroupBox14.ForeColor = Color.White
        GroupBox15.ForeColor = Color.White
        GroupBox16.ForeColor = Color.White

        ' Only these two labels are recolored. Labels set both colors so their text stays white on
        ' black even if their own BackColor was set elsewhere to a light value.
        Label1.ForeColor = Color.White
        Label2.ForeColor = Color.White

        ' Makes the label backgrounds match the black form, so no patch of their earlier
        ' background remains visible behind the white text.
        Label1.BackColor = Color.Black
        Label2.BackColor = Color.Black

        ' Text boxes by default show the system window color rather than their parent's
        ' background, so setting the form to black does not darken them. Each one is set here
        ' instead, pairing with the white text assigned above.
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
        TextBox26.BackColor = Color.Black
        TextBox27.BackColor = Color.Black
        TextBox28.BackColor = Color.Black
        TextBox29.BackColor = Color.Black
        TextBox30.BackColor = Color.Black
        TextBox31.BackColor = Color.Black
        TextBox32.BackColor = Color.Black
        TextBox33.BackColor = Color.Black

        ' Radio buttons that already had a BackColor of their own would keep it despite the black
        ' form. Assigning black to each one gives a uniform background whatever value they started
        ' with.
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
        RadioButton43.BackColor = Color.Black
        RadioButton44.BackColor = Color.Black
        RadioButton45.BackColor = Color.Black
        RadioButton46.BackColor = Color.Black
        RadioButton47.BackColor = Color.Black
        RadioButton48.BackColor = Color.Black
        RadioButton49.BackColor = Color.Black
        RadioButton50.BackColor = Color.Black
        RadioButton51.BackColor = Color.Black
        RadioButton52.BackColor = Color.Black
        RadioButton53.BackColor = Color.Black
        RadioButton54.BackColor = Color.Black
        RadioButton55.BackColor = Color.Black
        RadioButton56.BackColor = Color.Black
        RadioButton57.BackColor = Color.Black
        RadioButton58.BackColor = Color.Black
        RadioButton59.BackColor = Color.Black
        RadioButton60.BackColor = Color.Black
        RadioButton61.BackColor = Color.Black
        RadioButton62.BackColor = Color.Black
        RadioButton63.BackColor = Color.Black
        RadioButton64.BackColor = Color.Black

        ' Group boxes are containers, so any child inside them without its own BackColor takes
        ' black from these lines, not from the tab page or form behind them.
        GroupBox1.BackColor = Color.Black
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
        GroupBox13.BackColor = Color.Black
        GroupBox14.BackColor = Color.Black
        GroupBox15.BackColor = Color.Black
        GroupBox16.BackColor = Color.Black

        ' Buttons get black text, but their BackColor is never touched in this routine, so they
        ' keep their existing face color. The black text is readable only while that face stays
        ' light; a button given a black face elsewhere would show black on black.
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


End Class
