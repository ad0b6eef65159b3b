Partial Public Class Test_White_belt
    Inherits System.Windows.Forms.Form

    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents RadioButton3 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton2 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton1 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton4 As System.Windows.Forms.RadioButton
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents TextBox4 As System.Windows.Forms.TextBox
    Friend WithEvents RadioButton5 As System.Windows.Forms.RadioButton
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents TextBox5 As System.Windows.Forms.TextBox
    Friend WithEvents RadioButton6 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton7 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton8 As System.Windows.Forms.RadioButton
    Friend WithEvents TextBox3 As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents TextBox6 As System.Windows.Forms.TextBox
    Friend WithEvents RadioButton9 As System.Windows.Forms.RadioButton
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents TextBox7 As System.Windows.Forms.TextBox
    Friend WithEvents RadioButton10 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton11 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton12 As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents TextBox8 As System.Windows.Forms.TextBox
    Friend WithEvents RadioButton13 As System.Windows.Forms.RadioButton
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents TextBox9 As System.Windows.Forms.TextBox
    Friend WithEvents RadioButton14 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton15 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton16 As System.Windows.Forms.RadioButton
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
    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Friend WithEvents TextBox10 As System.Windows.Forms.TextBox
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
    Friend WithEvents Button17 As System.Windows.Forms.Button
    Friend WithEvents Button18 As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label

    ''' <summary>
    ''' Applies the silver scheme by assigning each control by name. Every assignment is a fixed
    ''' value, so calling this more than once leaves the form in the same state. It must run only
    ''' after the controls exist: a field that is still Nothing throws NullReferenceException there,
    ''' and every later assignment in this method is skipped. A control added to the form later is
    ''' not covered until a line for it is added here.
    ''' </summary>
    Private Sub Classic_silver()
        ' Color.Silver is the named colour with RGB 192, 192, 192. Child controls that never get
        ' their own BackColor take the form's BackColor, so this line is the fallback for anything
        ' not listed below.
        Me.BackColor = Color.Silver

        ' Each tab page gets its own value rather than relying on the form's colour, so a page
        ' colour set elsewhere is overwritten here. The order of the pages in this block has no
        ' effect.
        TabPage1.BackColor = Color.Silver
        TabPage5.BackColor = Color.Silver
        TabPage3.BackColor = Color.Silver
        TabPage4.BackColor = Color.Silver

        ' Text colour is set to black on all 33 text boxes, TextBox1 through TextBox33. The order
        ' of the blocks in this method does not matter, because no assignment reads a value that
        ' another one writes.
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

        ' The answer options, RadioButton1 through RadioButton64, get black text. That is 64
        ' options, four for each of the 16 groups numbered below.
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

        ' A group box's ForeColor colours its caption. Any child without its own ForeColor also
        ' takes it from the group, but the answer options above already have explicit values.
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

        ' Labels get both text and background colour, so each label matches the silver page
        ' instead of keeping a colour of its own.
        Label1.ForeColor = Color.Black
        Label2.ForeColor = Color.Black

        Label1.BackColor = Color.Silver
        Label2.BackColor = Color.Silver
        ' Text boxes do not take their background from the parent. Without these lines they keep
        ' the system window colour and stand out against the silver pages.
        TextBox1.BackColor = Color.Silver
        TextBox2.BackColor = Color.Silver
        TextBox3.BackColor = Color.Silver
        TextBox4.BackColor = Color.Silver
        TextBox5.BackColor = Color.Silver
        TextBox6.BackColor = Color.Silver
        TextBox7.BackColor = Color.Silver
        TextBox8.BackColor = Color.Silver
        TextBox9.BackColor = Color.Silver
        TextBox10.BackColor = Color.Silver
        TextBox11.BackColor = Color.Silver
        TextBox12.BackColor = Color.Silver
        TextBox13.BackColor = Color.Silver
        TextBox14.BackColor = Color.Silver
        TextBox15.BackColor = Color.Silver
        TextBox16.BackColor = Color.Silver
        TextBox17.BackColor = Color.Silver
        TextBox18.BackColor = Color.Silver
        TextBox19.BackColor = Color.Silver
        TextBox20.BackColor = Color.Silver
        TextBox21.BackColor = Color.Silver
        TextBox22.BackColor = Color.Silver
        TextBox23.BackColor = Color.Silver
        TextBox24.BackColor = Color.Silver
        TextBox25.BackColor = Color.Silver
        TextBox26.BackColor = Color.Silver
        TextBox27.BackColor = Color.Silver
        TextBox28.BackColor = Color.Silver
        TextBox29.BackColor = Color.Silver
        TextBox30.BackColor = Color.Silver
        TextBox31.BackColor = Color.Silver
        TextBox32.BackColor = Color.Silver
        TextBox33.BackColor = Color.Silver

        ' Each answer option gets the same background as the page, so the area around its circle
        ' blends into the silver. These lines cover the same 64 options as the text-colour block.
        RadioButton1.BackColor = Color.Silver
        RadioButton2.BackColor = Color.Silver
        RadioButton3.BackColor = Color.Silver
        RadioButton4.BackColor = Color.Silver
        RadioButton5.BackColor = Color.Silver
        RadioButton6.BackColor = Color.Silver
        RadioButton7.BackColor = Color.Silver
        RadioButton8.BackColor = Color.Silver
        RadioButton9.BackColor = Color.Silver
        RadioButton10.BackColor = Color.Silver
        RadioButton11.BackColor = Color.Silver
        RadioButton12.BackColor = Color.Silver
        RadioButton13.BackColor = Color.Silver
        RadioButton14.BackColor = Color.Silver
        RadioButton15.BackColor = Color.Silver
        RadioButton16.BackColor = Color.Silver
        RadioButton17.BackColor = Color.Silver
        RadioButton18.BackColor = Color.Silver
        RadioButton19.BackColor = Color.Silver
        RadioButton20.BackColor = Color.Silver
        RadioButton21.BackColor = Color.Silver
        RadioButton22.BackColor = Color.Silver
        RadioButton23.BackColor = Color.Silver
        RadioButton24.BackColor = Color.Silver
        RadioButton25.BackColor = Color.Silver
        RadioButton26.BackColor = Color.Silver
        RadioButton25.BackColor = Color.Silver
        RadioButton26.BackColor = Color.Silver
        RadioButton27.BackColor = Color.Silver
        RadioButton28.BackColor = Color.Silver
        RadioButton29.BackColor = Color.Silver
        RadioButton30.BackColor = Color.Silver
        RadioButton31.BackColor = Color.Silver
        RadioButton32.BackColor = Color.Silver
        RadioButton33.BackColor = Color.Silver
        RadioButton34.BackColor = Color.Silver
        RadioButton35.BackColor = Color.Silver
        RadioButton36.BackColor = Color.Silver
        RadioButton37.BackColor = Color.Silver
        RadioButton38.BackColor = Color.Silver
        RadioButton39.BackColor = Color.Silver
        RadioButton40.BackColor = Color.Silver
        RadioButton41.BackColor = Color.Silver
        RadioButton42.BackColor = Color.Silver
        RadioButton43.BackColor = Color.Silver
        RadioButton44.BackColor = Color.Silver
        RadioButton45.BackColor = Color.Silver
        RadioButton46.BackColor = Color.Silver
        RadioButton47.BackColor = Color.Silver
        RadioButton48.BackColor = Color.Silver
        RadioButton49.BackColor = Color.Silver
        RadioButton50.BackColor = Color.Silver
        RadioButton51.BackColor = Color.Silver
        RadioButton52.BackColor = Color.Silver
        RadioButton53.BackColor = Color.Silver
        RadioButton54.BackColor = Color.Silver
        RadioButton55.BackColor = Color.Silver
        RadioButton56.BackColor = Color.Silver
        RadioButton57.BackColor = Color.Silver
        RadioButton58.BackColor = Color.Silver
        RadioButton59.BackColor = Color.Silver
        RadioButton60.BackColor = Color.Silver
        RadioButton61.BackColor = Color.Silver
        RadioButton62.BackColor = Color.Silver
        RadioButton63.BackColor = Color.Silver
        RadioButton64.BackColor = Color.Silver

        ' Group backgrounds are set explicitly so each question block matches the tab page.
        ' Controls inside a group that have no BackColor of their own take this value.
        GroupBox1.BackColor = Color.Silver
        GroupBox2.BackColor = Color.Silver
        GroupBox3.BackColor = Color.Silver
        GroupBox4.BackColor = Color.Silver
        GroupBox5.BackColor = Color.Silver
        GroupBox6.BackColor = Color.Silver
        GroupBox7.BackColor = Color.Silver
        GroupBox8.BackColor = Color.Silver
        GroupBox9.BackColor = Color.Silver
        GroupBox10.BackColor = Color.Silver
        GroupBox11.BackColor = Color.Silver
        GroupBox12.BackColor = Color.Silver
        GroupBox13.BackColor = Color.Silver
        GroupBox14.BackColor = Color.Silver
        GroupBox15.BackColor = Color.Silver
        GroupBox16.BackColor = Color.Silver


        ' Buttons get only a text colour here, never a background, so each button keeps whatever
        ' background it already had. The set runs Button1 through Button18: 16 numbered alongside
        ' the groups, plus Button17 and Button18.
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
