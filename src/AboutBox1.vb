' Constructs the about box, calling InitializeComponent first so the form's controls exist before
' use.
Partial Public Class AboutBox1
    Public Sub New()
        InitializeComponent()
    End Sub
End Class
