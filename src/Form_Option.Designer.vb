<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form_Option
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
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form_Option))
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.TrackBar1 = New System.Windows.Forms.TrackBar()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.CheckBox4 = New System.Windows.Forms.CheckBox()
        Me.Radio4_Muc = New System.Windows.Forms.RadioButton()
        Me.Txt_BySelfAddress = New System.Windows.Forms.TextBox()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Radio5_BySefl = New System.Windows.Forms.RadioButton()
        Me.Radio2_Me = New System.Windows.Forms.RadioButton()
        Me.Radio3_girl = New System.Windows.Forms.RadioButton()
        Me.Radio1_Man = New System.Windows.Forms.RadioButton()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.Radio_Hour = New System.Windows.Forms.RadioButton()
        Me.Radio_half = New System.Windows.Forms.RadioButton()
        Me.CheckBox_MHide = New System.Windows.Forms.CheckBox()
        Me.Button_Save = New System.Windows.Forms.Button()
        Me.Button_Exit = New System.Windows.Forms.Button()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.Txt_MOpacity = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.CheckBox1 = New System.Windows.Forms.CheckBox()
        Me.FolderBrowserDialog1 = New System.Windows.Forms.FolderBrowserDialog()
        Me.ColorDialog1 = New System.Windows.Forms.ColorDialog()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.Button10 = New System.Windows.Forms.Button()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Button9 = New System.Windows.Forms.Button()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Button8 = New System.Windows.Forms.Button()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Button7 = New System.Windows.Forms.Button()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Button6 = New System.Windows.Forms.Button()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.CheckBox2 = New System.Windows.Forms.CheckBox()
        Me.CheckBox3 = New System.Windows.Forms.CheckBox()
        Me.DateTimePicker1 = New System.Windows.Forms.DateTimePicker()
        Me.CheckBoxDate = New System.Windows.Forms.CheckBox()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.GroupBox5 = New System.Windows.Forms.GroupBox()
        Me.GroupBox1.SuspendLayout()
        CType(Me.TrackBar1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        Me.SuspendLayout()
        '
        'GroupBox1
        '
        Me.GroupBox1.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox1.Controls.Add(Me.TrackBar1)
        Me.GroupBox1.Controls.Add(Me.Label11)
        Me.GroupBox1.Controls.Add(Me.CheckBox4)
        Me.GroupBox1.Controls.Add(Me.Radio4_Muc)
        Me.GroupBox1.Controls.Add(Me.Txt_BySelfAddress)
        Me.GroupBox1.Controls.Add(Me.Button1)
        Me.GroupBox1.Controls.Add(Me.Radio5_BySefl)
        Me.GroupBox1.Controls.Add(Me.Radio2_Me)
        Me.GroupBox1.Controls.Add(Me.Radio3_girl)
        Me.GroupBox1.Controls.Add(Me.Radio1_Man)
        Me.GroupBox1.Location = New System.Drawing.Point(9, 12)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(173, 197)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "语音控制"
        '
        'TrackBar1
        '
        Me.TrackBar1.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TrackBar1.LargeChange = 10
        Me.TrackBar1.Location = New System.Drawing.Point(116, 40)
        Me.TrackBar1.Maximum = 100
        Me.TrackBar1.Name = "TrackBar1"
        Me.TrackBar1.Orientation = System.Windows.Forms.Orientation.Vertical
        Me.TrackBar1.Size = New System.Drawing.Size(45, 108)
        Me.TrackBar1.SmallChange = 10
        Me.TrackBar1.TabIndex = 11
        Me.TrackBar1.TickFrequency = 10
        Me.TrackBar1.Value = 100
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(108, 23)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(53, 12)
        Me.Label11.TabIndex = 5
        Me.Label11.Text = "语音音量"
        '
        'CheckBox4
        '
        Me.CheckBox4.AutoSize = True
        Me.CheckBox4.Location = New System.Drawing.Point(14, 185)
        Me.CheckBox4.Name = "CheckBox4"
        Me.CheckBox4.Size = New System.Drawing.Size(96, 16)
        Me.CheckBox4.TabIndex = 11
        Me.CheckBox4.Text = "开启Win7兼容"
        Me.ToolTip1.SetToolTip(Me.CheckBox4, "打开Win7系统兼容模式。建议仅在Win7系统下运行本软件时才开启！")
        Me.CheckBox4.UseVisualStyleBackColor = True
        Me.CheckBox4.Visible = False
        '
        'Radio4_Muc
        '
        Me.Radio4_Muc.AutoSize = True
        Me.Radio4_Muc.Location = New System.Drawing.Point(14, 104)
        Me.Radio4_Muc.Name = "Radio4_Muc"
        Me.Radio4_Muc.Size = New System.Drawing.Size(47, 16)
        Me.Radio4_Muc.TabIndex = 2
        Me.Radio4_Muc.Text = "音乐"
        Me.Radio4_Muc.UseVisualStyleBackColor = True
        '
        'Txt_BySelfAddress
        '
        Me.Txt_BySelfAddress.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Txt_BySelfAddress.Location = New System.Drawing.Point(14, 158)
        Me.Txt_BySelfAddress.Name = "Txt_BySelfAddress"
        Me.Txt_BySelfAddress.ReadOnly = True
        Me.Txt_BySelfAddress.Size = New System.Drawing.Size(108, 21)
        Me.Txt_BySelfAddress.TabIndex = 6
        Me.Txt_BySelfAddress.Text = "C:\"
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(128, 159)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(39, 23)
        Me.Button1.TabIndex = 5
        Me.Button1.Text = "浏览"
        Me.ToolTip1.SetToolTip(Me.Button1, "联系作者：voicetime@mail.example")
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Radio5_BySefl
        '
        Me.Radio5_BySefl.AutoSize = True
        Me.Radio5_BySefl.Location = New System.Drawing.Point(14, 131)
        Me.Radio5_BySefl.Name = "Radio5_BySefl"
        Me.Radio5_BySefl.Size = New System.Drawing.Size(59, 16)
        Me.Radio5_BySefl.TabIndex = 3
        Me.Radio5_BySefl.Text = "自定义"
        Me.Radio5_BySefl.UseVisualStyleBackColor = True
        '
        'Radio2_Me
        '
        Me.Radio2_Me.AutoSize = True
        Me.Radio2_Me.Checked = True
        Me.Radio2_Me.Location = New System.Drawing.Point(14, 50)
        Me.Radio2_Me.Name = "Radio2_Me"
        Me.Radio2_Me.Size = New System.Drawing.Size(71, 16)
        Me.Radio2_Me.TabIndex = 2
        Me.Radio2_Me.TabStop = True
        Me.Radio2_Me.Text = "个性男声"
        Me.Radio2_Me.UseVisualStyleBackColor = True
        '
        'Radio3_girl
        '
        Me.Radio3_girl.AutoSize = True
        Me.Radio3_girl.Enabled = False
        Me.Radio3_girl.Location = New System.Drawing.Point(14, 77)
        Me.Radio3_girl.Name = "Radio3_girl"
        Me.Radio3_girl.Size = New System.Drawing.Size(47, 16)
        Me.Radio3_girl.TabIndex = 1
        Me.Radio3_girl.Text = "女声"
        Me.Radio3_girl.UseVisualStyleBackColor = True
        '
        'Radio1_Man
        '
        Me.Radio1_Man.AutoSize = True
        Me.Radio1_Man.Enabled = False
        Me.Radio1_Man.Location = New System.Drawing.Point(14, 23)
        Me.Radio1_Man.Name = "Radio1_Man"
        Me.Radio1_Man.Size = New System.Drawing.Size(47, 16)
        Me.Radio1_Man.TabIndex = 0
        Me.Radio1_Man.Text = "男声"
        Me.Radio1_Man.UseVisualStyleBackColor = True
        '
        'GroupBox2
        '
        Me.GroupBox2.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox2.Controls.Add(Me.Radio_Hour)
        Me.GroupBox2.Controls.Add(Me.Radio_half)
        Me.GroupBox2.Location = New System.Drawing.Point(189, 12)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(111, 70)
        Me.GroupBox2.TabIndex = 1
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "报时间隔"
        '
        'Radio_Hour
        '
        Me.Radio_Hour.AutoSize = True
        Me.Radio_Hour.Location = New System.Drawing.Point(16, 42)
        Me.Radio_Hour.Name = "Radio_Hour"
        Me.Radio_Hour.Size = New System.Drawing.Size(47, 16)
        Me.Radio_Hour.TabIndex = 1
        Me.Radio_Hour.Text = "整点"
        Me.Radio_Hour.UseVisualStyleBackColor = True
        '
        'Radio_half
        '
        Me.Radio_half.AutoSize = True
        Me.Radio_half.Checked = True
        Me.Radio_half.Location = New System.Drawing.Point(16, 20)
        Me.Radio_half.Name = "Radio_half"
        Me.Radio_half.Size = New System.Drawing.Size(59, 16)
        Me.Radio_half.TabIndex = 0
        Me.Radio_half.TabStop = True
        Me.Radio_half.Text = "半小时"
        Me.Radio_half.UseVisualStyleBackColor = True
        '
        'CheckBox_MHide
        '
        Me.CheckBox_MHide.AutoSize = True
        Me.CheckBox_MHide.Location = New System.Drawing.Point(10, 24)
        Me.CheckBox_MHide.Name = "CheckBox_MHide"
        Me.CheckBox_MHide.Size = New System.Drawing.Size(84, 16)
        Me.CheckBox_MHide.TabIndex = 2
        Me.CheckBox_MHide.Text = "待机时隐藏"
        Me.CheckBox_MHide.UseVisualStyleBackColor = True
        '
        'Button_Save
        '
        Me.Button_Save.BackColor = System.Drawing.Color.Transparent
        Me.Button_Save.Enabled = False
        Me.Button_Save.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button_Save.ForeColor = System.Drawing.Color.Blue
        Me.Button_Save.Location = New System.Drawing.Point(453, 278)
        Me.Button_Save.Name = "Button_Save"
        Me.Button_Save.Size = New System.Drawing.Size(48, 32)
        Me.Button_Save.TabIndex = 3
        Me.Button_Save.Text = "保存"
        Me.Button_Save.UseVisualStyleBackColor = False
        '
        'Button_Exit
        '
        Me.Button_Exit.BackColor = System.Drawing.Color.Transparent
        Me.Button_Exit.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button_Exit.Location = New System.Drawing.Point(506, 278)
        Me.Button_Exit.Name = "Button_Exit"
        Me.Button_Exit.Size = New System.Drawing.Size(48, 32)
        Me.Button_Exit.TabIndex = 4
        Me.Button_Exit.Text = "返回"
        Me.Button_Exit.UseVisualStyleBackColor = False
        '
        'Timer1
        '
        Me.Timer1.Enabled = False
        Me.Timer1.Interval = 10
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.FileName = "OpenFileDialog1"
        '
        'GroupBox3
        '
        Me.GroupBox3.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox3.Controls.Add(Me.Txt_MOpacity)
        Me.GroupBox3.Controls.Add(Me.Label3)
        Me.GroupBox3.Controls.Add(Me.Label2)
        Me.GroupBox3.Controls.Add(Me.CheckBox_MHide)
        Me.GroupBox3.Location = New System.Drawing.Point(189, 91)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(111, 85)
        Me.GroupBox3.TabIndex = 5
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "主窗口待机控制"
        '
        'Txt_MOpacity
        '
        Me.Txt_MOpacity.BackColor = System.Drawing.Color.White
        Me.Txt_MOpacity.ForeColor = System.Drawing.Color.Blue
        Me.Txt_MOpacity.Location = New System.Drawing.Point(73, 52)
        Me.Txt_MOpacity.Name = "Txt_MOpacity"
        Me.Txt_MOpacity.Size = New System.Drawing.Size(25, 21)
        Me.Txt_MOpacity.TabIndex = 0
        Me.Txt_MOpacity.Text = "16"
        Me.Txt_MOpacity.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(6, 56)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(71, 12)
        Me.Label3.TabIndex = 5
        Me.Label3.Text = "待机透明度:"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label2.Location = New System.Drawing.Point(97, 55)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(14, 14)
        Me.Label2.TabIndex = 5
        Me.Label2.Text = "%"
        '
        'CheckBox1
        '
        Me.CheckBox1.AutoSize = True
        Me.CheckBox1.ForeColor = System.Drawing.Color.Red
        Me.CheckBox1.Location = New System.Drawing.Point(191, 193)
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Size = New System.Drawing.Size(96, 16)
        Me.CheckBox1.TabIndex = 9
        Me.CheckBox1.Text = "开启透明模式"
        Me.CheckBox1.UseVisualStyleBackColor = True
        '
        'FolderBrowserDialog1
        '
        Me.FolderBrowserDialog1.ShowNewFolderButton = False
        '
        'ColorDialog1
        '
        Me.ColorDialog1.AllowFullOpen = False
        Me.ColorDialog1.AnyColor = True
        Me.ColorDialog1.Color = System.Drawing.Color.Lime
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(20, 34)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(53, 12)
        Me.Label1.TabIndex = 5
        Me.Label1.Text = "主窗口："
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.Button10)
        Me.GroupBox4.Controls.Add(Me.Label10)
        Me.GroupBox4.Controls.Add(Me.Button9)
        Me.GroupBox4.Controls.Add(Me.Label9)
        Me.GroupBox4.Controls.Add(Me.Button8)
        Me.GroupBox4.Controls.Add(Me.Label8)
        Me.GroupBox4.Controls.Add(Me.Button7)
        Me.GroupBox4.Controls.Add(Me.Label7)
        Me.GroupBox4.Controls.Add(Me.Button6)
        Me.GroupBox4.Controls.Add(Me.Label6)
        Me.GroupBox4.Controls.Add(Me.Button5)
        Me.GroupBox4.Controls.Add(Me.Label5)
        Me.GroupBox4.Controls.Add(Me.Button4)
        Me.GroupBox4.Controls.Add(Me.Label4)
        Me.GroupBox4.Controls.Add(Me.Button3)
        Me.GroupBox4.Controls.Add(Me.Label1)
        Me.GroupBox4.Enabled = False
        Me.GroupBox4.Location = New System.Drawing.Point(306, 12)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(247, 164)
        Me.GroupBox4.TabIndex = 8
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "界面元素自定义颜色设置"
        '
        'Button10
        '
        Me.Button10.BackColor = System.Drawing.Color.White
        Me.Button10.Location = New System.Drawing.Point(189, 122)
        Me.Button10.Name = "Button10"
        Me.Button10.Size = New System.Drawing.Size(39, 23)
        Me.Button10.TabIndex = 20
        Me.Button10.Text = "设置"
        Me.Button10.UseVisualStyleBackColor = False
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(127, 127)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(65, 12)
        Me.Label10.TabIndex = 19
        Me.Label10.Text = "定时背景："
        '
        'Button9
        '
        Me.Button9.BackColor = System.Drawing.Color.Black
        Me.Button9.Location = New System.Drawing.Point(189, 91)
        Me.Button9.Name = "Button9"
        Me.Button9.Size = New System.Drawing.Size(39, 23)
        Me.Button9.TabIndex = 18
        Me.Button9.Text = "设置"
        Me.Button9.UseVisualStyleBackColor = False
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(139, 96)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(53, 12)
        Me.Label9.TabIndex = 17
        Me.Label9.Text = "分界线："
        '
        'Button8
        '
        Me.Button8.BackColor = System.Drawing.Color.Black
        Me.Button8.Location = New System.Drawing.Point(189, 60)
        Me.Button8.Name = "Button8"
        Me.Button8.Size = New System.Drawing.Size(39, 23)
        Me.Button8.TabIndex = 16
        Me.Button8.Text = "设置"
        Me.Button8.UseVisualStyleBackColor = False
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(127, 65)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(65, 12)
        Me.Label8.TabIndex = 15
        Me.Label8.Text = "定时任务："
        '
        'Button7
        '
        Me.Button7.BackColor = System.Drawing.Color.Red
        Me.Button7.Location = New System.Drawing.Point(189, 29)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(39, 23)
        Me.Button7.TabIndex = 14
        Me.Button7.Text = "设置"
        Me.Button7.UseVisualStyleBackColor = False
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(127, 34)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(65, 12)
        Me.Label7.TabIndex = 13
        Me.Label7.Text = "定时时间："
        '
        'Button6
        '
        Me.Button6.BackColor = System.Drawing.Color.Navy
        Me.Button6.Location = New System.Drawing.Point(71, 122)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(39, 23)
        Me.Button6.TabIndex = 12
        Me.Button6.Text = "设置"
        Me.Button6.UseVisualStyleBackColor = False
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(8, 127)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(65, 12)
        Me.Label6.TabIndex = 11
        Me.Label6.Text = "定时标题："
        '
        'Button5
        '
        Me.Button5.BackColor = System.Drawing.Color.Lime
        Me.Button5.Location = New System.Drawing.Point(71, 91)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(39, 23)
        Me.Button5.TabIndex = 10
        Me.Button5.Text = "设置"
        Me.Button5.UseVisualStyleBackColor = False
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(32, 96)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(41, 12)
        Me.Label5.TabIndex = 9
        Me.Label5.Text = "时间："
        '
        'Button4
        '
        Me.Button4.BackColor = System.Drawing.Color.Yellow
        Me.Button4.Location = New System.Drawing.Point(71, 60)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(39, 23)
        Me.Button4.TabIndex = 8
        Me.Button4.Text = "设置"
        Me.Button4.UseVisualStyleBackColor = False
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(32, 65)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(41, 12)
        Me.Label4.TabIndex = 7
        Me.Label4.Text = "日期："
        '
        'Button3
        '
        Me.Button3.BackColor = System.Drawing.Color.Blue
        Me.Button3.Location = New System.Drawing.Point(71, 29)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(39, 23)
        Me.Button3.TabIndex = 6
        Me.Button3.Text = "设置"
        Me.Button3.UseVisualStyleBackColor = False
        '
        'CheckBox2
        '
        Me.CheckBox2.AutoSize = True
        Me.CheckBox2.Location = New System.Drawing.Point(305, 193)
        Me.CheckBox2.Name = "CheckBox2"
        Me.CheckBox2.Size = New System.Drawing.Size(108, 16)
        Me.CheckBox2.TabIndex = 9
        Me.CheckBox2.Text = "开启自定义颜色"
        Me.CheckBox2.UseVisualStyleBackColor = True
        '
        'CheckBox3
        '
        Me.CheckBox3.AutoSize = True
        Me.CheckBox3.Checked = True
        Me.CheckBox3.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox3.Location = New System.Drawing.Point(427, 193)
        Me.CheckBox3.Name = "CheckBox3"
        Me.CheckBox3.Size = New System.Drawing.Size(108, 16)
        Me.CheckBox3.TabIndex = 10
        Me.CheckBox3.Text = "开启任务栏图标"
        Me.CheckBox3.UseVisualStyleBackColor = True
        '
        'DateTimePicker1
        '
        Me.DateTimePicker1.Location = New System.Drawing.Point(69, 22)
        Me.DateTimePicker1.Name = "DateTimePicker1"
        Me.DateTimePicker1.Size = New System.Drawing.Size(111, 21)
        Me.DateTimePicker1.TabIndex = 13
        '
        'CheckBoxDate
        '
        Me.CheckBoxDate.AutoSize = True
        Me.CheckBoxDate.Location = New System.Drawing.Point(258, 288)
        Me.CheckBoxDate.Name = "CheckBoxDate"
        Me.CheckBoxDate.Size = New System.Drawing.Size(84, 16)
        Me.CheckBoxDate.TabIndex = 14
        Me.CheckBoxDate.Text = "开启倒计时"
        Me.CheckBoxDate.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.BackColor = System.Drawing.Color.Transparent
        Me.Button2.Location = New System.Drawing.Point(348, 284)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(48, 23)
        Me.Button2.TabIndex = 6
        Me.Button2.Text = "关于"
        Me.Button2.UseVisualStyleBackColor = False
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(6, 26)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(65, 12)
        Me.Label12.TabIndex = 15
        Me.Label12.Text = "目标日期："
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(6, 53)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(65, 12)
        Me.Label13.TabIndex = 15
        Me.Label13.Text = "效果预览："
        '
        'TextBox1
        '
        Me.TextBox1.Location = New System.Drawing.Point(69, 49)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(111, 21)
        Me.TextBox1.TabIndex = 16
        Me.TextBox1.Text = "离攻克英语还有"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.ForeColor = System.Drawing.Color.Blue
        Me.Label14.Location = New System.Drawing.Point(183, 55)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(35, 12)
        Me.Label14.TabIndex = 15
        Me.Label14.Text = "100天"
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.Label14)
        Me.GroupBox5.Controls.Add(Me.DateTimePicker1)
        Me.GroupBox5.Controls.Add(Me.TextBox1)
        Me.GroupBox5.Controls.Add(Me.Label12)
        Me.GroupBox5.Controls.Add(Me.Label13)
        Me.GroupBox5.Location = New System.Drawing.Point(9, 228)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(243, 79)
        Me.GroupBox5.TabIndex = 17
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "倒计时参数"
        '
        'Form_Option
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.WhiteSmoke
        Me.ClientSize = New System.Drawing.Size(564, 316)
        Me.Controls.Add(Me.GroupBox5)
        Me.Controls.Add(Me.CheckBoxDate)
        Me.Controls.Add(Me.CheckBox3)
        Me.Controls.Add(Me.CheckBox1)
        Me.Controls.Add(Me.CheckBox2)
        Me.Controls.Add(Me.GroupBox4)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.Button_Exit)
        Me.Controls.Add(Me.Button_Save)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MaximumSize = New System.Drawing.Size(572, 350)
        Me.MinimumSize = New System.Drawing.Size(572, 350)
        Me.Name = "Form_Option"
        Me.Opacity = 0.01R
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "乖乖de语音报时参数选项"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.TrackBar1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Radio5_BySefl As System.Windows.Forms.RadioButton
    Friend WithEvents Radio2_Me As System.Windows.Forms.RadioButton
    Friend WithEvents Radio3_girl As System.Windows.Forms.RadioButton
    Friend WithEvents Radio1_Man As System.Windows.Forms.RadioButton
    Friend WithEvents Txt_BySelfAddress As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents Radio4_Muc As System.Windows.Forms.RadioButton
    Friend WithEvents Radio_Hour As System.Windows.Forms.RadioButton
    Friend WithEvents Radio_half As System.Windows.Forms.RadioButton
    Friend WithEvents CheckBox_MHide As System.Windows.Forms.CheckBox
    Friend WithEvents Button_Save As System.Windows.Forms.Button
    Friend WithEvents Button_Exit As System.Windows.Forms.Button
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Txt_MOpacity As System.Windows.Forms.TextBox
    Friend WithEvents FolderBrowserDialog1 As System.Windows.Forms.FolderBrowserDialog
    Friend WithEvents ColorDialog1 As System.Windows.Forms.ColorDialog
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents Button10 As System.Windows.Forms.Button
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Button9 As System.Windows.Forms.Button
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Button8 As System.Windows.Forms.Button
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Button7 As System.Windows.Forms.Button
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Button6 As System.Windows.Forms.Button
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents CheckBox1 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox2 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox3 As System.Windows.Forms.CheckBox
    Friend WithEvents TrackBar1 As System.Windows.Forms.TrackBar
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents CheckBox4 As System.Windows.Forms.CheckBox
    Friend WithEvents DateTimePicker1 As System.Windows.Forms.DateTimePicker
    Friend WithEvents CheckBoxDate As System.Windows.Forms.CheckBox
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
End Class
