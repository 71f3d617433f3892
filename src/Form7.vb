Public Class Form7

    Dim LabReInt(6) As Integer
    Private mouseOffset As Point
    Private isMouseDown As Boolean = False


    Dim LabRe(6) As Control

    Public Sub New()
        InitializeComponent()
        AddHandler Me.MouseDown, AddressOf Form1_MouseDown
    End Sub

    Private Sub Form1_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs)
        If (e.Button = MouseButtons.Left) Then
            mouseOffset = New Point(-e.X, -e.Y)
            isMouseDown = True
        End If
    End Sub

    Private Sub Form1_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseMove
        If (isMouseDown) Then
            Dim mousePos As Point = Control.MousePosition
            mousePos.Offset(mouseOffset.X, mouseOffset.Y)
            Me.Location = mousePos
        End If
    End Sub

    Private Sub Form1_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseUp
        If (e.Button = MouseButtons.Left) Then
            isMouseDown = False
        End If
    End Sub

    Private Sub Label1_Click(sender As System.Object, e As System.EventArgs) Handles Label1.Click
        Dim NewReInt As String
        NewReInt = LabReInt(0) & LabReInt(1) & LabReInt(2) & LabReInt(3) & LabReInt(4) & LabReInt(5) & LabReInt(6)
        If TextBox5.Text = "" Then TextBox5.Text = 0 '避免错误
        If TextBox1.Text = "" Then TextBox1.Text = "新建任务"
        Ctrl.AddMis(TextBox1.Text, CStr(DateTimePicker1.Value), CInt(TextBox5.Text), NewReInt)
        Me.Close()
    End Sub

    Private Sub Form7_Load(sender As Object, e As System.EventArgs) Handles MyBase.Load
        Me.Location = New Point(Ctrl.Left + 10, Ctrl.Top + 10)
        Dim i As Integer
        LabRe(0) = LabSun
        LabRe(1) = LabMon
        LabRe(2) = LabTue
        LabRe(3) = LabWed
        LabRe(4) = LabThu
        LabRe(5) = LabFri
        LabRe(6) = LabSat
        ComboBox1.Items.Clear()
        If HisTEvent IsNot Nothing Then
            For i = 0 To HisTEvent.Length - 1
                ComboBox1.Items.Add(HisTEvent(i))
            Next
        End If
    End Sub
    Private Sub TextBox5_KeyPress(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox5.KeyPress
        If (Asc(e.KeyChar) < 48 Or Asc(e.KeyChar) > 57) And Asc(e.KeyChar) <> 8 Then
            e.KeyChar = ChrW(0)
        End If
    End Sub


    Private Sub LabSun_Click(sender As Object, e As System.EventArgs) Handles LabSun.Click, LabTue.Click, LabMon.Click, LabFri.Click, LabThu.Click, LabSat.Click, LabWed.Click
        If LabReInt(sender.tag) = 0 Then
            LabReInt(sender.tag) = 1
            sender.ForeColor = Color.White
        Else
            LabReInt(sender.tag) = 0
            sender.ForeColor = Color.DarkGray
        End If
    End Sub

    Private Sub Label8_Click(sender As System.Object, e As System.EventArgs) Handles Label8.Click
        Form4.ShowDialog()
    End Sub

    Private Sub Label9_Click(sender As Object, e As System.EventArgs) Handles Label9.Click, Label9.DoubleClick
        Label9.Image = My.Resources.ButtonS_M
        If Label9.Text = "日期" Then
            DateTimePicker1.Format = DateTimePickerFormat.Long
            DateTimePicker1.ShowUpDown = False
            Label9.Text = "时间"
        Else
            DateTimePicker1.Format = DateTimePickerFormat.Time
            DateTimePicker1.ShowUpDown = True
            Label9.Text = "日期"
        End If
    End Sub

    Private Sub ComboBox1_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles ComboBox1.SelectedIndexChanged
        TextBox1.Text = HisTEvent(ComboBox1.SelectedIndex)
        DateTimePicker1.Value = CDate(HisEndtime(ComboBox1.SelectedIndex))
        TextBox5.Text = CStr(HisYCShow(ComboBox1.SelectedIndex))
        For i As Integer = 0 To 6
            LabReInt(i) = CInt(Mid(HisEventRe(ComboBox1.SelectedIndex), i + 1, 1))
            If LabReInt(i) = 0 Then
                LabRe(i).ForeColor = Color.DarkGray
            Else
                LabRe(i).ForeColor = Color.White
            End If
        Next

    End Sub

    Private Sub PictureBox1_Click(sender As Object, e As System.EventArgs) Handles PictureBox1.Click
        Me.Close()
    End Sub

    Private Sub PictureBox1_MouseDown(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles PictureBox1.MouseDown
        PictureBox1.Image = My.Resources.C_Press
    End Sub

    Private Sub PictureBox1_MouseEnter(sender As Object, e As System.EventArgs) Handles PictureBox1.MouseEnter
        PictureBox1.Image = My.Resources.C_MMove
    End Sub

    Private Sub PictureBox1_MouseLeave(sender As Object, e As System.EventArgs) Handles PictureBox1.MouseLeave
        PictureBox1.Image = My.Resources.C_Normal
    End Sub


    Private Sub Label8_MouseDown(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles Label8.MouseDown
        sender.Image = My.Resources.ButtonL_P
    End Sub

    Private Sub Label8_MouseEnter(sender As Object, e As System.EventArgs) Handles Label8.MouseEnter
        sender.Image = My.Resources.ButtonL_M
    End Sub

    Private Sub Label9_MouseDown(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles Label9.MouseDown, Label1.MouseDown
        sender.Image = My.Resources.ButtonS_P
    End Sub

    Private Sub Label9_MouseEnter(sender As Object, e As System.EventArgs) Handles Label9.MouseEnter, Label1.MouseEnter
        sender.Image = My.Resources.ButtonS_M
    End Sub

    Private Sub Label8_MouseLeave(sender As Object, e As System.EventArgs) Handles Label8.MouseLeave, Label9.MouseLeave, Label1.MouseLeave
        sender.Image = Nothing
    End Sub
End Class
