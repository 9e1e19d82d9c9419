''' <summary>
''' A Windows form whose constructor places one text box, Text1, on it.
''' </summary>
Public Class Form1
    Inherits System.Windows.Forms.Form
    Friend Text1 As New System.Windows.Forms.TextBox
    Sub New()
        Controls.Add(Text1)
    End Sub
End Class
