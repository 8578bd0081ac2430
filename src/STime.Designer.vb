<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class STime
    Inherits System.Windows.Forms.Form

    'Form 重写 Dispose，以清理组件列表。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Windows 窗体设计器所必需的
    Private components As System.ComponentModel.IContainer

    '注意: 以下过程是 Windows 窗体设计器所必需的
    '可以使用 Windows 窗体设计器修改它。
    '不要使用代码编辑器修改它。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Button6 = New System.Windows.Forms.Button()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Button7 = New System.Windows.Forms.Button()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Button8 = New System.Windows.Forms.Button()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Button9 = New System.Windows.Forms.Button()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Button10 = New System.Windows.Forms.Button()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Button11 = New System.Windows.Forms.Button()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Button12 = New System.Windows.Forms.Button()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.RadioButton1 = New System.Windows.Forms.RadioButton()
        Me.RadioButton2 = New System.Windows.Forms.RadioButton()
        Me.RadioButton3 = New System.Windows.Forms.RadioButton()
        Me.RadioButton4 = New System.Windows.Forms.RadioButton()
        Me.RadioButton5 = New System.Windows.Forms.RadioButton()
        Me.RadioButton6 = New System.Windows.Forms.RadioButton()
        Me.RadioButton7 = New System.Windows.Forms.RadioButton()
        Me.RadioButton8 = New System.Windows.Forms.RadioButton()
        Me.RadioButton9 = New System.Windows.Forms.RadioButton()
        Me.RadioButton10 = New System.Windows.Forms.RadioButton()
        Me.Label_Now = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.RadioButton11 = New System.Windows.Forms.RadioButton()
        Me.RadioButton12 = New System.Windows.Forms.RadioButton()
        Me.RadioButton13 = New System.Windows.Forms.RadioButton()
        Me.Label_c = New System.Windows.Forms.Label()
        Me.CheckBox1 = New System.Windows.Forms.CheckBox()
        Me.CheckBox2 = New System.Windows.Forms.CheckBox()
        Me.CheckBox3 = New System.Windows.Forms.CheckBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.TextBox_Center = New System.Windows.Forms.TextBox()
        Me.Button_Save = New System.Windows.Forms.Button()
        Me.ColorDialog1 = New System.Windows.Forms.ColorDialog()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.SuspendLayout()
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.Button3)
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Controls.Add(Me.Button4)
        Me.GroupBox1.Controls.Add(Me.Label5)
        Me.GroupBox1.Controls.Add(Me.Button5)
        Me.GroupBox1.Controls.Add(Me.Label6)
        Me.GroupBox1.Controls.Add(Me.Button6)
        Me.GroupBox1.Controls.Add(Me.Label7)
        Me.GroupBox1.Controls.Add(Me.Button7)
        Me.GroupBox1.Controls.Add(Me.Label8)
        Me.GroupBox1.Controls.Add(Me.Button8)
        Me.GroupBox1.Controls.Add(Me.Label9)
        Me.GroupBox1.Controls.Add(Me.Button9)
        Me.GroupBox1.Controls.Add(Me.Label10)
        Me.GroupBox1.Controls.Add(Me.Button10)
        Me.GroupBox1.Controls.Add(Me.Label11)
        Me.GroupBox1.Controls.Add(Me.Button11)
        Me.GroupBox1.Controls.Add(Me.Label12)
        Me.GroupBox1.Controls.Add(Me.Button12)
        Me.GroupBox1.Location = New System.Drawing.Point(9, 9)
        Me.GroupBox1.Size = New System.Drawing.Size(230, 170)
        Me.GroupBox1.Text = "颜色"
        Me.GroupBox1.Name = "GroupBox1"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(10, 22)
        Me.Label3.Size = New System.Drawing.Size(41, 12)
        Me.Label3.Text = "表盘："
        Me.Label3.Name = "Label3"
        '
        'Button3
        '
        Me.Button3.BackColor = System.Drawing.Color.Black
        Me.Button3.Location = New System.Drawing.Point(62, 17)
        Me.Button3.Size = New System.Drawing.Size(39, 23)
        Me.Button3.Text = ""
        Me.Button3.Name = "Button3"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(10, 51)
        Me.Label4.Size = New System.Drawing.Size(41, 12)
        Me.Label4.Text = "外圈："
        Me.Label4.Name = "Label4"
        '
        'Button4
        '
        Me.Button4.BackColor = System.Drawing.Color.Gray
        Me.Button4.Location = New System.Drawing.Point(62, 46)
        Me.Button4.Size = New System.Drawing.Size(39, 23)
        Me.Button4.Text = ""
        Me.Button4.Name = "Button4"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(10, 80)
        Me.Label5.Size = New System.Drawing.Size(41, 12)
        Me.Label5.Text = "刻度："
        Me.Label5.Name = "Label5"
        '
        'Button5
        '
        Me.Button5.BackColor = System.Drawing.Color.Blue
        Me.Button5.Location = New System.Drawing.Point(62, 75)
        Me.Button5.Size = New System.Drawing.Size(39, 23)
        Me.Button5.Text = ""
        Me.Button5.Name = "Button5"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(10, 109)
        Me.Label6.Size = New System.Drawing.Size(53, 12)
        Me.Label6.Text = "小刻度："
        Me.Label6.Name = "Label6"
        '
        'Button6
        '
        Me.Button6.BackColor = System.Drawing.Color.Navy
        Me.Button6.Location = New System.Drawing.Point(62, 104)
        Me.Button6.Size = New System.Drawing.Size(39, 23)
        Me.Button6.Text = ""
        Me.Button6.Name = "Button6"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(10, 138)
        Me.Label7.Size = New System.Drawing.Size(41, 12)
        Me.Label7.Text = "时针："
        Me.Label7.Name = "Label7"
        '
        'Button7
        '
        Me.Button7.BackColor = System.Drawing.Color.Red
        Me.Button7.Location = New System.Drawing.Point(62, 133)
        Me.Button7.Size = New System.Drawing.Size(39, 23)
        Me.Button7.Text = ""
        Me.Button7.Name = "Button7"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(120, 22)
        Me.Label8.Size = New System.Drawing.Size(41, 12)
        Me.Label8.Text = "分针："
        Me.Label8.Name = "Label8"
        '
        'Button8
        '
        Me.Button8.BackColor = System.Drawing.Color.Green
        Me.Button8.Location = New System.Drawing.Point(172, 17)
        Me.Button8.Size = New System.Drawing.Size(39, 23)
        Me.Button8.Text = ""
        Me.Button8.Name = "Button8"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(120, 51)
        Me.Label9.Size = New System.Drawing.Size(41, 12)
        Me.Label9.Text = "秒针："
        Me.Label9.Name = "Label9"
        '
        'Button9
        '
        Me.Button9.BackColor = System.Drawing.Color.Orange
        Me.Button9.Location = New System.Drawing.Point(172, 46)
        Me.Button9.Size = New System.Drawing.Size(39, 23)
        Me.Button9.Text = ""
        Me.Button9.Name = "Button9"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(120, 80)
        Me.Label10.Size = New System.Drawing.Size(41, 12)
        Me.Label10.Text = "中心："
        Me.Label10.Name = "Label10"
        '
        'Button10
        '
        Me.Button10.BackColor = System.Drawing.Color.Black
        Me.Button10.Location = New System.Drawing.Point(172, 75)
        Me.Button10.Size = New System.Drawing.Size(39, 23)
        Me.Button10.Text = ""
        Me.Button10.Name = "Button10"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(120, 109)
        Me.Label11.Size = New System.Drawing.Size(41, 12)
        Me.Label11.Text = "文字："
        Me.Label11.Name = "Label11"
        '
        'Button11
        '
        Me.Button11.BackColor = System.Drawing.Color.Lime
        Me.Button11.Location = New System.Drawing.Point(172, 104)
        Me.Button11.Size = New System.Drawing.Size(39, 23)
        Me.Button11.Text = ""
        Me.Button11.Name = "Button11"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(120, 138)
        Me.Label12.Size = New System.Drawing.Size(41, 12)
        Me.Label12.Text = "数字："
        Me.Label12.Name = "Label12"
        '
        'Button12
        '
        Me.Button12.BackColor = System.Drawing.Color.Yellow
        Me.Button12.Location = New System.Drawing.Point(172, 133)
        Me.Button12.Size = New System.Drawing.Size(39, 23)
        Me.Button12.Text = ""
        Me.Button12.Name = "Button12"
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.RadioButton1)
        Me.GroupBox2.Controls.Add(Me.RadioButton2)
        Me.GroupBox2.Controls.Add(Me.RadioButton3)
        Me.GroupBox2.Controls.Add(Me.RadioButton4)
        Me.GroupBox2.Controls.Add(Me.RadioButton5)
        Me.GroupBox2.Controls.Add(Me.RadioButton6)
        Me.GroupBox2.Controls.Add(Me.RadioButton7)
        Me.GroupBox2.Controls.Add(Me.RadioButton8)
        Me.GroupBox2.Controls.Add(Me.RadioButton9)
        Me.GroupBox2.Controls.Add(Me.RadioButton10)
        Me.GroupBox2.Controls.Add(Me.Label_Now)
        Me.GroupBox2.Controls.Add(Me.Label1)
        Me.GroupBox2.Location = New System.Drawing.Point(248, 9)
        Me.GroupBox2.Size = New System.Drawing.Size(236, 95)
        Me.GroupBox2.Text = "样式"
        Me.GroupBox2.Name = "GroupBox2"
        '
        'RadioButton1
        '
        Me.RadioButton1.AutoSize = True
        Me.RadioButton1.Location = New System.Drawing.Point(10, 20)
        Me.RadioButton1.Size = New System.Drawing.Size(29, 16)
        Me.RadioButton1.Text = "1"
        Me.RadioButton1.Name = "RadioButton1"
        '
        'RadioButton2
        '
        Me.RadioButton2.AutoSize = True
        Me.RadioButton2.Location = New System.Drawing.Point(54, 20)
        Me.RadioButton2.Size = New System.Drawing.Size(29, 16)
        Me.RadioButton2.Text = "2"
        Me.RadioButton2.Name = "RadioButton2"
        '
        'RadioButton3
        '
        Me.RadioButton3.AutoSize = True
        Me.RadioButton3.Location = New System.Drawing.Point(98, 20)
        Me.RadioButton3.Size = New System.Drawing.Size(29, 16)
        Me.RadioButton3.Text = "3"
        Me.RadioButton3.Name = "RadioButton3"
        '
        'RadioButton4
        '
        Me.RadioButton4.AutoSize = True
        Me.RadioButton4.Location = New System.Drawing.Point(142, 20)
        Me.RadioButton4.Size = New System.Drawing.Size(29, 16)
        Me.RadioButton4.Text = "4"
        Me.RadioButton4.Name = "RadioButton4"
        '
        'RadioButton5
        '
        Me.RadioButton5.AutoSize = True
        Me.RadioButton5.Location = New System.Drawing.Point(186, 20)
        Me.RadioButton5.Size = New System.Drawing.Size(29, 16)
        Me.RadioButton5.Text = "5"
        Me.RadioButton5.Name = "RadioButton5"
        '
        'RadioButton6
        '
        Me.RadioButton6.AutoSize = True
        Me.RadioButton6.Location = New System.Drawing.Point(10, 44)
        Me.RadioButton6.Size = New System.Drawing.Size(29, 16)
        Me.RadioButton6.Text = "6"
        Me.RadioButton6.Name = "RadioButton6"
        '
        'RadioButton7
        '
        Me.RadioButton7.AutoSize = True
        Me.RadioButton7.Location = New System.Drawing.Point(54, 44)
        Me.RadioButton7.Size = New System.Drawing.Size(29, 16)
        Me.RadioButton7.Text = "7"
        Me.RadioButton7.Name = "RadioButton7"
        '
        'RadioButton8
        '
        Me.RadioButton8.AutoSize = True
        Me.RadioButton8.Location = New System.Drawing.Point(98, 44)
        Me.RadioButton8.Size = New System.Drawing.Size(29, 16)
        Me.RadioButton8.Text = "8"
        Me.RadioButton8.Name = "RadioButton8"
        '
        'RadioButton9
        '
        Me.RadioButton9.AutoSize = True
        Me.RadioButton9.Location = New System.Drawing.Point(142, 44)
        Me.RadioButton9.Size = New System.Drawing.Size(29, 16)
        Me.RadioButton9.Text = "9"
        Me.RadioButton9.Name = "RadioButton9"
        '
        'RadioButton10
        '
        Me.RadioButton10.AutoSize = True
        Me.RadioButton10.Location = New System.Drawing.Point(186, 44)
        Me.RadioButton10.Size = New System.Drawing.Size(35, 16)
        Me.RadioButton10.Text = "10"
        Me.RadioButton10.Name = "RadioButton10"
        '
        'Label_Now
        '
        Me.Label_Now.AutoSize = True
        Me.Label_Now.Location = New System.Drawing.Point(200, 70)
        Me.Label_Now.Size = New System.Drawing.Size(11, 12)
        Me.Label_Now.Text = "8"
        Me.Label_Now.Name = "Label_Now"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(10, 70)
        Me.Label1.Size = New System.Drawing.Size(65, 12)
        Me.Label1.Text = "当前样式："
        Me.Label1.Name = "Label1"
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.RadioButton11)
        Me.GroupBox3.Controls.Add(Me.RadioButton12)
        Me.GroupBox3.Controls.Add(Me.RadioButton13)
        Me.GroupBox3.Controls.Add(Me.Label_c)
        Me.GroupBox3.Location = New System.Drawing.Point(248, 110)
        Me.GroupBox3.Size = New System.Drawing.Size(236, 50)
        Me.GroupBox3.Text = "数字"
        Me.GroupBox3.Name = "GroupBox3"
        '
        'RadioButton11
        '
        Me.RadioButton11.AutoSize = True
        Me.RadioButton11.Location = New System.Drawing.Point(10, 20)
        Me.RadioButton11.Size = New System.Drawing.Size(29, 16)
        Me.RadioButton11.Text = "1"
        Me.RadioButton11.Name = "RadioButton11"
        '
        'RadioButton12
        '
        Me.RadioButton12.AutoSize = True
        Me.RadioButton12.Location = New System.Drawing.Point(54, 20)
        Me.RadioButton12.Size = New System.Drawing.Size(29, 16)
        Me.RadioButton12.Text = "2"
        Me.RadioButton12.Name = "RadioButton12"
        '
        'RadioButton13
        '
        Me.RadioButton13.AutoSize = True
        Me.RadioButton13.Location = New System.Drawing.Point(98, 20)
        Me.RadioButton13.Size = New System.Drawing.Size(29, 16)
        Me.RadioButton13.Text = "3"
        Me.RadioButton13.Name = "RadioButton13"
        '
        'Label_c
        '
        Me.Label_c.AutoSize = True
        Me.Label_c.Location = New System.Drawing.Point(150, 22)
        Me.Label_c.Size = New System.Drawing.Size(11, 12)
        Me.Label_c.Text = "2"
        Me.Label_c.Name = "Label_c"
        '
        'CheckBox1
        '
        Me.CheckBox1.AutoSize = True
        Me.CheckBox1.Location = New System.Drawing.Point(9, 190)
        Me.CheckBox1.Size = New System.Drawing.Size(71, 16)
        Me.CheckBox1.Text = "显示时钟"
        Me.CheckBox1.Name = "CheckBox1"
        '
        'CheckBox2
        '
        Me.CheckBox2.AutoSize = True
        Me.CheckBox2.Location = New System.Drawing.Point(100, 190)
        Me.CheckBox2.Size = New System.Drawing.Size(71, 16)
        Me.CheckBox2.Text = "表盘皮肤"
        Me.CheckBox2.Name = "CheckBox2"
        '
        'CheckBox3
        '
        Me.CheckBox3.AutoSize = True
        Me.CheckBox3.Location = New System.Drawing.Point(190, 190)
        Me.CheckBox3.Size = New System.Drawing.Size(59, 16)
        Me.CheckBox3.Text = "下划线"
        Me.CheckBox3.Name = "CheckBox3"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(250, 172)
        Me.Label2.Size = New System.Drawing.Size(65, 12)
        Me.Label2.Text = "中心文字："
        Me.Label2.Name = "Label2"
        '
        'TextBox_Center
        '
        Me.TextBox_Center.Location = New System.Drawing.Point(316, 168)
        Me.TextBox_Center.Size = New System.Drawing.Size(168, 21)
        Me.TextBox_Center.Text = "乖乖de"
        Me.TextBox_Center.Name = "TextBox_Center"
        '
        'Button_Save
        '
        Me.Button_Save.Location = New System.Drawing.Point(409, 200)
        Me.Button_Save.Size = New System.Drawing.Size(75, 25)
        Me.Button_Save.Text = "保存"
        Me.Button_Save.Name = "Button_Save"
        '
        'ColorDialog1
        '
        Me.ColorDialog1.AllowFullOpen = False
        '
        'STime
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(494, 234)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.CheckBox1)
        Me.Controls.Add(Me.CheckBox2)
        Me.Controls.Add(Me.CheckBox3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.TextBox_Center)
        Me.Controls.Add(Me.Button_Save)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "时钟选项"
        Me.Name = "STime"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Button6 As System.Windows.Forms.Button
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Button7 As System.Windows.Forms.Button
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Button8 As System.Windows.Forms.Button
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Button9 As System.Windows.Forms.Button
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Button10 As System.Windows.Forms.Button
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Button11 As System.Windows.Forms.Button
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Button12 As System.Windows.Forms.Button
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents RadioButton1 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton2 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton3 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton4 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton5 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton6 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton7 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton8 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton9 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton10 As System.Windows.Forms.RadioButton
    Friend WithEvents Label_Now As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents RadioButton11 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton12 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton13 As System.Windows.Forms.RadioButton
    Friend WithEvents Label_c As System.Windows.Forms.Label
    Friend WithEvents CheckBox1 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox2 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox3 As System.Windows.Forms.CheckBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents TextBox_Center As System.Windows.Forms.TextBox
    Friend WithEvents Button_Save As System.Windows.Forms.Button
    Friend WithEvents ColorDialog1 As System.Windows.Forms.ColorDialog
End Class
