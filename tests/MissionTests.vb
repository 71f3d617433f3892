Imports System.Reflection

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

Public Class MissionTests
    Implements IDisposable

    Private Shared ReadOnly Property Panel As Ctrl
        Get
            Return 桌面倒计时.My.MyProject.Forms.Ctrl
        End Get
    End Property

    Private Shared ReadOnly Property Dialog As Form7
        Get
            Return 桌面倒计时.My.MyProject.Forms.Form7
        End Get
    End Property

    ''' <summary>Raises a control's protected On... method, as a click or a key does.</summary>
    Private Shared Sub Raise(target As Control, method As String, Optional e As EventArgs = Nothing)
        GetType(Control).GetMethod(method, BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(target, {If(e, EventArgs.Empty)})
    End Sub

    Public Sub New()
        For Each slots As Array In New Array() {TEvent, Endtime, YCShow, EventRe}
            Array.Clear(slots, 0, slots.Length)
        Next
        HisTEvent = Nothing : HisEndtime = Nothing : HisYCShow = Nothing : HisEventRe = Nothing
        EditFormNum = 0
        Panel.ListBox1.Items.Clear()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Dialog.Close()
    End Sub

    <Fact>
    Public Sub AddPutsTheMissionInTheWindowTheHistoryAndThePanel()
        Raise(Panel.Label1, "OnClick")
        Assert.True(Dialog.Visible)
        Dialog.TextBox1.Text = "考试"
        Dialog.DateTimePicker1.Value = #6/7/2027 9:30:00 AM#
        Dialog.TextBox5.Text = "3"
        Raise(Dialog.LabMon, "OnClick")
        Raise(Dialog.LabFri, "OnClick")
        Raise(Dialog.Label1, "OnClick")
        Assert.True(Dialog.IsDisposed Or Not Dialog.Visible)
        Dim time = CStr(#6/7/2027 9:30:00 AM#)
        Assert.Equal({"考试", time, "3", "0100010"}, {TEvent(0, 0), Endtime(0, 0), CStr(YCShow(0, 0)), EventRe(0, 0)})
        Assert.Equal({"考试", time, "3", "0100010"}, {HisTEvent(0), HisEndtime(0), CStr(HisYCShow(0)), HisEventRe(0)})
        Assert.Equal("考试  " & time & "  3  0100010", Panel.ListBox1.Items(0))

        Raise(Panel.Label1, "OnClick")
        Raise(Dialog.Label1, "OnClick")
        Assert.Equal({"新建任务", "0"}, {TEvent(0, 1), CStr(YCShow(0, 1))})
        Assert.Equal(2, HisTEvent.Length)
    End Sub

    <Fact>
    Public Sub OpenPlacesTheDialogBesideThePanelAndListsTheHistory()
        Panel.AddMis("a", CStr(Now), 1, "0000000")
        Panel.AddMis("b", CStr(Now), 2, "0000000")
        Panel.Location = New Point(100, 120)
        Raise(Panel.Label1, "OnClick")
        Assert.Equal(New Point(110, 130), Dialog.Location)
        Assert.Equal({"a", "b"}, Dialog.ComboBox1.Items.Cast(Of String)())
    End Sub

    <Fact>
    Public Sub WeekdayLabelsToggleOnAndOff()
        Raise(Panel.Label1, "OnClick")
        Raise(Dialog.LabWed, "OnClick")
        Assert.Equal(Color.White, Dialog.LabWed.ForeColor)
        Raise(Dialog.LabSat, "OnClick")
        Raise(Dialog.LabSat, "OnClick")
        Assert.Equal(Color.DarkGray, Dialog.LabSat.ForeColor)
        Raise(Dialog.Label1, "OnClick")
        Assert.Equal("0001000", EventRe(0, 0))
    End Sub

    <Fact>
    Public Sub PickingAPastMissionFillsTheDialog()
        Panel.AddMis("旧任务", CStr(#1/2/2028 3:04:05 PM#), 4, "1000001")
        Raise(Panel.Label1, "OnClick")
        Dialog.ComboBox1.SelectedIndex = 0
        Assert.Equal({"旧任务", "4"}, {Dialog.TextBox1.Text, Dialog.TextBox5.Text})
        Assert.Equal(#1/2/2028 3:04:05 PM#, Dialog.DateTimePicker1.Value)
        Assert.Equal({Color.White, Color.DarkGray, Color.White}, {Dialog.LabSun.ForeColor, Dialog.LabMon.ForeColor, Dialog.LabSat.ForeColor})
        Raise(Dialog.Label1, "OnClick")
        Assert.Equal("1000001", EventRe(0, 1))
    End Sub

    <Fact>
    Public Sub Label9SwitchesBetweenTimeAndDate()
        Raise(Panel.Label1, "OnClick")
        Raise(Dialog.Label9, "OnClick")
        Assert.Equal({DateTimePickerFormat.Time, True, "日期"}, {Dialog.DateTimePicker1.Format, Dialog.DateTimePicker1.ShowUpDown, Dialog.Label9.Text})
        Raise(Dialog.Label9, "OnClick")
        Assert.Equal({DateTimePickerFormat.Long, False, "时间"}, {Dialog.DateTimePicker1.Format, Dialog.DateTimePicker1.ShowUpDown, Dialog.Label9.Text})
    End Sub

    <Fact>
    Public Sub CustomTimeSetsThePickerOnlyWhenValid()
        Raise(Panel.Label1, "OnClick")
        Dim before = Dialog.DateTimePicker1.Value
        Dim refusedAndOpen As Boolean
        Dim custom = 桌面倒计时.My.MyProject.Forms.Form4
        Dim timer As New Timer With {.Interval = 50}
        AddHandler timer.Tick,
            Sub()
                If Not custom.Visible Then Return
                timer.Stop()
                custom.TextBox1.Text = "不是时间"
                custom.Button1.PerformClick()
                refusedAndOpen = custom.Visible And Dialog.DateTimePicker1.Value = before
                custom.TextBox1.Text = "2027-03-04 05:06"
                custom.Button1.PerformClick()
            End Sub
        timer.Start()
        Raise(Dialog.Label8, "OnClick")
        Assert.True(refusedAndOpen)
        Assert.False(custom.Visible)
        Assert.Equal(#3/4/2027 5:06:00 AM#, Dialog.DateTimePicker1.Value)
    End Sub

    <Fact>
    Public Sub DaysBoxTakesDigitsAndBackspaceOnly()
        Raise(Panel.Label1, "OnClick")
        For Each key In {"a"c, "5"c, ChrW(8)}
            Dim e As New KeyPressEventArgs(key)
            Raise(Dialog.TextBox5, "OnKeyPress", e)
            Assert.Equal(If(key = "a"c, ChrW(0), key), e.KeyChar)
        Next
    End Sub

    <Fact>
    Public Sub ClosePictureClosesWithoutAddingAndPicturesFollowTheMouse()
        Raise(Panel.Label1, "OnClick")
        Raise(Dialog.PictureBox1, "OnMouseEnter")
        Assert.NotNull(Dialog.PictureBox1.Image)
        Raise(Dialog.Label8, "OnMouseEnter")
        Assert.Equal(New Size(73, 20), Dialog.Label8.Image.Size)
        Raise(Dialog.Label8, "OnMouseLeave")
        Assert.Null(Dialog.Label8.Image)
        Dialog.TextBox1.Text = "不加"
        Raise(Dialog.PictureBox1, "OnClick")
        Assert.True(Dialog.IsDisposed Or Not Dialog.Visible)
        Assert.Null(TEvent(0, 0))
        Assert.Null(HisTEvent)
    End Sub

    <Fact>
    Public Sub LeftButtonDragsTheDialogUntilReleased()
        Raise(Panel.Label1, "OnClick")
        Raise(Dialog, "OnMouseDown", New MouseEventArgs(MouseButtons.Left, 1, 5, 7, 0))
        Raise(Dialog, "OnMouseMove", New MouseEventArgs(MouseButtons.Left, 0, 5, 7, 0))
        Assert.Equal(Control.MousePosition - New Size(5, 7), Dialog.Location)
        Raise(Dialog, "OnMouseUp", New MouseEventArgs(MouseButtons.Left, 1, 5, 7, 0))
        Dialog.Location = New Point(300, 200)
        Raise(Dialog, "OnMouseMove", New MouseEventArgs(MouseButtons.None, 0, 9, 9, 0))
        Assert.Equal(New Point(300, 200), Dialog.Location)
    End Sub

    <Fact>
    Public Sub AFullWindowKeepsItsMissionsButTheHistoryGrows()
        EditFormNum = 1
        For i = 0 To 20
            Panel.AddMis("m" & i, CStr(Now), i, "0000000")
        Next
        Panel.AddMis("多余", CStr(Now), 9, "1111111")
        Assert.Equal(Enumerable.Range(0, 21).Select(Function(i) "m" & i), Enumerable.Range(0, 21).Select(Function(i) TEvent(1, i)))
        Assert.Equal(21, Panel.ListBox1.Items.Count)
        Assert.Equal({22, "多余"}, {HisTEvent.Length, HisTEvent(21)})
    End Sub
End Class
