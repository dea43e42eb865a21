' Stand-in for the Pocket PC device's soft input panel (Microsoft.WindowsCE.Forms), which exists
' only on the device. It has no panel to show; it keeps only the Enabled state that the program
' sets and reads.
Public Class InputPanel
    Public Property Enabled As Boolean
End Class
