' Recolors the form into a pink background with black text by assigning fixed colors, one control
' at a time, to a named set of designer controls: tab pages, text boxes, radio buttons, group
' boxes, two labels and the buttons. The single method keeps no state and reads no current colors,
' so calling it twice gives the same look as calling it once. It must run only after the form's
' controls exist, because every line uses a control field directly.
Partial Public Class Test_White_belt
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Private, so only code inside the Test_White_belt partial class can call it. No assignment
    ''' checks for Nothing. If this runs before the controls are created, the first missing field
    ''' raises a NullReferenceException. Every assignment above that point stays applied and the
    ''' rest are skipped, leaving the form partly recolored.
    ''' </summary>
    Private Sub Pretty_Pink()
        ' The form's own BackColor is set first. In Windows Forms, BackColor is an ambient
        ' property, so any child control with no explicit BackColor falls back to its parent's
        ' value and shows this pink.
        Me.BackColor = Color.Pink
        ' Only TabPage1, TabPage3, TabPage4 and TabPage5 are named here, so any other tab page
        ' keeps the background it had before this call.
        TabPage1.BackColor = Color.Pink
        TabPage5.BackColor = Color.Pink
        TabPage3.BackColor = Color.Pink
        TabPage4.BackColor = Color.Pink

        ' Text colors are assigned before background colors, but each property is independent, so
        ' swapping the blocks would give the same final look. Black text keeps typed content
        ' readable on the pink background that these same text boxes receive further down.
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
        TextBox26.ForeColor = Color.Black
        TextBox27.ForeColor = Color.Black
        TextBox28.ForeColor = Color.Black
        TextBox29.ForeColor = Color.Black
        TextBox30.ForeColor = Color.Black
        TextBox31.ForeColor = Color.Black
        TextBox32.ForeColor = Color.Black
        TextBox33.ForeColor = Color.Black

        ' A radio button paints its caption in ForeColor, so this block sets the text that sits on
        ' the pink BackColor assigned to the same buttons later.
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

        ' A GroupBox draws its caption in its ForeColor. Once this value is set explicitly, the
        ' box stops inheriting, so later changes to the form's ForeColor no longer reach it.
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

        ' Only Label1 and Label2 receive explicit colors here, both for text and for background.
        Label1.ForeColor = Color.Black
        Label2.ForeColor = Color.Black

        ' The labels get the form's pink explicitly rather than through inheritance. They
        ' therefore match even if a container between them and the form has a different
        ' background.
        Label1.BackColor = Color.Pink
        Label2.BackColor = Color.Pink

        ' Text boxes default to the system window color rather than their parent's background.
        ' Without these assignments they would keep that color even though the surfaces around
        ' them are pink.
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

        ' Every radio button in the set gets the same pink as the group boxes and tab pages around
        ' it, so no differently colored rectangle shows behind a caption.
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

        ' Group boxes get an explicit pink so their interior matches the tab pages they sit on.
        ' This value also becomes the inherited background for any child inside a group box that
        ' has no BackColor of its own.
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

        ' Buttons get only a text color. Their BackColor is left untouched, so each button keeps
        ' whatever background it had before this method ran.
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
        ' This is the last assignment, and the method returns right after it without forcing a
        ' repaint. None is needed, because Windows Forms invalidates a control on its own when its
        ' ForeColor or BackColor changes.
        Button18.ForeColor = Color.Black
    End Sub

End Class
