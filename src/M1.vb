''' <summary>
''' Keeps the program's settings in shared module fields and saves them to several line-per-value
''' text files: general options, main window position, clock window position, clock drawing colours
''' and styles, the countdown/target-time task, and the reminder login options. Each
''' ReadTxt/WriteTxt pair shares one fixed line order; the writer emits a value per line and the
''' reader consumes lines in that same order. When a file is absent, its reader creates the folder
''' and calls the matching writer first, so the first file is built from the current state of the
''' option forms or fields. Writers set the shared fields as they write, so the fields mirror what
''' was saved. The path and folder fields must be assigned before any of these methods is called.
''' </summary>
Module M1
    ''' <summary>
    ''' Full path of the general options file; OftenParameterReadTxt and OftenParameterWriteTxt both
    ''' open it directly.
    ''' </summary>
    Public OptionParameter As String
    ''' <summary>
    ''' Folder created when the options file does not exist yet, just before the writer builds it.
    ''' </summary>
    Public OptionParameterFolder As String
    Public LocationParameter As String
    Public LocationParameterFolder As String
    Public LocationSTime As String
    Public LocationSTimeFolder As String
    Public STimeP As String
    Public STimePFolder As String
    Public TPar As String
    Public TParFolder As String
    Public LogInP As String
    Public LogInPFolder As String
    ''' <summary>
    ''' Set True by LocationParameterReadTxt when the position file is missing, marking a first
    ''' start.
    ''' </summary>
    Public ForStartSign As Boolean
    ''' <summary>
    ''' Value 1 to 5 taken from the first checked voice radio button in Form_Option; 2 when none is
    ''' checked.
    ''' </summary>
    Public Vchoice As Integer
    Public VAddress As String
    Public SVAddress As String
    ''' <summary>
    ''' 1 or 2 from the interval radio buttons; 1 is also the fallback when neither is checked.
    ''' </summary>
    Public JG As Integer
    ''' <summary>
    ''' Stored as 0 or 1 rather than Boolean so it can be written and read back as a numeric line.
    ''' </summary>
    Public MHide As Integer
    Public MOpacity As Integer
    Public Form1_X As Integer
    Public Form1_Y As Integer
    Public STime_X As Integer
    Public STime_Y As Integer
    Public Form1Control As Integer
    Public MHideEN As Boolean
    Public TWay As Integer
    Public MissionWay As Integer
    Public SelfWayAddr As String

    Public SelfWayAddr2 As String

    '倒计时时间记录
    Public DT_H As Integer
    Public DT_M As Integer
    Public DT_S As Integer

    ''' <summary>
    ''' Loaded from the task file right after the three countdown fields, as hours, minutes and
    ''' seconds.
    ''' </summary>
    Public ZT_H As Integer
    Public ZT_M As Integer
    Public ZT_S As Integer
    Public DTS_Count As Integer
    Public DTSign As Boolean
    Public MissionTemp As String
    Public ZT_2Color As String
    Public TransparentOpen As Integer
    Public SelfColor As Integer
    Public MyTaskbar As Integer
    Public MyWin7 As Integer
    Public MyCD As Integer
    ''' <summary>
    ''' Stored as text already formatted with the pattern "yyyy年MM月dd日", not as a Date.
    ''' </summary>
    Public DateTime1 As String
    Public Txt_diy As String
    Public QQi As Date
    Public QQi2 As Date

    ''' <summary>
    ''' ARGB integers of the option colour buttons; they are applied to Form1 only when SelfColor is
    ''' 1 at read time.
    ''' </summary>
    Public b3 As Integer
    Public b4 As Integer
    Public b5 As Integer
    Public b6 As Integer
    Public b7 As Integer
    Public b8 As Integer
    Public b9 As Integer
    Public b10 As Integer
    Public Time_H As Integer
    Public Time_M As Integer
    Public Time_S As Integer
    Public STimeShow As Boolean
    Public Txt_Center As String
    Public CSkin As Boolean
    Public XiaHuaXian As Boolean
    Public CShow As Integer
    Public Passw As String
    Public PassRemind As String
    Public RemindOpen As Boolean
    Public MsgBoxOpen As Boolean
    Public YearTry As Boolean


    ''' <summary>
    ''' Graphics, pens, brushes and points shared across forms; STimeReadTxt loads the pen and brush
    ''' colours from the clock options file.
    ''' </summary>
    Public G_PO, G_PS, G_PSc, G_PTxt, G_O, G_H, G_M, G_S As System.Drawing.Graphics
    Public Pen_PO As New Drawing.Pen(Color.Black)
    Public Pen_POx As New Drawing.Pen(Color.Black)
    Public Pen_PS As New Drawing.Pen(Color.Black)
    Public Pen_PSc As New Drawing.Pen(Color.Black)
    Public Pen_O As New Drawing.Pen(Color.Black)
    Public Pen_H As New Drawing.Pen(Color.Black)
    Public Pen_M As New Drawing.Pen(Color.Black)
    Public Pen_S As New Drawing.Pen(Color.Black)
    Public Pen_CS As Drawing.Pen
    Public Pen_CM As Drawing.Pen
    Public Pen_CH As Drawing.Pen
    Public mBrush As New Drawing.SolidBrush(Color.Black)
    Public mBrush1 As Drawing.SolidBrush
    Public mcBrush As New Drawing.SolidBrush(Color.Black)
    Public mFont As Drawing.Font
    Public mFont1 As Drawing.Font
    Public PO As Point
    Public POs As Point
    Public POm As Point
    Public POh As Point
    Public PH As Point
    Public PM As Point
    Public PS As Point
    Public PPSc As Point
    Public PPS As Point
    Public PPO As Point
    Public PPO1 As Point
    Public already As Integer()
    Public R0 As String()
    Public R1 As String()
    Public R2 As String()
    Public R3 As String()
    Public R4 As String()
    Public R5 As String()
    Public R6 As Integer()
    Public R7 As Boolean()
    Public row1 As Integer

    ''' <summary>
    ''' Reads the general options file line by line in the order OftenParameterWriteTxt writes it.
    ''' Numeric flags use Val, so a blank or non-numeric line becomes 0 instead of raising an error.
    ''' </summary>
    Public Sub OftenParameterReadTxt()
        If System.IO.File.Exists(OptionParameter) Then

        Else
            ' First run: the folder must exist before the StreamWriter can create the file, and
            ' the writer fills it from Form_Option's controls.
            System.IO.Directory.CreateDirectory(OptionParameterFolder)
            OftenParameterWriteTxt()
        End If
        Dim OPRSw As System.IO.StreamReader
        OPRSw = New System.IO.StreamReader(OptionParameter)
        Vchoice = Val(OPRSw.ReadLine)
        SVAddress = OPRSw.ReadLine
        JG = Val(OPRSw.ReadLine)
        MHide = Val(OPRSw.ReadLine)
        MOpacity = Val(OPRSw.ReadLine)
        ' Media player volume comes straight from the sixth line.
        Form1.AxWindowsMediaPlayer1.settings.volume = Val(OPRSw.ReadLine)
        If Val(OPRSw.ReadLine) = 1 Then
            TransparentOpen = 1
        Else
            TransparentOpen = 0
        End If
        If Val(OPRSw.ReadLine) = 1 Then
            SelfColor = 1
        Else
            SelfColor = 0
        End If

        If Val(OPRSw.ReadLine) = 1 Then
            MyTaskbar = 1
        Else
            MyTaskbar = 0
        End If
        ' b3 to b10 are converted implicitly from the raw line, unlike the Val lines above, so a
        ' non-numeric line throws here. The Catch swallows it, leaving MyWin7, MyCD, DateTime1 and
        ' Txt_diy at their earlier values.
        Try
            If SelfColor = 1 Then
                '读取颜色1
                b3 = OPRSw.ReadLine
                Form1.BackColor = System.Drawing.Color.FromArgb(b3)
                b4 = OPRSw.ReadLine
                Form1.Label_DateWeek.ForeColor = System.Drawing.Color.FromArgb(b4)
                b5 = OPRSw.ReadLine
                Form1.Label_Time.ForeColor = System.Drawing.Color.FromArgb(b5)

                b6 = OPRSw.ReadLine
                Form1.Label_Z1.ForeColor = System.Drawing.Color.FromArgb(b6)
                Form1.Label_d1.ForeColor = System.Drawing.Color.FromArgb(b6)
                b7 = OPRSw.ReadLine
                Form1.Label_Z2.ForeColor = System.Drawing.Color.FromArgb(b7)
                Form1.Label_d2.ForeColor = System.Drawing.Color.FromArgb(b7)
                b8 = OPRSw.ReadLine
                Form1.Label_Z3.ForeColor = System.Drawing.Color.FromArgb(b8)
                Form1.Label_d3.ForeColor = System.Drawing.Color.FromArgb(b8)
                b9 = OPRSw.ReadLine
                Form1.Label3.BackColor = System.Drawing.Color.FromArgb(b9)
                Form1.Label1.BackColor = System.Drawing.Color.FromArgb(b9)
                b10 = OPRSw.ReadLine
                Form1.Panel_Z.BackColor = System.Drawing.Color.FromArgb(b10)
                Form1.Panel_D.BackColor = System.Drawing.Color.FromArgb(b10)
            Else
                '读取颜色2
                b3 = OPRSw.ReadLine


                b4 = OPRSw.ReadLine
                b5 = OPRSw.ReadLine


                b6 = OPRSw.ReadLine

                b7 = OPRSw.ReadLine

                b8 = OPRSw.ReadLine

                b9 = OPRSw.ReadLine

                b10 = OPRSw.ReadLine
            End If
            If Val(OPRSw.ReadLine) = 1 Then
                MyWin7 = 1
            Else
                MyWin7 = 0
            End If
            If Val(OPRSw.ReadLine) = 1 Then
                MyCD = 1
            Else
                MyCD = 0
            End If

            ' DateTime1 is kept as the formatted text that was written, not parsed back into a
            ' Date.
            DateTime1 = OPRSw.ReadLine
            Txt_diy = OPRSw.ReadLine
        Catch ex As Exception


        End Try
        OPRSw.Close()
    End Sub

    ''' <summary>
    ''' Writes every option in the exact line order OftenParameterReadTxt expects, taking values
    ''' from Form_Option's controls and updating the matching fields as it goes. Adding a setting
    ''' means inserting it at the same position in both methods.
    ''' </summary>
    Public Sub OftenParameterWriteTxt()
        Dim OPWSw As System.IO.StreamWriter
        OPWSw = New System.IO.StreamWriter(OptionParameter)
        ' Select Case True picks the first case whose condition is True, so the first checked
        ' radio button decides the value.
        Select Case True
            Case Form_Option.Radio1_Man.Checked = True
                Vchoice = 1
                OPWSw.WriteLine(1)
            Case Form_Option.Radio2_Me.Checked = True
                Vchoice = 2
                OPWSw.WriteLine(2)
            Case Form_Option.Radio3_girl.Checked = True
                Vchoice = 3
                OPWSw.WriteLine(3)
            Case Form_Option.Radio4_Muc.Checked = True
                Vchoice = 4
                OPWSw.WriteLine(4)
            Case Form_Option.Radio5_BySefl.Checked = True
                Vchoice = 5
                OPWSw.WriteLine(5)
            Case Else
                Vchoice = 2
                OPWSw.WriteLine(2)
        End Select
        OPWSw.WriteLine(Form_Option.Txt_BySelfAddress.Text)
        SVAddress = Form_Option.Txt_BySelfAddress.Text
        Select Case True
            Case Form_Option.Radio_half.Checked = True
                JG = 1
                OPWSw.WriteLine(1)
            Case Form_Option.Radio_Hour.Checked = True
                JG = 2
                OPWSw.WriteLine(2)
            Case Else
                JG = 1
                OPWSw.WriteLine(1)
        End Select
        If Form_Option.CheckBox_MHide.Checked = True Then
            MHide = 1
            OPWSw.WriteLine(1)
        Else
            MHide = 0
            OPWSw.WriteLine(0)
        End If
        ' The raw text is written, while the field gets Val of it. For example, "80%" is written
        ' as is and later reads back as 80.
        OPWSw.WriteLine(Form_Option.Txt_MOpacity.Text)
        MOpacity = Val(Form_Option.Txt_MOpacity.Text)
        OPWSw.WriteLine(Form_Option.TrackBar1.Value)
        Form1.AxWindowsMediaPlayer1.settings.volume = Form_Option.TrackBar1.Value
        If Form_Option.CheckBox1.Checked = True Then
            TransparentOpen = 1
            OPWSw.WriteLine(1)
        Else
            TransparentOpen = 0
            OPWSw.WriteLine(0)
        End If

        If Form_Option.CheckBox2.Checked = True Then
            SelfColor = 1
            OPWSw.WriteLine(1)
        Else
            SelfColor = 0
            OPWSw.WriteLine(0)
        End If

        ' The tray icon's visibility is changed right away as well as saved.
        If Form_Option.CheckBox3.Checked = True Then
            Form1.NotifyIcon1.Visible = True
            MyTaskbar = 1
            OPWSw.WriteLine(1)
        Else
            Form1.NotifyIcon1.Visible = False
            MyTaskbar = 0
            OPWSw.WriteLine(0)
        End If
        ' ToArgb gives a signed integer; opaque white is -1, and FromArgb(-1) restores it on read.
        OPWSw.WriteLine(Form_Option.Button3.BackColor.ToArgb)
        b3 = Form_Option.Button3.BackColor.ToArgb
        OPWSw.WriteLine(Form_Option.Button4.BackColor.ToArgb)
        b4 = Form_Option.Button4.BackColor.ToArgb
        OPWSw.WriteLine(Form_Option.Button5.BackColor.ToArgb)
        b5 = Form_Option.Button5.BackColor.ToArgb
        OPWSw.WriteLine(Form_Option.Button6.BackColor.ToArgb)
        b6 = Form_Option.Button6.BackColor.ToArgb
        OPWSw.WriteLine(Form_Option.Button7.BackColor.ToArgb)
        b7 = Form_Option.Button7.BackColor.ToArgb
        OPWSw.WriteLine(Form_Option.Button8.BackColor.ToArgb)
        b8 = Form_Option.Button8.BackColor.ToArgb
        OPWSw.WriteLine(Form_Option.Button9.BackColor.ToArgb)
        b9 = Form_Option.Button9.BackColor.ToArgb
        OPWSw.WriteLine(Form_Option.Button10.BackColor.ToArgb)
        b10 = Form_Option.Button10.BackColor.ToArgb
        If Form_Option.CheckBox4.Checked = True Then
            MyWin7 = 1
            OPWSw.WriteLine(1)
        Else
            MyWin7 = 0
            OPWSw.WriteLine(0)
        End If
        If Form_Option.CheckBoxDate.Checked = True Then
            MyCD = 1
            OPWSw.WriteLine(1)
        Else
            MyCD = 0
            OPWSw.WriteLine(0)
        End If

        OPWSw.WriteLine(Format(Form_Option.DateTimePicker1.Value, "yyyy年MM月dd日"))
        OPWSw.WriteLine(Form_Option.TextBox1.Text)

        DateTime1 = Format(Form_Option.DateTimePicker1.Value, "yyyy年MM月dd日")

        Txt_diy = Form_Option.TextBox1.Text
        ' Separator, fixed text and a timestamp follow the last data line; the reader stops before
        ' reaching them.
        OPWSw.WriteLine("-------------------")
        OPWSw.WriteLine("第一次编写日期: 2009年10月")
        OPWSw.Write(Date.Now)
        OPWSw.Close()
    End Sub

    ''' <summary>
    ''' Loads Form1's saved position and the clock-window visibility flag. A missing file counts as
    ''' a first start: it shows the help form, queues the start-up sound in the media player and
    ''' writes the current position fields to create the file.
    ''' </summary>
    Public Sub LocationParameterReadTxt()
        If System.IO.File.Exists(LocationParameter) Then
            ForStartSign = False
        Else
            ForStartSign = True
            Form3_Help.Show()
            Form1.AxWindowsMediaPlayer1.URL = Application.StartupPath & "\VoiceF\ForStart.mp3"
            System.IO.Directory.CreateDirectory(LocationParameterFolder)
            LocationParameterWriteTxt()

        End If
        Dim OPRSw As System.IO.StreamReader
        OPRSw = New System.IO.StreamReader(LocationParameter)
        Form1_X = Val(OPRSw.ReadLine)
        Form1_Y = Val(OPRSw.ReadLine)
        If Val(OPRSw.ReadLine) = 1 Then
            STimeShow = True
        Else
            STimeShow = False
        End If

        OPRSw.Close()
    End Sub
    ''' <summary>
    ''' Three data lines, X, Y and a 0/1 flag for STimeShow, followed by the footer lines.
    ''' </summary>
    Public Sub LocationParameterWriteTxt()
        Dim OPWSw As System.IO.StreamWriter
        OPWSw = New System.IO.StreamWriter(LocationParameter)
        OPWSw.WriteLine(Form1_X)
        OPWSw.WriteLine(Form1_Y)
        If STimeShow = True Then
            OPWSw.WriteLine(1)
        Else
            OPWSw.WriteLine(0)
        End If
        OPWSw.WriteLine("-------------------")
        OPWSw.WriteLine("第一次编写日期: 2009年10月")
        OPWSw.Write(Date.Now)
        OPWSw.Close()
    End Sub

    ''' <summary>
    ''' Reads the task file in this order: TWay, MissionWay, two free-text address lines, then
    ''' countdown and target hours, minutes and seconds. A blank line gives 0 through Val.
    ''' </summary>
    Public Sub TPReadTxt()
        If System.IO.File.Exists(TPar) Then

        Else
            System.IO.Directory.CreateDirectory(TParFolder)
            TPWriteTxt()
        End If
        Dim OPRSw As System.IO.StreamReader
        OPRSw = New System.IO.StreamReader(TPar)
        TWay = Val(OPRSw.ReadLine)
        MissionWay = Val(OPRSw.ReadLine)
        SelfWayAddr = OPRSw.ReadLine
        SelfWayAddr2 = OPRSw.ReadLine

        DT_H = Val(OPRSw.ReadLine)
        DT_M = Val(OPRSw.ReadLine)
        DT_S = Val(OPRSw.ReadLine)
        ZT_H = Val(OPRSw.ReadLine)
        ZT_M = Val(OPRSw.ReadLine)
        ZT_S = Val(OPRSw.ReadLine)
        OPRSw.Close()
    End Sub

    ''' <summary>
    ''' Builds the task file from Form2's controls. TWay is 1 only when RadioButton2 is checked;
    ''' MissionWay is 0 to 3 from RadioButton3 to RadioButton6, with 1 when none is checked.
    ''' </summary>
    Public Sub TPWriteTxt()
        Dim OPWSw As System.IO.StreamWriter
        OPWSw = New System.IO.StreamWriter(TPar)
        If Form2.RadioButton2.Checked = True Then
            TWay = 1
            OPWSw.WriteLine(1)
        Else
            TWay = 0
            OPWSw.WriteLine(0)
        End If
        Select Case True
            Case Form2.RadioButton3.Checked = True
                MissionWay = 0
                OPWSw.WriteLine(0)
            Case Form2.RadioButton4.Checked = True
                MissionWay = 1
                OPWSw.WriteLine(1)
            Case Form2.RadioButton5.Checked = True
                MissionWay = 2
                OPWSw.WriteLine(2)
            Case Form2.RadioButton6.Checked = True
                MissionWay = 3
                OPWSw.WriteLine(3)
            Case Else
                MissionWay = 1
                OPWSw.WriteLine(1)
        End Select
        OPWSw.WriteLine(Form2.TextBox5.Text)
        SelfWayAddr = Form2.TextBox5.Text

        OPWSw.WriteLine(Form2.TextBox7.Text)
        SelfWayAddr2 = Form2.TextBox7.Text

        ' The box text is written raw and the field takes Val of it. An empty box writes an empty
        ' line, sets 0 now and reads back as 0.
        OPWSw.WriteLine(Form2.TextBox1.Text)
        DT_H = Val(Form2.TextBox1.Text)
        OPWSw.WriteLine(Form2.TextBox2.Text)
        DT_M = Val(Form2.TextBox2.Text)
        OPWSw.WriteLine(Form2.TextBox8.Text)
        DT_S = Val(Form2.TextBox8.Text)
        OPWSw.WriteLine(Form2.TextBox3.Text)
        ZT_H = Val(Form2.TextBox3.Text)
        OPWSw.WriteLine(Form2.TextBox4.Text)
        ZT_M = Val(Form2.TextBox4.Text)
        OPWSw.WriteLine(Form2.TextBox6.Text)
        ZT_S = Val(Form2.TextBox6.Text)
        OPWSw.WriteLine("-------------------")
        OPWSw.WriteLine("软件编写：cysarix")
        OPWSw.WriteLine("第一次编写日期: 2009年8月")
        OPWSw.Write(Date.Now)
        OPWSw.Close()
    End Sub
    ''' <summary>
    ''' Hides the countdown and target-time panels, shrinks Form1's client area to 136 by 59, clears
    ''' DTSign and resets the tray tooltip to its idle text.
    ''' </summary>
    Public Sub MReset()
        Form1.Panel_D.Visible = False
        Form1.Panel_Z.Visible = False
        Form1.ClientSize = New Size(136, 59)
        DTSign = False
        If DTSign = True Then
            If TWay = 0 Then
                Form1.NotifyIcon1.Text = "倒计时" & vbCrLf & _
                             "------     " & vbCrLf & _
                               "剩余时间：" & Form1.Label_d2.Text & vbCrLf & "------" & vbCrLf & _
                               Form1.Label_d3.Text
            Else
                Form1.NotifyIcon1.Text = "指定时间" & vbCrLf & _
                          "------     " & vbCrLf & _
                            Form1.Label_Z2.Text & vbCrLf & "------" & vbCrLf & _
                            Form1.Label_Z3.Text
            End If
        Else
            Form1.NotifyIcon1.Text = "乖乖de"
        End If
    End Sub
#Region "时间位置都本和Stime选项"
    ''' <summary>
    ''' Reads the clock window's saved X and Y; the file has only these two lines and no footer.
    ''' </summary>
    Public Sub LocationStimeReadTxt()
        If System.IO.File.Exists(LocationSTime) Then

        Else
            System.IO.Directory.CreateDirectory(LocationSTimeFolder)
            LocationStimeWriteTxt()
        End If
        Dim OPRSw As System.IO.StreamReader
        OPRSw = New System.IO.StreamReader(LocationSTime)
        STime_X = Val(OPRSw.ReadLine)
        STime_Y = Val(OPRSw.ReadLine)
        OPRSw.Close()
    End Sub
    Public Sub LocationStimeWriteTxt()
        Dim OPWSw As System.IO.StreamWriter
        OPWSw = New System.IO.StreamWriter(LocationSTime)
        OPWSw.WriteLine(STime_X)
        OPWSw.WriteLine(STime_Y)
        OPWSw.Close()
    End Sub
    ''' <summary>
    ''' Loads the clock options: ten ARGB lines into the pens and brushes, then a style number,
    ''' flags, centre text and a final choice. Each colour is also copied onto STime's matching
    ''' button, so a later STimeWriteTxt, which reads those buttons, saves the same colours.
    ''' </summary>
    Public Sub STimeReadTxt()
        If System.IO.File.Exists(STimeP) Then

        Else
            System.IO.Directory.CreateDirectory(STimePFolder)
            STimeWriteTxt()
        End If
        Dim OPRSw As System.IO.StreamReader
        OPRSw = New System.IO.StreamReader(STimeP)
        ' Val turns a blank line into 0, and ARGB 0 is fully transparent black, so a truncated
        ' file leaves the pens invisible rather than raising an error.
        Pen_PO.Color = System.Drawing.Color.FromArgb(Val(OPRSw.ReadLine))
        STime.Button3.BackColor = Pen_PO.Color

        Pen_POx.Color = System.Drawing.Color.FromArgb(Val(OPRSw.ReadLine))
        STime.Button4.BackColor = Pen_POx.Color

        Pen_PSc.Color = System.Drawing.Color.FromArgb(Val(OPRSw.ReadLine))
        STime.Button5.BackColor = Pen_PSc.Color

        Pen_PS.Color = System.Drawing.Color.FromArgb(Val(OPRSw.ReadLine))
        STime.Button6.BackColor = Pen_PS.Color

        Pen_H.Color = System.Drawing.Color.FromArgb(Val(OPRSw.ReadLine))
        STime.Button7.BackColor = Pen_H.Color

        Pen_M.Color = System.Drawing.Color.FromArgb(Val(OPRSw.ReadLine))
        STime.Button8.BackColor = Pen_M.Color

        Pen_S.Color = System.Drawing.Color.FromArgb(Val(OPRSw.ReadLine))
        STime.Button9.BackColor = Pen_S.Color

        Pen_O.Color = System.Drawing.Color.FromArgb(Val(OPRSw.ReadLine))
        STime.Button10.BackColor = Pen_O.Color

        mBrush.Color = System.Drawing.Color.FromArgb(Val(OPRSw.ReadLine))
        STime.Button11.BackColor = mBrush.Color
        mcBrush.Color = System.Drawing.Color.FromArgb(Val(OPRSw.ReadLine))
        STime.Button12.BackColor = mcBrush.Color

        ' Label_Now keeps the style number as text; values 1 to 10 check the matching radio
        ' button, and anything else checks RadioButton8.
        STime.Label_Now.Text = OPRSw.ReadLine
        Select Case Val(STime.Label_Now.Text)
            Case 1
                STime.RadioButton1.Checked = True
            Case 2
                STime.RadioButton2.Checked = True
            Case 3
                STime.RadioButton3.Checked = True
            Case 4
                STime.RadioButton4.Checked = True
            Case 5
                STime.RadioButton5.Checked = True
            Case 6
                STime.RadioButton6.Checked = True
            Case 7
                STime.RadioButton7.Checked = True
            Case 8
                STime.RadioButton8.Checked = True
            Case 9
                STime.RadioButton9.Checked = True
            Case 10
                STime.RadioButton10.Checked = True
            Case Else
                STime.RadioButton8.Checked = True
        End Select


        ' STimeShow is also loaded by LocationParameterReadTxt, so whichever of the two readers
        ' runs last decides its value.
        If Val(OPRSw.ReadLine) = 1 Then
            STime.CheckBox1.Checked = True
            STimeShow = True
        Else
            STime.CheckBox1.Checked = False
            STimeShow = False
        End If
        Txt_Center = OPRSw.ReadLine
        STime.TextBox_Center.Text = Txt_Center
        If Val(OPRSw.ReadLine) = 1 Then
            STime.CheckBox2.Checked = True
            CSkin = True
        Else
            STime.CheckBox2.Checked = False
            CSkin = False
        End If

        If Val(OPRSw.ReadLine) = 1 Then
            STime.CheckBox3.Checked = True
            XiaHuaXian = True
        Else
            STime.CheckBox3.Checked = False
            XiaHuaXian = False
        End If


        ' The label gets Val of the line, so an empty line shows "0" and falls through to
        ' RadioButton12.
        STime.Label_c.Text = Val(OPRSw.ReadLine)
        Select Case Val(STime.Label_c.Text)
            Case 1
                STime.RadioButton11.Checked = True
            Case 2
                STime.RadioButton12.Checked = True
            Case 3
                STime.RadioButton13.Checked = True
            Case Else
                STime.RadioButton12.Checked = True
        End Select
        OPRSw.Close()
    End Sub
    ''' <summary>
    ''' Writes the clock options in the same order STimeReadTxt reads them: button colours 3 to 12,
    ''' style label, three flags with the centre text between the first two, then the last choice
    ''' and the footer.
    ''' </summary>
    Public Sub STimeWriteTxt()
        Dim OPWSw As System.IO.StreamWriter
        OPWSw = New System.IO.StreamWriter(STimeP)
        OPWSw.WriteLine(STime.Button3.BackColor.ToArgb)
        OPWSw.WriteLine(STime.Button4.BackColor.ToArgb)
        OPWSw.WriteLine(STime.Button5.BackColor.ToArgb)
        OPWSw.WriteLine(STime.Button6.BackColor.ToArgb)
        OPWSw.WriteLine(STime.Button7.BackColor.ToArgb)
        OPWSw.WriteLine(STime.Button8.BackColor.ToArgb)
        OPWSw.WriteLine(STime.Button9.BackColor.ToArgb)
        OPWSw.WriteLine(STime.Button10.BackColor.ToArgb)
        OPWSw.WriteLine(STime.Button11.BackColor.ToArgb)
        OPWSw.WriteLine(STime.Button12.BackColor.ToArgb)
        OPWSw.WriteLine(STime.Label_Now.Text)

        If STime.CheckBox1.Checked = True Then
            STimeShow = True
            OPWSw.WriteLine(1)
        Else
            OPWSw.WriteLine(0)
            STimeShow = False
        End If
        OPWSw.WriteLine(STime.TextBox_Center.Text)
        Txt_Center = STime.TextBox_Center.Text

        If STime.CheckBox2.Checked = True Then
            CSkin = True
            OPWSw.WriteLine(1)
        Else
            OPWSw.WriteLine(0)
            CSkin = False
        End If

        If STime.CheckBox3.Checked = True Then
            XiaHuaXian = True
            OPWSw.WriteLine(1)
        Else
            OPWSw.WriteLine(0)
            XiaHuaXian = False
        End If

        OPWSw.WriteLine(STime.Label_c.Text)
        OPWSw.WriteLine("-------------------")
        OPWSw.WriteLine("第一次编写日期: 2009年8月")
        OPWSw.Write(Date.Now)
        OPWSw.Close()
    End Sub
#End Region
#Region "登陆选项读取"
    ''' <summary>
    ''' Reads the password and its reminder text as raw lines, then two 0/1 flags for the reminder
    ''' and the message box.
    ''' </summary>
    Public Sub RemindLogInReadTxt()
        If System.IO.File.Exists(LogInP) Then

        Else
            System.IO.Directory.CreateDirectory(LogInPFolder)
            ' When the file is missing, the writer stores whatever Passw and PassRemind currently
            ' hold, along with the state of Form_Remind's check boxes.
            RemindLogInWriteTxt()
        End If
        Dim OPRSw As System.IO.StreamReader
        OPRSw = New System.IO.StreamReader(LogInP)
        Passw = OPRSw.ReadLine
        PassRemind = OPRSw.ReadLine
        If Val(OPRSw.ReadLine) = 1 Then
            RemindOpen = True
        Else
            RemindOpen = False
        End If
        If Val(OPRSw.ReadLine) = 1 Then
            MsgBoxOpen = True
        Else
            MsgBoxOpen = False
        End If
        OPRSw.Close()
    End Sub
    ''' <summary>
    ''' Saves Passw and PassRemind from the fields, and the two flags from Form_Remind's check
    ''' boxes. It also relabels Form1's reminder menu item to show whether reminders are on.
    ''' </summary>
    Public Sub RemindLogInWriteTxt()
        Dim OPWSw As System.IO.StreamWriter
        OPWSw = New System.IO.StreamWriter(LogInP)
        OPWSw.WriteLine(Passw)
        OPWSw.WriteLine(PassRemind)
        If Form_Remind.CheckBox1.Checked = True Then
            OPWSw.WriteLine(1)
            RemindOpen = True
            Form1.ToolStripMenuItem5.Text = "备忘录(已开启)"
        Else
            RemindOpen = False
            Form1.ToolStripMenuItem5.Text = "备忘录(已关闭)"
            OPWSw.WriteLine(0)
        End If
        If Form_Remind.CheckBox2.Checked = True Then
            MsgBoxOpen = True
            OPWSw.WriteLine(1)
        Else
            MsgBoxOpen = False
            OPWSw.WriteLine(0)
        End If
        OPWSw.Close()
    End Sub
#End Region

End Module
