' Applies a pink colour scheme to the Test_Yellow_Belt form by giving its controls fixed colours,
' one control at a time. Pretty_Pink first sets the form and four tab pages to Color.Pink. It then
' gives the numbered text boxes, radio buttons and group boxes, and two labels, black text on a
' pink background, and finally makes the text of eighteen buttons black without touching their
' backgrounds. Each control is reached directly as a field of the form, so the method must not run
' before those fields hold their control instances, or the first empty one raises a
' NullReferenceException. No previous colours are saved, so calling it twice gives the same
' result, and leaving the pink look is up to code that sets other colours.
Partial Public Class Test_Yellow_Belt
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Being Private, this can only be called from code inside Test_Yellow_Belt, including its
    ''' other partial files. Each line is a single property assignment with no checks, so a control
    ''' renamed or deleted in the designer breaks compilation here rather than failing at run time.
    ''' </summary>
    Private Sub Pretty_Pink()

        ' BackColor is an ambient property in Windows Forms, so child controls whose own BackColor
        ' was never set show this pink too. Controls given an explicit colour elsewhere do not
        ' follow it, which is one reason the lines below set many of them directly.
        BackColor = Color.Pink

        ' -- Form Controls
        TabPage1.BackColor = Color.Pink
        ' Tab pages are set one by one rather than through the form, so each page shows pink even
        ' if it carried its own colour before. The order of these four lines has no effect because
        ' each assignment is independent.
        TabPage5.BackColor = Color.Pink
        TabPage3.BackColor = Color.Pink
        TabPage4.BackColor = Color.Pink

        '--ForeColors
        TextBox1.ForeColor = Color.Black
        ' The text boxes run from TextBox1 to TextBox33 in sequence. Black text is set here and
        ' the matching pink backgrounds are set further down, so adding a text box to the scheme
        ' means adding it to both groups.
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

        ' Radio buttons 1 to 64 get black text. Assigning the same colour to a control more than
        ' once leaves it exactly as one assignment would, so the order within this group does not
        ' matter.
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

        ' A group box's ForeColor colours its caption, and as an ambient property it also reaches
        ' child controls that have no explicit ForeColor. The radio buttons and text boxes set
        ' their own colour anyway, so the result is black text either way.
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
        GroupBox13.ForeColor = Color.Black
        GroupBox14.ForeColor = Color.Black
        GroupBox15.ForeColor = Color.Black
        GroupBox16.ForeColor = Color.Black

        ' Only Label1 and Label2 are styled here. Any other label keeps whatever colours it
        ' already had or inherits from its container.
        Label1.ForeColor = Color.Black
        Label2.ForeColor = Color.Black

        '--BackColors
        Label1.BackColor = Color.Pink
        ' Backgrounds are set after all the foregrounds, but the two properties do not depend on
        ' each other. Swapping the blocks would give the same look.
        Label2.BackColor = Color.Pink
        ' Setting BackColor explicitly on a text box means it shows pink even when ReadOnly is on.
        ' Without an explicit value, Windows Forms paints read-only text boxes in the system
        ' control colour.
        TextBox1.BackColor = Color.Pink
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

        ' With the normal radio appearance, BackColor fills the whole bounds of each radio button,
        ' including its caption area. This keeps each button blending into the pink group box
        ' behind it.
        RadioButton1.BackColor = Color.Pink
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

        ' Group boxes are set explicitly so each one paints pink no matter what colour was
        ' assigned to it before. Controls inside a box that have no BackColor of their own would
        ' pick up this pink through ambient inheritance.
        GroupBox1.BackColor = Color.Pink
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

        ' Buttons 1 to 18 only have their ForeColor changed. Their BackColor is left untouched, so
        ' each button keeps whatever face colour it already had while its caption turns black.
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
        ' This is the last assignment. The method returns nothing and raises no event, so callers
        ' see only the changed properties, which the controls show the next time they repaint.
        Button18.ForeColor = Color.Black
    End Sub

End Class
