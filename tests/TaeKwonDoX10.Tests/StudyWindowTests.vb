''' <summary>
''' The ten study windows: Main Menu and Done. Each quiz's own test reaches its quiz through its
''' study window's quiz button.
''' </summary>
Public Class StudyWindowTests

    Private Shared Function StudyWindows() As Form()
        Return {New White_Belt_Terminology(), New Yellow_Tag_Terminology(), New Yellow_Belt_Terminology(), New Green_Tag_Terminology(),
                New Green_Belt_Terminology(), New Blue_Tag_Terminology(), New Blue_Belt_Terminology(), New Red_Tag_Terminology(),
                New Red_Belt_Terminology(), New Black_Tag_Terminology()}
    End Function

    Private Shared Function ButtonOf(ByVal window As Form, ByVal text As String) As Button
        Return window.Controls.OfType(Of Button)().Single(Function(b) b.Text = text)
    End Function

    Public Sub Main_Menu_shows_the_main_window_and_Done_closes()
        For Each window In StudyWindows()
            Forms.Form1.Hide()
            window.Show()
            ButtonOf(window, "Main Menu").PerformClick()
            Expect(True, Forms.Form1.Visible, window.Name & " Main Menu shows the main window")
            Expect(True, window.IsDisposed, window.Name & " closed by Main Menu")
        Next
        For Each window In StudyWindows()
            window.Show()
            ButtonOf(window, "Done").PerformClick()
            Expect(True, window.IsDisposed, window.Name & " closed by Done")
        Next
    End Sub

    ''' <summary>
    ''' Blue Belt's video button hands its address to the system for the browser. Where no browser
    ''' can be started (this machine's Mono cannot shell-execute a web address), a message says so
    ''' and the study window stays open.
    ''' </summary>
    Public Sub Video_button_hands_on_its_address_or_says_it_could_not()
        Dim study As New Blue_Belt_Terminology()
        study.Show()
        study.TabControl1.SelectedTab = study.TabPage3
        Dim log As String = If(Environment.GetEnvironmentVariable("XDG_OPEN_LOG"), "/tmp/xdg-open.log")
        IO.File.Delete(log)
        Dim told As Boolean = False
        Dim closer As New Timer() With {.Interval = 200}
        AddHandler closer.Tick, Sub()
                                    For Each box In Application.OpenForms.Cast(Of Form)().Where(Function(f) f.Modal).ToList()
                                        told = True
                                        box.Close()
                                    Next
                                End Sub
        closer.Start()
        study.Button3.PerformClick()
        closer.Stop()
        Expect(True, told OrElse (IO.File.Exists(log) AndAlso IO.File.ReadAllText(log).Contains("79vzu3Hgm3U")), "address handed on, or the user told")
        Expect(True, study.Visible, "study window still open")
    End Sub
End Class
