Imports System.Drawing.Drawing2D

Partial Public Class Test_Red_Tag
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Friend WithEvents lets methods in this class attach to this button's events with a Handles
    ''' clause, and assigning a different Button to the field moves those handlers to the new
    ''' control. Pretty_Pink later sets only this button's ForeColor, so its face keeps whatever
    ''' colour it already has.
    ''' </summary>
    Friend WithEvents Button1 As System.Windows.Forms.Button
    ''' <summary>
    ''' TextBox2 is declared beside Button1 and the first radio buttons. Pretty_Pink gives it black
    ''' text in one list and a pink background in another, so a rename must update both lines.
    ''' </summary>
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents RadioButton3 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton2 As System.Windows.Forms.RadioButton
    ''' <summary>
    ''' Within each block the radio buttons are declared in falling order, here 3, 2, 1. Declaration
    ''' order has no effect on the theme, because Pretty_Pink names every field explicitly.
    ''' </summary>
    Friend WithEvents RadioButton1 As System.Windows.Forms.RadioButton
    ''' <summary>
    ''' TabPage3 is declared ahead of GroupBox8 down to GroupBox5 and their controls. Pretty_Pink
    ''' sets its BackColor to pink by name, whatever colour the form itself has.
    ''' </summary>
    Friend WithEvents TabPage3 As System.Windows.Forms.TabPage
    ''' <summary>
    ''' Declarations come in blocks of one group box, two text boxes, four radio buttons and one
    ''' button. They are numbered so that group box N sits with TextBox 2N and 2N+1, RadioButton
    ''' 4N−3 to 4N and Button N. For N = 8 that gives TextBox16 and TextBox17, RadioButton29 to
    ''' RadioButton32 and Button8, as declared here.
    ''' </summary>
    Friend WithEvents GroupBox8 As System.Windows.Forms.GroupBox
    Friend WithEvents TextBox16 As System.Windows.Forms.TextBox
    Friend WithEvents RadioButton29 As System.Windows.Forms.RadioButton
    Friend WithEvents Button8 As System.Windows.Forms.Button
    Friend WithEvents TextBox17 As System.Windows.Forms.TextBox
    Friend WithEvents RadioButton30 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton31 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton32 As System.Windows.Forms.RadioButton
    ''' <summary>
    ''' The same pattern for N = 7: 2×7 = 14 and 15 for the text boxes, 4×7−3 = 25 up to 28 for the
    ''' radio buttons, and Button7.
    ''' </summary>
    Friend WithEvents GroupBox7 As System.Windows.Forms.GroupBox
    Friend WithEvents TextBox14 As System.Windows.Forms.TextBox
    Friend WithEvents RadioButton25 As System.Windows.Forms.RadioButton
    Friend WithEvents Button7 As System.Windows.Forms.Button
    Friend WithEvents TextBox15 As System.Windows.Forms.TextBox
    Friend WithEvents RadioButton26 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton27 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton28 As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBox6 As System.Windows.Forms.GroupBox
    Friend WithEvents TextBox12 As System.Windows.Forms.TextBox
    Friend WithEvents RadioButton21 As System.Windows.Forms.RadioButton
    Friend WithEvents Button6 As System.Windows.Forms.Button
    Friend WithEvents TextBox13 As System.Windows.Forms.TextBox
    Friend WithEvents RadioButton22 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton23 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton24 As System.Windows.Forms.RadioButton
    ''' <summary>
    ''' For N = 5 the pattern gives TextBox10 and TextBox11, RadioButton17 to RadioButton20 and
    ''' Button5, the lowest numbers in the block that follows TabPage3.
    ''' </summary>
    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Friend WithEvents TextBox10 As System.Windows.Forms.TextBox
    Friend WithEvents RadioButton17 As System.Windows.Forms.RadioButton
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents TextBox11 As System.Windows.Forms.TextBox
    Friend WithEvents RadioButton18 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton19 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton20 As System.Windows.Forms.RadioButton
    ''' <summary>
    ''' TabPage4 heads the block for GroupBox12 down to GroupBox9. Like TabPage3, it gets its pink
    ''' background by name in Pretty_Pink.
    ''' </summary>
    Friend WithEvents TabPage4 As System.Windows.Forms.TabPage
    ''' <summary>
    ''' For N = 12 the pattern gives TextBox24 and TextBox25, RadioButton45 to RadioButton48 and
    ''' Button12, the highest numbers declared in this block.
    ''' </summary>
    Friend WithEvents GroupBox12 As System.Windows.Forms.GroupBox
    Friend WithEvents TextBox24 As System.Windows.Forms.TextBox
    Friend WithEvents RadioButton45 As System.Windows.Forms.RadioButton
    Friend WithEvents Button12 As System.Windows.Forms.Button
    Friend WithEvents TextBox25 As System.Windows.Forms.TextBox
    Friend WithEvents RadioButton46 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton47 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton48 As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBox11 As System.Windows.Forms.GroupBox
    ''' <summary>
    ''' For N = 11: 2×11 = 22 and 23 for the text boxes, 4×11−3 = 41 up to 44 for the radio buttons,
    ''' and Button11.
    ''' </summary>
    Friend WithEvents TextBox22 As System.Windows.Forms.TextBox
    Friend WithEvents RadioButton41 As System.Windows.Forms.RadioButton
    Friend WithEvents Button11 As System.Windows.Forms.Button
    Friend WithEvents TextBox23 As System.Windows.Forms.TextBox
    Friend WithEvents RadioButton42 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton43 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton44 As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBox10 As System.Windows.Forms.GroupBox
    Friend WithEvents TextBox20 As System.Windows.Forms.TextBox
    Friend WithEvents RadioButton37 As System.Windows.Forms.RadioButton
    Friend WithEvents Button10 As System.Windows.Forms.Button
    Friend WithEvents TextBox21 As System.Windows.Forms.TextBox
    Friend WithEvents RadioButton38 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton39 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton40 As System.Windows.Forms.RadioButton
    ''' <summary>
    ''' For N = 9: TextBox18 and TextBox19, RadioButton33 to RadioButton36 (4×9−3 = 33), and
    ''' Button9.
    ''' </summary>
    Friend WithEvents GroupBox9 As System.Windows.Forms.GroupBox
    Friend WithEvents TextBox18 As System.Windows.Forms.TextBox
    Friend WithEvents RadioButton33 As System.Windows.Forms.RadioButton
    Friend WithEvents Button9 As System.Windows.Forms.Button
    Friend WithEvents TextBox19 As System.Windows.Forms.TextBox
    Friend WithEvents RadioButton34 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton35 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton36 As System.Windows.Forms.RadioButton
    ''' <summary>
    ''' Label1 and Label2 are the only labels the theme names. Any other label on the form keeps its
    ''' designer colours when Pretty_Pink runs.
    ''' </summary>
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label

    ''' <summary>
    ''' Applies the pink theme by naming each control in turn. Every field it touches must already
    ''' hold a control, so call it only after the form's controls have been created. A field that is
    ''' still Nothing throws a NullReferenceException at its line, and the controls listed after it
    ''' keep their old colours. The previous colours are not stored, so this method cannot undo
    ''' itself. Running it a second time leaves the same result.
    ''' </summary>
    Private Sub Pretty_Pink()
        ' Controls whose colour was never set follow their parent's colour. This method does not
        ' rely on that: it sets every listed control directly, so the outcome does not depend on
        ' which container each control sits in.
        Me.BackColor = System.Drawing.Color.Pink
        ' Each tab page is set directly rather than relying on the form colour to reach it through
        ' the tab control.
        Me.TabPage1.BackColor = System.Drawing.Color.Pink
        ' Each tab page is named separately. A page left out of these lines keeps the BackColor it
        ' had, even though the form turns pink. TabPage3 and TabPage4 follow the same rule as
        ' TabPage1.
        Me.TabPage3.BackColor = System.Drawing.Color.Pink
        Me.TabPage4.BackColor = System.Drawing.Color.Pink

        ' The lists below are written out by hand. Each list holds 25 text boxes, 48 radio
        ' buttons, 12 group boxes, 14 buttons and 2 labels. For example, 12 groups with 4 radio
        ' buttons each gives 48, and 12 groups with 2 text boxes each plus TextBox1 gives 25. A
        ' control added to the form keeps its old colours until it is added to every list that
        ' applies to it, for both ForeColor and BackColor. The order of the assignments does not
        ' matter, because each one sets a single property on a single control.
        ' Questions 13 to 16 add TextBox26 to TextBox33, RadioButton49 to RadioButton64 and
        ' GroupBox13 to GroupBox16 to the text box, radio button and group box lists.
        Me.TextBox1.ForeColor = System.Drawing.Color.Black
        ' A text box's text colour and its background are set in two separate lists. Black on pink
        ' appears only once both lists have run. If an exception stops the method between them,
        ' the text boxes are left with black text on their previous background.
        Me.TextBox2.ForeColor = System.Drawing.Color.Black
        Me.TextBox3.ForeColor = System.Drawing.Color.Black
        Me.TextBox4.ForeColor = System.Drawing.Color.Black
        Me.TextBox5.ForeColor = System.Drawing.Color.Black
        Me.TextBox6.ForeColor = System.Drawing.Color.Black
        Me.TextBox7.ForeColor = System.Drawing.Color.Black
        Me.TextBox8.ForeColor = System.Drawing.Color.Black
        Me.TextBox9.ForeColor = System.Drawing.Color.Black
        Me.TextBox10.ForeColor = System.Drawing.Color.Black
        Me.TextBox11.ForeColor = System.Drawing.Color.Black
        Me.TextBox12.ForeColor = System.Drawing.Color.Black
        Me.TextBox13.ForeColor = System.Drawing.Color.Black
        Me.TextBox14.ForeColor = System.Drawing.Color.Black
        Me.TextBox15.ForeColor = System.Drawing.Color.Black
        Me.TextBox16.ForeColor = System.Drawing.Color.Black
        Me.TextBox17.ForeColor = System.Drawing.Color.Black
        Me.TextBox18.ForeColor = System.Drawing.Color.Black
        Me.TextBox19.ForeColor = System.Drawing.Color.Black
        Me.TextBox20.ForeColor = System.Drawing.Color.Black
        Me.TextBox21.ForeColor = System.Drawing.Color.Black
        Me.TextBox22.ForeColor = System.Drawing.Color.Black
        Me.TextBox23.ForeColor = System.Drawing.Color.Black
        Me.TextBox24.ForeColor = System.Drawing.Color.Black
        Me.TextBox25.ForeColor = System.Drawing.Color.Black
        ' TextBox26 to TextBox33 extend the list to 33 text boxes. Every name here must match a
        ' declared field of the class, or the form does not compile.
        Me.TextBox26.ForeColor = System.Drawing.Color.Black
        Me.TextBox27.ForeColor = System.Drawing.Color.Black
        Me.TextBox28.ForeColor = System.Drawing.Color.Black
        Me.TextBox29.ForeColor = System.Drawing.Color.Black
        Me.TextBox30.ForeColor = System.Drawing.Color.Black
        Me.TextBox31.ForeColor = System.Drawing.Color.Black
        Me.TextBox32.ForeColor = System.Drawing.Color.Black
        ' TextBox33 closes the ForeColor list. Its pink BackColor is set in the matching list
        ' further down, which runs to the same number.
        Me.TextBox33.ForeColor = System.Drawing.Color.Black

        ' Radio button text is set directly. The group box ForeColor further down would only reach
        ' radio buttons that have no colour of their own.
        Me.RadioButton1.ForeColor = System.Drawing.Color.Black
        Me.RadioButton2.ForeColor = System.Drawing.Color.Black
        Me.RadioButton3.ForeColor = System.Drawing.Color.Black
        Me.RadioButton4.ForeColor = System.Drawing.Color.Black
        Me.RadioButton5.ForeColor = System.Drawing.Color.Black
        Me.RadioButton6.ForeColor = System.Drawing.Color.Black
        Me.RadioButton7.ForeColor = System.Drawing.Color.Black
        Me.RadioButton8.ForeColor = System.Drawing.Color.Black
        Me.RadioButton9.ForeColor = System.Drawing.Color.Black
        Me.RadioButton10.ForeColor = System.Drawing.Color.Black
        Me.RadioButton11.ForeColor = System.Drawing.Color.Black
        Me.RadioButton12.ForeColor = System.Drawing.Color.Black
        Me.RadioButton13.ForeColor = System.Drawing.Color.Black
        Me.RadioButton14.ForeColor = System.Drawing.Color.Black
        Me.RadioButton15.ForeColor = System.Drawing.Color.Black
        Me.RadioButton16.ForeColor = System.Drawing.Color.Black
        Me.RadioButton17.ForeColor = System.Drawing.Color.Black
        Me.RadioButton18.ForeColor = System.Drawing.Color.Black
        Me.RadioButton19.ForeColor = System.Drawing.Color.Black
        Me.RadioButton20.ForeColor = System.Drawing.Color.Black
        Me.RadioButton21.ForeColor = System.Drawing.Color.Black
        Me.RadioButton22.ForeColor = System.Drawing.Color.Black
        Me.RadioButton23.ForeColor = System.Drawing.Color.Black
        Me.RadioButton24.ForeColor = System.Drawing.Color.Black
        Me.RadioButton25.ForeColor = System.Drawing.Color.Black
        Me.RadioButton26.ForeColor = System.Drawing.Color.Black
        Me.RadioButton25.ForeColor = System.Drawing.Color.Black
        Me.RadioButton26.ForeColor = System.Drawing.Color.Black
        Me.RadioButton27.ForeColor = System.Drawing.Color.Black
        Me.RadioButton28.ForeColor = System.Drawing.Color.Black
        Me.RadioButton29.ForeColor = System.Drawing.Color.Black
        Me.RadioButton30.ForeColor = System.Drawing.Color.Black
        Me.RadioButton31.ForeColor = System.Drawing.Color.Black
        Me.RadioButton32.ForeColor = System.Drawing.Color.Black
        Me.RadioButton33.ForeColor = System.Drawing.Color.Black
        Me.RadioButton34.ForeColor = System.Drawing.Color.Black
        Me.RadioButton35.ForeColor = System.Drawing.Color.Black
        Me.RadioButton36.ForeColor = System.Drawing.Color.Black
        Me.RadioButton37.ForeColor = System.Drawing.Color.Black
        Me.RadioButton38.ForeColor = System.Drawing.Color.Black
        Me.RadioButton39.ForeColor = System.Drawing.Color.Black
        Me.RadioButton40.ForeColor = System.Drawing.Color.Black
        Me.RadioButton41.ForeColor = System.Drawing.Color.Black
        Me.RadioButton42.ForeColor = System.Drawing.Color.Black
        Me.RadioButton43.ForeColor = System.Drawing.Color.Black
        Me.RadioButton44.ForeColor = System.Drawing.Color.Black
        Me.RadioButton45.ForeColor = System.Drawing.Color.Black
        Me.RadioButton46.ForeColor = System.Drawing.Color.Black
        Me.RadioButton47.ForeColor = System.Drawing.Color.Black
        Me.RadioButton48.ForeColor = System.Drawing.Color.Black
        ' RadioButton49 to RadioButton64 are the sixteen options of questions 13 to 16: 4×12+1 =
        ' 49 opens question 13, and 4×16 = 64 closes question 16.
        Me.RadioButton49.ForeColor = System.Drawing.Color.Black
        Me.RadioButton50.ForeColor = System.Drawing.Color.Black
        Me.RadioButton51.ForeColor = System.Drawing.Color.Black
        Me.RadioButton52.ForeColor = System.Drawing.Color.Black
        Me.RadioButton53.ForeColor = System.Drawing.Color.Black
        Me.RadioButton54.ForeColor = System.Drawing.Color.Black
        Me.RadioButton55.ForeColor = System.Drawing.Color.Black
        Me.RadioButton56.ForeColor = System.Drawing.Color.Black
        Me.RadioButton57.ForeColor = System.Drawing.Color.Black
        Me.RadioButton58.ForeColor = System.Drawing.Color.Black
        Me.RadioButton59.ForeColor = System.Drawing.Color.Black
        Me.RadioButton60.ForeColor = System.Drawing.Color.Black
        Me.RadioButton61.ForeColor = System.Drawing.Color.Black
        Me.RadioButton62.ForeColor = System.Drawing.Color.Black
        Me.RadioButton63.ForeColor = System.Drawing.Color.Black
        ' RadioButton64 closes the text colour list for radio buttons. The pink background list
        ' below ends at the same control, so the two lists cover the same range.
        Me.RadioButton64.ForeColor = System.Drawing.Color.Black

        ' A group box ForeColor colours its caption and becomes the default text colour for any
        ' child without its own. The children here are already set directly, so these lines mainly
        ' change the captions.
        Me.GroupBox1.ForeColor = System.Drawing.Color.Black
        Me.GroupBox2.ForeColor = System.Drawing.Color.Black
        Me.GroupBox3.ForeColor = System.Drawing.Color.Black
        Me.GroupBox4.ForeColor = System.Drawing.Color.Black
        Me.GroupBox5.ForeColor = System.Drawing.Color.Black
        Me.GroupBox6.ForeColor = System.Drawing.Color.Black
        Me.GroupBox7.ForeColor = System.Drawing.Color.Black
        Me.GroupBox8.ForeColor = System.Drawing.Color.Black
        Me.GroupBox9.ForeColor = System.Drawing.Color.Black
        Me.GroupBox10.ForeColor = System.Drawing.Color.Black
        Me.GroupBox11.ForeColor = System.Drawing.Color.Black
        Me.GroupBox12.ForeColor = System.Drawing.Color.Black
        ' GroupBox13 to GroupBox16 bring the group boxes to 16. The BackColor list below names the
        ' same 16, so each black caption sits on a pink box.
        Me.GroupBox13.ForeColor = System.Drawing.Color.Black
        Me.GroupBox14.ForeColor = System.Drawing.Color.Black
        Me.GroupBox15.ForeColor = System.Drawing.Color.Black
        Me.GroupBox16.ForeColor = System.Drawing.Color.Black


        ' Labels get both colours. Their background then matches the pink even if a different
        ' BackColor was given to them at design time.
        Me.Label1.ForeColor = System.Drawing.Color.Black
        Me.Label2.ForeColor = System.Drawing.Color.Black
        ' The label ForeColor lines come before the BackColor lines, but each line sets an
        ' independent property, so swapping them gives the same result.
        Me.Label1.BackColor = System.Drawing.Color.Pink
        Me.Label2.BackColor = System.Drawing.Color.Pink

        ' Text boxes need their own BackColor. By default a TextBox draws with the system window
        ' colour rather than its parent's, so the pink around it would not show through.
        Me.TextBox1.BackColor = System.Drawing.Color.Pink
        Me.TextBox2.BackColor = System.Drawing.Color.Pink
        Me.TextBox3.BackColor = System.Drawing.Color.Pink
        Me.TextBox4.BackColor = System.Drawing.Color.Pink
        Me.TextBox5.BackColor = System.Drawing.Color.Pink
        Me.TextBox6.BackColor = System.Drawing.Color.Pink
        Me.TextBox7.BackColor = System.Drawing.Color.Pink
        Me.TextBox8.BackColor = System.Drawing.Color.Pink
        Me.TextBox9.BackColor = System.Drawing.Color.Pink
        Me.TextBox10.BackColor = System.Drawing.Color.Pink
        Me.TextBox11.BackColor = System.Drawing.Color.Pink
        Me.TextBox12.BackColor = System.Drawing.Color.Pink
        Me.TextBox13.BackColor = System.Drawing.Color.Pink
        Me.TextBox14.BackColor = System.Drawing.Color.Pink
        Me.TextBox15.BackColor = System.Drawing.Color.Pink
        Me.TextBox16.BackColor = System.Drawing.Color.Pink
        Me.TextBox17.BackColor = System.Drawing.Color.Pink
        Me.TextBox18.BackColor = System.Drawing.Color.Pink
        Me.TextBox19.BackColor = System.Drawing.Color.Pink
        Me.TextBox20.BackColor = System.Drawing.Color.Pink
        Me.TextBox21.BackColor = System.Drawing.Color.Pink
        Me.TextBox22.BackColor = System.Drawing.Color.Pink
        Me.TextBox23.BackColor = System.Drawing.Color.Pink
        Me.TextBox24.BackColor = System.Drawing.Color.Pink
        Me.TextBox25.BackColor = System.Drawing.Color.Pink
        ' TextBox26 to TextBox33 get pink backgrounds here to match the black text set above.
        ' Leaving one out would show black text on the system window colour.
        Me.TextBox26.BackColor = System.Drawing.Color.Pink
        Me.TextBox27.BackColor = System.Drawing.Color.Pink
        Me.TextBox28.BackColor = System.Drawing.Color.Pink
        Me.TextBox29.BackColor = System.Drawing.Color.Pink
        Me.TextBox30.BackColor = System.Drawing.Color.Pink
        Me.TextBox31.BackColor = System.Drawing.Color.Pink
        Me.TextBox32.BackColor = System.Drawing.Color.Pink
        Me.TextBox33.BackColor = System.Drawing.Color.Pink

        ' A RadioButton takes its BackColor from its parent until one is set on it. Setting pink
        ' on each one here fixes the option backgrounds, whatever colour the group boxes get in
        ' the list after this one and whatever order the two lists run in.
        Me.RadioButton1.BackColor = System.Drawing.Color.Pink
        Me.RadioButton2.BackColor = System.Drawing.Color.Pink
        Me.RadioButton3.BackColor = System.Drawing.Color.Pink
        Me.RadioButton4.BackColor = System.Drawing.Color.Pink
        Me.RadioButton5.BackColor = System.Drawing.Color.Pink
        Me.RadioButton6.BackColor = System.Drawing.Color.Pink
        Me.RadioButton7.BackColor = System.Drawing.Color.Pink
        Me.RadioButton8.BackColor = System.Drawing.Color.Pink
        Me.RadioButton9.BackColor = System.Drawing.Color.Pink
        Me.RadioButton10.BackColor = System.Drawing.Color.Pink
        Me.RadioButton11.BackColor = System.Drawing.Color.Pink
        Me.RadioButton12.BackColor = System.Drawing.Color.Pink
        Me.RadioButton13.BackColor = System.Drawing.Color.Pink
        Me.RadioButton14.BackColor = System.Drawing.Color.Pink
        Me.RadioButton15.BackColor = System.Drawing.Color.Pink
        Me.RadioButton16.BackColor = System.Drawing.Color.Pink
        Me.RadioButton17.BackColor = System.Drawing.Color.Pink
        Me.RadioButton18.BackColor = System.Drawing.Color.Pink
        Me.RadioButton19.BackColor = System.Drawing.Color.Pink
        Me.RadioButton20.BackColor = System.Drawing.Color.Pink
        Me.RadioButton21.BackColor = System.Drawing.Color.Pink
        Me.RadioButton22.BackColor = System.Drawing.Color.Pink
        Me.RadioButton23.BackColor = System.Drawing.Color.Pink
        Me.RadioButton24.BackColor = System.Drawing.Color.Pink
        Me.RadioButton25.BackColor = System.Drawing.Color.Pink
        Me.RadioButton26.BackColor = System.Drawing.Color.Pink
        Me.RadioButton25.BackColor = System.Drawing.Color.Pink
        Me.RadioButton26.BackColor = System.Drawing.Color.Pink
        Me.RadioButton27.BackColor = System.Drawing.Color.Pink
        Me.RadioButton28.BackColor = System.Drawing.Color.Pink
        Me.RadioButton29.BackColor = System.Drawing.Color.Pink
        Me.RadioButton30.BackColor = System.Drawing.Color.Pink
        Me.RadioButton31.BackColor = System.Drawing.Color.Pink
        Me.RadioButton32.BackColor = System.Drawing.Color.Pink
        Me.RadioButton33.BackColor = System.Drawing.Color.Pink
        Me.RadioButton34.BackColor = System.Drawing.Color.Pink
        Me.RadioButton35.BackColor = System.Drawing.Color.Pink
        Me.RadioButton36.BackColor = System.Drawing.Color.Pink
        Me.RadioButton37.BackColor = System.Drawing.Color.Pink
        Me.RadioButton38.BackColor = System.Drawing.Color.Pink
        Me.RadioButton39.BackColor = System.Drawing.Color.Pink
        Me.RadioButton40.BackColor = System.Drawing.Color.Pink
        Me.RadioButton41.BackColor = System.Drawing.Color.Pink
        Me.RadioButton42.BackColor = System.Drawing.Color.Pink
        Me.RadioButton43.BackColor = System.Drawing.Color.Pink
        Me.RadioButton44.BackColor = System.Drawing.Color.Pink
        Me.RadioButton45.BackColor = System.Drawing.Color.Pink
        Me.RadioButton46.BackColor = System.Drawing.Color.Pink
        Me.RadioButton47.BackColor = System.Drawing.Color.Pink
        Me.RadioButton48.BackColor = System.Drawing.Color.Pink
        ' Options 49 to 64 get the same pink background as the first 48, so the four questions 13
        ' to 16 match the earlier ones.
        Me.RadioButton49.BackColor = System.Drawing.Color.Pink
        Me.RadioButton50.BackColor = System.Drawing.Color.Pink
        Me.RadioButton51.BackColor = System.Drawing.Color.Pink
        Me.RadioButton52.BackColor = System.Drawing.Color.Pink
        Me.RadioButton53.BackColor = System.Drawing.Color.Pink
        Me.RadioButton54.BackColor = System.Drawing.Color.Pink
        Me.RadioButton55.BackColor = System.Drawing.Color.Pink
        Me.RadioButton56.BackColor = System.Drawing.Color.Pink
        Me.RadioButton57.BackColor = System.Drawing.Color.Pink
        Me.RadioButton58.BackColor = System.Drawing.Color.Pink
        Me.RadioButton59.BackColor = System.Drawing.Color.Pink
        Me.RadioButton60.BackColor = System.Drawing.Color.Pink
        Me.RadioButton61.BackColor = System.Drawing.Color.Pink
        Me.RadioButton62.BackColor = System.Drawing.Color.Pink
        Me.RadioButton63.BackColor = System.Drawing.Color.Pink
        Me.RadioButton64.BackColor = System.Drawing.Color.Pink

        ' The radio buttons inside each group box are already pink. This sets the rest of the box,
        ' including the area behind the caption.
        Me.GroupBox1.BackColor = System.Drawing.Color.Pink
        Me.GroupBox2.BackColor = System.Drawing.Color.Pink
        Me.GroupBox3.BackColor = System.Drawing.Color.Pink
        Me.GroupBox4.BackColor = System.Drawing.Color.Pink
        Me.GroupBox5.BackColor = System.Drawing.Color.Pink
        Me.GroupBox6.BackColor = System.Drawing.Color.Pink
        Me.GroupBox7.BackColor = System.Drawing.Color.Pink
        Me.GroupBox8.BackColor = System.Drawing.Color.Pink
        Me.GroupBox9.BackColor = System.Drawing.Color.Pink
        Me.GroupBox10.BackColor = System.Drawing.Color.Pink
        Me.GroupBox11.BackColor = System.Drawing.Color.Pink
        Me.GroupBox12.BackColor = System.Drawing.Color.Pink
        ' GroupBox13 to GroupBox16 get pink backgrounds as well. Their radio buttons already carry
        ' their own pink, so this changes the box area and the space behind the caption.
        Me.GroupBox13.BackColor = System.Drawing.Color.Pink
        Me.GroupBox14.BackColor = System.Drawing.Color.Pink
        Me.GroupBox15.BackColor = System.Drawing.Color.Pink
        Me.GroupBox16.BackColor = System.Drawing.Color.Pink

        ' Buttons get only a text colour. Their background is left unchanged, so the black text
        ' sits on each button's own face rather than on pink.
        Me.Button1.ForeColor = System.Drawing.Color.Black
        ' Pacific_Red on Test_Green_Belt uses the same list shape with red on black, and it too
        ' gives its buttons black text without touching their background. A control added to
        ' either form needs its own lines in that form's method.
        Me.Button2.ForeColor = System.Drawing.Color.Black
        Me.Button3.ForeColor = System.Drawing.Color.Black
        Me.Button4.ForeColor = System.Drawing.Color.Black
        Me.Button5.ForeColor = System.Drawing.Color.Black
        Me.Button6.ForeColor = System.Drawing.Color.Black
        Me.Button7.ForeColor = System.Drawing.Color.Black
        Me.Button8.ForeColor = System.Drawing.Color.Black
        Me.Button9.ForeColor = System.Drawing.Color.Black
        Me.Button10.ForeColor = System.Drawing.Color.Black
        Me.Button11.ForeColor = System.Drawing.Color.Black
        Me.Button12.ForeColor = System.Drawing.Color.Black
        ' Button17 and Button18 get the same black text. A button not named in this list keeps the
        ' ForeColor it had, because nothing here walks the form's Controls collection.
        Me.Button17.ForeColor = System.Drawing.Color.Black
        ' Setting ForeColor or BackColor on a Windows Forms control makes that control repaint, so
        ' the method needs no Refresh call after this last assignment.
        Me.Button18.ForeColor = System.Drawing.Color.Black

    End Sub

End Class
