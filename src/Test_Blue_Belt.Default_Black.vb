' Applies a dark colour scheme to the form by assigning fixed colours to individually named
' controls, one property at a time. The single method default_black sets black backgrounds on the
' form, four tab pages, the text boxes, radio buttons, group boxes and two labels. It sets white
' text on the text boxes, radio buttons, group boxes and labels, and black text on the buttons.
' Nothing is read or computed, so the result is the same whatever colours the controls had before
' the call, and calling it twice leaves them exactly as one call does.
Partial Public Class Test_Blue_Belt
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Takes no arguments and returns nothing. It works only through the control fields of this
    ''' partial class, so each name here must match a control that exists on the form, or the class
    ''' will not compile. Controls are listed by name rather than found by walking Me.Controls. A
    ''' control added to the form later therefore keeps its current colours until matching lines are
    ''' added to both the foreground and the background sections below.
    ''' </summary>
    Private Sub default_black()

        ' The form's BackColor is set first. In Windows Forms, a child control whose own BackColor
        ' was never assigned shows its parent's colour, so controls not listed below that have no
        ' colour of their own can pick up black from the form or from the tab page they sit on.
        Me.BackColor = Color.Black
        ' Only TabPage1, TabPage3, TabPage4 and TabPage5 are set, in that order. Order does not
        ' matter here, since each line writes a different page, and any other tab page keeps its
        ' existing background.
        TabPage1.BackColor = Color.Black
        TabPage5.BackColor = Color.Black
        TabPage3.BackColor = Color.Black
        TabPage4.BackColor = Color.Black

        ' White text for TextBox1 through TextBox33. The matching black backgrounds are set
        ' further down. The form repaints only after this method returns and the message loop
        ' runs, so splitting the work into two passes does not show on screen as white text on the
        ' old background.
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

        ' RadioButton1 through RadioButton64 get white caption text, the same range the background
        ' pass covers below, so every listed radio button ends up white on black.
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


        ' A GroupBox's ForeColor colours its caption. Child controls that have no ForeColor of
        ' their own take it from the group box, so this can also reach contents that are not
        ' listed by name.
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


        ' The two labels get both colours together here, instead of in the two separate passes
        ' used for the other kinds of control. Their explicit black background matches the form
        ' even if a label sits on a parent of another colour.
        Label1.ForeColor = Color.White
        Label2.ForeColor = Color.White
        Label1.BackColor = Color.Black
        Label2.BackColor = Color.Black


        ' Black backgrounds for the same thirty-three text boxes whose text was made white above.
        ' Setting one without the other would leave white text on the previous, possibly light,
        ' background.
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

        ' Background pass for the radio buttons, mirroring the foreground list one to one, in the
        ' same order.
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


        ' Group boxes get an explicit black background, so they do not depend on the colour of
        ' whatever container holds them.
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


        ' Button1 through Button18 are the only controls given black text, and this method assigns
        ' them no BackColor, so their background stays whatever it was before. If a change makes
        ' button backgrounds dark, their ForeColor here must change too for the text to stay
        ' readable.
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
