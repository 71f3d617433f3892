Public Class Ctrl

    Private Sub Label1_Click(sender As System.Object, e As System.EventArgs) Handles Label1.Click
        Form7.Show()
    End Sub

    Public Sub AddMis(ByVal Name As String, ByVal Time As String, ByVal Days As Integer, ByVal Re As String)
        For i As Integer = 0 To 20
            If TEvent(EditFormNum, i) = "" Then
                TEvent(EditFormNum, i) = Name
                Endtime(EditFormNum, i) = Time
                YCShow(EditFormNum, i) = Days
                EventRe(EditFormNum, i) = Re
                ListBox1.Items.Add(Name & "  " & Time & "  " & Days & "  " & Re)
                Exit For
            End If
        Next
        Dim n As Integer = If(HisTEvent Is Nothing, 0, HisTEvent.Length)
        ReDim Preserve HisTEvent(n), HisEndtime(n), HisYCShow(n), HisEventRe(n)
        HisTEvent(n) = Name
        HisEndtime(n) = Time
        HisYCShow(n) = Days
        HisEventRe(n) = Re
    End Sub
End Class
