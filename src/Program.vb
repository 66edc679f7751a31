''' <summary>
''' Starts the program: the About box, then the value table; the program ends when the table is closed.
''' </summary>
Module Program
    <System.STAThread()> _
    Public Sub Main()
        System.Windows.Forms.Application.EnableVisualStyles()
        Using about As New AboutBox1()
            about.ShowDialog()
        End Using
        Using table As New Dialog1()
            table.ShowDialog()
        End Using
    End Sub
End Module
