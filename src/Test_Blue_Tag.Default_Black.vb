' Switches the form to a dark scheme by assigning fixed colors control by control. The form and
' four tab pages get a black background; the text boxes, radio buttons, group boxes and two labels
' get white text on black; and eighteen buttons get black text. The single private routine holds
' no state and returns nothing, so its whole effect is the property values it leaves on the
' designer-created controls. Each assignment stands alone, so the order of the blocks does not
' change the end result, and running it again leaves the same colors. Every line reads a designer
' field, so it can only run after those controls exist.
Partial Public Class Test_Blue_Tag
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Precondition: the designer fields must already be assigned, which in a Windows Forms form
    ''' happens in InitializeComponent; called earlier, the first access to Me.TabPage1 would throw
    ''' NullReferenceException. The body runs synchronously on the UI thread, so no repaint happens
    ''' between assignments and the user never sees a half-recolored form; the new colors appear on
    ''' the next paint.
    ''' </summary>
    Private Sub default_black()
        ' BackColor is an ambient property in Windows Forms: a child that has never had its own
        ' BackColor set takes its parent's, so this also darkens any direct child of the form that
        ' is not listed below. The explicit assignments that follow make the listed controls black
        ' regardless of that inheritance.
        Me.BackColor = Color.Black
        ' Tab pages sit inside a tab control rather than directly on the form, so each one is
        ' colored separately; because every assignment stands alone, their non-numeric order has
        ' no effect.
        Me.TabPage1.BackColor = Color.Black
        Me.TabPage5.BackColor = Color.Black
        Me.TabPage3.BackColor = Color.Black
        Me.TabPage4.BackColor = Color.Black

        ' Text boxes get white text here and a black background further down, and the pair only
        ' reads correctly once both blocks have run. That causes no visible flicker because
        ' nothing repaints before the method returns.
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

        ' Radio buttons draw their label text in ForeColor. Setting it explicitly fixes the value
        ' on each button, so a later change to an enclosing group box's ForeColor would no longer
        ' reach them through ambient inheritance.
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

        ' A group box paints its caption in ForeColor, and children that have not set their own
        ' ForeColor inherit it. White here therefore also covers any unlisted control inside these
        ' sixteen boxes that keeps an inherited ForeColor.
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

        ' These two labels are the only labels recolored in this routine, and their text and
        ' background are set together in one block rather than split like the other groups.
        Me.Label1.ForeColor = Color.White
        Me.Label2.ForeColor = Color.White
        Me.Label1.BackColor = Color.Black
        Me.Label2.BackColor = Color.Black

        ' Second half of the text-box scheme: with the white ForeColor set above, each of the
        ' thirty-three boxes ends white on black. Edit both blocks together when adding or
        ' removing a text box. Otherwise a box can end with white text on a light background, or
        ' black text on black.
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

        ' Background for the same sixty-four radio buttons as the ForeColor block. Keeping the two
        ' lists in step keeps each button's white text readable against black.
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

        ' Children that have not set their own BackColor inherit a black group-box background
        ' ambiently. Unlisted contents of these boxes therefore still end up on black.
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

        ' Buttons are the one group whose BackColor is left untouched, so they keep whatever
        ' background they already had and get black text instead of white. Their readability
        ' therefore depends on that existing background, not on this routine.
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
        ' A button that is not listed here and sits in one of the group boxes would inherit that
        ' box's white ForeColor instead of black. Any new button needs its own line to match these
        ' eighteen.
        Me.Button18.ForeColor = Color.Black
    End Sub

End Class
