''' <summary>
''' How the tests drive the program: through its own default form instances and the protected
''' On... methods that raise the events its Handles clauses are wired to.
''' </summary>
Module Ui

    Public ReadOnly Property Forms As Global.iLaunch.My.MyProject.MyForms
        Get
            Return Global.iLaunch.My.MyProject.Forms
        End Get
    End Property

    Public Sub Raise(target As Object, method As String, Optional e As EventArgs = Nothing)
        target.GetType().GetMethod(method, BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(target, {If(e, EventArgs.Empty)})
    End Sub

    Public Function Mouse(y As Integer) As MouseEventArgs
        Return New MouseEventArgs(MouseButtons.Left, 1, 10, y, 0)
    End Function

    ''' <summary>
    ''' Gives a form a window of size, and the Resize event even where it had that size already.
    ''' The window system's own resizes of a window just shown (maximized) are let in first.
    ''' </summary>
    Public Sub Resize(form As Form, size As Size)
        form.WindowState = FormWindowState.Normal
        For i = 1 To 10
            Application.DoEvents()
            Threading.Thread.Sleep(10)
        Next
        form.Size = size
        Raise(form, "OnResize")
    End Sub

    Public Function Tile(number As Integer) As PictureBox
        Return Forms.Form2.Controls("PictureBox" & number)
    End Function

    Public Function Box(number As Integer) As TextBox
        Return Forms.Form5.Controls.Find("TextBox" & number, True)(0)
    End Function

    ''' <summary>
    ''' Runs action and returns the text of the message box it showed, which is closed, or Nothing.
    ''' </summary>
    Public Function MessageOf(action As Action) As String
        Dim text As String = Nothing
        Dim closer As New Timer With {.Interval = 50}
        AddHandler closer.Tick,
            Sub()
                For Each open As Form In Application.OpenForms.Cast(Of Form).ToArray()
                    Dim field = open.GetType().GetField("msgbox_text", BindingFlags.Instance Or BindingFlags.NonPublic)
                    If field IsNot Nothing Then
                        text = field.GetValue(open)
                        open.Close()
                    End If
                Next
            End Sub
        closer.Start()
        Try
            action()
        Finally
            closer.Dispose()
        End Try
        Return text
    End Function

    ''' <summary>
    ''' Writes an executable script at path that adds "name arguments" as a line to log.
    ''' </summary>
    Public Function Recorder(path As String, name As String, log As String) As String
        IO.File.WriteAllText(path, "#!/bin/sh" & vbLf & "echo """ & name & " $*"" >> '" & log & "'" & vbLf)
        Dim chmod As New ProcessStartInfo("chmod", "+x """ & path & """") With {.UseShellExecute = False}
        Process.Start(chmod).WaitForExit()
        Return path
    End Function

    ''' <summary>
    ''' The lines of log once it holds count of them (the recorded programs run on their own).
    ''' </summary>
    Public Function Recorded(log As String, count As Integer) As String()
        For i = 1 To 100
            If IO.File.Exists(log) AndAlso IO.File.ReadAllLines(log).Length >= count Then Exit For
            Threading.Thread.Sleep(100)
        Next
        Return If(IO.File.Exists(log), IO.File.ReadAllLines(log), {})
    End Function

    ''' <summary>
    ''' Runs action with a stand-in for the device's browser at \Windows\iexplore.exe that records
    ''' "iexplore arguments" in log, and removes it afterwards.
    ''' </summary>
    Public Sub WithBrowser(log As String, action As Action)
        Dim made = Not IO.Directory.Exists("/Windows")
        IO.Directory.CreateDirectory("/Windows")
        Try
            Recorder("/Windows/iexplore.exe", "iexplore", log)
            action()
        Finally
            IO.File.Delete("/Windows/iexplore.exe")
            If made Then IO.Directory.Delete("/Windows")
        End Try
    End Sub

End Module

''' <summary>
''' Each test runs in a new temporary working folder, with the lock screen's minute timer stopped
''' so that its licence check runs only when a test raises it.
''' </summary>
Public MustInherit Class UiTest
    Implements IDisposable

    Protected ReadOnly Folder As String = IO.Path.Combine(IO.Path.GetTempPath(), IO.Path.GetRandomFileName())

    Sub New()
        IO.Directory.CreateDirectory(Folder)
        Environment.CurrentDirectory = Folder
        Forms.Form1.Timer1.Stop()
    End Sub

    Protected Function InFolder(name As String) As String
        Return IO.Path.Combine(Folder, name)
    End Function

    Public Sub Dispose() Implements IDisposable.Dispose
        Environment.CurrentDirectory = IO.Path.GetTempPath()
        IO.Directory.Delete(Folder, True)
    End Sub

End Class
