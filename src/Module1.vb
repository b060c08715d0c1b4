''' <summary>
''' State shared by the forms: the slider drag on Form1, the screen orientation, the fourteen saved
''' program paths, and the program that Form2's tiles hand to AppRequest.
''' </summary>
Module Module1

    Public bDragging As Boolean
    Public sy As Integer
    Public ny As Integer
    Public PortraitDisplay As Boolean

    Public App1 As String
    Public App2 As String
    Public App3 As String
    Public App4 As String
    Public App5 As String
    Public App6 As String
    Public App7 As String
    Public App8 As String
    Public App9 As String
    Public App10 As String
    Public App11 As String
    Public App12 As String
    Public App13 As String
    Public App14 As String

    Public AppPath As String

    ''' <summary>
    ''' Starts the program at AppPath. A program that can't be started only shows a message, so
    ''' the launcher goes on.
    ''' </summary>
    Public Sub AppRequest()
        Try
            Dim msprocess As New System.Diagnostics.ProcessStartInfo
            msprocess.FileName = AppPath
            System.Diagnostics.Process.Start(msprocess)
        Catch
            MsgBox("That is not a valid path to a program. I can't open it.")
        End Try
    End Sub

    ''' <summary>
    ''' Plays the click shipped beside the program, without waiting for it to end.
    ''' </summary>
    Public Sub ButtonSoundPlay()
        Dim Sound As New System.Media.SoundPlayer(IO.Path.Combine(GetApplicationDirectoryPath(), "click.wav"))
        Sound.Play()
    End Sub

    Public Function GetApplicationDirectoryPath() As String
        Return IO.Path.GetDirectoryName(System.Reflection.Assembly.GetExecutingAssembly().Location)
    End Function

End Module
