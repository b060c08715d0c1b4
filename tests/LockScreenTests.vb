<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Checks Form1, the lock screen: its start-up, the clock it paints, the slider that unlocks,
''' orientation by window size, and the registration check on Timer1's tick.
''' </summary>
Public Class LockScreenTests
    Inherits UiTest

    <Fact>
    Sub StartOpensTheLockScreenWithItsImages()
        ' The flag is read inside the timer while Main's message loop is running, because Main
        ' returns only after Form1 closes.
        Dim shown As Boolean
        Dim look As New Timer With {.Interval = 200}
        AddHandler look.Tick,
            Sub()
                look.Stop()
                shown = Forms.Form1.Visible AndAlso Forms.Form1.PictureBox1.Image IsNot Nothing AndAlso Forms.Form1.PictureBox2.Image IsNot Nothing
                Forms.Form1.Close()
            End Sub
        look.Start()
        Global.iLaunch.Form1.Main()
        Assert.True(shown)
    End Sub

    <Fact>
    Sub ClockDrawsTimeAndLongDateInWhite()
        Dim clock = Forms.Form1.PictureBox2
        Dim background = clock.Image
        ' The background is removed so that the comparison sees only what the paint handler draws.
        ' Finally puts it back because later tests share the default Form1 instance.
        clock.Image = Nothing
        Dim drawn As Bitmap, expected As Bitmap, time As Date
        Try
            ' The paint is repeated when the minute changed during it, so the expected image below
            ' is drawn for the same time as the painted one.
            Do
                time = Now
                drawn = New Bitmap(240, 320)
                Raise(clock, "OnPaint", New PaintEventArgs(Graphics.FromImage(drawn), New Rectangle(0, 0, 240, 320)))
            Loop Until Now.Minute = time.Minute
        Finally
            clock.Image = background
        End Try
        expected = New Bitmap(240, 320)
        Using g = Graphics.FromImage(expected)
            ' The time shows the hour unpadded and the minute with two digits, as in 9:05, in
            ' Tahoma 24 at (75, 15). The long date below uses en-US names in Tahoma 9 at (50, 50).
            g.DrawString(String.Format("{0}:{1:00}", time.Hour, time.Minute), New Font("Tahoma", 24), Brushes.White, 75, 15)
            g.DrawString(time.ToString("dddd, MMMM d, yyyy", New Globalization.CultureInfo("en-US")), New Font("Tahoma", 9), Brushes.White, 50, 50)
        End Using
        ' Every pixel of the 240 by 320 image must match.
        For x = 0 To 239
            For y = 0 To 319
                Assert.Equal(expected.GetPixel(x, y), drawn.GetPixel(x, y))
            Next
        Next
    End Sub

    <Fact>
    Sub SlideToTheBottomUnlocks()
        Forms.Form2.Hide()
        Forms.Form1.Show()
        Resize(Forms.Form1, New Size(240, 320))
        Dim slider = Forms.Form1.PictureBox1
        ' The slider is grabbed 10 pixels down and dragged to 400, far past the track's end.
        ' Releasing there unlocks and puts the slider back at a top of 95.
        Raise(slider, "OnMouseDown", Mouse(10))
        Raise(slider, "OnMouseMove", Mouse(400))
        Raise(slider, "OnMouseUp", Mouse(400))
        Assert.True(Forms.Form2.Visible)
        Assert.False(Forms.Form1.Visible)
        Assert.Equal(95, slider.Top)
    End Sub

    <Fact>
    Sub SliderKeepsItsGrabPointAndStaysInItsTrack()
        Dim slider = Forms.Form1.PictureBox1
        Forms.Form2.Hide()
        Forms.Form1.Show()
        Resize(Forms.Form1, New Size(240, 320))
        ' Moves keep the grab offset. Grabbed at 10 and moved to 30, the top goes from 95 to 115.
        ' A move to -300 stops at 95, and a move to 164 gives 95 + 154 = 249.
        Raise(slider, "OnMouseDown", Mouse(10))
        Raise(slider, "OnMouseMove", Mouse(30))
        Assert.Equal(115, slider.Top)
        Raise(slider, "OnMouseMove", Mouse(-300))
        Assert.Equal(95, slider.Top)
        Raise(slider, "OnMouseMove", Mouse(164))
        Assert.Equal(249, slider.Top)
        Raise(slider, "OnMouseUp", Mouse(164))
        ' Released short of unlocking, the slider returns to its start at (7, 95) in portrait and
        ' the lock screen stays.
        Assert.Equal(New Point(7, 95), slider.Location)
        Assert.False(Forms.Form2.Visible)
        Assert.True(Forms.Form1.Visible)

        ' In landscape the slider sits at x 12, and a drag to 400 stops at a top of 160, where
        ' releasing unlocks.
        Resize(Forms.Form1, New Size(320, 240))
        Raise(slider, "OnMouseDown", Mouse(10))
        Raise(slider, "OnMouseMove", Mouse(400))
        Assert.Equal(New Point(12, 160), slider.Location)
        Raise(slider, "OnMouseUp", Mouse(400))
        Assert.Equal(New Point(12, 95), slider.Location)
        Assert.True(Forms.Form2.Visible)
        Assert.False(Forms.Form1.Visible)
    End Sub

    <Fact>
    Sub OrientationFollowsTheWindowSize()
        Dim lock = Forms.Form1
        Resize(lock, New Size(240, 320))
        ' Portrait shows PictureBox4's image as the background and landscape shows PictureBox3's,
        ' while the slider moves from x 7 to x 12.
        Assert.Same(lock.PictureBox4.Image, lock.PictureBox2.Image)
        Assert.Equal(New Size(240, 320), lock.PictureBox2.Size)
        Assert.Equal(New Point(7, 95), lock.PictureBox1.Location)
        Resize(lock, New Size(320, 240))
        Assert.Same(lock.PictureBox3.Image, lock.PictureBox2.Image)
        Assert.Equal(New Size(320, 240), lock.PictureBox2.Size)
        Assert.Equal(New Point(12, 95), lock.PictureBox1.Location)

        Dim home = Forms.Form2
        Resize(home, New Size(240, 320))
        ' Form2 likewise swaps its background and moves its tiles; for example, PictureBox12 goes
        ' from (70, 31) to (3, 92).
        Assert.Same(home.PictureBox18.Image, home.PictureBox1.Image)
        Assert.Equal(New Point(183, 31), home.PictureBox13.Location)
        Assert.Equal(New Point(70, 31), home.PictureBox12.Location)
        Resize(home, New Size(320, 240))
        Assert.Same(home.PictureBox19.Image, home.PictureBox1.Image)
        Assert.Equal(New Point(273, 21), home.PictureBox13.Location)
        Assert.Equal(New Point(3, 92), home.PictureBox12.Location)
    End Sub

    <Fact>
    Sub OnlyAWindowOfExactly240x320IsPortrait()
        Dim home = Forms.Form2
        Resize(home, New Size(240, 320))
        ' A client area of 240 by 320 makes the outer size larger, and Form2 then keeps its
        ' landscape image, so orientation follows the outer size.
        home.ClientSize = New Size(240, 320)
        Assert.NotEqual(New Size(240, 320), home.Size)
        Assert.Same(home.PictureBox19.Image, home.PictureBox1.Image)
        For Each size In {New Size(241, 320), New Size(240, 321), New Size(240, 320)}
            Resize(Forms.Form1, size)
            ' A slider at x 7 marks portrait, and one pixel more in either direction gives
            ' landscape.
            Assert.Equal(size = New Size(240, 320), Forms.Form1.PictureBox1.Left = 7)
        Next
    End Sub

    <Fact>
    Sub UnregisteredCopyShowsTheNoticeInsteadOfTheLockScreen()
        ' The licence file must be absent for this test to reach the unregistered path.
        Assert.False(IO.File.Exists("/Windows/System_Kernel.dll"))
        Forms.Form1.Show()
        Forms.Form4.Hide()
        ' UiTest stops Timer1, so the check runs only on this raised tick.
        Assert.Equal("Unregistered version", MessageOf(Sub() Raise(Forms.Form1.Timer1, "OnTick")))
        Assert.True(Forms.Form4.Visible)
        Assert.False(Forms.Form1.Visible)
    End Sub

End Class
