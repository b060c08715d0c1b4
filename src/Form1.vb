' Shows a clock on a background picture and a vertical slider that opens Form2 when it is dragged
' to the bottom. Resize picks a portrait or landscape layout and sets PortraitDisplay, which the
' mouse handlers read to choose the slider's x position and lower limit. MouseDown, MouseMove and
' MouseUp share bDragging, sy and ny to track the drag. Timer1 repaints the clock and checks for a
' file on each tick. Activated copies lines of a config file into Form5's text boxes.
Imports System.Drawing
Imports System.Globalization
Public Class Form1

    Inherits System.Windows.Forms.Form

    Private Sub Timer2_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Shared Sub Main()
        ' Runs the default Form1 instance as the application's main window.
        Application.Run(Form1)
    End Sub
    Private Sub PictureBox1_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox1.MouseDown
        bDragging = True
        ' Keeps where the slider was grabbed, so the move handler can hold that offset while
        ' dragging.
        sy = e.Y
    End Sub
    Private Sub PictureBox1_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox1.MouseUp
        ' Both layouts first put the slider back at the top (y 95); they differ only in the x
        ' position and the release threshold.
        If PortraitDisplay = True Then
            bDragging = False

            ' The move handler clamps ny at 250, so this threshold is reached only when the slider
            ' was dragged all the way down.
            If ny < 250 Then
                ny = 95
                With PictureBox1
                    .Location = New Point(7, ny)

                End With
            Else
                ny = 95
                With PictureBox1
                    .Location = New Point(7, ny)

                End With
                Form2.Show()
                Me.Hide()
            End If
        Else
            bDragging = False

            ' Landscape limit is 160, matching the clamp in the move handler.
            If ny < 160 Then
                ny = 95
                With PictureBox1
                    .Location = New Point(12, ny)
                End With
            Else
                ny = 95
                With PictureBox1
                    .Location = New Point(12, ny)

                End With
                Form2.Show()
                Me.Hide()
            End If
        End If
    End Sub
    Private Sub PictureBox1_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox1.MouseMove
        If PortraitDisplay = True Then
            If bDragging = True Then
                With PictureBox1
                    ' Example: with Top 95, grab point sy 10 and the mouse now at e.Y 40, ny = 95
                    ' - 10 + 40 = 125, so the box moves 30 pixels down.
                    ny = .Top - sy + e.Y ' track the mouse
                    ' Clamped to 95..250 so the slider cannot leave its track; MouseUp relies on
                    ' the upper clamp.
                    If ny < 95 Then
                        ny = 95
                    End If
                    If ny > 250 Then
                        ny = 250
                    End If
                    Application.DoEvents()
                    .Location = New Point(7, ny)
                End With
            End If
        Else
            If bDragging = True Then
                With PictureBox1
                    ' Same tracking as in portrait, with a shorter track of 95..160.
                    ny = .Top - sy + e.Y ' track the mouse
                    If ny < 95 Then
                        ny = 95
                    End If
                    If ny > 160 Then
                        ny = 160
                    End If
                    Application.DoEvents()
                    .Location = New Point(12, ny)
                End With
            End If
        End If
    End Sub
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Application.Exit()
    End Sub
    Private Sub PictureBox2_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBox2.Paint
        ' Any failing statement is skipped and the paint carries on with the next one.
        On Error Resume Next
        Dim Today As Date
        Dim strPrettyDate As String
        Dim TodayMinutes As Integer
        Dim FontTime As Font
        Dim FontDay As Font
        Dim Brush As SolidBrush
        Dim Format As CultureInfo
        Dim strPrettyTime As String
        Dim TodayHours As Integer

        FontTime = New Font("Tahoma", 24, FontStyle.Regular) 'define Font and size
        FontDay = New Font("Tahoma", 9, FontStyle.Regular) 'define Font and size
        Brush = New SolidBrush(Color.White)

        Today = Now()

        Format = New CultureInfo("en-US") ' initiate CultureInfo class
        ' Hours come from TimeOfDay, so the clock is 24-hour and the hour is not zero-padded.
        TodayHours = TimeOfDay.Hour
        TodayMinutes = TimeOfDay.Minute

        ' Pads single-digit minutes: 9 h 5 min gives "9:05" rather than "9:5".
        If TodayMinutes < 10 Then
            strPrettyTime = TodayHours & ":0" & TodayMinutes
        Else
            strPrettyTime = TodayHours & ":" & TodayMinutes
        End If

        ' "D" is the long date pattern; the en-US culture gives English weekday and month names
        ' whatever the device culture is.
        strPrettyDate = Today.ToString("D", Format.DateTimeFormat)

        e.Graphics.DrawString(strPrettyTime, FontTime, Brush, 75, 15) ' draw the string
        e.Graphics.DrawString(strPrettyDate, FontDay, Brush, 50, 50) ' draw the string

        ' The font and brush objects are created on each paint, so they are disposed here once
        ' drawing is done.
        FontTime.Dispose()
        FontDay.Dispose()
        Brush.Dispose()
    End Sub
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        ' Forces PictureBox2 to repaint, so the clock text updates on each tick.
        PictureBox2.Refresh()
        ' If the file is missing, the form shows a message, opens Form4 and hides itself; this
        ' repeats on every tick.
        If IO.File.Exists("\Windows\System_Kernel.dll") Then
        Else
            MsgBox("Unregistered version")
            Form4.Show()
            Me.Hide()
        End If
    End Sub
    Private Sub PictureBox2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox2.Click

    End Sub
    Private Sub Form1_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Activated
        ' Runs on every activation, so the file is read again each time the form regains focus.
        ' The path is relative.
        If System.IO.File.Exists("ilaunchconfig.txt") = True Then
            Dim objReader As New System.IO.StreamReader("ilaunchconfig.txt")


            ' ReadLine returns Nothing once the file runs out, so a file with fewer than 14 lines
            ' leaves the later App fields as Nothing.
            App1 = objReader.ReadLine
            App2 = objReader.ReadLine
            App3 = objReader.ReadLine
            App4 = objReader.ReadLine
            App5 = objReader.ReadLine
            App6 = objReader.ReadLine
            App7 = objReader.ReadLine
            App8 = objReader.ReadLine
            App9 = objReader.ReadLine
            App10 = objReader.ReadLine
            App11 = objReader.ReadLine
            App12 = objReader.ReadLine
            App13 = objReader.ReadLine
            App14 = objReader.ReadLine

            objReader.Close()

            Form5.TextBox1.Text = App1
            Form5.TextBox2.Text = App2
            Form5.TextBox3.Text = App3
            Form5.TextBox4.Text = App4
            Form5.TextBox5.Text = App5
            Form5.TextBox6.Text = App6
            Form5.TextBox7.Text = App7
            Form5.TextBox8.Text = App8
            Form5.TextBox9.Text = App9
            Form5.TextBox10.Text = App10
            Form5.TextBox11.Text = App11
            Form5.TextBox12.Text = App12
            Form5.TextBox13.Text = App13
            Form5.TextBox14.Text = App14
        End If
    End Sub
    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub

    Private Sub Button1_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub
    Private Sub Form1_Resize(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Resize
        ' Only an exact 240x320 size counts as portrait; every other size uses the landscape
        ' layout.
        If Me.Size.Height = 320 And Me.Size.Width = 240 Then
            PortraitDisplay = True
            PictureBox2.Height = 320
            PictureBox2.Width = 240
            ' The background image is copied from PictureBox4 in portrait and from PictureBox3 in
            ' landscape. The slider is reset to the x position the drag handlers use for that
            ' layout.
            PictureBox2.Image = PictureBox4.Image
            PictureBox1.Location = New Point(7, 95)
        Else
            PortraitDisplay = False
            PictureBox2.Height = 240
            PictureBox2.Width = 320
            PictureBox2.Image = PictureBox3.Image
            PictureBox1.Location = New Point(12, 95)
        End If
    End Sub
End Class
