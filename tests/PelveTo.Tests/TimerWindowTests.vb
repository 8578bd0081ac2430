''' <summary>
''' Drives the timer window (Form2), opened from the main window's menu item, and checks what its
''' Save button keeps. Each test first empties the parameter folder. It then works in one or more
''' Ui.Run calls, each a fresh program run with reset shared values and new window instances, so a
''' value seen in a later run must have been read back from the saved files.
''' </summary>
Public Class TimerWindowTests
    <Fact>
    Public Sub SavedParametersAreShownAgainAfterARestart()
        Ui.FirstStart()
        Ui.Run(Sub()
                   Ui.StartMain().ToolStripMenuItem2.PerformClick()
                   Dim timer As PelveTo.Form2 = Ui.Forms.Form2
                   timer.RadioButton2.Checked = True
                   timer.RadioButton6.Checked = True
                   timer.TextBox5.Text = "C:\run.exe"
                   timer.TextBox7.Text = "D:\song.mp3"
                   timer.TextBox1.Text = "1"
                   timer.TextBox2.Text = "2"
                   ' TextBox8 comes third, between TextBox2 and TextBox3, and the check in the
                   ' next run compares the boxes in this same order.
                   timer.TextBox8.Text = "3"
                   timer.TextBox3.Text = "4"
                   timer.TextBox4.Text = "5"
                   timer.TextBox6.Text = "6"
                   timer.Button_Save.PerformClick()
               End Sub)
        Ui.Run(Sub()
                   Ui.StartMain().ToolStripMenuItem2.PerformClick()
                   Dim timer As PelveTo.Form2 = Ui.Forms.Form2
                   Assert.True(timer.RadioButton2.Checked)
                   Assert.True(timer.RadioButton6.Checked)
                   Assert.Equal("C:\run.exe", timer.TextBox5.Text)
                   Assert.Equal("D:\song.mp3", timer.TextBox7.Text)
                   Assert.Equal({"1", "2", "3", "4", "5", "6"},
                                {timer.TextBox1.Text, timer.TextBox2.Text, timer.TextBox8.Text, timer.TextBox3.Text, timer.TextBox4.Text, timer.TextBox6.Text})
               End Sub)
    End Sub

    <Fact>
    Public Sub NoMissionSavesOneAndTextThatIsNoNumberReadsBackAsZero()
        Ui.FirstStart()
        Ui.Run(Sub()
                   Ui.StartMain()
                   ' 7 is set before the window opens. The window then checks RadioButton1 and
                   ' none of the other choices, and saving that choice stores 1.
                   MissionWay = 7
                   Ui.Forms.Form1.ToolStripMenuItem2.PerformClick()
                   Dim timer As PelveTo.Form2 = Ui.Forms.Form2
                   Assert.True(timer.RadioButton1.Checked)
                   Assert.False(timer.RadioButton3.Checked Or timer.RadioButton4.Checked Or timer.RadioButton5.Checked Or timer.RadioButton6.Checked)
                   timer.TextBox1.Text = "abc"
                   timer.Button_Save.PerformClick()
                   ' TPReadTxt reloads the saved values within this run, so the "abc" typed into
                   ' TextBox1 must come back as DT_H = 0.
                   TPReadTxt()
                   Assert.Equal(1, MissionWay)
                   Assert.Equal(0, DT_H)
               End Sub)
    End Sub
End Class
