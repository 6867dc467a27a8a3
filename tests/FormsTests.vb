' The forms as Startup creates them; each test leaves them hidden.
Public Class FormsTests

    ' Runs the action from this thread's message loop, that is, inside the ShowDialog called next.
    Private Shared Sub WhenShown(ByVal action As Action)
        ' The Windows Forms timer ticks only on this thread's message loop, so the action waits
        ' until the next ShowDialog starts pumping messages.
        Dim timer As New Timer With {.Interval = 100}
        AddHandler timer.Tick, Sub()
                                   ' Stopping first makes the action run once, even if it pumps
                                   ' messages or takes longer than the interval.
                                   timer.Stop()
                                   action()
                               End Sub
        timer.Start()
    End Sub

    ' Chooses in the Options dialog's lists (by index) and clicks Save.
    Private Shared Sub SaveOptions(ByVal min As Integer, ByVal max As Integer, ByVal type As Integer)
        ' Showing the form first allows its lists to be set and Save to be clicked.
        OptionsForm.Show()
        OptionsForm.cboxMin.SelectedIndex = min
        OptionsForm.cboxMax.SelectedIndex = max
        OptionsForm.cboxType.SelectedIndex = type
        OptionsForm.btnSave.PerformClick()
    End Sub

    <Fact>
    Public Sub MainOpensTheWindowThatGeneratesByTheDefaults()
        Dim passwords As New List(Of String)
        ' This has to be queued before main() because that call blocks until MainForm is hidden.
        WhenShown(Sub()
                      For i As Integer = 1 To 50
                          MainForm.btnGenerate.PerformClick()
                          passwords.Add(MainForm.txtPassword.Text)
                      Next
                      MainForm.Hide()
                  End Sub)
        main()

        ' Fifty distinct results show that the one shared Random keeps giving new passwords to
        ' quick clicks.
        Assert.Equal(50, passwords.Distinct().Count())
        ' The defaults give rand.Next(6, 11), so lengths 6 to 10. Across 50 draws, all five
        ' lengths almost always appear.
        Assert.Equal({6, 7, 8, 9, 10}, passwords.Select(Function(p) p.Length).Distinct().OrderBy(Function(n) n))
        Assert.All(passwords, Sub(p)
                                  Assert.True(p.All(AddressOf Char.IsLetterOrDigit), p)
                                  Assert.True(p.Any(AddressOf Char.IsLetter), p)
                                  Assert.True(p.Any(AddressOf Char.IsDigit), p)
                              End Sub)
    End Sub

    <Fact>
    Public Sub GenerateFollowsTheSavedLengthAndType()
        ' These are indexed by the Password Type index. Index 4 allows every printable ASCII
        ' character except space, which covers the Special set.
        Dim allowed As Func(Of Char, Boolean)() = {
            AddressOf Char.IsLetterOrDigit,
            AddressOf Char.IsLetterOrDigit,
            AddressOf Char.IsLetter,
            AddressOf Char.IsDigit,
            Function(c) c > " "c AndAlso c <= "~"c}
        MainForm.Show()
        For Each type As Integer In {0, 2, 3, 4}
            ' With min equal to max the length is fixed, and index n means n + 6 characters. For
            ' example, type 2 saves index 5 and expects 11.
            SaveOptions(type + 3, type + 3, type)
            Dim seen As String = ""
            For i As Integer = 1 To 20
                MainForm.btnGenerate.PerformClick()
                Assert.Equal(type + 9, MainForm.txtPassword.Text.Length)
                seen &= MainForm.txtPassword.Text
            Next
            Assert.True(seen.All(allowed(type)), type & ": " & seen)
            ' Some Special characters are symbols rather than punctuation, so this needs at least
            ' one punctuation mark among the 260 characters drawn.
            If type = 4 Then Assert.True(seen.Any(AddressOf Char.IsPunctuation), seen)
        Next
        MainForm.Hide()
    End Sub

    <Fact>
    Public Sub CancelPutsBackTheLastSavedChoices()
        SaveOptions(2, 3, 3)
        OptionsForm.Show()
        OptionsForm.cboxMin.SelectedIndex = 9
        OptionsForm.cboxMax.SelectedIndex = 14
        OptionsForm.cboxType.SelectedIndex = 0
        OptionsForm.btnCancel.PerformClick()

        Assert.False(OptionsForm.Visible)
        Assert.Equal({2, 3, 3}, {OptionsForm.cboxMin.SelectedIndex, OptionsForm.cboxMax.SelectedIndex, OptionsForm.cboxType.SelectedIndex})
        ' The saved indices 2 and 3 map to lengths 8 and 9.
        Assert.Equal({8, 9, 3}, {OptionsLengthMin, OptionsLengthMax, OptionsType})
    End Sub

    <Fact>
    Public Sub AboutShowsTheVersionAndOKHidesIt()
        AboutForm.Show()
        Assert.Contains(GetType(About).Assembly.GetName().Version.ToString(), AboutForm.lblVersion.Text)
        AboutForm.btnOK.PerformClick()
        Assert.False(AboutForm.Visible)
    End Sub

    <Fact>
    Public Sub OptionsAndAboutOpenModallyFromTheMainWindowAndCloseAgain()
        Dim shownModal As New List(Of Form)
        MainForm.Show()
        ' ShowDialog blocks inside PerformClick, so the closing action is queued first.
        WhenShown(Sub()
                      If OptionsForm.Modal Then shownModal.Add(OptionsForm)
                      OptionsForm.btnCancel.PerformClick()
                  End Sub)
        MainForm.btnOptions.PerformClick()
        WhenShown(Sub()
                      If AboutForm.Modal Then shownModal.Add(AboutForm)
                      AboutForm.btnOK.PerformClick()
                  End Sub)
        MainForm.btnAbout.PerformClick()

        Assert.Equal(New Form() {OptionsForm, AboutForm}, shownModal)
        ' Form1 re-enables itself after each dialog returns from Hide.
        Assert.True(MainForm.Enabled)
        MainForm.Hide()
    End Sub
End Class
