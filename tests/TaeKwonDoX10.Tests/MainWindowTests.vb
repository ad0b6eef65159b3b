''' <summary>
''' The main window: paging, opening each rank's study window, Settings and About.
''' </summary>
Public Class MainWindowTests

    ''' <summary>
    ''' Checks that Next and Back move through four pages and stay put at either end.
    ''' </summary>
    Public Sub Next_and_Back_page_through_the_four_pages()
        Dim main As Form1 = Forms.Form1
        main.Show()
        Expect("White Belt", main.Button3.Text, "first page")
        ' Three Next presses reach page four; the repeated Black Tag checks that a fourth Next on
        ' the last page changes nothing.
        Dim pages = {"Green Tag", "Blue Belt", "Black Tag", "Black Tag"}
        For Each first In pages
            main.Button1.PerformClick()
            Expect(first, main.Button3.Text, "after Next")
        Next
        ' Page four holds one rank, so both other labels and pictures must be hidden; Or over
        ' Booleans is False only when all four are.
        Expect(False, main.Button4.Visible Or main.Button5.Visible Or main.PictureBox2.Visible Or main.PictureBox3.Visible, "second and third slots on page 4")
        ' Back mirrors Next: Blue Belt, Green Tag, then White Belt twice, the last press checking
        ' that Back on the first page stays put.
        For Each first In {"Blue Belt", "Green Tag", "White Belt", "White Belt"}
            main.Button2.PerformClick()
            Expect(first, main.Button3.Text, "after Back")
        Next
        ' Back on page one, the second and third slots must show again with the first page's
        ' ranks.
        Expect("Yellow Tag", main.Button4.Text, "second slot")
        Expect(True, main.Button5.Visible And main.PictureBox3.Visible, "third slot shown again")
    End Sub

    Public Sub Each_label_and_picture_opens_its_ranks_study_window()
        Dim main As Form1 = Forms.Form1
        main.Show()
        ' Functions rather than forms, because Opens disposes each window it watched, so every
        ' check must look the default instance up again.
        Dim pages As Func(Of Form)()() = {
            New Func(Of Form)() {Function() Forms.White_Belt_Terminology, Function() Forms.Yellow_Tag_Terminology, Function() Forms.Yellow_Belt_Terminology},
            New Func(Of Form)() {Function() Forms.Green_Tag_Terminology, Function() Forms.Green_Belt_Terminology, Function() Forms.Blue_Tag_Terminology},
            New Func(Of Form)() {Function() Forms.Blue_Belt_Terminology, Function() Forms.Red_Tag_Terminology, Function() Forms.Red_Belt_Terminology},
            New Func(Of Form)() {Function() Forms.Black_Tag_Terminology}}
        For Each page In pages
            Dim labels As Button() = {main.Button3, main.Button4, main.Button5}
            Dim pictures As PictureBox() = {main.PictureBox1, main.PictureBox2, main.PictureBox3}
            ' The loop stops at page.Length, so on the one-rank last page only the first slot is
            ' clicked.
            For slot As Integer = 0 To page.Length - 1
                Dim label = labels(slot)
                Dim picture = pictures(slot)
                If Not Opens(page(slot), Sub() label.PerformClick()) Then Fail(label.Text & " label did not open its study window")
                ' The picture has no PerformClick, so Click raises its Click event through
                ' reflection instead.
                If Not Opens(page(slot), Sub() Click(picture)) Then Fail(label.Text & " picture did not open its study window")
            Next
            ' Button1 moves to the next page, so the next row of the table is checked against what
            ' is now shown.
            main.Button1.PerformClick()
        Next
    End Sub

    Public Sub A_theme_chosen_in_Settings_is_saved_and_applied_when_a_window_loads()
        Dim main As Form1 = Forms.Form1
        main.Show()
        Dim settingsWindow As Settings = Forms.Settings
        ' The clicks run from the Shown event, so they still happen if Button12 shows Settings
        ' modally and the call does not return until it closes.
        AddHandler settingsWindow.Shown, Sub()
                                             settingsWindow.Button9.PerformClick()
                                             settingsWindow.Button1.PerformClick()
                                         End Sub
        main.Button12.PerformClick()
        ' Reload rereads the stored values, so the check sees what was saved, not only values held
        ' in memory.
        Global.Tae_Kwon_Do_X10.My.MySettings.Default.Reload()
        Dim flags = {My.Settings.Classic_Silver, My.Settings.Default_Black, My.Settings.Pacific_Red, My.Settings.Pretty_Pink}
        ' Only Pacific_Red may be set after the clicks; String.Join writes each Boolean as True or
        ' False.
        Expect("False,False,True,False", String.Join(",", flags), "saved theme flags")
        ' New windows are created so their load runs after the theme was saved; the open main
        ' window loaded before it.
        Dim study As New Blue_Belt_Terminology()
        study.Show()
        Expect(Color.Black, study.BackColor, "study window background")
        Expect(Color.Red, study.RichTextBox1.ForeColor, "study window text")
        Dim another As New Form1()
        another.Show()
        Expect(Color.Black, another.BackColor, "main window background")
    End Sub

    Public Sub About_opens_from_the_main_window()
        Dim main As Form1 = Forms.Form1
        main.Show()
        ' Opens closes About as soon as it is shown, so even a modal dialog hands control back to
        ' the test.
        If Not Opens(Function() Forms.About, Sub() main.Button10.PerformClick()) Then Fail("About did not open")
    End Sub
End Class
