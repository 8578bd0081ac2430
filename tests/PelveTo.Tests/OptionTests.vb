''' <summary>
''' Drives the options window from the main window's menu and checks its effect on the shared
''' settings, the main window and Option.txt. Opening copies the shared values into the controls and
''' fades the window in. Edits preview at once on the main window, and Save writes the file for the
''' next start. Return undoes the preview and fades the window out before it is disposed. Ui.Pump
''' lets the timers behind the fades run.
''' </summary>
Public Class OptionTests
    ''' <summary>Starts the program, opens the options window from the menu and waits out its fade-in.</summary>
    Private Shared Function OpenOptions(ByVal main As PelveTo.Form1) As PelveTo.Form_Option
        main.ToolStripMenuItem1.PerformClick()
        ' The window starts below half opacity and reaches 0.98 within this wait, so callers get a
        ' window whose fade-in has ended.
        Ui.Pump(600)
        Return Ui.Forms.Form_Option
    End Function

    <Fact>
    Public Sub OpeningShowsTheStoredSettingsAndFadesIn()
        Ui.FirstStart()
        Ui.Run(Sub()
                   Dim main As PelveTo.Form1 = Ui.StartMain()
                   Ui.Pump(600)
                   ' The shared values are changed after the main window has loaded. The checks
                   ' below therefore show that the options window copies these variables at load:
                   ' Vchoice 4 picks Radio4_Muc, JG 2 picks Radio_Hour, MyTaskbar 0 clears
                   ' CheckBox3, and DateTime1 becomes the picker's date.
                   Vchoice = 4
                   JG = 2
                   MOpacity = 30
                   main.AxWindowsMediaPlayer1.settings.volume = 70
                   MyTaskbar = 0
                   b4 = Color.Red.ToArgb
                   DateTime1 = "2030年01月02日"
                   Txt_diy = "离考试还有"
                   main.ToolStripMenuItem1.PerformClick()
                   Dim options As PelveTo.Form_Option = Ui.Forms.Form_Option
                   Assert.True(options.Opacity < 0.5)
                   Assert.True(options.Radio4_Muc.Checked)
                   Assert.True(options.Radio_Hour.Checked)
                   Assert.Equal("30", options.Txt_MOpacity.Text)
                   Assert.Equal(70, options.TrackBar1.Value)
                   Assert.False(options.CheckBox3.Checked)
                   Assert.Equal(Color.Red.ToArgb, options.Button4.BackColor.ToArgb)
                   Assert.Equal(New Date(2030, 1, 2), options.DateTimePicker1.Value.Date)
                   Assert.Equal("离考试还有", options.TextBox1.Text)
                   Ui.Pump(600)
                   Assert.Equal(0.98, options.Opacity, 2)
                   ' Filling the controls at load leaves Save disabled. An edit made afterwards,
                   ' such as typing an opacity, enables it.
                   Assert.False(options.Button_Save.Enabled)
               End Sub)
    End Sub

    <Fact>
    Public Sub SaveWritesTheOptionsAndTheNextStartReadsThem()
        Ui.FirstStart()
        Ui.Run(Sub()
                   Dim options As PelveTo.Form_Option = OpenOptions(Ui.StartMain())
                   options.Radio4_Muc.Checked = True
                   options.CheckBox2.Checked = True
                   options.CheckBox1.Checked = True
                   options.TrackBar1.Value = 30
                   options.Button_Save.PerformClick()
                   Assert.False(options.Button_Save.Enabled)
               End Sub)
        ' The first line of Option.txt holds Vchoice.
        Assert.Equal("4", File.ReadAllLines(Ui.Param("Option.txt"))(0))
        Ui.Run(Sub()
                   Dim main As PelveTo.Form1 = Ui.StartMain()
                   Assert.Equal(4, Vchoice)
                   Assert.Equal(30, main.AxWindowsMediaPlayer1.settings.volume)
                   ' With own colours (CheckBox2) and transparency (CheckBox1) saved, the next
                   ' start paints the back colour Blue and Label_Z2 Red. KeyOutBackground then
                   ' keys out that Blue and makes Panel_D transparent.
                   Assert.Equal(Color.Blue.ToArgb, main.BackColor.ToArgb)
                   Assert.Equal(Color.Red.ToArgb, main.Label_Z2.ForeColor.ToArgb)
                   Assert.Equal(Color.Blue.ToArgb, main.TransparencyKey.ToArgb)
                   Assert.Equal(Color.Transparent, main.Panel_D.BackColor)
               End Sub)
    End Sub

    <Fact>
    Public Sub ReadLeavesTheDefaultColoursWhenOwnColoursAreOff()
        Ui.FirstStart()
        Ui.Run(Sub() Ui.StartMain())
        Ui.Run(Sub()
                   Dim main As PelveTo.Form1 = Ui.StartMain()
                   ' After a first start own colours are off. b3 is still read as Blue, but the
                   ' back colour keeps its Black default.
                   Assert.Equal(0, SelfColor)
                   Assert.Equal(Color.Blue.ToArgb, b3)
                   Assert.Equal(Color.Black.ToArgb, main.BackColor.ToArgb)
               End Sub)
    End Sub

    <Fact>
    Public Sub ReturnUndoesThePreviewFadesOutAndCloses()
        Ui.FirstStart()
        Ui.Run(Sub()
                   Dim main As PelveTo.Form1 = Ui.StartMain()
                   Dim options As PelveTo.Form_Option = OpenOptions(main)
                   options.CheckBox2.Checked = True
                   options.CheckBox1.Checked = True
                   ' Ticking own colours previews at once: the main window grows to 136 by 138.
                   ' Ticking transparency keys out the Blue back colour. Nothing is saved yet.
                   Assert.Equal(New Size(136, 138), main.ClientSize)
                   Assert.Equal(Color.Blue.ToArgb, main.TransparencyKey.ToArgb)
                   options.Close()
                   ' Close alone does not hide the window; it stays visible until Return is used.
                   Assert.True(options.Visible)
                   options.Button_Exit.PerformClick()
                   ' Return restores the state from before the window opened: no key, Black back
                   ' colour, the 136 by 59 size with Panel_Z hidden, and full opacity. The window
                   ' is disposed once its fade-out has run.
                   Assert.True(main.TransparencyKey.IsEmpty)
                   Assert.Equal(Color.Black.ToArgb, main.BackColor.ToArgb)
                   Assert.Equal(New Size(136, 59), main.ClientSize)
                   Assert.False(main.Panel_Z.Visible)
                   Assert.Equal(1.0, main.Opacity)
                   Ui.Pump(800)
                   Assert.True(options.IsDisposed)
               End Sub)
    End Sub

    <Fact>
    Public Sub ReturnPutsBackTheStoredColoursVolumeAndFolder()
        Ui.FirstStart()
        Ui.Run(Sub()
                   Dim main As PelveTo.Form1 = Ui.StartMain()
                   Dim options As PelveTo.Form_Option = OpenOptions(main)
                   options.CheckBox2.Checked = True
                   options.Button_Save.PerformClick()
                   ' The volume is read after Save, so it is the stored value that Return must
                   ' restore after the scroll to 20.
                   Dim stored As Integer = main.AxWindowsMediaPlayer1.settings.volume
                   options.TrackBar1.Value = 20
                   Ui.Raise(options.TrackBar1, "OnScroll", EventArgs.Empty)
                   Ui.Answer(Sub() options.ColorDialog1.Color = Color.Red)
                   options.Button3.PerformClick()
                   Assert.Equal(Color.Red.ToArgb, main.BackColor.ToArgb)
                   options.Button_Exit.PerformClick()
                   Assert.Equal(Color.Blue.ToArgb, main.BackColor.ToArgb)
                   Assert.Equal(stored, main.AxWindowsMediaPlayer1.settings.volume)
                   Ui.Pump(800)
                   ' A folder picked with Button1 but left by Return is not kept. The next opening
                   ' shows the stored C:\ again.
                   Ui.Answer(Sub() Ui.Forms.Form_Option.FolderBrowserDialog1.SelectedPath = "D:\语音")
                   OpenOptions(main).Button1.PerformClick()
                   Ui.Forms.Form_Option.Button_Exit.PerformClick()
                   Ui.Pump(800)
                   Assert.Equal("C:\", OpenOptions(main).Txt_BySelfAddress.Text)
               End Sub)
    End Sub

    <Fact>
    Public Sub ApplicationExitClosesTheOpenOptions()
        Ui.FirstStart()
        Ui.Run(Sub()
                   Dim options As PelveTo.Form_Option = OpenOptions(Ui.StartMain())
                   ' Exiting the application disposes the options window at once, without its
                   ' fade-out.
                   Application.Exit()
                   Assert.True(options.IsDisposed)
               End Sub)
    End Sub

    <Fact>
    Public Sub OpacityBoxTakesDigitsKeepsItsRangeAndPreviews()
        Ui.FirstStart()
        Ui.Run(Sub()
                   Dim main As PelveTo.Form1 = Ui.StartMain()
                   Dim options As PelveTo.Form_Option = OpenOptions(main)
                   Dim letter As New KeyPressEventArgs("a"c)
                   Ui.Raise(options.Txt_MOpacity, "OnKeyPress", letter)
                   ' The key filter marks a letter as handled, so it never reaches the box, while
                   ' a digit passes.
                   Assert.True(letter.Handled)
                   Dim digit As New KeyPressEventArgs("5"c)
                   Ui.Raise(options.Txt_MOpacity, "OnKeyPress", digit)
                   Assert.False(digit.Handled)
                   options.Txt_MOpacity.Text = "45"
                   ' The box holds a percentage: 45 gives an opacity of 0.45.
                   Assert.Equal(0.45, main.Opacity, 2)
                   Assert.True(options.Button_Save.Enabled)
                   ' 250 is rewritten as 100, which means full opacity. An empty box becomes 1,
                   ' which means 0.01.
                   options.Txt_MOpacity.Text = "250"
                   Assert.Equal("100", options.Txt_MOpacity.Text)
                   Assert.Equal(1.0, main.Opacity, 2)
                   options.Txt_MOpacity.Text = "0050"
                   Assert.Equal("100", options.Txt_MOpacity.Text)
                   options.Txt_MOpacity.Text = ""
                   Assert.Equal("1", options.Txt_MOpacity.Text)
                   Assert.Equal(0.01, main.Opacity, 2)
                   options.CheckBox_MHide.Checked = True
                   ' Hiding disables the box and drops the opacity to 0. Unticking it gives full
                   ' opacity rather than the 1 percent left in the box.
                   Assert.False(options.Txt_MOpacity.Enabled)
                   Assert.Equal(0.0, main.Opacity, 2)
                   options.CheckBox_MHide.Checked = False
                   Assert.True(options.Txt_MOpacity.Enabled)
                   Assert.Equal(1.0, main.Opacity, 2)
               End Sub)
    End Sub

    <Fact>
    Public Sub OwnColoursShowTheStoredColoursOrTheDefaults()
        Ui.FirstStart()
        Ui.Run(Sub()
                   Dim main As PelveTo.Form1 = Ui.StartMain()
                   Dim options As PelveTo.Form_Option = OpenOptions(main)
                   b5 = Color.Orange.ToArgb
                   options.Button5.BackColor = Color.Purple
                   options.CheckBox2.Checked = True
                   Assert.True(options.GroupBox4.Enabled)
                   ' With own colours on, the time label takes the stored b5, Orange, not the
                   ' Purple shown on Button5. With them off, the Lime text and the WhiteSmoke
                   ' panel come back.
                   Assert.True(main.Panel_Z.Visible)
                   Assert.Equal(Color.Orange.ToArgb, main.Label_Time.ForeColor.ToArgb)
                   Assert.Equal(Color.Blue.ToArgb, main.BackColor.ToArgb)
                   options.CheckBox2.Checked = False
                   Assert.False(options.GroupBox4.Enabled)
                   Assert.Equal(Color.Lime.ToArgb, main.Label_Time.ForeColor.ToArgb)
                   Assert.Equal(Color.WhiteSmoke.ToArgb, main.Panel_Z.BackColor.ToArgb)
               End Sub)
    End Sub

    <Fact>
    Public Sub TransparencyKeysTheBackgroundOutAndOffEndsIt()
        Ui.FirstStart()
        Ui.Run(Sub()
                   Dim main As PelveTo.Form1 = Ui.StartMain()
                   Dim options As PelveTo.Form_Option = OpenOptions(main)
                   options.CheckBox1.Checked = True
                   ' Transparency keys out whatever the back colour currently is: Black with own
                   ' colours off, then Red once Button3 has set it. Turning both boxes off clears
                   ' the key and brings back the panel and divider colours that KeyOutBackground
                   ' had made transparent.
                   Assert.Equal(Color.Black.ToArgb, main.TransparencyKey.ToArgb)
                   Assert.Equal(Color.Transparent, main.Panel_Z.BackColor)
                   options.CheckBox2.Checked = True
                   Ui.Answer(Sub() options.ColorDialog1.Color = Color.Red)
                   options.Button3.PerformClick()
                   Assert.Equal(Color.Red.ToArgb, main.TransparencyKey.ToArgb)
                   options.CheckBox2.Checked = False
                   options.CheckBox1.Checked = False
                   Assert.True(main.TransparencyKey.IsEmpty)
                   Assert.Equal(Color.WhiteSmoke.ToArgb, main.Panel_Z.BackColor.ToArgb)
                   Assert.Equal(Color.Blue.ToArgb, main.Label1.BackColor.ToArgb)
               End Sub)
    End Sub

    <Fact>
    Public Sub VolumeBarSetsTheVolumeAndPlaysASampleUntilTheMouseLeaves()
        Ui.FirstStart()
        Ui.Run(Sub()
                   Dim main As PelveTo.Form1 = Ui.StartMain()
                   Dim options As PelveTo.Form_Option = OpenOptions(main)
                   Ui.Raise(options.TrackBar1, "OnMouseDown", New MouseEventArgs(MouseButtons.Left, 1, 5, 5, 0))
                   ' Pressing the volume bar plays RemindMusic.mp3 in the main window's player.
                   ' Scrolling copies the bar's value to the volume, and leaving GroupBox1 stops
                   ' the sample.
                   Assert.EndsWith("RemindMusic.mp3", main.AxWindowsMediaPlayer1.URL)
                   Assert.Equal(WMPLib.WMPPlayState.wmppsPlaying, main.AxWindowsMediaPlayer1.playState)
                   options.TrackBar1.Value = 40
                   Ui.Raise(options.TrackBar1, "OnScroll", EventArgs.Empty)
                   Assert.Equal(40, main.AxWindowsMediaPlayer1.settings.volume)
                   Ui.Raise(options.GroupBox1, "OnMouseLeave", EventArgs.Empty)
                   Assert.Equal(WMPLib.WMPPlayState.wmppsStopped, main.AxWindowsMediaPlayer1.playState)
               End Sub)
    End Sub

    <Fact>
    Public Sub CountdownDateShowsTheDaysToIt()
        Ui.FirstStart()
        Ui.Run(Sub()
                   Dim options As PelveTo.Form_Option = OpenOptions(Ui.StartMain())
                   options.DateTimePicker1.Value = Today.AddDays(3).AddHours(20)
                   ' Three days and twenty hours ahead shows 3天, because only whole days are
                   ' counted.
                   Assert.Equal("3天", options.Label14.Text)
               End Sub)
    End Sub

    <Fact>
    Public Sub AboutShowsHelp()
        Ui.FirstStart()
        Ui.Run(Sub()
                   Dim options As PelveTo.Form_Option = OpenOptions(Ui.StartMain())
                   ' The Help window is already open after a first start, so it is closed first;
                   ' Visible then shows that Button2 opened it.
                   Ui.Forms.Form3_Help.Close()
                   options.Button2.PerformClick()
                   Assert.True(Ui.Forms.Form3_Help.Visible)
               End Sub)
    End Sub

    <Fact>
    Public Sub UnknownStoredChoicesFallBackToTheDefaults()
        Ui.FirstStart()
        Ui.Run(Sub()
                   Dim main As PelveTo.Form1 = Ui.StartMain()
                   Vchoice = 9
                   JG = 7
                   Dim options As PelveTo.Form_Option = OpenOptions(main)
                   ' Vchoice 9 and JG 7 match no button, so the defaults Radio2_Me and Radio_half
                   ' are checked. Even with every button cleared, writing keeps Vchoice 2 and JG 1
                   ' in lines one and three, with the folder between them.
                   Assert.True(options.Radio2_Me.Checked)
                   Assert.True(options.Radio_half.Checked)
                   options.Radio2_Me.Checked = False
                   options.Radio_half.Checked = False
                   OftenParameterWriteTxt()
                   Assert.Equal({"2", "C:\", "1"}, File.ReadAllLines(Ui.Param("Option.txt")).Take(3))
                   Assert.Equal(2, Vchoice)
                   Assert.Equal(1, JG)
               End Sub)
    End Sub
End Class
