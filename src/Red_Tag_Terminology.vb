''' <summary>
''' Study form for the red tag grade. It applies the user's saved colour theme when it loads, and
''' its buttons open the quiz or the main menu.
''' </summary>
Public Class Red_Tag_Terminology

    ''' <summary>
    ''' Closes only this form. Unlike Button6, it does not show Form1 first.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Only the first saved theme flag that is True is applied, checked in the order Silver, Black,
    ''' Red, Pink. If none is True, the colours set in the designer stay.
    ''' </summary>
    Private Sub Red_Tag_Terminology_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Each theme button in the Settings window sets one flag True and the other three False
        ' before saving, so normally only one branch matches. The order matters only if the stored
        ' settings hold more than one True flag.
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
    ''' Silver backgrounds with black text for the form, both tab pages, the four text boxes and the
    ''' three rich text boxes. No theme method here sets colours on the buttons, so they keep their
    ''' designer colours.
    ''' </summary>
    Private Sub Classic_silver()
        Me.BackColor = Color.Silver
        TabPage1.BackColor = Color.Silver
        TabPage2.BackColor = Color.Silver
        ' All four theme methods assign the same eighteen properties: text and background for
        ' seven text controls, plus the form, two pages and PictureBox3. A control added to one
        ' method must be added to all four, or it keeps its designer colour under the others.
        TextBox1.ForeColor = Color.Black
        TextBox2.ForeColor = Color.Black
        TextBox3.ForeColor = Color.Black
        TextBox4.ForeColor = Color.Black
        RichTextBox1.ForeColor = Color.Black
        RichTextBox2.ForeColor = Color.Black
        RichTextBox3.ForeColor = Color.Black
        TextBox1.BackColor = Color.Silver
        TextBox2.BackColor = Color.Silver
        TextBox3.BackColor = Color.Silver
        TextBox4.BackColor = Color.Silver
        RichTextBox1.BackColor = Color.Silver
        RichTextBox2.BackColor = Color.Silver
        RichTextBox3.BackColor = Color.Silver
        ' A PictureBox shows its BackColor wherever the image does not cover it, so matching the
        ' form colour avoids a visible box around the picture.
        PictureBox3.BackColor = Color.Silver
    End Sub

    ''' <summary>
    ''' White text on black backgrounds, for the same controls as Classic_silver.
    ''' </summary>
    Private Sub Default_Black()
        Me.BackColor = Color.Black
        TabPage1.BackColor = Color.Black
        TabPage2.BackColor = Color.Black
        TextBox1.ForeColor = Color.White
        TextBox2.ForeColor = Color.White
        TextBox3.ForeColor = Color.White
        TextBox4.ForeColor = Color.White
        RichTextBox1.ForeColor = Color.White
        RichTextBox2.ForeColor = Color.White
        RichTextBox3.ForeColor = Color.White
        TextBox1.BackColor = Color.Black
        TextBox2.BackColor = Color.Black
        TextBox3.BackColor = Color.Black
        TextBox4.BackColor = Color.Black
        RichTextBox1.BackColor = Color.Black
        RichTextBox2.BackColor = Color.Black
        RichTextBox3.BackColor = Color.Black
        PictureBox3.BackColor = Color.Black
    End Sub

    Private Sub Pacific_Red()
        ' Pacific_Red uses the same black backgrounds as Default_Black. Only the text colour
        ' differs: red instead of white.
        Me.BackColor = Color.Black
        TabPage1.BackColor = Color.Black
        TabPage2.BackColor = Color.Black
        TextBox1.ForeColor = Color.Red
        TextBox2.ForeColor = Color.Red
        TextBox3.ForeColor = Color.Red
        TextBox4.ForeColor = Color.Red
        RichTextBox1.ForeColor = Color.Red
        RichTextBox2.ForeColor = Color.Red
        RichTextBox3.ForeColor = Color.Red
        TextBox1.BackColor = Color.Black
        TextBox2.BackColor = Color.Black
        TextBox3.BackColor = Color.Black
        TextBox4.BackColor = Color.Black
        RichTextBox1.BackColor = Color.Black
        RichTextBox2.BackColor = Color.Black
        RichTextBox3.BackColor = Color.Black
        PictureBox3.BackColor = Color.Black
    End Sub

    ''' <summary>
    ''' Same control list as Classic_silver, with pink in place of silver. The text stays black.
    ''' </summary>
    Private Sub Pretty_Pink()
        Me.BackColor = Color.Pink
        TabPage1.BackColor = Color.Pink
        TabPage2.BackColor = Color.Pink
        TextBox1.ForeColor = Color.Black
        TextBox2.ForeColor = Color.Black
        TextBox3.ForeColor = Color.Black
        TextBox4.ForeColor = Color.Black
        RichTextBox1.ForeColor = Color.Black
        RichTextBox2.ForeColor = Color.Black
        RichTextBox3.ForeColor = Color.Black
        TextBox1.BackColor = Color.Pink
        TextBox2.BackColor = Color.Pink
        TextBox3.BackColor = Color.Pink
        TextBox4.BackColor = Color.Pink
        RichTextBox1.BackColor = Color.Pink
        RichTextBox2.BackColor = Color.Pink
        RichTextBox3.BackColor = Color.Pink
        PictureBox3.BackColor = Color.Pink
    End Sub

    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        ' Show runs before Close, so the red tag quiz is open before this form goes. Close
        ' disposes this non-modal instance, so the next default-instance use creates a new form
        ' whose Load applies the theme again.
        Test_Red_Tag.Show()
        Me.Close()
    End Sub

    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        ' Returns to the main menu the same way: show Form1's default instance, then close this
        ' one.
        Form1.Show()
        Me.Close()
    End Sub

End Class
