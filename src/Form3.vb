''' <summary>
''' Window that listens for key presses and checks whether the pressed key is an arrow key or
''' Return.
''' </summary>
Public Class Form3

    ''' <summary>
    ''' Child controls with focus get key events before the form does, unless the form's KeyPreview
    ''' is enabled.
    ''' </summary>
    Private Sub Form3_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyDown

        If e.KeyCode = Keys.Up Then

        End If

        If e.KeyCode = Keys.Down Then

        End If

        If e.KeyCode = Keys.Left Then

        End If

        If e.KeyCode = Keys.Right Then

        End If

        If e.KeyCode = Keys.Return Then

        End If

    End Sub
End Class
