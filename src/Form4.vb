Public Class Form4

    Private Sub Button1_Click(sender As System.Object, e As System.EventArgs) Handles Button1.Click
        If IsDate(TextBox1.Text) Then
            Form7.DateTimePicker1.Value = CDate(TextBox1.Text)
            Me.Close()
        End If
    End Sub
End Class
