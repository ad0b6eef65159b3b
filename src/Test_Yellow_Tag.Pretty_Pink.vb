' Applies a pink-and-black color scheme to the form by assigning fixed BackColor and ForeColor
' values to the form, four of its tab pages, and its individual text boxes, radio buttons, group
' boxes, labels and buttons. The single private method sets each property directly on the named
' control fields instead of walking the Controls collection. Only the controls listed here are
' recolored, and a control that is not listed keeps its current colors until a line is added for
' it. Buttons get only a foreground color, and the form and tab pages get only a background. The
' method needs the form's control fields to exist already when it is called, and running it again
' produces the same result.
Partial Public Class Test_Yellow_Tag
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Each assignment is independent, so the order of the blocks has no visible effect. What
    ''' matters is when the method runs relative to control creation: a control field that is still
    ''' Nothing makes its assignment throw a NullReferenceException, and the remaining lines are
    ''' then skipped.
    ''' </summary>
    Private Sub Pretty_Pink()
        ' BackColor is an ambient property in Windows Forms. Setting it on the form also changes
        ' the background of child controls that have no BackColor of their own. The explicit
        ' assignments below are still needed for controls that hold their own value or draw their
        ' own background.
        Me.BackColor = Color.Pink
        ' Only the four tab pages named here are recolored, and they are not in numeric order. If
        ' the tab control has any other page, that page keeps its previous background.
        Me.TabPage1.BackColor = Color.Pink
        Me.TabPage5.BackColor = Color.Pink
        Me.TabPage3.BackColor = Color.Pink
        Me.TabPage4.BackColor = Color.Pink




        ' Text boxes get black text here and a pink background in a later block. Both assignments
        ' are needed because a text box draws its own window-colored background and does not pick
        ' up the form's pink on its own.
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

        ' On a radio button, ForeColor colors the caption text next to the circle. Black keeps
        ' that text readable once the pink background is applied further down.
        Me.RadioButton1.ForeColor = Color.Black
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

        ' A group box's ForeColor sets the color of its caption. Because ForeColor is ambient, it
        ' also passes to controls inside the box that have no foreground color of their own.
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


        ' The two labels get both colors set explicitly, so they do not depend on what they would
        ' inherit from their container.
        Me.Label1.ForeColor = Color.Black
        Me.Label2.ForeColor = Color.Black

        ' This pink background matches the form and the group boxes, so these labels blend into
        ' whatever container holds them.
        Me.Label1.BackColor = Color.Pink
        Me.Label2.BackColor = Color.Pink

        ' Setting BackColor here replaces the default window color of each text box. A text box
        ' that is read-only or disabled may still be drawn differently by the system, but it keeps
        ' the value assigned here.
        Me.TextBox1.BackColor = Color.Pink
        Me.TextBox2.BackColor = Color.Pink
        Me.TextBox3.BackColor = Color.Pink
        Me.TextBox4.BackColor = Color.Pink
        Me.TextBox5.BackColor = Color.Pink
        Me.TextBox6.BackColor = Color.Pink
        Me.TextBox7.BackColor = Color.Pink
        Me.TextBox8.BackColor = Color.Pink
        Me.TextBox9.BackColor = Color.Pink
        Me.TextBox10.BackColor = Color.Pink
        Me.TextBox11.BackColor = Color.Pink
        Me.TextBox12.BackColor = Color.Pink
        Me.TextBox13.BackColor = Color.Pink
        Me.TextBox14.BackColor = Color.Pink
        Me.TextBox15.BackColor = Color.Pink
        Me.TextBox16.BackColor = Color.Pink
        Me.TextBox17.BackColor = Color.Pink
        Me.TextBox18.BackColor = Color.Pink
        Me.TextBox19.BackColor = Color.Pink
        Me.TextBox20.BackColor = Color.Pink
        Me.TextBox21.BackColor = Color.Pink
        Me.TextBox22.BackColor = Color.Pink
        Me.TextBox23.BackColor = Color.Pink
        Me.TextBox24.BackColor = Color.Pink
        Me.TextBox25.BackColor = Color.Pink
        Me.TextBox26.BackColor = Color.Pink
        Me.TextBox27.BackColor = Color.Pink
        Me.TextBox28.BackColor = Color.Pink
        Me.TextBox29.BackColor = Color.Pink
        Me.TextBox30.BackColor = Color.Pink
        Me.TextBox31.BackColor = Color.Pink
        Me.TextBox32.BackColor = Color.Pink
        Me.TextBox33.BackColor = Color.Pink

        ' This block gives each radio button a pink background, so the area behind the caption
        ' matches its group box. Without it, any radio button holding its own BackColor would show
        ' a different colored rectangle behind its text.
        Me.RadioButton1.BackColor = Color.Pink
        Me.RadioButton2.BackColor = Color.Pink
        Me.RadioButton3.BackColor = Color.Pink
        Me.RadioButton4.BackColor = Color.Pink
        Me.RadioButton5.BackColor = Color.Pink
        Me.RadioButton6.BackColor = Color.Pink
        Me.RadioButton7.BackColor = Color.Pink
        Me.RadioButton8.BackColor = Color.Pink
        Me.RadioButton9.BackColor = Color.Pink
        Me.RadioButton10.BackColor = Color.Pink
        Me.RadioButton11.BackColor = Color.Pink
        Me.RadioButton12.BackColor = Color.Pink
        Me.RadioButton13.BackColor = Color.Pink
        Me.RadioButton14.BackColor = Color.Pink
        Me.RadioButton15.BackColor = Color.Pink
        Me.RadioButton16.BackColor = Color.Pink
        Me.RadioButton17.BackColor = Color.Pink
        Me.RadioButton18.BackColor = Color.Pink
        Me.RadioButton19.BackColor = Color.Pink
        Me.RadioButton20.BackColor = Color.Pink
        Me.RadioButton21.BackColor = Color.Pink
        Me.RadioButton22.BackColor = Color.Pink
        Me.RadioButton23.BackColor = Color.Pink
        Me.RadioButton24.BackColor = Color.Pink
        Me.RadioButton25.BackColor = Color.Pink
        Me.RadioButton26.BackColor = Color.Pink
        Me.RadioButton25.BackColor = Color.Pink
        Me.RadioButton26.BackColor = Color.Pink
        Me.RadioButton27.BackColor = Color.Pink
        Me.RadioButton28.BackColor = Color.Pink
        Me.RadioButton29.BackColor = Color.Pink
        Me.RadioButton30.BackColor = Color.Pink
        Me.RadioButton31.BackColor = Color.Pink
        Me.RadioButton32.BackColor = Color.Pink
        Me.RadioButton33.BackColor = Color.Pink
        Me.RadioButton34.BackColor = Color.Pink
        Me.RadioButton35.BackColor = Color.Pink
        Me.RadioButton36.BackColor = Color.Pink
        Me.RadioButton37.BackColor = Color.Pink
        Me.RadioButton38.BackColor = Color.Pink
        Me.RadioButton39.BackColor = Color.Pink
        Me.RadioButton40.BackColor = Color.Pink
        Me.RadioButton41.BackColor = Color.Pink
        Me.RadioButton42.BackColor = Color.Pink
        Me.RadioButton43.BackColor = Color.Pink
        Me.RadioButton44.BackColor = Color.Pink
        Me.RadioButton45.BackColor = Color.Pink
        Me.RadioButton46.BackColor = Color.Pink
        Me.RadioButton47.BackColor = Color.Pink
        Me.RadioButton48.BackColor = Color.Pink
        Me.RadioButton49.BackColor = Color.Pink
        Me.RadioButton50.BackColor = Color.Pink
        Me.RadioButton51.BackColor = Color.Pink
        Me.RadioButton52.BackColor = Color.Pink
        Me.RadioButton53.BackColor = Color.Pink
        Me.RadioButton54.BackColor = Color.Pink
        Me.RadioButton55.BackColor = Color.Pink
        Me.RadioButton56.BackColor = Color.Pink
        Me.RadioButton57.BackColor = Color.Pink
        Me.RadioButton58.BackColor = Color.Pink
        Me.RadioButton59.BackColor = Color.Pink
        Me.RadioButton60.BackColor = Color.Pink
        Me.RadioButton61.BackColor = Color.Pink
        Me.RadioButton62.BackColor = Color.Pink
        Me.RadioButton63.BackColor = Color.Pink
        Me.RadioButton64.BackColor = Color.Pink

        ' Group boxes are colored last among the containers. Because BackColor is ambient,
        ' controls inside a group box that have no BackColor of their own also show pink through
        ' it.
        Me.GroupBox1.BackColor = Color.Pink
        Me.GroupBox2.BackColor = Color.Pink
        Me.GroupBox3.BackColor = Color.Pink
        Me.GroupBox4.BackColor = Color.Pink
        Me.GroupBox5.BackColor = Color.Pink
        Me.GroupBox6.BackColor = Color.Pink
        Me.GroupBox7.BackColor = Color.Pink
        Me.GroupBox8.BackColor = Color.Pink
        Me.GroupBox9.BackColor = Color.Pink
        Me.GroupBox10.BackColor = Color.Pink
        Me.GroupBox11.BackColor = Color.Pink
        Me.GroupBox12.BackColor = Color.Pink
        Me.GroupBox13.BackColor = Color.Pink
        Me.GroupBox14.BackColor = Color.Pink
        Me.GroupBox15.BackColor = Color.Pink
        Me.GroupBox16.BackColor = Color.Pink

        ' Buttons receive only black text. Their background is not assigned here, so each button
        ' keeps whatever face color it already had, which may be the system button style rather
        ' than pink.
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
        Me.Button18.ForeColor = Color.Black
    End Sub
End Class
