<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form5
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form5))
        Me.TabControl1 = New System.Windows.Forms.TabControl
        Me.TabPage1 = New System.Windows.Forms.TabPage
        Me.TextBox1 = New System.Windows.Forms.TextBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.TabPage2 = New System.Windows.Forms.TabPage
        Me.TextBox2 = New System.Windows.Forms.TextBox
        Me.TabPage3 = New System.Windows.Forms.TabPage
        Me.TextBox3 = New System.Windows.Forms.TextBox
        Me.TabPage4 = New System.Windows.Forms.TabPage
        Me.TextBox4 = New System.Windows.Forms.TextBox
        Me.TabPage5 = New System.Windows.Forms.TabPage
        Me.TextBox5 = New System.Windows.Forms.TextBox
        Me.TabPage6 = New System.Windows.Forms.TabPage
        Me.TextBox6 = New System.Windows.Forms.TextBox
        Me.TabPage7 = New System.Windows.Forms.TabPage
        Me.TextBox7 = New System.Windows.Forms.TextBox
        Me.TabPage8 = New System.Windows.Forms.TabPage
        Me.TextBox8 = New System.Windows.Forms.TextBox
        Me.TabPage9 = New System.Windows.Forms.TabPage
        Me.TextBox9 = New System.Windows.Forms.TextBox
        Me.TabPage10 = New System.Windows.Forms.TabPage
        Me.TextBox10 = New System.Windows.Forms.TextBox
        Me.TabPage11 = New System.Windows.Forms.TabPage
        Me.TextBox11 = New System.Windows.Forms.TextBox
        Me.TabPage12 = New System.Windows.Forms.TabPage
        Me.TextBox12 = New System.Windows.Forms.TextBox
        Me.TabPage13 = New System.Windows.Forms.TabPage
        Me.TextBox13 = New System.Windows.Forms.TextBox
        Me.TabPage14 = New System.Windows.Forms.TabPage
        Me.TextBox14 = New System.Windows.Forms.TextBox
        Me.Button2 = New System.Windows.Forms.Button
        Me.Button3 = New System.Windows.Forms.Button
        Me.Label2 = New System.Windows.Forms.Label
        Me.InputPanel1 = New Microsoft.WindowsCE.Forms.InputPanel
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        Me.TabPage3.SuspendLayout()
        Me.TabPage4.SuspendLayout()
        Me.TabPage5.SuspendLayout()
        Me.TabPage6.SuspendLayout()
        Me.TabPage7.SuspendLayout()
        Me.TabPage8.SuspendLayout()
        Me.TabPage9.SuspendLayout()
        Me.TabPage10.SuspendLayout()
        Me.TabPage11.SuspendLayout()
        Me.TabPage12.SuspendLayout()
        Me.TabPage13.SuspendLayout()
        Me.TabPage14.SuspendLayout()
        Me.SuspendLayout()
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Controls.Add(Me.TabPage3)
        Me.TabControl1.Controls.Add(Me.TabPage4)
        Me.TabControl1.Controls.Add(Me.TabPage5)
        Me.TabControl1.Controls.Add(Me.TabPage6)
        Me.TabControl1.Controls.Add(Me.TabPage7)
        Me.TabControl1.Controls.Add(Me.TabPage8)
        Me.TabControl1.Controls.Add(Me.TabPage9)
        Me.TabControl1.Controls.Add(Me.TabPage10)
        Me.TabControl1.Controls.Add(Me.TabPage11)
        Me.TabControl1.Controls.Add(Me.TabPage12)
        Me.TabControl1.Controls.Add(Me.TabPage13)
        Me.TabControl1.Controls.Add(Me.TabPage14)
        Me.TabControl1.Location = New System.Drawing.Point(0, 0)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(240, 114)
        Me.TabControl1.TabIndex = 0
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.TextBox1)
        Me.TabPage1.Controls.Add(Me.Label1)
        Me.TabPage1.Location = New System.Drawing.Point(0, 0)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Size = New System.Drawing.Size(240, 91)
        Me.TabPage1.Text = "MSN"
        '
        'TextBox1
        '
        Me.TextBox1.Location = New System.Drawing.Point(0, 49)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(187, 21)
        Me.TextBox1.TabIndex = 1
        Me.TextBox1.Text = "\Windows\instmsgr.exe"
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(0, 17)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(230, 20)
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.TextBox2)
        Me.TabPage2.Location = New System.Drawing.Point(0, 0)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Size = New System.Drawing.Size(232, 88)
        Me.TabPage2.Text = "Excel"
        '
        'TextBox2
        '
        Me.TextBox2.Location = New System.Drawing.Point(0, 41)
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New System.Drawing.Size(202, 21)
        Me.TextBox2.TabIndex = 0
        Me.TextBox2.Text = "\Windows\pxl.exe"
        '
        'TabPage3
        '
        Me.TabPage3.Controls.Add(Me.TextBox3)
        Me.TabPage3.Location = New System.Drawing.Point(0, 0)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Size = New System.Drawing.Size(232, 88)
        Me.TabPage3.Text = "Word"
        '
        'TextBox3
        '
        Me.TextBox3.Location = New System.Drawing.Point(0, 46)
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Size = New System.Drawing.Size(204, 21)
        Me.TextBox3.TabIndex = 0
        Me.TextBox3.Text = "\Windows\pword.exe"
        '
        'TabPage4
        '
        Me.TabPage4.Controls.Add(Me.TextBox4)
        Me.TabPage4.Location = New System.Drawing.Point(0, 0)
        Me.TabPage4.Name = "TabPage4"
        Me.TabPage4.Size = New System.Drawing.Size(232, 88)
        Me.TabPage4.Text = "Skype"
        '
        'TextBox4
        '
        Me.TextBox4.Location = New System.Drawing.Point(0, 44)
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.Size = New System.Drawing.Size(207, 21)
        Me.TextBox4.TabIndex = 0
        Me.TextBox4.Text = "\Program Files\Skype\Skype.exe"
        '
        'TabPage5
        '
        Me.TabPage5.Controls.Add(Me.TextBox5)
        Me.TabPage5.Location = New System.Drawing.Point(0, 0)
        Me.TabPage5.Name = "TabPage5"
        Me.TabPage5.Size = New System.Drawing.Size(232, 88)
        Me.TabPage5.Text = "Calculator"
        '
        'TextBox5
        '
        Me.TextBox5.Location = New System.Drawing.Point(0, 41)
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.Size = New System.Drawing.Size(211, 21)
        Me.TextBox5.TabIndex = 0
        Me.TextBox5.Text = "\Windows\calc.exe"
        '
        'TabPage6
        '
        Me.TabPage6.Controls.Add(Me.TextBox6)
        Me.TabPage6.Location = New System.Drawing.Point(0, 0)
        Me.TabPage6.Name = "TabPage6"
        Me.TabPage6.Size = New System.Drawing.Size(232, 88)
        Me.TabPage6.Text = "Stocks"
        '
        'TextBox6
        '
        Me.TextBox6.Location = New System.Drawing.Point(0, 34)
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.Size = New System.Drawing.Size(230, 21)
        Me.TextBox6.TabIndex = 0
        Me.TextBox6.Text = "http://wap.oa.yahoo.com/raw?dp=quote&qlist=aapl"
        '
        'TabPage7
        '
        Me.TabPage7.Controls.Add(Me.TextBox7)
        Me.TabPage7.Location = New System.Drawing.Point(0, 0)
        Me.TabPage7.Name = "TabPage7"
        Me.TabPage7.Size = New System.Drawing.Size(232, 88)
        Me.TabPage7.Text = "Maps"
        '
        'TextBox7
        '
        Me.TextBox7.Location = New System.Drawing.Point(0, 41)
        Me.TextBox7.Name = "TextBox7"
        Me.TextBox7.Size = New System.Drawing.Size(240, 21)
        Me.TextBox7.TabIndex = 0
        Me.TextBox7.Text = "\Program Files\GoogleMaps\GoogleMaps.exe"
        '
        'TabPage8
        '
        Me.TabPage8.Controls.Add(Me.TextBox8)
        Me.TabPage8.Location = New System.Drawing.Point(0, 0)
        Me.TabPage8.Name = "TabPage8"
        Me.TabPage8.Size = New System.Drawing.Size(232, 88)
        Me.TabPage8.Text = "My Own"
        '
        'TextBox8
        '
        Me.TextBox8.Location = New System.Drawing.Point(0, 40)
        Me.TextBox8.Name = "TextBox8"
        Me.TextBox8.Size = New System.Drawing.Size(237, 21)
        Me.TextBox8.TabIndex = 0
        Me.TextBox8.Text = "\Windows\clock.exe"
        '
        'TabPage9
        '
        Me.TabPage9.Controls.Add(Me.TextBox9)
        Me.TabPage9.Location = New System.Drawing.Point(0, 0)
        Me.TabPage9.Name = "TabPage9"
        Me.TabPage9.Size = New System.Drawing.Size(232, 88)
        Me.TabPage9.Text = "Calendar"
        '
        'TextBox9
        '
        Me.TextBox9.Location = New System.Drawing.Point(3, 37)
        Me.TextBox9.Name = "TextBox9"
        Me.TextBox9.Size = New System.Drawing.Size(209, 21)
        Me.TextBox9.TabIndex = 0
        Me.TextBox9.Text = "\Windows\calendar.exe"
        '
        'TabPage10
        '
        Me.TabPage10.Controls.Add(Me.TextBox10)
        Me.TabPage10.Location = New System.Drawing.Point(0, 0)
        Me.TabPage10.Name = "TabPage10"
        Me.TabPage10.Size = New System.Drawing.Size(232, 88)
        Me.TabPage10.Text = "Media"
        '
        'TextBox10
        '
        Me.TextBox10.Location = New System.Drawing.Point(0, 35)
        Me.TextBox10.Name = "TextBox10"
        Me.TextBox10.Size = New System.Drawing.Size(196, 21)
        Me.TextBox10.TabIndex = 0
        Me.TextBox10.Text = "\Windows\wmplayer.exe"
        '
        'TabPage11
        '
        Me.TabPage11.Controls.Add(Me.TextBox11)
        Me.TabPage11.Location = New System.Drawing.Point(0, 0)
        Me.TabPage11.Name = "TabPage11"
        Me.TabPage11.Size = New System.Drawing.Size(232, 88)
        Me.TabPage11.Text = "Camera"
        '
        'TextBox11
        '
        Me.TextBox11.Location = New System.Drawing.Point(0, 35)
        Me.TextBox11.Name = "TextBox11"
        Me.TextBox11.Size = New System.Drawing.Size(174, 21)
        Me.TextBox11.TabIndex = 0
        Me.TextBox11.Text = "\Windows\camera.exe"
        '
        'TabPage12
        '
        Me.TabPage12.Controls.Add(Me.TextBox12)
        Me.TabPage12.Location = New System.Drawing.Point(0, 0)
        Me.TabPage12.Name = "TabPage12"
        Me.TabPage12.Size = New System.Drawing.Size(232, 88)
        Me.TabPage12.Text = "Mail"
        '
        'TextBox12
        '
        Me.TextBox12.Location = New System.Drawing.Point(0, 33)
        Me.TextBox12.Name = "TextBox12"
        Me.TextBox12.Size = New System.Drawing.Size(198, 21)
        Me.TextBox12.TabIndex = 0
        Me.TextBox12.Text = "\Windows\tmail.exe"
        '
        'TabPage13
        '
        Me.TabPage13.Controls.Add(Me.TextBox13)
        Me.TabPage13.Location = New System.Drawing.Point(0, 0)
        Me.TabPage13.Name = "TabPage13"
        Me.TabPage13.Size = New System.Drawing.Size(232, 88)
        Me.TabPage13.Text = "Browser"
        '
        'TextBox13
        '
        Me.TextBox13.Location = New System.Drawing.Point(3, 38)
        Me.TextBox13.Name = "TextBox13"
        Me.TextBox13.Size = New System.Drawing.Size(230, 21)
        Me.TextBox13.TabIndex = 0
        Me.TextBox13.Text = "\Windows\iexplore.exe"
        '
        'TabPage14
        '
        Me.TabPage14.Controls.Add(Me.TextBox14)
        Me.TabPage14.Location = New System.Drawing.Point(0, 0)
        Me.TabPage14.Name = "TabPage14"
        Me.TabPage14.Size = New System.Drawing.Size(232, 88)
        Me.TabPage14.Text = "Calls"
        '
        'TextBox14
        '
        Me.TextBox14.Location = New System.Drawing.Point(0, 41)
        Me.TextBox14.Name = "TextBox14"
        Me.TextBox14.Size = New System.Drawing.Size(233, 21)
        Me.TextBox14.TabIndex = 0
        Me.TextBox14.Text = "\Windows\cprog.exe"
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(133, 142)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(70, 39)
        Me.Button2.TabIndex = 2
        Me.Button2.Text = "Save"
        '
        'Button3
        '
        Me.Button3.Location = New System.Drawing.Point(24, 142)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(79, 39)
        Me.Button3.TabIndex = 3
        Me.Button3.Text = "Cancel"
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(7, 213)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(230, 63)
        Me.Label2.Text = "Choose a button to change, enter the path to your program and press save. Use Fil" & _
            "e Explorer to find the correct path."
        '
        'Form5
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.AutoScroll = True
        Me.ClientSize = New System.Drawing.Size(240, 294)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.TabControl1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "Form5"
        Me.Text = "Settings"
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage3.ResumeLayout(False)
        Me.TabPage4.ResumeLayout(False)
        Me.TabPage5.ResumeLayout(False)
        Me.TabPage6.ResumeLayout(False)
        Me.TabPage7.ResumeLayout(False)
        Me.TabPage8.ResumeLayout(False)
        Me.TabPage9.ResumeLayout(False)
        Me.TabPage10.ResumeLayout(False)
        Me.TabPage11.ResumeLayout(False)
        Me.TabPage12.ResumeLayout(False)
        Me.TabPage13.ResumeLayout(False)
        Me.TabPage14.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage3 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage4 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage5 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage6 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage7 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage8 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage9 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage10 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage11 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage12 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage13 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage14 As System.Windows.Forms.TabPage
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox3 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox4 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox5 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox6 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox7 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox8 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox9 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox10 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox11 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox12 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox13 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox14 As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents InputPanel1 As Microsoft.WindowsCE.Forms.InputPanel
End Class
