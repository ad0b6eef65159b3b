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
End Class
