' Applies a red-on-black colour scheme to the form by assigning fixed Color values to its
' controls, one property at a time. The single method first blackens the form and four tab pages.
' It then gives red foregrounds to the text boxes, radio buttons, group boxes and two labels,
' black backgrounds to those same controls, and black text to the buttons. No state is read or
' kept: every value is a constant, so each property it touches ends up the same whatever it held
' before. Inherits Form makes the class a Windows Forms form, and the controls are instance fields
' that the method reaches through Me.
Partial Public Class Test_Green_Tag
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Works as a straight run of assignments with no loop or lookup, so a control is recoloured
    ''' only if it is named here. A control added to the form keeps its colours until a line for it
    ''' is written. Every field used must hold a created control when this runs: assigning a
    ''' property through a field that is still Nothing throws NullReferenceException, and the
    ''' remaining assignments are skipped. Calling the method again writes the same constants, so
    ''' the appearance does not change.
    ''' </summary>
    Private Sub Pacific_Red()

        ' The form's BackColor is ambient in Windows Forms, so children that never set their own
        ' BackColor also show black. The tab pages are still assigned one by one, and only
        ' TabPage1, TabPage5, TabPage3 and TabPage4 are covered here.
        Me.BackColor = Color.Black
        Me.TabPage1.BackColor = Color.Black
        Me.TabPage5.BackColor = Color.Black
        Me.TabPage3.BackColor = Color.Black
        Me.TabPage4.BackColor = Color.Black

        ' Red text for TextBox1 through TextBox33. Their backgrounds are set in a later pass, and
        ' since each property is written on its own, splitting foreground and background into
        ' separate passes does not change the final look.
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

        ' Radio buttons 1 through 64 take red caption text, set explicitly on each one so that
        ' none depends on its container's ForeColor.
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

        ' A GroupBox's ForeColor colours its caption. Being ambient, it would also pass to
        ' children that leave ForeColor unset. The text boxes and radio buttons were already made
        ' red explicitly above, so here it mainly decides the caption colour and that of any other
        ' child with no setting of its own.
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

        ' The two labels get the same pair as the other text controls, red on black, written
        ' foreground first and background second.
        Me.Label1.ForeColor = Color.Red
        Me.Label2.ForeColor = Color.Red

        Me.Label1.BackColor = Color.Black
        Me.Label2.BackColor = Color.Black

        ' Combined with the red foreground assigned above, each text box ends with red characters
        ' on black. For example, TextBox1 finishes with ForeColor Red and BackColor Black
        ' regardless of its earlier values.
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

        ' Radio button backgrounds are set explicitly instead of being left to inherit from their
        ' container. Each one stays black even if its container's BackColor were different.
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

        ' Group boxes are blackened after their children. Because those children already carry
        ' explicit black backgrounds, this order does not alter the result.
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

        ' The eighteen buttons, Button1 through Button18, get black text and are the only controls
        ' here whose foreground is not red. This method does not assign their BackColor, so their
        ' face colour is whatever the other settings on each button leave it.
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
        ' Previous colours are not saved before being overwritten, so nothing in this method can
        ' restore the earlier scheme. Switching to a different scheme means assigning its own
        ' values to the same controls.
        Me.Button18.ForeColor = Color.Black


    End Sub

End Class
