Partial Public Class Test_White_belt
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Applies the red-on-black theme to every control on the test form. It changes only colours
    ''' and leaves text, layout and answer selections alone. Each line assigns a fixed value, so
    ''' calling it again gives the same result. Every control field starts as Nothing until
    ''' InitializeComponent creates it, so this must run after that, or the first assignment throws
    ''' a NullReferenceException.
    ''' </summary>
    Private Sub Pacific_Red()
        ' The form is the root container. Child controls that keep their inherited (ambient)
        ' BackColor pick up black from here. Controls that carry their own default background,
        ' like text boxes, need their own assignments further down.
        Me.BackColor = Color.Black 'Red Peacific TEMA

        ' Each tab page sits between the form and its group boxes and draws its own background. A
        ' page left out here shows its default colour behind its questions, even though the form
        ' is black.
        Me.TabPage1.BackColor = Color.Black 'Tab Pages
        Me.TabPage5.BackColor = Color.Black 'Tab Pages
        Me.TabPage3.BackColor = Color.Black 'Tab Pages
        Me.TabPage4.BackColor = Color.Black 'Tab Pages

        ' Text boxes default to the system window text and background colours instead of their
        ' parent's, so form colours never reach them. That is why every text box needs both a
        ' ForeColor line here and a BackColor line in the block further down.
        Me.TextBox1.ForeColor = Color.Red ' Text Boxes
        Me.TextBox2.ForeColor = Color.Red 'Text Boxes
        Me.TextBox3.ForeColor = Color.Red 'Text Boxes
        Me.TextBox4.ForeColor = Color.Red 'Text Boxes
        Me.TextBox5.ForeColor = Color.Red ' Text Boxes
        Me.TextBox6.ForeColor = Color.Red 'Text Boxes
        Me.TextBox7.ForeColor = Color.Red 'Text Boxes
        Me.TextBox8.ForeColor = Color.Red 'Text Boxes
        Me.TextBox9.ForeColor = Color.Red ' Text Boxes
        Me.TextBox10.ForeColor = Color.Red 'Text Boxes
        Me.TextBox11.ForeColor = Color.Red 'Text Boxes
        Me.TextBox12.ForeColor = Color.Red 'Text Boxes
        Me.TextBox13.ForeColor = Color.Red ' Text Boxes
        Me.TextBox14.ForeColor = Color.Red 'Text Boxes
        Me.TextBox15.ForeColor = Color.Red 'Text Boxes
        Me.TextBox16.ForeColor = Color.Red 'Text Boxes
        Me.TextBox17.ForeColor = Color.Red ' Text Boxes
        Me.TextBox18.ForeColor = Color.Red 'Text Boxes
        Me.TextBox19.ForeColor = Color.Red 'Text Boxes
        Me.TextBox20.ForeColor = Color.Red 'Text Boxes
        Me.TextBox21.ForeColor = Color.Red ' Text Boxes
        Me.TextBox22.ForeColor = Color.Red 'Text Boxes
        Me.TextBox23.ForeColor = Color.Red 'Text Boxes
        Me.TextBox24.ForeColor = Color.Red 'Text Boxes
        Me.TextBox25.ForeColor = Color.Red ' Text Boxes
        Me.TextBox26.ForeColor = Color.Red 'Text Boxes
        Me.TextBox27.ForeColor = Color.Red 'Text Boxes
        Me.TextBox28.ForeColor = Color.Red 'Text Boxes
        Me.TextBox29.ForeColor = Color.Red ' Text Boxes
        Me.TextBox30.ForeColor = Color.Red 'Text Boxes
        Me.TextBox31.ForeColor = Color.Red 'Text Boxes
        Me.TextBox32.ForeColor = Color.Red 'Text Boxes
        Me.TextBox33.ForeColor = Color.Red ' Text Boxes

        ' The 64 radio buttons are the answer choices: 16 group boxes with 4 buttons each. Setting
        ' each one explicitly keeps them red even if the colour of a group box or tab page is
        ' changed later.
        Me.RadioButton1.ForeColor = Color.Red ' Radio Buttons
        Me.RadioButton2.ForeColor = Color.Red 'Radio Buttons
        Me.RadioButton3.ForeColor = Color.Red 'Radio Buttons
        Me.RadioButton4.ForeColor = Color.Red 'Radio Buttons
        Me.RadioButton5.ForeColor = Color.Red ' Radio Buttons
        Me.RadioButton6.ForeColor = Color.Red 'Radio Buttons
        Me.RadioButton7.ForeColor = Color.Red 'Radio Buttons
        Me.RadioButton8.ForeColor = Color.Red 'Radio Buttons
        Me.RadioButton9.ForeColor = Color.Red ' Radio Buttons
        Me.RadioButton10.ForeColor = Color.Red 'Radio Buttons
        Me.RadioButton11.ForeColor = Color.Red 'Radio Buttons
        Me.RadioButton12.ForeColor = Color.Red 'Radio Buttons
        Me.RadioButton13.ForeColor = Color.Red ' Radio Buttons
        Me.RadioButton14.ForeColor = Color.Red 'Radio Buttons
        Me.RadioButton15.ForeColor = Color.Red 'Radio Buttons
        Me.RadioButton16.ForeColor = Color.Red 'Radio Buttons
        Me.RadioButton17.ForeColor = Color.Red ' Radio Buttons
        Me.RadioButton18.ForeColor = Color.Red 'Radio Buttons
        Me.RadioButton19.ForeColor = Color.Red 'Radio Buttons
        Me.RadioButton20.ForeColor = Color.Red 'Radio Buttons
        Me.RadioButton21.ForeColor = Color.Red ' Radio Buttons
        Me.RadioButton22.ForeColor = Color.Red 'Radio Buttons
        Me.RadioButton23.ForeColor = Color.Red 'Radio Buttons
        Me.RadioButton24.ForeColor = Color.Red 'Radio Buttons
        Me.RadioButton25.ForeColor = Color.Red ' Radio Buttons
        Me.RadioButton26.ForeColor = Color.Red 'Radio Buttons
        Me.RadioButton25.ForeColor = Color.Red ' Radio Buttons
        Me.RadioButton26.ForeColor = Color.Red 'Radio Buttons
        Me.RadioButton27.ForeColor = Color.Red 'Radio Buttons
        Me.RadioButton28.ForeColor = Color.Red ' Radio Buttons
        Me.RadioButton29.ForeColor = Color.Red 'Radio Buttons
        Me.RadioButton30.ForeColor = Color.Red 'Radio Buttons
        Me.RadioButton31.ForeColor = Color.Red ' Radio Buttons
        Me.RadioButton32.ForeColor = Color.Red 'Radio Buttons
        Me.RadioButton33.ForeColor = Color.Red 'Radio Buttons
        Me.RadioButton34.ForeColor = Color.Red ' Radio Buttons
        Me.RadioButton35.ForeColor = Color.Red 'Radio Buttons
        Me.RadioButton36.ForeColor = Color.Red 'Radio Buttons
        Me.RadioButton37.ForeColor = Color.Red ' Radio Buttons
        Me.RadioButton38.ForeColor = Color.Red 'Radio Buttons
        Me.RadioButton39.ForeColor = Color.Red 'Radio Buttons
        Me.RadioButton40.ForeColor = Color.Red ' Radio Buttons
        Me.RadioButton41.ForeColor = Color.Red 'Radio Buttons
        Me.RadioButton42.ForeColor = Color.Red 'Radio Buttons
        Me.RadioButton43.ForeColor = Color.Red ' Radio Buttons
        Me.RadioButton44.ForeColor = Color.Red 'Radio Buttons
        Me.RadioButton45.ForeColor = Color.Red 'Radio Buttons
        Me.RadioButton46.ForeColor = Color.Red ' Radio Buttons
        Me.RadioButton47.ForeColor = Color.Red 'Radio Buttons
        Me.RadioButton48.ForeColor = Color.Red 'Radio Buttons
        Me.RadioButton49.ForeColor = Color.Red ' Radio Buttons
        Me.RadioButton50.ForeColor = Color.Red 'Radio Buttons
        Me.RadioButton51.ForeColor = Color.Red 'Radio Buttons
        Me.RadioButton52.ForeColor = Color.Red 'Radio Buttons
        Me.RadioButton53.ForeColor = Color.Red ' Radio Buttons
        Me.RadioButton54.ForeColor = Color.Red 'Radio Buttons
        Me.RadioButton55.ForeColor = Color.Red 'Radio Buttons
        Me.RadioButton56.ForeColor = Color.Red 'Radio Buttons
        Me.RadioButton57.ForeColor = Color.Red 'Radio Buttons
        Me.RadioButton58.ForeColor = Color.Red ' Radio Buttons
        Me.RadioButton59.ForeColor = Color.Red 'Radio Buttons
        Me.RadioButton60.ForeColor = Color.Red 'Radio Buttons
        Me.RadioButton61.ForeColor = Color.Red ' Radio Buttons
        Me.RadioButton62.ForeColor = Color.Red 'Radio Buttons
        Me.RadioButton63.ForeColor = Color.Red 'Radio Buttons
        Me.RadioButton64.ForeColor = Color.Red ' Radio Buttons


        ' A group box's ForeColor colours its caption. The radio buttons inside already have their
        ' own red from the block above, so changing these lines does not recolour the answers.
        Me.GroupBox1.ForeColor = Color.Red 'Group Boxes
        Me.GroupBox2.ForeColor = Color.Red 'Group Boxes
        Me.GroupBox3.ForeColor = Color.Red 'Group Boxes
        Me.GroupBox4.ForeColor = Color.Red 'Group Boxes
        Me.GroupBox5.ForeColor = Color.Red 'Group Boxes
        Me.GroupBox6.ForeColor = Color.Red 'Group Boxes
        Me.GroupBox7.ForeColor = Color.Red 'Group Boxes
        Me.GroupBox8.ForeColor = Color.Red 'Group Boxes
        Me.GroupBox9.ForeColor = Color.Red 'Group Boxes
        Me.GroupBox10.ForeColor = Color.Red 'Group Boxes
        Me.GroupBox11.ForeColor = Color.Red 'Group Boxes
        Me.GroupBox12.ForeColor = Color.Red 'Group Boxes
        Me.GroupBox13.ForeColor = Color.Red 'Group Boxes
        Me.GroupBox14.ForeColor = Color.Red 'Group Boxes
        Me.GroupBox15.ForeColor = Color.Red 'Group Boxes
        Me.GroupBox16.ForeColor = Color.Red 'Group Boxes


        ' The labels are set directly instead of inheriting from their container, so they stay red
        ' on black wherever they are placed.
        Me.Label1.ForeColor = Color.Red 'Labels
        Me.Label2.ForeColor = Color.Red 'Labels

        ' A black background is set explicitly so the labels match the form even if they sit on a
        ' container with a different colour.
        Me.Label1.BackColor = Color.Black 'Labels
        Me.Label2.BackColor = Color.Black 'Labels

        ' The background must be assigned explicitly because text boxes do not inherit it. This
        ' also covers read-only boxes, which otherwise draw with the system control colour. The 33
        ' boxes are two per group box (16 × 2 = 32) plus one more.
        Me.TextBox1.BackColor = Color.Black ' Text Boxes
        Me.TextBox2.BackColor = Color.Black 'Text Boxes
        Me.TextBox3.BackColor = Color.Black 'Text Boxes
        Me.TextBox4.BackColor = Color.Black 'Text Boxes
        Me.TextBox5.BackColor = Color.Black ' Text Boxes
        Me.TextBox6.BackColor = Color.Black 'Text Boxes
        Me.TextBox7.BackColor = Color.Black 'Text Boxes
        Me.TextBox8.BackColor = Color.Black 'Text Boxes
        Me.TextBox9.BackColor = Color.Black ' Text Boxes
        Me.TextBox10.BackColor = Color.Black 'Text Boxes
        Me.TextBox11.BackColor = Color.Black 'Text Boxes
        Me.TextBox12.BackColor = Color.Black 'Text Boxes
        Me.TextBox13.BackColor = Color.Black ' Text Boxes
        Me.TextBox14.BackColor = Color.Black 'Text Boxes
        Me.TextBox15.BackColor = Color.Black 'Text Boxes
        Me.TextBox16.BackColor = Color.Black 'Text Boxes
        Me.TextBox17.BackColor = Color.Black ' Text Boxes
        Me.TextBox18.BackColor = Color.Black 'Text Boxes
        Me.TextBox19.BackColor = Color.Black 'Text Boxes
        Me.TextBox20.BackColor = Color.Black 'Text Boxes
        Me.TextBox21.BackColor = Color.Black ' Text Boxes
        Me.TextBox22.BackColor = Color.Black 'Text Boxes
        Me.TextBox23.BackColor = Color.Black 'Text Boxes
        Me.TextBox24.BackColor = Color.Black 'Text Boxes
        Me.TextBox25.BackColor = Color.Black ' Text Boxes
        Me.TextBox26.BackColor = Color.Black 'Text Boxes
        Me.TextBox27.BackColor = Color.Black 'Text Boxes
        Me.TextBox28.BackColor = Color.Black 'Text Boxes
        Me.TextBox29.BackColor = Color.Black ' Text Boxes
        Me.TextBox30.BackColor = Color.Black 'Text Boxes
        Me.TextBox31.BackColor = Color.Black 'Text Boxes
        Me.TextBox32.BackColor = Color.Black 'Text Boxes
        Me.TextBox33.BackColor = Color.Black ' Text Boxes

        ' Paired with the red ForeColor block above. Changing one block without the other can
        ' leave answer text in a colour that is hard to read against its background.
        Me.RadioButton1.BackColor = Color.Black ' Radio Buttons
        Me.RadioButton2.BackColor = Color.Black 'Radio Buttons
        Me.RadioButton3.BackColor = Color.Black 'Radio Buttons
        Me.RadioButton4.BackColor = Color.Black 'Radio Buttons
        Me.RadioButton5.BackColor = Color.Black ' Radio Buttons
        Me.RadioButton6.BackColor = Color.Black 'Radio Buttons
        Me.RadioButton7.BackColor = Color.Black 'Radio Buttons
        Me.RadioButton8.BackColor = Color.Black 'Radio Buttons
        Me.RadioButton9.BackColor = Color.Black ' Radio Buttons
        Me.RadioButton10.BackColor = Color.Black 'Radio Buttons
        Me.RadioButton11.BackColor = Color.Black 'Radio Buttons
        Me.RadioButton12.BackColor = Color.Black 'Radio Buttons
        Me.RadioButton13.BackColor = Color.Black ' Radio Buttons
        Me.RadioButton14.BackColor = Color.Black 'Radio Buttons
        Me.RadioButton15.BackColor = Color.Black 'Radio Buttons
        Me.RadioButton16.BackColor = Color.Black 'Radio Buttons
        Me.RadioButton17.BackColor = Color.Black ' Radio Buttons
        Me.RadioButton18.BackColor = Color.Black 'Radio Buttons
        Me.RadioButton19.BackColor = Color.Black 'Radio Buttons
        Me.RadioButton20.BackColor = Color.Black 'Radio Buttons
        Me.RadioButton21.BackColor = Color.Black ' Radio Buttons
        Me.RadioButton22.BackColor = Color.Black 'Radio Buttons
        Me.RadioButton23.BackColor = Color.Black 'Radio Buttons
        Me.RadioButton24.BackColor = Color.Black 'Radio Buttons
        Me.RadioButton25.BackColor = Color.Black ' Radio Buttons
        Me.RadioButton26.BackColor = Color.Black 'Radio Buttons
        Me.RadioButton25.BackColor = Color.Black ' Radio Buttons
        Me.RadioButton26.BackColor = Color.Black 'Radio Buttons
        Me.RadioButton27.BackColor = Color.Black 'Radio Buttons
        Me.RadioButton28.BackColor = Color.Black ' Radio Buttons
        Me.RadioButton29.BackColor = Color.Black 'Radio Buttons
        Me.RadioButton30.BackColor = Color.Black 'Radio Buttons
        Me.RadioButton31.BackColor = Color.Black ' Radio Buttons
        Me.RadioButton32.BackColor = Color.Black 'Radio Buttons
        Me.RadioButton33.BackColor = Color.Black 'Radio Buttons
        Me.RadioButton34.BackColor = Color.Black ' Radio Buttons
        Me.RadioButton35.BackColor = Color.Black 'Radio Buttons
        Me.RadioButton36.BackColor = Color.Black 'Radio Buttons
        Me.RadioButton37.BackColor = Color.Black ' Radio Buttons
        Me.RadioButton38.BackColor = Color.Black 'Radio Buttons
        Me.RadioButton39.BackColor = Color.Black 'Radio Buttons
        Me.RadioButton40.BackColor = Color.Black ' Radio Buttons
        Me.RadioButton41.BackColor = Color.Black 'Radio Buttons
        Me.RadioButton42.BackColor = Color.Black 'Radio Buttons
        Me.RadioButton43.BackColor = Color.Black ' Radio Buttons
        Me.RadioButton44.BackColor = Color.Black 'Radio Buttons
        Me.RadioButton45.BackColor = Color.Black 'Radio Buttons
        Me.RadioButton46.BackColor = Color.Black ' Radio Buttons
        Me.RadioButton47.BackColor = Color.Black 'Radio Buttons
        Me.RadioButton48.BackColor = Color.Black 'Radio Buttons
        Me.RadioButton49.BackColor = Color.Black ' Radio Buttons
        Me.RadioButton50.BackColor = Color.Black 'Radio Buttons
        Me.RadioButton51.BackColor = Color.Black 'Radio Buttons
        Me.RadioButton52.BackColor = Color.Black 'Radio Buttons
        Me.RadioButton53.BackColor = Color.Black ' Radio Buttons
        Me.RadioButton54.BackColor = Color.Black 'Radio Buttons
        Me.RadioButton55.BackColor = Color.Black 'Radio Buttons
        Me.RadioButton56.BackColor = Color.Black 'Radio Buttons
        Me.RadioButton57.BackColor = Color.Black 'Radio Buttons
        Me.RadioButton58.BackColor = Color.Black ' Radio Buttons
        Me.RadioButton59.BackColor = Color.Black 'Radio Buttons
        Me.RadioButton60.BackColor = Color.Black 'Radio Buttons
        Me.RadioButton61.BackColor = Color.Black ' Radio Buttons
        Me.RadioButton62.BackColor = Color.Black 'Radio Buttons
        Me.RadioButton63.BackColor = Color.Black 'Radio Buttons
        Me.RadioButton64.BackColor = Color.Black ' Radio Buttons


        ' Group box backgrounds are set to match the tab pages. This way no light frame shows
        ' around each question between the page and its radio buttons.
        Me.GroupBox1.BackColor = Color.Black 'Group Boxes
        Me.GroupBox2.BackColor = Color.Black 'Group Boxes
        Me.GroupBox3.BackColor = Color.Black 'Group Boxes
        Me.GroupBox4.BackColor = Color.Black 'Group Boxes
        Me.GroupBox5.BackColor = Color.Black 'Group Boxes
        Me.GroupBox6.BackColor = Color.Black 'Group Boxes
        Me.GroupBox7.BackColor = Color.Black 'Group Boxes
        Me.GroupBox8.BackColor = Color.Black 'Group Boxes
        Me.GroupBox9.BackColor = Color.Black 'Group Boxes
        Me.GroupBox10.BackColor = Color.Black 'Group Boxes
        Me.GroupBox11.BackColor = Color.Black 'Group Boxes
        Me.GroupBox12.BackColor = Color.Black 'Group Boxes
        Me.GroupBox13.BackColor = Color.Black 'Group Boxes
        Me.GroupBox14.BackColor = Color.Black 'Group Boxes
        Me.GroupBox15.BackColor = Color.Black 'Group Boxes
        Me.GroupBox16.BackColor = Color.Black 'Group Boxes

        'Button x 18
        Me.Button1.ForeColor = Color.Black
        ' Like Button1, all 18 buttons get black text, but their face colour is not touched here.
        ' The black text relies on the button face staying a lighter colour than the black form
        ' around it. There is one button per group box (16) plus Button17 and Button18.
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
