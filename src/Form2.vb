''' <summary>
''' Turns a grid of picture boxes into launcher buttons, each starting a program or web page, and
''' arranges them for the screen orientation. Click handlers read the program path from one of
''' Form5's text boxes each time they run, so edits made on Form5 apply on the next click. A valid
''' path goes to the shared AppPath and then AppRequest is called; some buttons instead fall back to
''' a fixed program or open a fixed URL in the browser. MouseDown and MouseUp handlers play the
''' button sound and swap in pressed and released images taken from Form3's picture boxes. Resize
''' sets the shared PortraitDisplay flag and moves every button into one of two layouts.
''' </summary>
Public Class Form2

    ''' <summary>
    ''' Uses the path typed in Form5.TextBox1 when that file exists, otherwise the fixed messenger
    ''' path; both branches set AppPath before calling AppRequest, because AppRequest takes no
    ''' argument and reads the path from that shared value.
    ''' </summary>
    Private Sub PictureBox3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox3.Click
        If (IO.File.Exists(Form5.TextBox1.Text) = True) Then
            AppPath = Form5.TextBox1.Text
            AppRequest()
        Else
            ' The fallback path gets no File.Exists check of its own here, so what happens when it
            ' is absent is left to AppRequest.
            AppPath = "\Windows\WLMMessenger.exe"
            AppRequest()
        End If
    End Sub
    ''' <summary>
    ''' Pressed-state image; every button here takes its pressed image from an even-numbered Form3
    ''' picture box and its released image from the odd-numbered one just below it (here 2 and 1).
    ''' </summary>
    Private Sub PictureBox3_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox3.MouseDown
        ButtonSoundPlay()
        PictureBox3.Image = Form3.PictureBox2.Image
    End Sub
    Private Sub PictureBox3_MouseUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox3.MouseUp
        PictureBox3.Image = Form3.PictureBox1.Image
    End Sub
    ''' <summary>
    ''' When the user's program in Form5.TextBox13 exists, it is started directly with a fixed URL
    ''' as its argument instead of going through AppRequest. Otherwise the built-in browser is
    ''' launched through AppRequest with no URL.
    ''' </summary>
    Private Sub PictureBox16_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox16.Click
        If (IO.File.Exists(Form5.TextBox13.Text) = True) Then
            ' AppPath holds only a file name, so any launch that needs command-line arguments
            ' builds a ProcessStartInfo and calls Process.Start itself.
            Dim msprocess As New System.Diagnostics.ProcessStartInfo
            msprocess.FileName = Form5.TextBox13.Text
            msprocess.Arguments = "http://mobile.opera.com"
            System.Diagnostics.Process.Start(msprocess)
        Else
            AppPath = "\Windows\iexplore.exe"
            AppRequest()
        End If
    End Sub
    ''' <summary>
    ''' Hides this form instead of closing it, so the same instance and its current layout are still
    ''' there when it is shown again.
    ''' </summary>
    Private Sub PictureBox17_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox17.Click
        ButtonSoundPlay()
        Form1.Show()
        Me.Hide()
    End Sub
    ''' <summary>
    ''' This button has no built-in fallback: a missing file only shows a message. An empty text box
    ''' fails File.Exists too, so an unset entry on Form5 also ends up here.
    ''' </summary>
    Private Sub PictureBox15_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox15.Click
        If (IO.File.Exists(Form5.TextBox12.Text) = True) Then
            AppPath = Form5.TextBox12.Text
            AppRequest()
        Else
            MsgBox("That is not a valid path to a program. I can't open it.")
        End If
    End Sub
    ''' <summary>
    ''' Same check-or-warn pattern as PictureBox15, reading Form5.TextBox9.
    ''' </summary>
    Private Sub PictureBox4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox4.Click
        If (IO.File.Exists(Form5.TextBox9.Text) = True) Then
            AppPath = Form5.TextBox9.Text
            AppRequest()
        Else
            MsgBox("That is not a valid path to a program. I can't open it.")
        End If
    End Sub
    ''' <summary>
    ''' Same check-or-warn pattern, reading Form5.TextBox10.
    ''' </summary>
    Private Sub PictureBox5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox5.Click
        If (IO.File.Exists(Form5.TextBox10.Text) = True) Then
            AppPath = Form5.TextBox10.Text
            AppRequest()
        Else
            MsgBox("That is not a valid path to a program. I can't open it.")
        End If
    End Sub
    ''' <summary>
    ''' Same check-or-warn pattern, reading Form5.TextBox11.
    ''' </summary>
    Private Sub PictureBox6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox6.Click
        If (IO.File.Exists(Form5.TextBox11.Text) = True) Then
            AppPath = Form5.TextBox11.Text
            AppRequest()
        Else
            MsgBox("That is not a valid path to a program. I can't open it.")
        End If
    End Sub
    ''' <summary>
    ''' Same check-or-warn pattern, reading Form5.TextBox5.
    ''' </summary>
    Private Sub PictureBox7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox7.Click
        If (IO.File.Exists(Form5.TextBox5.Text) = True) Then
            AppPath = Form5.TextBox5.Text
            AppRequest()
        Else
            MsgBox("That is not a valid path to a program. I can't open it.")
        End If
    End Sub
    ''' <summary>
    ''' Same check-or-warn pattern, reading Form5.TextBox2.
    ''' </summary>
    Private Sub PictureBox12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox12.Click
        If (IO.File.Exists(Form5.TextBox2.Text) = True) Then
            AppPath = Form5.TextBox2.Text
            AppRequest()
        Else
            MsgBox("That is not a valid path to a program. I can't open it.")
        End If
    End Sub
    ''' <summary>
    ''' Same check-or-warn pattern, reading Form5.TextBox3.
    ''' </summary>
    Private Sub PictureBox11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox11.Click
        If (IO.File.Exists(Form5.TextBox3.Text) = True) Then
            AppPath = Form5.TextBox3.Text
            AppRequest()
        Else
            MsgBox("That is not a valid path to a program. I can't open it.")
        End If
    End Sub
    ''' <summary>
    ''' The sound plays on MouseDown rather than Click, so it is heard as soon as the button is
    ''' pressed, before any launch starts.
    ''' </summary>
    Private Sub PictureBox4_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox4.MouseDown
        ButtonSoundPlay()
        PictureBox4.Image = Form3.PictureBox4.Image
    End Sub
    Private Sub PictureBox4_MouseUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox4.MouseUp
        PictureBox4.Image = Form3.PictureBox3.Image
    End Sub
    Private Sub PictureBox5_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox5.MouseDown
        ButtonSoundPlay()
        PictureBox5.Image = Form3.PictureBox6.Image
    End Sub
    Private Sub PictureBox5_MouseUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox5.MouseUp
        PictureBox5.Image = Form3.PictureBox5.Image
    End Sub
    Private Sub PictureBox6_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox6.MouseDown
        ButtonSoundPlay()
        PictureBox6.Image = Form3.PictureBox8.Image
    End Sub
    Private Sub PictureBox6_MouseUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox6.MouseUp
        PictureBox6.Image = Form3.PictureBox7.Image
    End Sub
    Private Sub PictureBox7_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox7.MouseDown
        ButtonSoundPlay()
        PictureBox7.Image = Form3.PictureBox10.Image
    End Sub
    Private Sub PictureBox7_MouseUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox7.MouseUp
        PictureBox7.Image = Form3.PictureBox9.Image
    End Sub
    ''' <summary>
    ''' Always opens the built-in browser and never a user-chosen program. Form5.TextBox6 supplies
    ''' the address passed as the argument, and if it is empty the browser starts with no address.
    ''' </summary>
    Private Sub PictureBox8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox8.Click
        ' The browser's existence is checked first so that a missing executable produces a message
        ' box instead of a failed Process.Start.
        If (IO.File.Exists("\Windows\iexplore.exe") = True) Then
            Dim msprocess As New System.Diagnostics.ProcessStartInfo
            msprocess.FileName = "\Windows\iexplore.exe"
            msprocess.Arguments = Form5.TextBox6.Text
            System.Diagnostics.Process.Start(msprocess)
        Else
            MessageBox.Show("There was a problem starting your web browser")
        End If
    End Sub
    Private Sub PictureBox8_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox8.MouseDown
        ButtonSoundPlay()
        PictureBox8.Image = Form3.PictureBox12.Image
    End Sub
    Private Sub PictureBox8_MouseUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox8.MouseUp
        PictureBox8.Image = Form3.PictureBox11.Image
    End Sub
    ''' <summary>
    ''' Three-level fallback: the user's program from Form5.TextBox7 if it exists, else the browser
    ''' opened at a fixed address, else an error message when the browser is missing too.
    ''' </summary>
    Private Sub PictureBox9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox9.Click
        If (IO.File.Exists(Form5.TextBox7.Text) = True) Then
            AppPath = Form5.TextBox7.Text
            AppRequest()
        Else
            If (IO.File.Exists("\Windows\iexplore.exe") = True) Then
                Dim msprocess As New System.Diagnostics.ProcessStartInfo
                msprocess.FileName = "\Windows\iexplore.exe"
                msprocess.Arguments = "http://www.google.com/gmm"
                System.Diagnostics.Process.Start(msprocess)
            Else
                MessageBox.Show("There was a problem starting your web browser")
            End If
        End If
    End Sub
    Private Sub PictureBox9_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox9.MouseDown
        ButtonSoundPlay()
        PictureBox9.Image = Form3.PictureBox14.Image
    End Sub
    Private Sub PictureBox9_MouseUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox9.MouseUp
        PictureBox9.Image = Form3.PictureBox13.Image
    End Sub
    ''' <summary>
    ''' Same check-or-warn pattern, reading Form5.TextBox8.
    ''' </summary>
    Private Sub PictureBox10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox10.Click
        If (IO.File.Exists(Form5.TextBox8.Text) = True) Then
            AppPath = Form5.TextBox8.Text
            AppRequest()
        Else
            MsgBox("That is not a valid path to a program. I can't open it.")
        End If
    End Sub
    Private Sub PictureBox10_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox10.MouseDown
        ButtonSoundPlay()
        PictureBox10.Image = Form3.PictureBox16.Image
    End Sub
    Private Sub PictureBox10_MouseUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox10.MouseUp
        PictureBox10.Image = Form3.PictureBox15.Image
    End Sub
    Private Sub PictureBox11_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox11.MouseDown
        ButtonSoundPlay()
        PictureBox11.Image = Form3.PictureBox18.Image
    End Sub
    Private Sub PictureBox11_MouseUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox11.MouseUp
        PictureBox11.Image = Form3.PictureBox17.Image
    End Sub
    Private Sub PictureBox12_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox12.MouseDown
        ButtonSoundPlay()
        PictureBox12.Image = Form3.PictureBox20.Image
    End Sub
    Private Sub PictureBox12_MouseUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox12.MouseUp
        PictureBox12.Image = Form3.PictureBox19.Image
    End Sub
    ''' <summary>
    ''' Same three-level fallback as PictureBox9: the program path in Form5.TextBox4 first, then the
    ''' browser at a fixed download address, then an error message.
    ''' </summary>
    Private Sub PictureBox13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox13.Click
        If (IO.File.Exists(Form5.TextBox4.Text) = True) Then
            AppPath = Form5.TextBox4.Text
            AppRequest()
        Else
            If (IO.File.Exists("\Windows\iexplore.exe") = True) Then
                Dim msprocess As New System.Diagnostics.ProcessStartInfo
                msprocess.FileName = "\Windows\iexplore.exe"
                msprocess.Arguments = "http://www.skype.com/go/getskype-pocketpc-cab"
                System.Diagnostics.Process.Start(msprocess)
            Else
                MessageBox.Show("There was a problem starting your web browser")
            End If
        End If
    End Sub
    Private Sub PictureBox13_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox13.MouseDown
        ButtonSoundPlay()
        PictureBox13.Image = Form3.PictureBox22.Image
    End Sub
    Private Sub PictureBox13_MouseUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox13.MouseUp
        PictureBox13.Image = Form3.PictureBox21.Image
    End Sub
    ''' <summary>
    ''' Uses the path in Form5.TextBox14 when it exists, otherwise the fixed address-book program;
    ''' like PictureBox3, both branches go through AppPath and AppRequest.
    ''' </summary>
    Private Sub PictureBox14_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox14.Click
        If (IO.File.Exists(Form5.TextBox14.Text) = True) Then
            AppPath = Form5.TextBox14.Text
            AppRequest()
        Else
            AppPath = "\Windows\addrbook.exe"
            AppRequest()
        End If
    End Sub
    Private Sub PictureBox14_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox14.MouseDown
        ButtonSoundPlay()
        PictureBox14.Image = Form3.PictureBox26.Image
    End Sub
    Private Sub PictureBox14_MouseUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox14.MouseUp
        PictureBox14.Image = Form3.PictureBox25.Image
    End Sub
    Private Sub PictureBox15_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox15.MouseDown
        ButtonSoundPlay()
        PictureBox15.Image = Form3.PictureBox28.Image
    End Sub
    Private Sub PictureBox15_MouseUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox15.MouseUp
        PictureBox15.Image = Form3.PictureBox27.Image
    End Sub
    Private Sub PictureBox16_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox16.MouseDown
        ButtonSoundPlay()
        PictureBox16.Image = Form3.PictureBox30.Image
    End Sub
    Private Sub PictureBox16_MouseUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox16.MouseUp
        PictureBox16.Image = Form3.PictureBox29.Image
    End Sub
    Private Sub PictureBox17_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox17.MouseDown
        ButtonSoundPlay()
        PictureBox17.Image = Form3.PictureBox32.Image
    End Sub
    Private Sub PictureBox17_MouseUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox17.MouseUp
        PictureBox17.Image = Form3.PictureBox31.Image
    End Sub
    ''' <summary>
    ''' Application.Exit ends the whole program, so the forms that were only hidden are closed with
    ''' it.
    ''' </summary>
    Private Sub Button1_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ButtonSoundPlay()
        Application.Exit()
    End Sub
    ''' <summary>
    ''' Opens Form5, the form whose text boxes supply the program paths and address read by the
    ''' click handlers above, and hides this one.
    ''' </summary>
    Private Sub PictureBox2_Click(ByVal sender As Object, ByVal e As EventArgs) Handles PictureBox2.Click
        Form5.Show()
        Me.Hide()
    End Sub
    Private Sub PictureBox1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox1.Click

    End Sub
    Private Sub PictureBox2_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox2.MouseDown
        ButtonSoundPlay()
        PictureBox2.Image = Form3.PictureBox24.Image
    End Sub
    Private Sub PictureBox2_MouseUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox2.MouseUp
        PictureBox2.Image = Form3.PictureBox23.Image
    End Sub
    ''' <summary>
    ''' Picks a layout from the current client size and places all sixteen buttons again; a button
    ''' added to the form has to be given a position in both branches, or it keeps whatever spot it
    ''' had before.
    ''' </summary>
    Private Sub Form2_Resize(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Resize
        ' Only an exact 240 by 320 size counts as portrait; 320 by 240 and every other size,
        ' including sizes in between, get the landscape layout.
        If Me.Size.Height = 320 And Me.Size.Width = 240 Then
            ' Sets the shared PortraitDisplay flag so other code can read which layout is active.
            PortraitDisplay = True
            ' PictureBox1 acts as the background, so its size is set to match the form and its
            ' image is switched to the portrait picture held in PictureBox18.
            PictureBox1.Height = 320
            PictureBox1.Width = 240
            PictureBox1.Image = PictureBox18.Image
            ' Portrait grid: four columns at x 13, 70, 127 and 183, about 57 pixels apart, with
            ' rows at y 31, 99 and 167.
            PictureBox3.Location = New System.Drawing.Point(13, 31)
            PictureBox12.Location = New System.Drawing.Point(70, 31)
            PictureBox11.Location = New System.Drawing.Point(127, 31)
            PictureBox13.Location = New System.Drawing.Point(183, 31)
            PictureBox7.Location = New System.Drawing.Point(13, 99)
            PictureBox8.Location = New System.Drawing.Point(70, 99)
            PictureBox9.Location = New System.Drawing.Point(127, 99)
            PictureBox10.Location = New System.Drawing.Point(183, 99)
            PictureBox4.Location = New System.Drawing.Point(13, 167)
            PictureBox5.Location = New System.Drawing.Point(70, 167)
            PictureBox6.Location = New System.Drawing.Point(127, 167)
            PictureBox2.Location = New System.Drawing.Point(183, 167)
            ' A fourth row, lower down at y 258, holds the Form1, PictureBox15, browser and
            ' address-book buttons.
            PictureBox17.Location = New System.Drawing.Point(13, 258)
            PictureBox15.Location = New System.Drawing.Point(70, 258)
            PictureBox16.Location = New System.Drawing.Point(127, 258)
            PictureBox14.Location = New System.Drawing.Point(183, 258)
        Else
            ' Landscape grid: two rows of six at y 21 and 92, at x 3, 51, 108, 166, 221 and 273,
            ' with the background switched to PictureBox19's image.
            PortraitDisplay = False
            PictureBox1.Height = 240
            PictureBox1.Width = 320
            PictureBox1.Image = PictureBox19.Image
            ' The button order changes between layouts; for example PictureBox12 is second in the
            ' top row in portrait but first in the second row here.
            PictureBox3.Location = New System.Drawing.Point(3, 21)
            PictureBox7.Location = New System.Drawing.Point(51, 21)
            PictureBox8.Location = New System.Drawing.Point(108, 21)
            PictureBox9.Location = New System.Drawing.Point(166, 21)
            PictureBox10.Location = New System.Drawing.Point(221, 21)
            PictureBox13.Location = New System.Drawing.Point(273, 21)
            PictureBox12.Location = New System.Drawing.Point(3, 92)
            PictureBox4.Location = New System.Drawing.Point(51, 92)
            PictureBox5.Location = New System.Drawing.Point(108, 92)
            PictureBox6.Location = New System.Drawing.Point(166, 92)
            PictureBox2.Location = New System.Drawing.Point(221, 92)
            PictureBox11.Location = New System.Drawing.Point(273, 92)
            ' The bottom row of four starts at x 51, leaving the first column empty, and sits at y
            ' 182.
            PictureBox17.Location = New System.Drawing.Point(51, 182)
            PictureBox15.Location = New System.Drawing.Point(108, 182)
            PictureBox16.Location = New System.Drawing.Point(166, 182)
            PictureBox14.Location = New System.Drawing.Point(221, 182)
        End If
    End Sub
End Class
