' Stand-in for the handheld's own Microsoft.WindowsCE.Forms assembly, which can't be had off the
' device: only the two classes and the two properties that iLaunch's designer files use.

''' <summary>
''' The device's soft keyboard. Enabled is only remembered: there is no keyboard to show here.
''' </summary>
Public Class InputPanel
    Public Property Enabled As Boolean
End Class

''' <summary>
''' A hardware button of the device. There is none here, so nothing is ever raised.
''' </summary>
Public Class HardwareButton
    Public Property AssociatedControl As System.Windows.Forms.Control
End Class
