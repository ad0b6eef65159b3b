''' <summary>
''' Settings window, opened by Form1.Button12. Each theme button sets exactly one theme flag and
''' saves it; Done closes the window.
''' </summary>
Public Class Settings

    ''' <summary>
    ''' Each handler writes all four flags, not just its own, so the previous choice is cleared. A
    ''' new theme needs a False line for it in every handler, or two flags could stay true together.
    ''' </summary>
    Private Sub Button6_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        My.Settings.Classic_Silver = True
        My.Settings.Default_Black = False
        My.Settings.Pacific_Red = False
        My.Settings.Pretty_Pink = False
        ' Save writes the user settings to disk, so the choice lasts past this run. Without it the
        ' new flags hold only until the program exits.
        My.Settings.Save()
    End Sub

    Private Sub Button7_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button7.Click
        My.Settings.Classic_Silver = False
        My.Settings.Default_Black = True
        My.Settings.Pacific_Red = False
        My.Settings.Pretty_Pink = False
        My.Settings.Save()
    End Sub

    Private Sub Button9_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button9.Click
        My.Settings.Classic_Silver = False
        My.Settings.Default_Black = False
        My.Settings.Pacific_Red = True
        My.Settings.Pretty_Pink = False
        My.Settings.Save()
    End Sub

    Private Sub Button8_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button8.Click
        My.Settings.Classic_Silver = False
        My.Settings.Default_Black = False
        My.Settings.Pacific_Red = False
        My.Settings.Pretty_Pink = True
        My.Settings.Save()
    End Sub

    ''' <summary>
    ''' Done only closes the window. The theme buttons have already saved their flags, so there is
    ''' nothing left to commit.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Me.Close()
    End Sub
End Class
