Public Class Form1
    Private Sub Form1_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        'opens the templates window beside the main window
        Form2.Show()
    End Sub
End Class
