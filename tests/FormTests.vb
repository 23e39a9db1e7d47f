Imports XP_Registered_Name_Changer

''' <summary>
''' The program's windows, driven through their own controls on the test's thread, with the
''' registry in a temporary folder of Mono's file-backed registry.
''' </summary>
Public Class FormTests

    ''' <summary>
    ''' Tests the main window and its dialogs against a registry redirected to a fresh temporary
    ''' folder, seeding and reading values directly through the registry API. Answering drives each
    ''' modal dialog from a timer on the test thread, so the code under test runs unchanged while
    ''' each new window goes to a callback that presses one of its buttons. Click and Message find a
    ''' button by its text and read a message box's text.
    ''' </summary>
    Private Const CurrentVersionKey As String = "HKEY_LOCAL_MACHINE\SOFTWARE\Microsoft\Windows NT\CurrentVersion"

    Shared Sub New()
        ' Runs once before any test touches the registry, so each run of the class writes to its
        ' own randomly named folder.
        Environment.SetEnvironmentVariable("MONO_REGISTRY_PATH", IO.Path.Combine(IO.Path.GetTempPath(), IO.Path.GetRandomFileName()))
    End Sub

    Private Shared Sub SetRegistered(ByVal owner As String, ByVal organization As String)
        Microsoft.Win32.Registry.SetValue(CurrentVersionKey, "RegisteredOwner", owner)
        Microsoft.Win32.Registry.SetValue(CurrentVersionKey, "RegisteredOrganization", organization)
    End Sub

    ''' <summary>
    ''' Returns Nothing when the value is absent, so a missing write shows up as a failed equality.
    ''' </summary>
    Private Shared Function Registered(ByVal name As String) As Object
        Return Microsoft.Win32.Registry.GetValue(CurrentVersionKey, name, Nothing)
    End Function

    ''' <summary>
    ''' Runs start, which opens windows as a user's click would, and hands each new window to answer,
    ''' which must close it; a dialog left open is ended a second later with Abort. Returns the new
    ''' windows in the order they opened.
    ''' </summary>
    Private Shared Function Answering(ByVal start As Action, ByVal answer As Action(Of Form)) As List(Of Form)
        ' Windows already open are recorded first, so the tick handler treats them as old and the
        ' result can skip them.
        Dim opened As List(Of Form) = Application.OpenForms.Cast(Of Form)().ToList()
        Dim before As Integer = opened.Count, ticks As Integer
        Using timer As New Timer With {.Interval = 50}
            ' The tick runs on the test thread inside whatever message loop the modal dialog or
            ' Application.Run pumps while start is still blocked; without such a loop no tick
            ' would fire.
            AddHandler timer.Tick, Sub()
                                       ticks += 1
                                       For Each window As Form In Application.OpenForms.Cast(Of Form)().ToList()
                                           If window.Visible AndAlso Not opened.Contains(window) Then
                                               opened.Add(window)
                                               ' Each new window restarts the count, so the
                                               ' one-second limit applies per window.
                                               ticks = 0
                                               answer(window)
                                           End If
                                       Next
                                       ' Twenty ticks of 50 ms make one second with no new window;
                                       ' setting DialogResult closes the most recently recorded
                                       ' modal window.
                                       If ticks = 20 Then opened.Last().DialogResult = DialogResult.Abort
                                   End Sub
            timer.Start()
            start()
        End Using
        ' For example, with only the main window open beforehand, a confirmation box followed by
        ' an information box returns just those two.
        Return opened.Skip(before).ToList()
    End Function

    Private Shared Sub Click(ByVal window As Form, ByVal buttonText As String)
        ' Single fails the test when no button, or more than one, carries exactly that text.
        window.Controls.OfType(Of Button)().Single(Function(b) b.Text = buttonText).PerformClick()
    End Sub

    ''' <summary>The text of one of Mono's message boxes, which draws it rather than holding it in a control.</summary>
    Private Shared Function Message(ByVal box As Form) As String
        Return CStr(box.GetType().GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(box))
    End Function

    <Fact>
    Public Sub ProgramStartsWithTheMainWindowAndEndsWhenItCloses()
        ' The entry point gets an empty argument array; closing the main window ends its message
        ' loop, so Invoke returns with that one window recorded.
        Dim windows = Answering(Sub() GetType(Form1).Assembly.EntryPoint.Invoke(Nothing, {New String() {}}), Sub(window) window.Close())
        Assert.IsType(Of Form1)(Assert.Single(windows))
    End Sub

    <Fact>
    Public Sub MainWindowShowsTheRegisteredOwnerAndOrganization()
        SetRegistered("Ann Owner", "Ann's Org")
        Using main As New Form1()
            main.Show()
            Assert.Equal("Ann Owner", main.TextBoxOwner.Text)
            Assert.Equal("Ann's Org", main.TextBoxOrganization.Text)
        End Using
    End Sub

    <Fact>
    Public Sub ChangeAnsweredYesWritesBothValuesThenTellsSo()
        SetRegistered("Old Owner", "Old Org")
        Using main As New Form1()
            main.Show()
            main.TextBoxOwner.Text = "New Owner"
            main.TextBoxOrganization.Text = "New Org"
            ' The confirmation has Yes and No buttons while the closing notice has only OK, so the
            ' control count picks which button to press.
            Dim boxes = Answering(AddressOf main.ButtonChange.PerformClick, Sub(box) Click(box, If(box.Controls.Count > 1, "Yes", "OK")))
            Assert.Equal(2, boxes.Count)
            Assert.Contains("""New Owner""", Message(boxes(0)))
            Assert.Contains("""New Org""", Message(boxes(0)))
            Assert.Contains("changed", Message(boxes(1)))
        End Using
        ' Checked after the window is disposed, straight from the registry, so the values come
        ' from the write and not from the text boxes.
        Assert.Equal("New Owner", Registered("RegisteredOwner"))
        Assert.Equal("New Org", Registered("RegisteredOrganization"))
    End Sub

    <Fact>
    Public Sub ChangeAnsweredNoLeavesTheValuesAsTheyWere()
        SetRegistered("Old Owner", "Old Org")
        Using main As New Form1()
            main.Show()
            main.TextBoxOwner.Text = "New Owner"
            main.TextBoxOrganization.Text = "New Org"
            ' Answering No must open no second box.
            Assert.Single(Answering(AddressOf main.ButtonChange.PerformClick, Sub(box) Click(box, "No")))
        End Using
        Assert.Equal("Old Owner", Registered("RegisteredOwner"))
        Assert.Equal("Old Org", Registered("RegisteredOrganization"))
    End Sub

    <Fact>
    Public Sub HelpButtonShowsTheHelpTextAndCloseClosesIt()
        Using main As New Form1()
            main.Show()
            Dim shown As String = Nothing
            Dim windows = Answering(AddressOf main.ButtonHelp.PerformClick, Sub(window)
                                                                                 shown = CType(window, Form2).TextBoxDescription.Text
                                                                                 Click(window, "Close")
                                                                             End Sub)
            Assert.IsType(Of Form2)(Assert.Single(windows))
            Assert.Contains("Change", shown)
            ' Cancel rather than Abort shows the button closed the dialog before the one-second
            ' fallback.
            Assert.Equal(DialogResult.Cancel, windows(0).DialogResult)
        End Using
    End Sub

    <Fact>
    Public Sub AboutButtonShowsTheVersionHistoryAndOkClosesIt()
        Using main As New Form1()
            main.Show()
            Dim shown As String = Nothing
            Dim windows = Answering(AddressOf main.ButtonAbout.PerformClick, Sub(window)
                                                                                  shown = CType(window, Form3).TextBoxDescription.Text
                                                                                  ' The ampersand marks the mnemonic and is part of
                                                                                  ' the button text that Click matches.
                                                                                  Click(window, "&OK")
                                                                              End Sub)
            Assert.IsType(Of Form3)(Assert.Single(windows))
            Assert.StartsWith("Version History", shown)
            Assert.Equal(DialogResult.Cancel, windows(0).DialogResult)
        End Using
    End Sub
End Class
