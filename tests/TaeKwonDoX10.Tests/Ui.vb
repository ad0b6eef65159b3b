Imports System.Reflection

''' <summary>
''' What the tests do as a user: click, and see which window a click opened.
''' </summary>
Module Ui

    ''' <summary>The program's own default form instances (Form1, About, each rank's windows).</summary>
    ReadOnly Property Forms As Global.Tae_Kwon_Do_X10.My.MyProject.MyForms
        Get
            Return Global.Tae_Kwon_Do_X10.My.MyProject.Forms
        End Get
    End Property

    Sub Fail(ByVal message As String)
        Throw New Exception(message)
    End Sub

    Sub Expect(ByVal expected As Object, ByVal actual As Object, ByVal what As String)
        If Not Object.Equals(expected, actual) Then Fail(what & ": expected <" & CStr(expected) & "> but was <" & CStr(actual) & ">")
    End Sub

    ''' <summary>Clicks a control that has no PerformClick, such as a picture.</summary>
    Sub Click(ByVal target As Control)
        GetType(Control).GetMethod("OnClick", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(target, New Object() {EventArgs.Empty})
        Application.DoEvents()
    End Sub

    ''' <summary>
    ''' Answers a quiz question as a user does: opens the option's tab page, picks the option and
    ''' presses the question's Check button.
    ''' </summary>
    Sub Answer(ByVal choice As RadioButton, ByVal check As Button)
        Dim page As Control = choice.Parent
        While Not TypeOf page Is TabPage
            page = page.Parent
        End While
        CType(page.Parent, TabControl).SelectedTab = CType(page, TabPage)
        choice.Checked = True
        check.PerformClick()
    End Sub

    ''' <summary>
    ''' Answers every question of a quiz right, in order, expecting Correct in each result box, then
    ''' expects the full score in the current-score label.
    ''' </summary>
    Sub AnswerAllRight(ByVal rights As RadioButton(), ByVal checks As Button(), ByVal results As TextBox(), ByVal current As Label, ByVal fullScore As String)
        For i As Integer = 0 To rights.Length - 1
            Answer(rights(i), checks(i))
            Expect("Correct", results(i).Text, "question " & (i + 1))
        Next
        Expect(fullScore, current.Text, "current score")
    End Sub

    ''' <summary>
    ''' Runs the action and tells whether it showed the window (a default instance, looked up anew
    ''' each time, as the program does); a window that it shows is closed
    ''' again as soon as it is up, so a modal one returns control to the test.
    ''' </summary>
    Function Opens(ByVal which As Func(Of Form), ByVal action As Action) As Boolean
        Dim window As Form = which()
        Dim shown As Boolean = False
        Dim onShown As EventHandler = Sub(sender, e)
                                          shown = True
                                          window.Close()
                                      End Sub
        AddHandler window.Shown, onShown
        action()
        Application.DoEvents()
        ' A dialog that closes is only hidden, and Shown comes once a window: the next look-up must
        ' find a new one.
        window.Dispose()
        Return shown
    End Function
End Module
