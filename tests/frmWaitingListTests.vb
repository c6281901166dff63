' Drives the real frmWaitingList as a user does, on a shown form (under Xvfb where there is no display).
Public Class frmWaitingListTests
    Implements IDisposable

    Private ReadOnly form As New frmWaitingList()

    Public Sub New()
        form.Show()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        form.Close()
    End Sub

    ''' <summary>
    ''' Looks the name up only among the form's direct child controls, so each control the tests use
    ''' must sit on the form itself.
    ''' </summary>
    Private Function Box(name As String) As Control
        Return form.Controls(name)
    End Function

    Private Sub Click(name As String)
        CType(Box(name), Button).PerformClick()
    End Sub

    Private Sub Submit(first As String, last As String)
        Box("txtFirstname").Text = first
        Box("txtLastname").Text = last
        ' Moves focus off the first-name box, so the later ActiveControl check shows that
        ' submitting puts focus back there.
        Box("txtLastname").Focus()
        Click("btnSubmit")
    End Sub

    Private Function Listed() As String()
        Return CType(Box("lstWaitingList"), ListBox).Items.Cast(Of String)().ToArray()
    End Function

    ' Submits, closes the modal message box that shows and returns its text ("" when none shows).
    Private Function SubmitMessage(first As String, last As String) As String
        Dim text As String = ""
        ' A modal box runs its own message loop, which still fires this WinForms timer on the UI
        ' thread, so it polls every 100 ms.
        Dim timer As New Timer() With {.Interval = 100}
        AddHandler timer.Tick, Sub()
                                   ' Any open form other than the one under test is taken to be
                                   ' the message box.
                                   Dim shown = Application.OpenForms.Cast(Of Form)().FirstOrDefault(Function(f) f IsNot form)
                                   If shown Is Nothing Then Return
                                   timer.Stop()
                                   ' Mono's message box draws its text itself and keeps it in this field.
                                   text = CStr(shown.GetType().GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(shown))
                                   ' Closing is deferred until this tick returns, which ends the
                                   ' modal loop and lets Submit return.
                                   shown.BeginInvoke(New MethodInvoker(AddressOf shown.Close))
                               End Sub
        timer.Start()
        ' Blocks until any message box closes; if none shows, the timer never stops and is
        ' disposed below, leaving text empty.
        Submit(first, last)
        timer.Dispose()
        Return text
    End Function

    <Fact>
    Public Sub SubmitQueuesLastCommaFirstInOrderAndClearsTheBoxes()
        Submit("Ann", "Lee")
        Submit("Bob", "Ray")

        Assert.Equal({"Lee, Ann", "Ray, Bob"}, Listed())
        Assert.Equal("", Box("txtFirstname").Text)
        Assert.Equal("", Box("txtLastname").Text)
        Assert.Same(Box("txtFirstname"), form.ActiveControl)
    End Sub

    <Fact>
    Public Sub RemoveTakesTheOldestAndDoesNothingOnAnEmptyList()
        Submit("Ann", "Lee")
        Submit("Bob", "Ray")
        Submit("Cy", "Fox")

        Click("btnRemove")
        Assert.Equal({"Ray, Bob", "Fox, Cy"}, Listed())

        Click("btnRemove")
        Click("btnRemove")
        ' The third remove hits an empty list and must not throw.
        Click("btnRemove")
        Assert.Empty(Listed())
    End Sub

    <Fact>
    Public Sub SubmitWithANameMissingShowsItsMessageAndQueuesNothing()
        Assert.Equal("You must enter your last name.", SubmitMessage("Ann", ""))
        Assert.Equal("You must enter your first name.", SubmitMessage("", "Lee"))
        ' Neither rejected submit may leave an entry behind.
        Assert.Empty(Listed())
    End Sub
End Class
