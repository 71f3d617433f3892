<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form7
    Inherits System.Windows.Forms.Form

    'Form 重写 Dispose，以清理组件列表。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Windows 窗体设计器所必需的
    Private components As System.ComponentModel.IContainer

    '注意: 以下过程是 Windows 窗体设计器所必需的
    '可以使用 Windows 窗体设计器修改它。
    '不要使用代码编辑器修改它。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.LabFri = New System.Windows.Forms.Label()
        Me.LabWed = New System.Windows.Forms.Label()
        Me.LabMon = New System.Windows.Forms.Label()
        Me.LabSun = New System.Windows.Forms.Label()
        Me.LabSat = New System.Windows.Forms.Label()
        Me.LabThu = New System.Windows.Forms.Label()
        Me.LabTue = New System.Windows.Forms.Label()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.TextBox5 = New System.Windows.Forms.TextBox()
        Me.DateTimePicker1 = New System.Windows.Forms.DateTimePicker()
        Me.ComboBox1 = New System.Windows.Forms.ComboBox()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'LabFri
        '
        Me.LabFri.BackColor = System.Drawing.Color.Transparent
        Me.LabFri.Cursor = System.Windows.Forms.Cursors.Hand
        Me.LabFri.ForeColor = System.Drawing.Color.DarkGray
        Me.LabFri.Location = New System.Drawing.Point(138, 70)
        Me.LabFri.Name = "LabFri"
        Me.LabFri.Size = New System.Drawing.Size(13, 13)
        Me.LabFri.TabIndex = 101
        Me.LabFri.Tag = "5"
        Me.LabFri.Text = "五"
        Me.LabFri.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabWed
        '
        Me.LabWed.BackColor = System.Drawing.Color.Transparent
        Me.LabWed.Cursor = System.Windows.Forms.Cursors.Hand
        Me.LabWed.ForeColor = System.Drawing.Color.DarkGray
        Me.LabWed.Location = New System.Drawing.Point(104, 70)
        Me.LabWed.Name = "LabWed"
        Me.LabWed.Size = New System.Drawing.Size(13, 13)
        Me.LabWed.TabIndex = 100
        Me.LabWed.Tag = "3"
        Me.LabWed.Text = "三"
        Me.LabWed.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabMon
        '
        Me.LabMon.BackColor = System.Drawing.Color.Transparent
        Me.LabMon.Cursor = System.Windows.Forms.Cursors.Hand
        Me.LabMon.ForeColor = System.Drawing.Color.DarkGray
        Me.LabMon.Location = New System.Drawing.Point(70, 70)
        Me.LabMon.Name = "LabMon"
        Me.LabMon.Size = New System.Drawing.Size(13, 13)
        Me.LabMon.TabIndex = 99
        Me.LabMon.Tag = "1"
        Me.LabMon.Text = "一"
        Me.LabMon.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabSun
        '
        Me.LabSun.BackColor = System.Drawing.Color.Transparent
        Me.LabSun.Cursor = System.Windows.Forms.Cursors.Hand
        Me.LabSun.ForeColor = System.Drawing.Color.DarkGray
        Me.LabSun.Location = New System.Drawing.Point(53, 70)
        Me.LabSun.Name = "LabSun"
        Me.LabSun.Size = New System.Drawing.Size(13, 13)
        Me.LabSun.TabIndex = 98
        Me.LabSun.Tag = "0"
        Me.LabSun.Text = "日"
        Me.LabSun.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabSat
        '
        Me.LabSat.BackColor = System.Drawing.Color.Transparent
        Me.LabSat.Cursor = System.Windows.Forms.Cursors.Hand
        Me.LabSat.ForeColor = System.Drawing.Color.DarkGray
        Me.LabSat.Location = New System.Drawing.Point(155, 70)
        Me.LabSat.Name = "LabSat"
        Me.LabSat.Size = New System.Drawing.Size(13, 13)
        Me.LabSat.TabIndex = 97
        Me.LabSat.Tag = "6"
        Me.LabSat.Text = "六"
        Me.LabSat.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabThu
        '
        Me.LabThu.BackColor = System.Drawing.Color.Transparent
        Me.LabThu.Cursor = System.Windows.Forms.Cursors.Hand
        Me.LabThu.ForeColor = System.Drawing.Color.DarkGray
        Me.LabThu.Location = New System.Drawing.Point(121, 70)
        Me.LabThu.Name = "LabThu"
        Me.LabThu.Size = New System.Drawing.Size(13, 13)
        Me.LabThu.TabIndex = 96
        Me.LabThu.Tag = "4"
        Me.LabThu.Text = "四"
        Me.LabThu.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabTue
        '
        Me.LabTue.BackColor = System.Drawing.Color.Transparent
        Me.LabTue.Cursor = System.Windows.Forms.Cursors.Hand
        Me.LabTue.ForeColor = System.Drawing.Color.DarkGray
        Me.LabTue.Location = New System.Drawing.Point(87, 70)
        Me.LabTue.Name = "LabTue"
        Me.LabTue.Size = New System.Drawing.Size(13, 13)
        Me.LabTue.TabIndex = 95
        Me.LabTue.Tag = "2"
        Me.LabTue.Text = "二"
        Me.LabTue.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TextBox1
        '
        Me.TextBox1.Location = New System.Drawing.Point(10, 146)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(124, 21)
        Me.TextBox1.TabIndex = 69
        '
        'TextBox5
        '
        Me.TextBox5.Location = New System.Drawing.Point(151, 92)
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.Size = New System.Drawing.Size(25, 21)
        Me.TextBox5.TabIndex = 79
        Me.TextBox5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'DateTimePicker1
        '
        Me.DateTimePicker1.Location = New System.Drawing.Point(10, 119)
        Me.DateTimePicker1.Name = "DateTimePicker1"
        Me.DateTimePicker1.Size = New System.Drawing.Size(123, 21)
        Me.DateTimePicker1.TabIndex = 70
        '
        'ComboBox1
        '
        Me.ComboBox1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(55, Byte), Integer), CType(CType(55, Byte), Integer), CType(CType(55, Byte), Integer))
        Me.ComboBox1.FormattingEnabled = True
        Me.ComboBox1.Location = New System.Drawing.Point(77, 27)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(99, 20)
        Me.ComboBox1.TabIndex = 104
        '
        'PictureBox1
        '
        Me.PictureBox1.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox1.BackgroundImage = Global.桌面倒计时.My.Resources.Resources.C_Normal
        Me.PictureBox1.Location = New System.Drawing.Point(148, 0)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(33, 18)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox1.TabIndex = 103
        Me.PictureBox1.TabStop = False
        '
        'Label8
        '
        Me.Label8.BackColor = System.Drawing.Color.Transparent
        Me.Label8.ForeColor = System.Drawing.Color.White
        Me.Label8.Location = New System.Drawing.Point(11, 92)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(73, 20)
        Me.Label8.TabIndex = 112
        Me.Label8.Text = "自定义时间"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label9
        '
        Me.Label9.BackColor = System.Drawing.Color.Transparent
        Me.Label9.ForeColor = System.Drawing.Color.White
        Me.Label9.Location = New System.Drawing.Point(139, 119)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(36, 20)
        Me.Label9.TabIndex = 113
        Me.Label9.Text = "时间"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.ForeColor = System.Drawing.Color.White
        Me.Label1.Location = New System.Drawing.Point(139, 147)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(36, 20)
        Me.Label1.TabIndex = 114
        Me.Label1.Text = "添加"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Form7
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.BackgroundImage = Global.桌面倒计时.My.Resources.Resources.NewMis
        Me.ClientSize = New System.Drawing.Size(185, 180)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.ComboBox1)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.LabFri)
        Me.Controls.Add(Me.LabWed)
        Me.Controls.Add(Me.LabMon)
        Me.Controls.Add(Me.LabSun)
        Me.Controls.Add(Me.LabSat)
        Me.Controls.Add(Me.DateTimePicker1)
        Me.Controls.Add(Me.LabThu)
        Me.Controls.Add(Me.TextBox5)
        Me.Controls.Add(Me.LabTue)
        Me.Controls.Add(Me.TextBox1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "Form7"
        Me.ShowInTaskbar = False
        Me.Text = "Form7"
        Me.TransparencyKey = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents LabFri As System.Windows.Forms.Label
    Friend WithEvents LabWed As System.Windows.Forms.Label
    Friend WithEvents LabMon As System.Windows.Forms.Label
    Friend WithEvents LabSun As System.Windows.Forms.Label
    Friend WithEvents LabSat As System.Windows.Forms.Label
    Friend WithEvents LabThu As System.Windows.Forms.Label
    Friend WithEvents LabTue As System.Windows.Forms.Label
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox5 As System.Windows.Forms.TextBox
    Friend WithEvents DateTimePicker1 As System.Windows.Forms.DateTimePicker
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents ComboBox1 As System.Windows.Forms.ComboBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
End Class
