''' <summary>
''' Drives Form2's tiles and checks what each click starts or reports. Click raises a tile's OnClick
''' through MessageOf, so it returns the text of any message box shown, or Nothing when none
''' appeared. The programs are Recorder scripts placed in Form5's boxes. They run on their own, so
''' each test waits for their log lines with Recorded and compares them sorted. The browser cases
''' install a recording iexplore under /Windows with WithBrowser.
''' </summary>
Public Class HomeScreenTests
    Inherits UiTest

    ''' <summary>
    ''' Message texts the tests expect. They are compared whole, so any change in wording fails the
    ''' tests.
    ''' </summary>
    Const NotAProgram = "That is not a valid path to a program. I can't open it."
    Const NoBrowser = "There was a problem starting your web browser"

    ' Each app tile but Stocks, and the Form5 box that holds its program.
    ReadOnly AppTiles As New Dictionary(Of Integer, Integer) From {
        {3, 1}, {12, 2}, {11, 3}, {13, 4}, {7, 5}, {9, 7}, {10, 8}, {4, 9}, {5, 10}, {6, 11}, {15, 12}, {16, 13}, {14, 14}}

    ''' <summary>
    ''' A tile is found by number as Form2's PictureBox of that name; for example, Click(12) raises
    ''' OnClick on PictureBox12.
    ''' </summary>
    Function Click(number As Integer) As String
        Return MessageOf(Sub() Raise(Tile(number), "OnClick"))
    End Function

    <Fact>
    Sub EachAppTileStartsTheProgramInItsBox()
        Dim log = InFolder("log")
        Dim expected As New List(Of String)
        For Each pair In AppTiles
            Box(pair.Value).Text = Recorder(InFolder("app" & pair.Value), "app" & pair.Value, log)
            ' Each script logs its name and its arguments. For most tiles $* is empty, which
            ' leaves a trailing space, as in "app2 ", while tile 16 passes the Opera address.
            expected.Add("app" & pair.Value & If(pair.Key = 16, " http://mobile.opera.com", " "))
            Assert.Null(Click(pair.Key))
        Next
        ' Both lists are sorted because the scripts finish in no fixed order.
        Dim lines = Recorded(log, expected.Count)
        Assert.Equal(expected.OrderBy(Function(l) l), lines.OrderBy(Function(l) l))
    End Sub

    <Fact>
    Sub MissingProgramsShowTheirMessages()
        ' The browser must be absent here; otherwise tiles 9 and 13 would start it instead of
        ' reporting NoBrowser.
        Assert.False(IO.File.Exists("/Windows/iexplore.exe"))
        For Each pair In AppTiles
            Box(pair.Value).Text = InFolder("missing.exe")
            Assert.Equal(If(pair.Key = 9 Or pair.Key = 13, NoBrowser, NotAProgram), Click(pair.Key))
        Next
    End Sub

    <Fact>
    Sub MissingProgramsFallBackOnTheBrowser()
        Dim log = InFolder("log")
        Box(13).Text = InFolder("missing.exe")
        Box(7).Text = InFolder("missing.exe")
        Box(4).Text = InFolder("missing.exe")
        ' Boxes 13, 7 and 4 are the ones behind tiles 16, 9 and 13. With a browser present, each
        ' click yields one iexplore line and no message, and the lines are compared sorted because
        ' their order isn't fixed.
        WithBrowser(log,
            Sub()
                Assert.Null(Click(16))
                Assert.Null(Click(9))
                Assert.Null(Click(13))
                Dim lines = Recorded(log, 3)
                Assert.Equal({"iexplore ", "iexplore http://www.google.com/gmm", "iexplore http://www.skype.com/go/getskype-pocketpc-cab"}, lines.OrderBy(Function(l) l))
            End Sub)
    End Sub

    <Fact>
    Sub StocksOpensItsPageInTheBrowser()
        Dim log = InFolder("log")
        ' Stocks is tile 8 and reads box 6, whose text goes to the browser as its argument.
        Box(6).Text = "http://quotes.example/raw?dp=quote&qlist=aapl"
        WithBrowser(log,
            Sub()
                Assert.Null(Click(8))
                Assert.Equal({"iexplore http://quotes.example/raw?dp=quote&qlist=aapl"}, Recorded(log, 1))
            End Sub)
        ' WithBrowser has deleted the recording browser by now, so the same click shows NoBrowser.
        Assert.Equal(NoBrowser, Click(8))
    End Sub

    <Fact>
    Sub AProgramThatCannotStartOnlyShowsTheMessage()
        Dim log = InFolder("log")
        Forms.Form2.Show()
        Box(2).Text = InFolder("notes.txt")
        ' The text file exists but can't be started as a program, so only the message appears, and
        ' Form2 must stay up.
        IO.File.WriteAllText(Box(2).Text, "not a program")
        Assert.Equal(NotAProgram, Click(12))
        Assert.True(Forms.Form2.Visible)
        Box(2).Text = Recorder(InFolder("excel"), "excel", log)
        Assert.Null(Click(12))
        Assert.Equal({"excel "}, Recorded(log, 1))
    End Sub

    <Fact>
    Sub TilesShowTheirPressedImageWhileHeld()
        ' Tile: its pressed and released images in Form3.
        Dim images As New Dictionary(Of Integer, Integer()) From {
            {3, {2, 1}}, {4, {4, 3}}, {5, {6, 5}}, {6, {8, 7}}, {7, {10, 9}}, {8, {12, 11}}, {9, {14, 13}}, {10, {16, 15}},
            {11, {18, 17}}, {12, {20, 19}}, {13, {22, 21}}, {2, {24, 23}}, {14, {26, 25}}, {15, {28, 27}}, {16, {30, 29}}, {17, {32, 31}}}
        For Each pair In images
            Raise(Tile(pair.Key), "OnMouseDown", Mouse(5))
            ' Assert.Same checks that the tile was given the very Image object held by Form3, not
            ' an equal copy.
            Assert.Same(CType(Forms.Form3.Controls("PictureBox" & pair.Value(0)), PictureBox).Image, Tile(pair.Key).Image)
            Raise(Tile(pair.Key), "OnMouseUp", Mouse(5))
            Assert.Same(CType(Forms.Form3.Controls("PictureBox" & pair.Value(1)), PictureBox).Image, Tile(pair.Key).Image)
        Next
    End Sub

    <Fact>
    Sub LockTileLocksAgain()
        Forms.Form2.Show()
        Forms.Form1.Hide()
        ' PictureBox17 is the lock tile.
        Raise(Forms.Form2.PictureBox17, "OnClick")
        Assert.True(Forms.Form1.Visible)
        Assert.False(Forms.Form2.Visible)
    End Sub

    <Fact>
    Sub ExitEndsTheProgram()
        ' Timers tick only inside the message loop that Form1.Main runs, so the work is queued
        ' before Main is called.
        Dim press As New Timer With {.Interval = 200}
        AddHandler press.Tick,
            Sub()
                press.Stop()
                Forms.Form2.Show()
                Raise(Forms.Form2.Button1, "OnClick")
            End Sub
        ' Should Exit leave the program running, this ends the lock screen's loop after a while.
        Dim giveUp As New Timer With {.Interval = 5000}
        AddHandler giveUp.Tick, Sub() Forms.Form1.Close()
        press.Start()
        giveUp.Start()
        ' Main returns once its message loop ends, and no form may remain open after that.
        Global.iLaunch.Form1.Main()
        giveUp.Dispose()
        Assert.Empty(Application.OpenForms.Cast(Of Form))
    End Sub

End Class
