''' <summary>
''' Checks how Form5's fourteen boxes are loaded from and saved to ilaunchconfig.txt, which lives in
''' the test's own working folder set by UiTest. Activating Form1 reads line i into box i. Form5's
''' Button2 writes the boxes out and Button3 leaves without writing, and both return to Form2.
''' </summary>
Public Class SettingsTests
    Inherits UiTest

    ''' <summary>
    ''' The paths are distinct, so a line landing in the wrong box shows up.
    ''' </summary>
    ReadOnly Paths As String() = Enumerable.Range(1, 14).Select(Function(i) "\Programs\app" & i & ".exe").ToArray()

    <Fact>
    Sub LockScreenLoadsTheSavedSettings()
        IO.File.WriteAllLines("ilaunchconfig.txt", Paths)
        Raise(Forms.Form1, "OnActivated")
        For i = 1 To 14
            Assert.Equal(Paths(i - 1), Box(i).Text)
        Next
    End Sub

    <Fact>
    Sub SettingsAreSavedInOrderOrCancelled()
        Forms.Form2.Show()
        ' PictureBox2 on Form2 opens the settings.
        Raise(Forms.Form2.PictureBox2, "OnClick")
        Assert.True(Forms.Form5.Visible)
        Assert.False(Forms.Form2.Visible)
        For i = 1 To 14
            Box(i).Text = Paths(i - 1)
        Next
        Assert.Equal("Settings Saved", MessageOf(Sub() Raise(Forms.Form5.Button2, "OnClick")))
        Assert.Equal(Paths, IO.File.ReadAllLines("ilaunchconfig.txt"))
        Assert.True(Forms.Form2.Visible)
        Assert.False(Forms.Form5.Visible)

        IO.File.Delete("ilaunchconfig.txt")
        Raise(Forms.Form2.PictureBox2, "OnClick")
        Raise(Forms.Form5.Button3, "OnClick")
        Assert.False(IO.File.Exists("ilaunchconfig.txt"))
        Assert.True(Forms.Form2.Visible)
        Assert.False(Forms.Form5.Visible)
    End Sub

    <Fact>
    Sub ShortFilesAndEmptyBoxesKeepEachLineInItsPlace()
        ' With only three lines, boxes 4 to 14 come out empty rather than failing.
        IO.File.WriteAllLines("ilaunchconfig.txt", Paths.Take(3))
        Raise(Forms.Form1, "OnActivated")
        For i = 1 To 14
            Assert.Equal(If(i <= 3, Paths(i - 1), ""), Box(i).Text)
        Next

        For i = 1 To 14
            Box(i).Text = If(i = 3, "", Paths(i - 1))
        Next
        MessageOf(Sub() Raise(Forms.Form5.Button2, "OnClick"))
        Dim lines = IO.File.ReadAllLines("ilaunchconfig.txt")
        Assert.Equal(14, lines.Length)
        ' An empty box is saved as an empty line, so box 4's path stays on the fourth line.
        Assert.Equal("", lines(2))
        Assert.Equal(Paths(3), lines(3))
    End Sub

    <Fact>
    Sub KeyboardShowsWhileABoxHasFocus()
        For i = 1 To 14
            Raise(Box(i), "OnGotFocus")
            ' The soft keyboard is enabled while a box has focus and disabled when it loses focus.
            Assert.True(Forms.Form5.InputPanel1.Enabled)
            Raise(Box(i), "OnLostFocus")
            Assert.False(Forms.Form5.InputPanel1.Enabled)
        Next
    End Sub

End Class
