' Applies a fixed red-on-black color scheme to the form and to a hard-coded set of its child
' controls, assigning BackColor and ForeColor one control at a time. The single method takes no
' input and reads no state, so each call leaves the touched controls in the same end state however
' often it runs and whatever colors they held before. Any property or control not assigned here
' keeps its current value, so switching from another scheme only overwrites what is listed.
' Controls are reached through their form fields, so a control removed or renamed on the form must
' also be removed or renamed here or the file will not compile.
Partial Public Class Test_Yellow_Tag
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Works in passes over the same control groups. The first pass sets text colors, the second
    ''' sets backgrounds, and the last sets button text. Each assignment is independent of the
    ''' others, so the blocks can be reordered without changing the result. A control is fully
    ''' recolored only if it appears in both a foreground block and a background block.
    ''' </summary>
    Private Sub Pacific_Red()
        ' The form's background also serves as the ambient background for any direct child that
        ' has never had BackColor set explicitly. Unlisted controls placed straight on the form
        ' therefore still show black unless they set their own color.
        Me.BackColor = Color.Black 'Background color
        ' Each tab page is its own container, and controls on a page take their ambient background
        ' from the page rather than the form. This is why the pages are set explicitly and not
        ' left to inherit from the form.
        TabPage1.BackColor = Color.Black
        TabPage5.BackColor = Color.Black
        TabPage3.BackColor = Color.Black
        TabPage4.BackColor = Color.Black

        ' Red text for the text boxes, numbered 1 through 33 without gaps. A new text box added to
        ' the form is not covered unless a line is added here and in the matching background block
        ' further down.
        TextBox1.ForeColor = Color.Red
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

        ' Radio buttons get the same red text, covering 1 through 64. For a radio button,
        ' ForeColor colors its caption.
        RadioButton1.ForeColor = Color.Red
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

        ' For a group box, ForeColor colors its caption and is also the ambient foreground for
        ' child controls without their own ForeColor. So controls inside these boxes that are not
        ' listed anywhere here still show red text.
        GroupBox1.ForeColor = Color.Red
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

        ' Labels get both their text and background set explicitly. They therefore stay red on
        ' black even if the container they sit in uses a different background.
        Label1.ForeColor = Color.Red
        Label2.ForeColor = Color.Red

        Label1.BackColor = Color.Black
        Label2.BackColor = Color.Black

        ' Background pass for the text boxes. A text box's default background is the system window
        ' color rather than its parent's, so without this block the red text set above would be
        ' drawn on that color instead of black.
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

        ' Radio buttons get an explicit black background instead of relying on ambient
        ' inheritance. This way they match the group boxes and tab pages behind them even if those
        ' containers are later given another color.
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

        ' Group box backgrounds set here also become the ambient background for any child control
        ' inside them that has no background of its own.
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

        ' Buttons 1 through 18 get only a text color, and their background is not assigned
        ' anywhere in this method. The black text is therefore drawn on whatever background each
        ' button already has rather than on the black used everywhere else, which keeps the
        ' caption readable.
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
