''' <summary>
''' The main window, where the program starts. Its button leads to the table, Form2.
''' </summary>
Public Class Form1

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        ' Form2 is the form's default instance, the same one that Form2's Fullsize hides.
        Form2.Show()
        Me.Visible = False
    End Sub

End Class
