' Applies a fixed black-and-red color scheme to this form by writing colors straight onto its
' controls, which are reached as fields of the partial form class. The single method takes no
' input and reads no state; it only assigns ForeColor and BackColor values, so calling it again
' produces the same look. The controls must already exist when it runs, because touching a field
' that is still Nothing throws a NullReferenceException. Any property it leaves alone keeps its
' earlier value, so the result of a call depends partly on what the form looked like before.
Partial Public Class Test_Green_Belt
    Inherits System.Windows.Forms.Form

#Region "Pacific Red Template"
    ''' <summary>
    ''' Makes the form black, then gives text boxes, radio buttons, group boxes and labels red text
    ''' on a black background, and gives buttons black text. Every statement sets one property on
    ''' one control and nothing reads those values back, so the order of the statements does not
    ''' change the final look. Properties this method never assigns, such as a button's BackColor or
    ''' a tab page's ForeColor, keep whatever value they had before, including any left by a scheme
    ''' applied earlier.
    ''' </summary>
    Private Sub Pacific_Red()

        'Forms
        Me.BackColor = Color.Black

        'Tabpages
        TabPage1.BackColor = Color.Black
        ' Four tab pages are set, and the assignments run in the order 1, 5, 3, 4. A tab page not
        ' listed here keeps its current background, so adding a page to the form means adding a
        ' line here as well.
        TabPage5.BackColor = Color.Black
        TabPage3.BackColor = Color.Black
        TabPage4.BackColor = Color.Black

        'Textboxes
        TextBox1.ForeColor = Color.Red
        ' These 33 text boxes, TextBox1 through TextBox33, get red text here. Their black
        ' background is set further down, and because the two properties are independent,
        ' splitting them into separate blocks changes nothing.
        TextBox2.ForeColor = Color.Red
        TextBox3.ForeColor = Color.Red
        TextBox4.ForeColor = Color.Red
        TextBox5.ForeColor = Color.Red
        TextBox6.ForeColor = Color.Red
        TextBox7.ForeColor = Color.Red
        TextBox8.ForeColor = Color.Red
        TextBox9.ForeColor = Color.Red
        TextBox10.ForeColor = Color.Red
        TextBox11.ForeColor = Color.Red
        TextBox12.ForeColor = Color.Red
        TextBox13.ForeColor = Color.Red
        TextBox14.ForeColor = Color.Red
        TextBox15.ForeColor = Color.Red
        TextBox16.ForeColor = Color.Red
        TextBox17.ForeColor = Color.Red
        TextBox18.ForeColor = Color.Red
        TextBox19.ForeColor = Color.Red
        TextBox20.ForeColor = Color.Red
        TextBox21.ForeColor = Color.Red
        TextBox22.ForeColor = Color.Red
        TextBox23.ForeColor = Color.Red
        TextBox24.ForeColor = Color.Red
        TextBox25.ForeColor = Color.Red
        TextBox26.ForeColor = Color.Red
        TextBox27.ForeColor = Color.Red
        TextBox28.ForeColor = Color.Red
        TextBox29.ForeColor = Color.Red
        TextBox30.ForeColor = Color.Red
        TextBox31.ForeColor = Color.Red
        TextBox32.ForeColor = Color.Red
        TextBox33.ForeColor = Color.Red

        'Radio Buttons
        RadioButton1.ForeColor = Color.Red
        ' Radio buttons 1 through 64 all get red text. For a radio button, ForeColor is the color
        ' of the caption drawn beside the check circle.
        RadioButton2.ForeColor = Color.Red
        RadioButton3.ForeColor = Color.Red
        RadioButton4.ForeColor = Color.Red
        RadioButton5.ForeColor = Color.Red
        RadioButton6.ForeColor = Color.Red
        RadioButton7.ForeColor = Color.Red
        RadioButton8.ForeColor = Color.Red
        RadioButton9.ForeColor = Color.Red
        RadioButton10.ForeColor = Color.Red
        RadioButton11.ForeColor = Color.Red
        RadioButton12.ForeColor = Color.Red
        RadioButton13.ForeColor = Color.Red
        RadioButton14.ForeColor = Color.Red
        RadioButton15.ForeColor = Color.Red
        RadioButton16.ForeColor = Color.Red
        RadioButton17.ForeColor = Color.Red
        RadioButton18.ForeColor = Color.Red
        RadioButton19.ForeColor = Color.Red
        RadioButton20.ForeColor = Color.Red
        RadioButton21.ForeColor = Color.Red
        RadioButton22.ForeColor = Color.Red
        RadioButton23.ForeColor = Color.Red
        RadioButton24.ForeColor = Color.Red
        RadioButton25.ForeColor = Color.Red
        RadioButton26.ForeColor = Color.Red
        RadioButton25.ForeColor = Color.Red
        RadioButton26.ForeColor = Color.Red
        RadioButton27.ForeColor = Color.Red
        RadioButton28.ForeColor = Color.Red
        RadioButton29.ForeColor = Color.Red
        RadioButton30.ForeColor = Color.Red
        RadioButton31.ForeColor = Color.Red
        RadioButton32.ForeColor = Color.Red
        RadioButton33.ForeColor = Color.Red
        RadioButton34.ForeColor = Color.Red
        RadioButton35.ForeColor = Color.Red
        RadioButton36.ForeColor = Color.Red
        RadioButton37.ForeColor = Color.Red
        RadioButton38.ForeColor = Color.Red
        RadioButton39.ForeColor = Color.Red
        RadioButton40.ForeColor = Color.Red
        RadioButton41.ForeColor = Color.Red
        RadioButton42.ForeColor = Color.Red
        RadioButton43.ForeColor = Color.Red
        RadioButton44.ForeColor = Color.Red
        RadioButton45.ForeColor = Color.Red
        RadioButton46.ForeColor = Color.Red
        RadioButton47.ForeColor = Color.Red
        RadioButton48.ForeColor = Color.Red
        RadioButton49.ForeColor = Color.Red
        RadioButton50.ForeColor = Color.Red
        RadioButton51.ForeColor = Color.Red
        RadioButton52.ForeColor = Color.Red
        RadioButton53.ForeColor = Color.Red
        RadioButton54.ForeColor = Color.Red
        RadioButton55.ForeColor = Color.Red
        RadioButton56.ForeColor = Color.Red
        RadioButton57.ForeColor = Color.Red
        RadioButton58.ForeColor = Color.Red
        RadioButton59.ForeColor = Color.Red
        RadioButton60.ForeColor = Color.Red
        RadioButton61.ForeColor = Color.Red
        RadioButton62.ForeColor = Color.Red
        RadioButton63.ForeColor = Color.Red
        RadioButton64.ForeColor = Color.Red

        'Group Boxes
        GroupBox1.ForeColor = Color.Red
        ' ForeColor is an ambient property in Windows Forms, so a control placed inside one of
        ' these 16 group boxes with no ForeColor of its own takes red from the box. The same value
        ' also colors the caption drawn in the box's border.
        GroupBox2.ForeColor = Color.Red
        GroupBox3.ForeColor = Color.Red
        GroupBox4.ForeColor = Color.Red
        GroupBox5.ForeColor = Color.Red
        GroupBox6.ForeColor = Color.Red
        GroupBox7.ForeColor = Color.Red
        GroupBox8.ForeColor = Color.Red
        GroupBox9.ForeColor = Color.Red
        GroupBox10.ForeColor = Color.Red
        GroupBox11.ForeColor = Color.Red
        GroupBox12.ForeColor = Color.Red
        GroupBox13.ForeColor = Color.Red
        GroupBox14.ForeColor = Color.Red
        GroupBox15.ForeColor = Color.Red
        GroupBox16.ForeColor = Color.Red

        'Labels
        Label1.ForeColor = Color.Red
        ' Two labels are colored here, and their backgrounds are set in the next block. For
        ' example, Label1 ends up with red text on black after both blocks have run.
        Label2.ForeColor = Color.Red

        'Labels
        Label1.BackColor = Color.Black
        ' The form is already black, so an explicit black here makes no visible difference right
        ' away. It does pin the value, though: an explicitly set BackColor no longer follows later
        ' changes to the parent's BackColor.
        Label2.BackColor = Color.Black

        'Text Boxes
        TextBox1.BackColor = Color.Black
        ' Together with the red ForeColor set earlier, this gives every text box from 1 to 33 red
        ' text on a black background. Any text box added to the form later stays in its default
        ' colors unless it is also listed in both blocks.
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

        'Radio Buttons
        RadioButton1.BackColor = Color.Black
        ' This block covers the same radio buttons, 1 through 64, as the red-text block above it.
        ' Each one's background is set explicitly rather than inherited from its group box.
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

        'Group Boxes
        GroupBox1.BackColor = Color.Black
        ' With the boxes black, any child control inside them that has no BackColor of its own
        ' inherits black through the ambient property. Setting the box color therefore covers
        ' controls this method never names.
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

        'Buttons
        Button1.ForeColor = Color.Black
        ' Only ForeColor is set for Button1 through Button18, so each button's text becomes black.
        ' Their BackColor is left as it was, which means the contrast of the button text depends
        ' on a background set somewhere other than this method.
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
        ' This is the last assignment. Nothing after it resets or repaints anything, because a
        ' change to a Windows Forms color property already triggers the control to redraw.
        Button18.ForeColor = Color.Black
    End Sub

#End Region

End Class
