' Saves fourteen text box values as a plain-text settings file and then returns to Form2. Button2
' writes each box's text, in order, one value per line to ilaunchconfig.txt, confirms, and
' switches back to Form2. Button3 switches back without writing. Every text box also has a pair of
' focus handlers that turn InputPanel1 on when the box gains focus and off when it loses focus.
Imports System.IO 

Public Class Form5

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click

        ' The name has no directory, so the file is placed relative to the process's current
        ' directory, not necessarily next to the program.
        Dim fi As New IO.FileInfo("ilaunchconfig.txt") ' creates a file



        ' CreateText creates the file or truncates an existing one, so each save replaces every
        ' value rather than appending; if the file can't be opened, the exception stops the
        ' handler before anything is written or shown.
        Dim sr As StreamWriter = fi.CreateText() 'Creates a text to put a file in

        sr.WriteLine(TextBox1.Text)
        sr.WriteLine(TextBox2.Text)
        sr.WriteLine(TextBox3.Text)
        sr.WriteLine(TextBox4.Text)
        sr.WriteLine(TextBox5.Text)
        sr.WriteLine(TextBox6.Text)
        sr.WriteLine(TextBox7.Text)
        sr.WriteLine(TextBox8.Text)
        sr.WriteLine(TextBox9.Text)
        sr.WriteLine(TextBox10.Text)
        sr.WriteLine(TextBox11.Text)
        sr.WriteLine(TextBox12.Text)
        sr.WriteLine(TextBox13.Text)
        sr.WriteLine(TextBox14.Text)
        ' Close flushes the buffered text to disk and releases the file, so the settings aren't
        ' fully written until this call returns.
        sr.Close()
        ' The confirmation comes after Close, so it appears only once every write and the flush
        ' have completed without an exception.
        MessageBox.Show("Settings Saved")
        ' Hide keeps this form instance alive, so the boxes still hold the entered text when the
        ' form is shown again.
        Form2.Show()
        Me.Hide()

    End Sub

    ''' <summary>
    ''' Leaves without writing, so ilaunchconfig.txt keeps whatever the last save put there.
    ''' </summary>
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        Form2.Show()
        Me.Hide()
    End Sub

    ''' <summary>
    ''' Each box pairs this LostFocus handler with a GotFocus handler that sets the same flag, so
    ''' InputPanel1 is enabled only while a text box has focus.
    ''' </summary>
    Private Sub TextBox1_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox1.LostFocus
        InputPanel1.Enabled = False
    End Sub

    Private Sub TextBox1_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox1.GotFocus
        InputPanel1.Enabled = True
    End Sub

    Private Sub TextBox2_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox2.LostFocus
        InputPanel1.Enabled = False
    End Sub

    Private Sub TextBox2_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox2.GotFocus
        InputPanel1.Enabled = True
    End Sub

    Private Sub TextBox3_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox3.LostFocus
        InputPanel1.Enabled = False
    End Sub

    Private Sub TextBox3_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox3.GotFocus
        InputPanel1.Enabled = True
    End Sub

    Private Sub TextBox4_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox4.LostFocus
        InputPanel1.Enabled = False
    End Sub

    Private Sub TextBox4_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox4.GotFocus
        InputPanel1.Enabled = True
    End Sub

    Private Sub TextBox5_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox5.LostFocus
        InputPanel1.Enabled = False
    End Sub

    Private Sub TextBox5_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox5.GotFocus
        InputPanel1.Enabled = True
    End Sub

    ''' <summary>
    ''' The handlers are not in numeric order, but each one names its own box in its Handles clause,
    ''' so the order has no effect.
    ''' </summary>
    Private Sub TextBox7_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox7.LostFocus
        InputPanel1.Enabled = False
    End Sub

    Private Sub TextBox7_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox7.GotFocus
        InputPanel1.Enabled = True
    End Sub

    Private Sub TextBox6_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox6.LostFocus
        InputPanel1.Enabled = False
    End Sub

    Private Sub TextBox6_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox6.GotFocus
        InputPanel1.Enabled = True
    End Sub

    Private Sub TextBox9_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox9.LostFocus
        InputPanel1.Enabled = False
    End Sub

    Private Sub TextBox9_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox9.GotFocus
        InputPanel1.Enabled = True
    End Sub

    Private Sub TextBox10_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox10.LostFocus
        InputPanel1.Enabled = False
    End Sub

    Private Sub TextBox10_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox10.GotFocus
        InputPanel1.Enabled = True
    End Sub

    Private Sub TextBox11_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox11.LostFocus
        InputPanel1.Enabled = False
    End Sub

    Private Sub TextBox11_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox11.GotFocus
        InputPanel1.Enabled = True
    End Sub

    Private Sub TextBox12_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox12.LostFocus
        InputPanel1.Enabled = False
    End Sub

    Private Sub TextBox12_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox12.GotFocus
        InputPanel1.Enabled = True
    End Sub

    Private Sub TextBox13_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox13.LostFocus
        InputPanel1.Enabled = False
    End Sub

    Private Sub TextBox13_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox13.GotFocus
        InputPanel1.Enabled = True
    End Sub

    Private Sub TextBox14_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox14.LostFocus
        InputPanel1.Enabled = False
    End Sub

    Private Sub TextBox14_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox14.GotFocus
        InputPanel1.Enabled = True
    End Sub

    ''' <summary>
    ''' TextBox8 follows the same on and off pattern as the other boxes.
    ''' </summary>
    Private Sub TextBox8_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox8.LostFocus
        InputPanel1.Enabled = False
    End Sub

    Private Sub TextBox8_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox8.GotFocus
        InputPanel1.Enabled = True
    End Sub

    Private Sub TextBox8_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox8.TextChanged

    End Sub
End Class
