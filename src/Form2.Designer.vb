<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form2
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
        Me.RadioButton1 = New System.Windows.Forms.RadioButton()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.TextBox2 = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.TextBox8 = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.RadioButton2 = New System.Windows.Forms.RadioButton()
        Me.TextBox3 = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.TextBox4 = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.TextBox6 = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.RadioButton3 = New System.Windows.Forms.RadioButton()
        Me.RadioButton4 = New System.Windows.Forms.RadioButton()
        Me.RadioButton5 = New System.Windows.Forms.RadioButton()
        Me.TextBox5 = New System.Windows.Forms.TextBox()
        Me.RadioButton6 = New System.Windows.Forms.RadioButton()
        Me.TextBox7 = New System.Windows.Forms.TextBox()
        Me.Button_Save = New System.Windows.Forms.Button()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.SuspendLayout()
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.RadioButton1)
        Me.GroupBox1.Controls.Add(Me.TextBox1)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Controls.Add(Me.TextBox2)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.TextBox8)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.RadioButton2)
        Me.GroupBox1.Controls.Add(Me.TextBox3)
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Controls.Add(Me.TextBox4)
        Me.GroupBox1.Controls.Add(Me.Label5)
        Me.GroupBox1.Controls.Add(Me.TextBox6)
        Me.GroupBox1.Controls.Add(Me.Label6)
        Me.GroupBox1.Location = New System.Drawing.Point(9, 9)
        Me.GroupBox1.Size = New System.Drawing.Size(266, 80)
        Me.GroupBox1.Text = "定时方式"
        Me.GroupBox1.Name = "GroupBox1"
        '
        'RadioButton1
        '
        Me.RadioButton1.AutoSize = True
        Me.RadioButton1.Location = New System.Drawing.Point(12, 22)
        Me.RadioButton1.Size = New System.Drawing.Size(59, 16)
        Me.RadioButton1.Text = "倒计时"
        Me.RadioButton1.Name = "RadioButton1"
        '
        'TextBox1
        '
        Me.TextBox1.Location = New System.Drawing.Point(96, 20)
        Me.TextBox1.Size = New System.Drawing.Size(30, 21)
        Me.TextBox1.Text = "0"
        Me.TextBox1.Name = "TextBox1"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(128, 24)
        Me.Label1.Size = New System.Drawing.Size(17, 12)
        Me.Label1.Text = "时"
        Me.Label1.Name = "Label1"
        '
        'TextBox2
        '
        Me.TextBox2.Location = New System.Drawing.Point(148, 20)
        Me.TextBox2.Size = New System.Drawing.Size(30, 21)
        Me.TextBox2.Text = "0"
        Me.TextBox2.Name = "TextBox2"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(180, 24)
        Me.Label2.Size = New System.Drawing.Size(17, 12)
        Me.Label2.Text = "分"
        Me.Label2.Name = "Label2"
        '
        'TextBox8
        '
        Me.TextBox8.Location = New System.Drawing.Point(200, 20)
        Me.TextBox8.Size = New System.Drawing.Size(30, 21)
        Me.TextBox8.Text = "0"
        Me.TextBox8.Name = "TextBox8"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(232, 24)
        Me.Label3.Size = New System.Drawing.Size(17, 12)
        Me.Label3.Text = "秒"
        Me.Label3.Name = "Label3"
        '
        'RadioButton2
        '
        Me.RadioButton2.AutoSize = True
        Me.RadioButton2.Location = New System.Drawing.Point(12, 50)
        Me.RadioButton2.Size = New System.Drawing.Size(71, 16)
        Me.RadioButton2.Text = "指定时间"
        Me.RadioButton2.Name = "RadioButton2"
        '
        'TextBox3
        '
        Me.TextBox3.Location = New System.Drawing.Point(96, 48)
        Me.TextBox3.Size = New System.Drawing.Size(30, 21)
        Me.TextBox3.Text = "0"
        Me.TextBox3.Name = "TextBox3"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(128, 52)
        Me.Label4.Size = New System.Drawing.Size(17, 12)
        Me.Label4.Text = "时"
        Me.Label4.Name = "Label4"
        '
        'TextBox4
        '
        Me.TextBox4.Location = New System.Drawing.Point(148, 48)
        Me.TextBox4.Size = New System.Drawing.Size(30, 21)
        Me.TextBox4.Text = "0"
        Me.TextBox4.Name = "TextBox4"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(180, 52)
        Me.Label5.Size = New System.Drawing.Size(17, 12)
        Me.Label5.Text = "分"
        Me.Label5.Name = "Label5"
        '
        'TextBox6
        '
        Me.TextBox6.Location = New System.Drawing.Point(200, 48)
        Me.TextBox6.Size = New System.Drawing.Size(30, 21)
        Me.TextBox6.Text = "0"
        Me.TextBox6.Name = "TextBox6"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(232, 52)
        Me.Label6.Size = New System.Drawing.Size(17, 12)
        Me.Label6.Text = "秒"
        Me.Label6.Name = "Label6"
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.RadioButton3)
        Me.GroupBox2.Controls.Add(Me.RadioButton4)
        Me.GroupBox2.Controls.Add(Me.RadioButton5)
        Me.GroupBox2.Controls.Add(Me.TextBox5)
        Me.GroupBox2.Controls.Add(Me.RadioButton6)
        Me.GroupBox2.Controls.Add(Me.TextBox7)
        Me.GroupBox2.Location = New System.Drawing.Point(9, 95)
        Me.GroupBox2.Size = New System.Drawing.Size(266, 110)
        Me.GroupBox2.Text = "定时任务"
        Me.GroupBox2.Name = "GroupBox2"
        '
        'RadioButton3
        '
        Me.RadioButton3.AutoSize = True
        Me.RadioButton3.Location = New System.Drawing.Point(12, 20)
        Me.RadioButton3.Size = New System.Drawing.Size(47, 16)
        Me.RadioButton3.Text = "关机"
        Me.RadioButton3.Name = "RadioButton3"
        '
        'RadioButton4
        '
        Me.RadioButton4.AutoSize = True
        Me.RadioButton4.Location = New System.Drawing.Point(96, 20)
        Me.RadioButton4.Size = New System.Drawing.Size(47, 16)
        Me.RadioButton4.Text = "提醒"
        Me.RadioButton4.Name = "RadioButton4"
        '
        'RadioButton5
        '
        Me.RadioButton5.AutoSize = True
        Me.RadioButton5.Location = New System.Drawing.Point(12, 48)
        Me.RadioButton5.Size = New System.Drawing.Size(71, 16)
        Me.RadioButton5.Text = "运行程序"
        Me.RadioButton5.Name = "RadioButton5"
        '
        'TextBox5
        '
        Me.TextBox5.Location = New System.Drawing.Point(96, 46)
        Me.TextBox5.Size = New System.Drawing.Size(160, 21)
        Me.TextBox5.Name = "TextBox5"
        '
        'RadioButton6
        '
        Me.RadioButton6.AutoSize = True
        Me.RadioButton6.Location = New System.Drawing.Point(12, 78)
        Me.RadioButton6.Size = New System.Drawing.Size(71, 16)
        Me.RadioButton6.Text = "打开文件"
        Me.RadioButton6.Name = "RadioButton6"
        '
        'TextBox7
        '
        Me.TextBox7.Location = New System.Drawing.Point(96, 76)
        Me.TextBox7.Size = New System.Drawing.Size(160, 21)
        Me.TextBox7.Name = "TextBox7"
        '
        'Button_Save
        '
        Me.Button_Save.Location = New System.Drawing.Point(200, 212)
        Me.Button_Save.Size = New System.Drawing.Size(75, 25)
        Me.Button_Save.Text = "保存"
        Me.Button_Save.Name = "Button_Save"
        '
        'Form2
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(284, 246)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.Button_Save)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "定时参数"
        Me.Name = "Form2"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents RadioButton1 As System.Windows.Forms.RadioButton
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents TextBox8 As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents RadioButton2 As System.Windows.Forms.RadioButton
    Friend WithEvents TextBox3 As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents TextBox4 As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents TextBox6 As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents RadioButton3 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton4 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton5 As System.Windows.Forms.RadioButton
    Friend WithEvents TextBox5 As System.Windows.Forms.TextBox
    Friend WithEvents RadioButton6 As System.Windows.Forms.RadioButton
    Friend WithEvents TextBox7 As System.Windows.Forms.TextBox
    Friend WithEvents Button_Save As System.Windows.Forms.Button
End Class
