' Applies a pink-and-black color scheme to the form by writing color properties on named controls
' one at a time. The form and tab pages 1, 3, 4 and 5 get a pink background. Text boxes, radio
' buttons, group boxes and the two labels get black text on pink. Buttons get black text only, and
' their backgrounds are left as they were. The method keeps no state of its own, so it can be run
' again at any time, and each run simply overwrites the colors those controls already had.
Partial Public Class Test_Blue_Belt
    Inherits System.Windows.Forms.Form

    Private Sub Pretty_Pink()

        ' The form's background is set first, but the children do not rely on inheriting it. Every
        ' control that should look pink is given Color.Pink explicitly further down. This means a
        ' child's own BackColor setting from the designer cannot leave it a different shade.
        Me.BackColor = Color.Pink

        'Sets all tabpages backcolor...
        TabPage1.BackColor = Color.Pink
        ' The tab pages are written in the order 1, 5, 3, 4. That order has no effect, because
        ' each line writes a different control and nothing reads these values back inside this
        ' method.
        TabPage5.BackColor = Color.Pink
        TabPage3.BackColor = Color.Pink
        TabPage4.BackColor = Color.Pink

        'Sets all textbox forecolors in every tabpage...
        TextBox1.ForeColor = Color.Black
        ' These assignments rely on TextBox1 through TextBox33 all existing as fields of this form
        ' under exactly these names. Renaming or deleting any of them in the designer stops this
        ' file from compiling, so a new text box has to be added here by hand to join the scheme.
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
        TextBox26.ForeColor = Color.Black
        TextBox27.ForeColor = Color.Black
        TextBox28.ForeColor = Color.Black
        TextBox29.ForeColor = Color.Black
        TextBox30.ForeColor = Color.Black
        TextBox31.ForeColor = Color.Black
        TextBox32.ForeColor = Color.Black
        TextBox33.ForeColor = Color.Black

        'Set all radiobuttons forecolors in every tabpage...
        RadioButton1.ForeColor = Color.Black
        ' For a radio button, ForeColor is the color of its caption text. Black is set here while
        ' pink is set for the background later in the method. The two blocks touch different
        ' properties, so the gap between them does not change the final look.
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
        RadioButton43.ForeColor = Color.Black
        RadioButton44.ForeColor = Color.Black
        RadioButton45.ForeColor = Color.Black
        RadioButton46.ForeColor = Color.Black
        RadioButton47.ForeColor = Color.Black
        RadioButton48.ForeColor = Color.Black
        RadioButton49.ForeColor = Color.Black
        RadioButton50.ForeColor = Color.Black
        RadioButton51.ForeColor = Color.Black
        RadioButton52.ForeColor = Color.Black
        RadioButton53.ForeColor = Color.Black
        RadioButton54.ForeColor = Color.Black
        RadioButton55.ForeColor = Color.Black
        RadioButton56.ForeColor = Color.Black
        RadioButton57.ForeColor = Color.Black
        RadioButton58.ForeColor = Color.Black
        RadioButton59.ForeColor = Color.Black
        RadioButton60.ForeColor = Color.Black
        RadioButton61.ForeColor = Color.Black
        RadioButton62.ForeColor = Color.Black
        RadioButton63.ForeColor = Color.Black
        RadioButton64.ForeColor = Color.Black

        'Set all groupbox forecolors in every tabpage...
        GroupBox1.ForeColor = Color.Black
        ' A group box's ForeColor colors its caption. In Windows Forms it is also an ambient
        ' property, so any child without its own ForeColor would pick it up. The children here are
        ' all set to black explicitly anyway, so the result is the same whichever group box holds
        ' them.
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
        GroupBox13.ForeColor = Color.Black
        GroupBox14.ForeColor = Color.Black
        GroupBox15.ForeColor = Color.Black
        GroupBox16.ForeColor = Color.Black

        'Set all labels forecolors in every tabpage
        Label1.ForeColor = Color.Black
        ' Only Label1 and Label2 are recolored. Any other label on the form keeps its designer
        ' colors, so a new label that should match has to be listed both here and in the
        ' back-color block below.
        Label2.ForeColor = Color.Black


        'Sets label backcolors in every tabpage...

        Label1.BackColor = Color.Pink
        ' Labels are made pink explicitly rather than left transparent or inherited. This keeps
        ' them matching the pink tab page even if a label sits inside a container whose color
        ' differs.
        Label2.BackColor = Color.Pink

        'Sets all textbox backcolors in every tabpage...

        TextBox1.BackColor = Color.Pink
        ' Text boxes get the same pink as their surroundings, with the black foreground set
        ' earlier keeping the typed text readable. Because the value is set outright on each box,
        ' it holds no matter what the box's container is colored.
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
        TextBox26.BackColor = Color.Pink
        TextBox27.BackColor = Color.Pink
        TextBox28.BackColor = Color.Pink
        TextBox29.BackColor = Color.Pink
        TextBox30.BackColor = Color.Pink
        TextBox31.BackColor = Color.Pink
        TextBox32.BackColor = Color.Pink
        TextBox33.BackColor = Color.Pink

        'Sets all radiobtn backcolors in every tabpage...

        RadioButton1.BackColor = Color.Pink
        ' The radio button backgrounds are made pink to match the tab pages and group boxes behind
        ' them. Otherwise each button's caption area could show a differently colored rectangle
        ' against the pink.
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
        RadioButton43.BackColor = Color.Pink
        RadioButton44.BackColor = Color.Pink
        RadioButton45.BackColor = Color.Pink
        RadioButton46.BackColor = Color.Pink
        RadioButton47.BackColor = Color.Pink
        RadioButton48.BackColor = Color.Pink
        RadioButton49.BackColor = Color.Pink
        RadioButton50.BackColor = Color.Pink
        RadioButton51.BackColor = Color.Pink
        RadioButton52.BackColor = Color.Pink
        RadioButton53.BackColor = Color.Pink
        RadioButton54.BackColor = Color.Pink
        RadioButton55.BackColor = Color.Pink
        RadioButton56.BackColor = Color.Pink
        RadioButton57.BackColor = Color.Pink
        RadioButton58.BackColor = Color.Pink
        RadioButton59.BackColor = Color.Pink
        RadioButton60.BackColor = Color.Pink
        RadioButton61.BackColor = Color.Pink
        RadioButton62.BackColor = Color.Pink
        RadioButton63.BackColor = Color.Pink
        RadioButton64.BackColor = Color.Pink

        'Sets all groupbox backcolors in every tabpage...

        GroupBox1.BackColor = Color.Pink
        ' The group boxes are given the pink background last among the containers. By the time
        ' this runs, their children already carry explicit colors, so this block only changes the
        ' group box frames and caption areas.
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
        GroupBox13.BackColor = Color.Pink
        GroupBox14.BackColor = Color.Pink
        GroupBox15.BackColor = Color.Pink
        GroupBox16.BackColor = Color.Pink

        'Set all buttons forecolors in every tabpage
        Button1.ForeColor = Color.Black
        ' Button1 through Button18 receive only a black ForeColor. This method never assigns a
        ' BackColor to any button, so each button keeps whatever background it had before the
        ' call. Adding a button to the scheme means listing it here, and also adding a BackColor
        ' line if it should turn pink.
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
