' Drives a main screen that pages through belt and tag ranks three at a time, with a logo and a
' button for each rank, and opens that rank's terminology form when either one is clicked.
' Button3's caption is the only record of which page is showing. The forward and back buttons read
' it to pick one of four set routines, and each routine rewrites the pictures, captions and
' visibility. On load the first page is shown and a colour theme from the user settings is
' applied. A helper can also download text from a web address.
Imports System.Net
Imports System.IO


Public Class Form1

   
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)


    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)


    End Sub


    Private Sub Button11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.Close()
    End Sub

    Private Sub Button12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)


    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)


    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)


    End Sub

    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)


    End Sub

    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)


    End Sub

    Private Sub Button7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)


    End Sub

    Private Sub Button8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)


    End Sub

    Private Sub Button9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)


    End Sub

    ''' <summary>
    ''' The page always starts on the first set. Theme only touches the form, TextBox1 and the two
    ''' arrow buttons, so it leaves the rank slots just filled alone.
    ''' </summary>
    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        first_set()
        Theme()
    End Sub

    Private Sub checkforupdate()

    End Sub

    ''' <summary>
    ''' Settings are tested in a fixed order, so if several flags are True only the first one wins.
    ''' If none is True, the designer's colours and images stay as they are.
    ''' </summary>
    Public Sub Theme()
        If My.Settings.Classic_Silver = True Then
            Classic_Silver()
        ElseIf My.Settings.Default_Black = True Then
            Default_Black()
        ElseIf My.Settings.Pacific_Red = True Then
            Pacific_Red()
        ElseIf My.Settings.Pretty_Pink = True Then
            Pretty_Pink()
        End If
    End Sub

    Private Sub Button10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button10.Click
        'launches about form
        About.ShowDialog()
    End Sub

    Private Sub Button13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

       
    End Sub

    Private Sub Button14_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    ''' <summary>
    ''' Stretch makes each logo fill its picture box whatever the image size. Each set routine calls
    ''' this after assigning new images.
    ''' </summary>
    Private Sub Image_Layout()
        PictureBox1.BackgroundImageLayout = ImageLayout.Stretch
        PictureBox2.BackgroundImageLayout = ImageLayout.Stretch
        PictureBox3.BackgroundImageLayout = ImageLayout.Stretch
    End Sub


    'Change Picture Background according to button click

    Private Sub first_set()
        'set images
        PictureBox1.BackgroundImage = My.Resources.White_Belt_Logo_for_Main_Page
        PictureBox2.BackgroundImage = My.Resources.Yellow_Tag_Logo_for_Main_Page
        PictureBox3.BackgroundImage = My.Resources.Yellow_Belt_Logo_For_Main_form


        'sets button text
        Button3.Text = "White Belt"
        Button4.Text = "Yellow Tag"
        Button5.Text = "Yellow Belt"
        ' show_selected brings back the slots that fourth_set hides, so stepping back from the
        ' last page makes all three slots visible again.
        show_selected()
        Image_Layout()
    End Sub

    Private Sub second_set()
        'set images
        PictureBox1.BackgroundImage = My.Resources.GreenTag_Logo_for_Main_Page
        PictureBox2.BackgroundImage = My.Resources.Green_Belt_Logo_For_Main_form
        PictureBox3.BackgroundImage = My.Resources.BlueTag_Logo_for_Main_Page


        'sets button text
        Button3.Text = "Green Tag"
        Button4.Text = "Green Belt"
        Button5.Text = "Blue Tag"
        show_selected()
        Image_Layout()
    End Sub

    Private Sub third_set()
        'set images
        PictureBox1.BackgroundImage = My.Resources.Blue_Belt_Logo_For_Main_form
        PictureBox2.BackgroundImage = My.Resources.Red_Tag_Logo_For_Main_form
        PictureBox3.BackgroundImage = My.Resources.Red_Belt_Logo_For_Main_form


        'sets button text
        Button3.Text = "Blue Belt"
        Button4.Text = "Red Tag"
        Button5.Text = "Red Belt"
        show_selected()
        Image_Layout()
    End Sub

    ''' <summary>
    ''' The last page holds a single rank. Slots two and three get no image and the caption "-----",
    ''' which none of the Button4 or Button5 cases match.
    ''' </summary>
    Private Sub fourth_set()
        'set images
        PictureBox1.BackgroundImage = My.Resources.Black_Tag_Logo_For_Main_form
        PictureBox2.BackgroundImage = Nothing
        PictureBox3.BackgroundImage = Nothing


        'sets button text
        Button3.Text = "Black Tag"
        Button4.Text = "-----"
        Button5.Text = "-----"
        ' Only slots two and three are hidden. PictureBox1 and Button3 stay visible so the Black
        ' Tag entry can still be clicked.
        hide_selected()
        Image_Layout()
    End Sub
    ''' <summary>
    ''' Steps back one page based on Button3's caption: White Belt stays put, Green Tag goes to the
    ''' first set, Blue Belt to the second and Black Tag to the third. Each Exit Sub ends the
    ''' handler after one step.
    ''' </summary>
    Private Sub Button2_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        'this button always goes backwards
        If Button3.Text = "White Belt" Then
            Exit Sub
        End If
        If Button3.Text = "Green Tag" Then
            first_set()
            Exit Sub
        End If
        If Button3.Text = "Blue Belt" Then
            second_set()
            Exit Sub
        End If
        If Button3.Text = "Black Tag" Then
            third_set()
        End If
    End Sub

    ''' <summary>
    ''' The captions are tested from the last page down to the first. A set routine changes
    ''' Button3's caption, so a later test could otherwise match the new caption and move a second
    ''' time. For example, Green Tag calls third_set, which sets "Blue Belt"; the Blue Belt test has
    ''' already run, and Exit Sub stops the handler there.
    ''' </summary>
    Private Sub Button1_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        'this button always goes forward
        If Button3.Text = "Black Tag" Then
            Exit Sub
        End If
        If Button3.Text = "Blue Belt" Then
            fourth_set()
            Exit Sub
        End If
        If Button3.Text = "Green Tag" Then
            third_set()
            Exit Sub
        End If
        If Button3.Text = "White Belt" Then
            second_set()
        End If
    End Sub

    Private Sub hide_selected()
        PictureBox2.Visible = False
        PictureBox3.Visible = False
        Button4.Visible = False
        Button5.Visible = False
    End Sub

    Private Sub show_selected()
        PictureBox1.Visible = True
        PictureBox2.Visible = True
        PictureBox3.Visible = True
        Button3.Visible = True
        Button4.Visible = True
        Button5.Visible = True
    End Sub

    ''' <summary>
    ''' Opens the terminology form for the rank in slot one. White Belt uses Show, which does not
    ''' block the main form, while the others use ShowDialog and wait until closed. Any unmatched
    ''' caption does nothing.
    ''' </summary>
    Private Sub Button3_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        If Button3.Text = "White Belt" Then
            White_Belt_Terminology.Show()
            Exit Sub

        End If
        If Button3.Text = "Green Tag" Then
            Green_Tag_Terminology.ShowDialog()
            Exit Sub
        End If
        If Button3.Text = "Blue Belt" Then
            Blue_Belt_Terminology.ShowDialog()
            Exit Sub
        End If
        If Button3.Text = "Black Tag" Then
            Black_Tag_Terminology.ShowDialog()
            Exit Sub
        End If


   
    End Sub

    ''' <summary>
    ''' On the last page the caption is "-----", which matches no case, so clicking opens nothing.
    ''' </summary>
    Private Sub Button4_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        If Button4.Text = "Yellow Tag" Then
            Yellow_Tag_Terminology.ShowDialog()
            Exit Sub
        End If
        If Button4.Text = "Green Belt" Then
            Green_Belt_Terminology.ShowDialog()
            Exit Sub
        End If
        If Button4.Text = "Red Tag" Then
            Red_Tag_Terminology.ShowDialog()
            Exit Sub
        End If

    End Sub

    Private Sub Button5_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        If Button5.Text = "Yellow Belt" Then
            Yellow_Belt_Terminology.ShowDialog()
            Exit Sub
        End If

        If Button5.Text = "Blue Tag" Then
            Blue_Tag_Terminology.ShowDialog()
            Exit Sub
        End If
        If Button5.Text = "Red Belt" Then
            Red_Belt_Terminology.ShowDialog()
            Exit Sub
        End If

    End Sub

    ''' <summary>
    ''' Every theme routine sets the same seven properties, so switching themes fully overwrites the
    ''' previous one.
    ''' </summary>
    Private Sub Classic_Silver()
        Me.BackColor = Color.Silver
        TextBox1.ForeColor = Color.Black
        TextBox1.BackColor = Color.Silver
        Button1.Image = My.Resources.Next_Button_Classic_Silver
        Button2.Image = My.Resources.Back_Button_Classic_Silver
        Button1.BackColor = Color.Silver
        Button2.BackColor = Color.Silver


    End Sub
    

    Private Sub Default_Black()
       
        Me.BackColor = Color.Black
        TextBox1.ForeColor = Color.White
        TextBox1.BackColor = Color.Black
        Button1.Image = My.Resources.Next_Button_Default_Black
        Button2.Image = My.Resources.Back_Button_Default_Black
        Button1.BackColor = Color.Black
        Button2.BackColor = Color.Black


    End Sub

    ''' <summary>
    ''' Uses the same black background as Default_Black and differs only in the red text and its own
    ''' arrow images.
    ''' </summary>
    Private Sub Pacific_Red()
        
        Me.BackColor = Color.Black
        TextBox1.ForeColor = Color.Red
        TextBox1.BackColor = Color.Black
        Button1.Image = My.Resources.Next_Button_Pacific_Red
        Button2.Image = My.Resources.Back_Button_Pacific_Red
        Button1.BackColor = Color.Black
        Button2.BackColor = Color.Black


    End Sub

    Private Sub Pretty_Pink()
       
        Me.BackColor = Color.Pink
        TextBox1.ForeColor = Color.Black
        TextBox1.BackColor = Color.Pink
        Button1.Image = My.Resources.Next_Button_Pretty_Pink
        Button2.Image = My.Resources.Back_Button_Pretty_Pink
        Button1.BackColor = Color.Pink
        Button2.BackColor = Color.Pink


    End Sub

    ''' <summary>
    ''' Clicking a logo reuses its button's handler, so the picture and the caption always open the
    ''' same form.
    ''' </summary>
    Private Sub PictureBox1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox1.Click
        Button3.PerformClick()

    End Sub

    Private Sub PictureBox2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox2.Click
        Button4.PerformClick()


    End Sub

    Private Sub PictureBox3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox3.Click
        Button5.PerformClick()


    End Sub

    Private Sub Button12_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button12.Click
        ' Opens the settings form as a modal dialog, so this handler waits until it closes.
        Settings.ShowDialog()
    End Sub


    ''' <summary>
    ''' Downloads the response body from Address and returns it as one string. On any error it
    ''' returns Nothing, so callers must tell Nothing apart from an empty body.
    ''' </summary>
    Private Function getDescription(ByVal Address As String) As String
        Dim Descript As String
        Try
            Descript = ""
            Dim Req As WebRequest = WebRequest.Create(Address)
            Dim Response As WebResponse = Req.GetResponse()
            Dim Reader As IO.StreamReader = New IO.StreamReader(Response.GetResponseStream)
            Descript = Reader.ReadToEnd()
            Reader.Close()
            Return Descript
        Catch ex As Exception
            ' Any failure, whether a bad address, a network error or a failed read, lands here.
            ' The user sees one generic message and execution falls through to Return Nothing.
            MsgBox("Connection To The Server Has Been Lost.Please Try Again Later")
        End Try
        Return Nothing
    End Function

    ''' <summary>
    ''' Applies the same stretch layout as Image_Layout to all three picture boxes.
    ''' </summary>
    Private Sub Configure_Pictureboxes()
        Me.PictureBox1.BackgroundImageLayout = ImageLayout.Stretch
        Me.PictureBox2.BackgroundImageLayout = ImageLayout.Stretch
        Me.PictureBox3.BackgroundImageLayout = ImageLayout.Stretch
    End Sub
End Class
