''' <summary>
''' Shows blue belt terminology across four tab pages and lets the user leave, open a video, go on
''' to the blue belt test or return to Form1. On load it reads four boolean flags from My.Settings
''' and runs at most one of four theme routines. Each theme routine paints the same fixed set of
''' controls: the form, four tab pages, seven text boxes, eight rich text boxes and one picture box.
''' The routines keep no state of their own; they only overwrite the colours set in the designer.
''' The navigation buttons show the next form before closing this one.
''' </summary>
Public Class Blue_Belt_Terminology

    ''' <summary>
    ''' Button1 and Button2 each only close this form and open nothing else, so either works as a
    ''' plain exit from this screen.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Behaves the same as Button1 but has its own handler, so a change to one exit button must be
    ''' repeated here if the two are to stay alike.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' The address is handed to the shell, which opens it in the user's default browser. This form
    ''' does not wait for the browser or track it. Where the shell can start no browser, a message
    ''' says so and the form stays open.
    ''' </summary>
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        Try
            ' Only Win32Exception is caught, and any other exception thrown by Process.Start is
            ' not handled here and leaves the handler.
            System.Diagnostics.Process.Start("http://www.youtube.com/watch?v=79vzu3Hgm3U")
        Catch ex As System.ComponentModel.Win32Exception
            ' The message joins a fixed lead-in with the system's own error text, so the user sees
            ' the reason the shell gave for failing.
            MsgBox("The Video Could Not Be Opened. " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' The flags are tested in a fixed order and the first one that is True wins. For example, if
    ''' both Classic_Silver and Pretty_Pink are True, only the silver theme is applied. When none is
    ''' True, no routine runs and the designer colours stay as they are.
    ''' </summary>
    Private Sub Blue_Belt_Terminology_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        If My.Settings.Classic_Silver = True Then
            Classic_silver()
        ElseIf My.Settings.Default_Black = True Then
            Default_Black()
        ElseIf My.Settings.Pacific_Red = True Then
            Pacific_Red()
        ElseIf My.Settings.Pretty_Pink = True Then
            Pretty_Pink()
        End If
    End Sub

    ''' <summary>
    ''' Light theme with silver backgrounds and black text. All four theme routines touch exactly
    ''' the same controls. A control added to the form must be added to each routine, or it will
    ''' keep its designer colours whatever theme is chosen.
    ''' </summary>
    Private Sub Classic_silver()
        Me.BackColor = Color.Silver
        TabPage1.BackColor = Color.Silver
        TabPage2.BackColor = Color.Silver
        TabPage3.BackColor = Color.Silver
        TabPage4.BackColor = Color.Silver
        ' Every box gets its foreground before its background. The order has no effect on the
        ' result, because the two properties are independent.
        TextBox1.ForeColor = Color.Black()
        TextBox2.ForeColor = Color.Black()
        TextBox3.ForeColor = Color.Black()
        TextBox4.ForeColor = Color.Black()
        TextBox5.ForeColor = Color.Black()
        TextBox6.ForeColor = Color.Black()
        TextBox7.ForeColor = Color.Black()
        RichTextBox1.ForeColor = Color.Black()
        RichTextBox2.ForeColor = Color.Black()
        RichTextBox3.ForeColor = Color.Black()
        RichTextBox4.ForeColor = Color.Black()
        RichTextBox5.ForeColor = Color.Black()
        RichTextBox6.ForeColor = Color.Black()
        RichTextBox7.ForeColor = Color.Black()
        RichTextBox8.ForeColor = Color.Black()
        TextBox1.BackColor = Color.Silver()
        TextBox2.BackColor = Color.Silver()
        TextBox3.BackColor = Color.Silver()
        TextBox4.BackColor = Color.Silver()
        TextBox5.BackColor = Color.Silver()
        TextBox6.BackColor = Color.Silver()
        TextBox7.BackColor = Color.Silver()
        RichTextBox1.BackColor = Color.Silver()
        RichTextBox2.BackColor = Color.Silver()
        RichTextBox3.BackColor = Color.Silver()
        RichTextBox4.BackColor = Color.Silver()
        RichTextBox5.BackColor = Color.Silver()
        RichTextBox6.BackColor = Color.Silver()
        RichTextBox7.BackColor = Color.Silver()
        RichTextBox8.BackColor = Color.Silver()
        ' PictureBox3 is the only picture box recoloured, and its background gets the same silver
        ' as the form and tab pages.
        PictureBox3.BackColor = Color.Silver()
    End Sub

    ''' <summary>
    ''' Dark theme with black backgrounds and white text in every text box and rich text box.
    ''' </summary>
    Private Sub Default_Black()
        Me.BackColor = Color.Black
        TabPage1.BackColor = Color.Black
        TabPage2.BackColor = Color.Black
        TabPage3.BackColor = Color.Black
        TabPage4.BackColor = Color.Black
        TextBox1.ForeColor = Color.White()
        TextBox2.ForeColor = Color.White()
        TextBox3.ForeColor = Color.White()
        TextBox4.ForeColor = Color.White()
        TextBox5.ForeColor = Color.White()
        TextBox6.ForeColor = Color.White()
        TextBox7.ForeColor = Color.White()
        RichTextBox1.ForeColor = Color.White()
        RichTextBox2.ForeColor = Color.White()
        RichTextBox3.ForeColor = Color.White()
        RichTextBox4.ForeColor = Color.White()
        RichTextBox5.ForeColor = Color.White()
        RichTextBox6.ForeColor = Color.White()
        RichTextBox7.ForeColor = Color.White()
        RichTextBox8.ForeColor = Color.White()
        TextBox1.BackColor = Color.Black()
        TextBox2.BackColor = Color.Black()
        TextBox3.BackColor = Color.Black()
        TextBox4.BackColor = Color.Black()
        TextBox5.BackColor = Color.Black()
        TextBox6.BackColor = Color.Black()
        TextBox7.BackColor = Color.Black()
        RichTextBox1.BackColor = Color.Black()
        RichTextBox2.BackColor = Color.Black()
        RichTextBox3.BackColor = Color.Black()
        RichTextBox4.BackColor = Color.Black()
        RichTextBox5.BackColor = Color.Black()
        RichTextBox6.BackColor = Color.Black()
        RichTextBox7.BackColor = Color.Black()
        RichTextBox8.BackColor = Color.Black()
        PictureBox3.BackColor = Color.Black()
    End Sub

    ''' <summary>
    ''' Uses the same black backgrounds as Default_Black. The only difference is red text instead of
    ''' white in the fifteen text and rich text boxes.
    ''' </summary>
    Private Sub Pacific_Red()
        Me.BackColor = Color.Black
        TabPage1.BackColor = Color.Black
        TabPage2.BackColor = Color.Black
        TabPage3.BackColor = Color.Black
        TabPage4.BackColor = Color.Black
        TextBox1.ForeColor = Color.Red()
        TextBox2.ForeColor = Color.Red()
        TextBox3.ForeColor = Color.Red()
        TextBox4.ForeColor = Color.Red()
        TextBox5.ForeColor = Color.Red()
        TextBox6.ForeColor = Color.Red()
        TextBox7.ForeColor = Color.Red()
        RichTextBox1.ForeColor = Color.Red()
        RichTextBox2.ForeColor = Color.Red()
        RichTextBox3.ForeColor = Color.Red()
        RichTextBox4.ForeColor = Color.Red()
        RichTextBox5.ForeColor = Color.Red()
        RichTextBox6.ForeColor = Color.Red()
        RichTextBox7.ForeColor = Color.Red()
        RichTextBox8.ForeColor = Color.Red()
        TextBox1.BackColor = Color.Black()
        TextBox2.BackColor = Color.Black()
        TextBox3.BackColor = Color.Black()
        TextBox4.BackColor = Color.Black()
        TextBox5.BackColor = Color.Black()
        TextBox6.BackColor = Color.Black()
        TextBox7.BackColor = Color.Black()
        RichTextBox1.BackColor = Color.Black()
        RichTextBox2.BackColor = Color.Black()
        RichTextBox3.BackColor = Color.Black()
        RichTextBox4.BackColor = Color.Black()
        RichTextBox5.BackColor = Color.Black()
        RichTextBox6.BackColor = Color.Black()
        RichTextBox7.BackColor = Color.Black()
        RichTextBox8.BackColor = Color.Black()
        PictureBox3.BackColor = Color.Black()
    End Sub

    ''' <summary>
    ''' Pink backgrounds with black text, the same text colour that Classic_silver uses.
    ''' </summary>
    Private Sub Pretty_Pink()
        Me.BackColor = Color.Pink
        TabPage1.BackColor = Color.Pink
        TabPage2.BackColor = Color.Pink
        TabPage3.BackColor = Color.Pink
        TabPage4.BackColor = Color.Pink
        TextBox1.ForeColor = Color.Black()
        TextBox2.ForeColor = Color.Black()
        TextBox3.ForeColor = Color.Black()
        TextBox4.ForeColor = Color.Black()
        TextBox5.ForeColor = Color.Black()
        TextBox6.ForeColor = Color.Black()
        TextBox7.ForeColor = Color.Black()
        RichTextBox1.ForeColor = Color.Black()
        RichTextBox2.ForeColor = Color.Black()
        RichTextBox3.ForeColor = Color.Black()
        RichTextBox4.ForeColor = Color.Black()
        RichTextBox5.ForeColor = Color.Black()
        RichTextBox6.ForeColor = Color.Black()
        RichTextBox7.ForeColor = Color.Black()
        RichTextBox8.ForeColor = Color.Black()
        TextBox1.BackColor = Color.Pink()
        TextBox2.BackColor = Color.Pink()
        TextBox3.BackColor = Color.Pink()
        TextBox4.BackColor = Color.Pink()
        TextBox5.BackColor = Color.Pink()
        TextBox6.BackColor = Color.Pink()
        TextBox7.BackColor = Color.Pink()
        RichTextBox1.BackColor = Color.Pink()
        RichTextBox2.BackColor = Color.Pink()
        RichTextBox3.BackColor = Color.Pink()
        RichTextBox4.BackColor = Color.Pink()
        RichTextBox5.BackColor = Color.Pink()
        RichTextBox6.BackColor = Color.Pink()
        RichTextBox7.BackColor = Color.Pink()
        RichTextBox8.BackColor = Color.Pink()
        PictureBox3.BackColor = Color.Pink()
    End Sub

    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        ' Test_Blue_Belt is shown through its default instance before this form closes, so the
        ' next screen is already open when this one goes away.
        Test_Blue_Belt.Show()
        Me.Close()
    End Sub

    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        ' Returns to Form1 in the same order: it is shown first, and then this form is closed.
        Form1.Show()
        Me.Close()
    End Sub

End Class
