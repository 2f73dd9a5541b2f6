''' <summary>
''' The main window, where the program starts. Its button leads to the table, Form2.
''' </summary>
Public Class Form1

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        ' Form2 is the form's default instance, the same one that Form2's Fullsize hides.
        Form2.Show()
        Me.Visible = False
    End Sub

    Private Sub Form1_FormClosed(sender As Object, e As FormClosedEventArgs) Handles Me.FormClosed
        ' The program ends with this window, so close the table too if Fullsize hid it: the table
        ' saves the chosen theme as it closes.
        If Not Form2.Visible Then Form2.Close()
    End Sub

End Class
