Partial Public Class Test_Blue_Tag
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' WithEvents lets Handles clauses attach to these fields. Assigning a different control to one
    ''' of them moves those handlers to the new control. After each GroupBox the fields list four
    ''' radio buttons, two text boxes and one button, for 16 groups, 64 radio buttons, 32 text boxes
    ''' and 16 buttons. TextBox1, Button17, Button18, Label1 and Label2 appear outside that pattern.
    ''' </summary>
    Friend WithEvents Button18 As System.Windows.Forms.Button
    Friend WithEvents Button17 As System.Windows.Forms.Button
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    ''' <summary>
    ''' TabPage1 holds GroupBox1 to GroupBox4, listed just after it in declaration order. TabPage3,
    ''' TabPage4 and TabPage5 are followed in turn by the next four groups each.
    ''' </summary>
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents TextBox8 As System.Windows.Forms.TextBox
    Friend WithEvents RadioButton13 As System.Windows.Forms.RadioButton
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents TextBox9 As System.Windows.Forms.TextBox
    Friend WithEvents RadioButton14 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton15 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton16 As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents TextBox6 As System.Windows.Forms.TextBox
    Friend WithEvents RadioButton9 As System.Windows.Forms.RadioButton
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents TextBox7 As System.Windows.Forms.TextBox
    Friend WithEvents RadioButton10 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton11 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton12 As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents TextBox4 As System.Windows.Forms.TextBox
    Friend WithEvents RadioButton5 As System.Windows.Forms.RadioButton
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents TextBox5 As System.Windows.Forms.TextBox
    Friend WithEvents RadioButton6 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton7 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton8 As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents TextBox3 As System.Windows.Forms.TextBox
    Friend WithEvents RadioButton4 As System.Windows.Forms.RadioButton
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents RadioButton3 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton2 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton1 As System.Windows.Forms.RadioButton
    Friend WithEvents TabPage3 As System.Windows.Forms.TabPage
    Friend WithEvents GroupBox8 As System.Windows.Forms.GroupBox
    Friend WithEvents TextBox16 As System.Windows.Forms.TextBox
    Friend WithEvents RadioButton29 As System.Windows.Forms.RadioButton
    Friend WithEvents Button8 As System.Windows.Forms.Button
    Friend WithEvents TextBox17 As System.Windows.Forms.TextBox
    Friend WithEvents RadioButton30 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton31 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton32 As System.Windows.Forms.RadioButton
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
    Friend WithEvents Button14 As System.Windows.Forms.Button
    Friend WithEvents TextBox29 As System.Windows.Forms.TextBox
    Friend WithEvents RadioButton54 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton55 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton56 As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBox13 As System.Windows.Forms.GroupBox
    Friend WithEvents TextBox26 As System.Windows.Forms.TextBox
    Friend WithEvents RadioButton49 As System.Windows.Forms.RadioButton
    Friend WithEvents Button13 As System.Windows.Forms.Button
    Friend WithEvents TextBox27 As System.Windows.Forms.TextBox
    Friend WithEvents RadioButton50 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton51 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton52 As System.Windows.Forms.RadioButton
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label

#Region "Themes"
    ''' <summary>
    ''' Classic_silver gives the whole quiz form a silver background with black text by setting each
    ''' colour on each control by name. Every line is a plain property assignment, so the order of
    ''' the lines does not change the result, and calling the method again leaves the form the same.
    ''' Because it is Private, only code inside Test_Blue_Tag can run it.
    ''' </summary>
    Private Sub Classic_silver()
        ' Setting the form first gives a silver default to any control that takes its colour from
        ' its parent and has none of its own.
        Me.BackColor = Color.Silver
        ' The four tab pages are set directly, so each page is silver whatever the tab control
        ' between the form and the page passes down. Only TabPage1, TabPage3, TabPage4 and
        ' TabPage5 are declared here, so those are the pages this scheme colours.
        Me.TabPage1.BackColor = Color.Silver
        Me.TabPage5.BackColor = Color.Silver
        Me.TabPage3.BackColor = Color.Silver
        Me.TabPage4.BackColor = Color.Silver

        ' ForeColor is set on each control by name rather than only on the form. A control that
        ' already has its own colour, for example one set in the designer, ignores the value
        ' passed down from its parent. A control added to the form later is not covered until it
        ' gets a line here and a matching one in the BackColor block below.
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
        ' RadioButton1 to RadioButton64 are the answer choices. Black text keeps them readable on
        ' the silver fill set further down.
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
        ' A group box's ForeColor colours its caption. Children with no ForeColor of their own
        ' would inherit it, although every child here is also set directly.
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
        ' Label1 and Label2 get black text here and a silver background just below, so they match
        ' the form around them.
        Me.Label1.ForeColor = Color.Black
        Me.Label2.ForeColor = Color.Black

        ' The labels get their background explicitly so that they match even if another BackColor
        ' was set on them earlier.
        Me.Label1.BackColor = Color.Silver
        Me.Label2.BackColor = Color.Silver

        ' A TextBox does not take its background from its parent. Unless one is set, it shows the
        ' system window colour. Without these lines the answer boxes would stay light inside the
        ' silver groups. All of TextBox1 to TextBox33 have to be listed here for the scheme to
        ' reach them.
        Me.TextBox1.BackColor = Color.Silver
        Me.TextBox2.BackColor = Color.Silver
        Me.TextBox3.BackColor = Color.Silver
        Me.TextBox4.BackColor = Color.Silver
        Me.TextBox5.BackColor = Color.Silver
        Me.TextBox6.BackColor = Color.Silver
        Me.TextBox7.BackColor = Color.Silver
        Me.TextBox8.BackColor = Color.Silver
        Me.TextBox9.BackColor = Color.Silver
        Me.TextBox10.BackColor = Color.Silver
        Me.TextBox11.BackColor = Color.Silver
        Me.TextBox12.BackColor = Color.Silver
        Me.TextBox13.BackColor = Color.Silver
        Me.TextBox14.BackColor = Color.Silver
        Me.TextBox15.BackColor = Color.Silver
        Me.TextBox16.BackColor = Color.Silver
        Me.TextBox17.BackColor = Color.Silver
        Me.TextBox18.BackColor = Color.Silver
        Me.TextBox19.BackColor = Color.Silver
        Me.TextBox20.BackColor = Color.Silver
        Me.TextBox21.BackColor = Color.Silver
        Me.TextBox22.BackColor = Color.Silver
        Me.TextBox23.BackColor = Color.Silver
        Me.TextBox24.BackColor = Color.Silver
        Me.TextBox25.BackColor = Color.Silver
        Me.TextBox26.BackColor = Color.Silver
        Me.TextBox27.BackColor = Color.Silver
        Me.TextBox28.BackColor = Color.Silver
        Me.TextBox29.BackColor = Color.Silver
        Me.TextBox30.BackColor = Color.Silver
        Me.TextBox31.BackColor = Color.Silver
        Me.TextBox32.BackColor = Color.Silver
        Me.TextBox33.BackColor = Color.Silver
        ' Radio buttons sit inside the group boxes. An explicit silver here keeps the area behind
        ' each choice matching its group even if the button or the group had a different colour
        ' set earlier.
        Me.RadioButton1.BackColor = Color.Silver
        Me.RadioButton2.BackColor = Color.Silver
        Me.RadioButton3.BackColor = Color.Silver
        Me.RadioButton4.BackColor = Color.Silver
        Me.RadioButton5.BackColor = Color.Silver
        Me.RadioButton6.BackColor = Color.Silver
        Me.RadioButton7.BackColor = Color.Silver
        Me.RadioButton8.BackColor = Color.Silver
        Me.RadioButton9.BackColor = Color.Silver
        Me.RadioButton10.BackColor = Color.Silver
        Me.RadioButton11.BackColor = Color.Silver
        Me.RadioButton12.BackColor = Color.Silver
        Me.RadioButton13.BackColor = Color.Silver
        Me.RadioButton14.BackColor = Color.Silver
        Me.RadioButton15.BackColor = Color.Silver
        Me.RadioButton16.BackColor = Color.Silver
        Me.RadioButton17.BackColor = Color.Silver
        Me.RadioButton18.BackColor = Color.Silver
        Me.RadioButton19.BackColor = Color.Silver
        Me.RadioButton20.BackColor = Color.Silver
        Me.RadioButton21.BackColor = Color.Silver
        Me.RadioButton22.BackColor = Color.Silver
        Me.RadioButton23.BackColor = Color.Silver
        Me.RadioButton24.BackColor = Color.Silver
        Me.RadioButton25.BackColor = Color.Silver
        Me.RadioButton26.BackColor = Color.Silver
        Me.RadioButton25.BackColor = Color.Silver
        Me.RadioButton26.BackColor = Color.Silver
        Me.RadioButton27.BackColor = Color.Silver
        Me.RadioButton28.BackColor = Color.Silver
        Me.RadioButton29.BackColor = Color.Silver
        Me.RadioButton30.BackColor = Color.Silver
        Me.RadioButton31.BackColor = Color.Silver
        Me.RadioButton32.BackColor = Color.Silver
        Me.RadioButton33.BackColor = Color.Silver
        Me.RadioButton34.BackColor = Color.Silver
        Me.RadioButton35.BackColor = Color.Silver
        Me.RadioButton36.BackColor = Color.Silver
        Me.RadioButton37.BackColor = Color.Silver
        Me.RadioButton38.BackColor = Color.Silver
        Me.RadioButton39.BackColor = Color.Silver
        Me.RadioButton40.BackColor = Color.Silver
        Me.RadioButton41.BackColor = Color.Silver
        Me.RadioButton42.BackColor = Color.Silver
        Me.RadioButton43.BackColor = Color.Silver
        Me.RadioButton44.BackColor = Color.Silver
        Me.RadioButton45.BackColor = Color.Silver
        Me.RadioButton46.BackColor = Color.Silver
        Me.RadioButton47.BackColor = Color.Silver
        Me.RadioButton48.BackColor = Color.Silver
        Me.RadioButton49.BackColor = Color.Silver
        Me.RadioButton50.BackColor = Color.Silver
        Me.RadioButton51.BackColor = Color.Silver
        Me.RadioButton52.BackColor = Color.Silver
        Me.RadioButton53.BackColor = Color.Silver
        Me.RadioButton54.BackColor = Color.Silver
        Me.RadioButton55.BackColor = Color.Silver
        Me.RadioButton56.BackColor = Color.Silver
        Me.RadioButton57.BackColor = Color.Silver
        Me.RadioButton58.BackColor = Color.Silver
        Me.RadioButton59.BackColor = Color.Silver
        Me.RadioButton60.BackColor = Color.Silver
        Me.RadioButton61.BackColor = Color.Silver
        Me.RadioButton62.BackColor = Color.Silver
        Me.RadioButton63.BackColor = Color.Silver
        Me.RadioButton64.BackColor = Color.Silver
        ' The group boxes get their background after their children. Each child already has its
        ' own silver, so this order does not change what is shown.
        Me.GroupBox1.BackColor = Color.Silver
        Me.GroupBox2.BackColor = Color.Silver
        Me.GroupBox3.BackColor = Color.Silver
        Me.GroupBox4.BackColor = Color.Silver
        Me.GroupBox5.BackColor = Color.Silver
        Me.GroupBox6.BackColor = Color.Silver
        Me.GroupBox7.BackColor = Color.Silver
        Me.GroupBox8.BackColor = Color.Silver
        Me.GroupBox9.BackColor = Color.Silver
        Me.GroupBox10.BackColor = Color.Silver
        Me.GroupBox11.BackColor = Color.Silver
        Me.GroupBox12.BackColor = Color.Silver
        Me.GroupBox13.BackColor = Color.Silver
        Me.GroupBox14.BackColor = Color.Silver
        Me.GroupBox15.BackColor = Color.Silver
        Me.GroupBox16.BackColor = Color.Silver
        ' Only ForeColor is set on the buttons. Their BackColor is left alone, so Button1 to
        ' Button18 keep their own face colour and only the caption turns black.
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
#End Region
End Class
