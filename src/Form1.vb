''' <summary>
''' Main window: the date and time, the voice player, the tray icon and the menu that opens the
''' other windows.
''' </summary>
Public Class Form1

    ''' <summary>
    ''' Every parameter file lies in one folder beside the program. A first start writes each file
    ''' with its defaults.
    ''' </summary>
    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        OptionParameterFolder = Application.StartupPath & "\Parameter"
        OptionParameter = OptionParameterFolder & "\Option.txt"
        LocationParameterFolder = OptionParameterFolder
        LocationParameter = LocationParameterFolder & "\Location.txt"
        TParFolder = OptionParameterFolder
        TPar = TParFolder & "\Timer.txt"
        LogInPFolder = OptionParameterFolder
        LogInP = LogInPFolder & "\LogIn.txt"
        LocationSTimeFolder = OptionParameterFolder
        LocationSTime = LocationSTimeFolder & "\LocationSTime.txt"
        STimePFolder = OptionParameterFolder
        STimeP = STimePFolder & "\STime.txt"
        OftenParameterReadTxt()
        LocationParameterReadTxt()
        TPReadTxt()
        RemindLogInReadTxt()
        Me.Location = New Point(Form1_X, Form1_Y)
        NotifyIcon1.Visible = (MyTaskbar = 1)
        If TransparentOpen = 1 Then KeyOutBackground()
        If RemindOpen Then
            ToolStripMenuItem5.Text = "备忘录(已开启)"
        Else
            ToolStripMenuItem5.Text = "备忘录(已关闭)"
        End If
        Timer1_Tick(Me, EventArgs.Empty)
    End Sub

    ''' <summary>
    ''' Transparency: the background colour is keyed out, and the panels and the divider labels
    ''' become see-through. The start and the options window both use it.
    ''' </summary>
    Friend Sub KeyOutBackground()
        TransparencyKey = BackColor
        Panel_Z.BackColor = Color.Transparent
        Panel_D.BackColor = Color.Transparent
        Label1.BackColor = Color.Transparent
        Label3.BackColor = Color.Transparent
    End Sub

    Private Sub Form1_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        Form1_X = Me.Left
        Form1_Y = Me.Top
        LocationParameterWriteTxt()
    End Sub

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        Label_Time.Text = Format(Now, "HH:mm:ss")
        Label_DateWeek.Text = Format(Now, "yyyy-MM-dd") & " 星期" & "日一二三四五六".Chars(Now.DayOfWeek)
    End Sub

    Private Sub ToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem1.Click
        Form_Option.Show()
    End Sub

    Private Sub ToolStripMenuItem2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem2.Click
        Form2.Show()
    End Sub

    Private Sub ToolStripMenuItem3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem3.Click
        STime.Show()
    End Sub

    Private Sub ToolStripMenuItem4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem4.Click
        MReset()
    End Sub

    Private Sub ToolStripMenuItem5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem5.Click
        Form_Remind.Show()
    End Sub
End Class
