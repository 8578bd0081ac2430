''' <summary>
''' Opens the clock options window from the main window's third menu item, as a user would, and
''' checks three things: saved choices come back on the next run, stored style and digit values
''' outside their ranges fall back, and the window reopens where it was closed.
''' </summary>
Public Class ClockWindowTests
    Private Shared Function OpenClock() As PelveTo.STime
        Ui.Forms.Form1.ToolStripMenuItem3.PerformClick()
        Return Ui.Forms.STime
    End Function

    <Fact>
    Public Sub SavedSettingsAreShownWhenOpenedAgain()
        Ui.FirstStart()
        Ui.Run(Sub()
                   Ui.StartMain()
                   Dim clock As PelveTo.STime = OpenClock()
                   ' After a first start the stored style is 8.
                   Assert.True(clock.RadioButton8.Checked)
                   clock.RadioButton3.Checked = True
                   clock.RadioButton13.Checked = True
                   ' Label_Now takes Mid("RadioButton3", 12), which is "3". Label_c takes
                   ' Val("13") - 10, which is 3.
                   Assert.Equal("3", clock.Label_Now.Text)
                   Assert.Equal("3", clock.Label_c.Text)
                   clock.Button5.BackColor = Color.Red
                   clock.CheckBox1.Checked = True
                   clock.CheckBox2.Checked = True
                   clock.CheckBox3.Checked = True
                   clock.TextBox_Center.Text = "中心"
                   clock.Button_Save.PerformClick()
                   clock.Close()
               End Sub)
        Ui.Run(Sub()
                   Ui.StartMain()
                   Dim clock As PelveTo.STime = OpenClock()
                   Assert.True(clock.RadioButton3.Checked)
                   Assert.True(clock.RadioButton13.Checked)
                   Assert.Equal(Color.Red.ToArgb, clock.Button5.BackColor.ToArgb)
                   ' Reading the file also gives Pen_PSc the colour saved on Button5, so the red
                   ' reaches the drawing pen as well as the swatch.
                   Assert.Equal(Color.Red.ToArgb, Pen_PSc.Color.ToArgb)
                   Assert.True(clock.CheckBox1.Checked And clock.CheckBox2.Checked And clock.CheckBox3.Checked)
                   Assert.Equal("中心", clock.TextBox_Center.Text)
               End Sub)
    End Sub

    <Fact>
    Public Sub UnknownStyleAndDigitsFallBack()
        Ui.FirstStart()
        Ui.Run(Sub()
                   Ui.StartMain()
                   OpenClock().Close()
                   Dim lines As String() = File.ReadAllLines(Ui.Param("STime.txt"))
                   ' The test treats index 10 as the style and index 15 as the digits. 15 lies
                   ' outside 1 to 10 and 9 lies outside 1 to 3, so loading falls back to style 8
                   ' and digits 2.
                   lines(10) = "15"
                   lines(15) = "9"
                   File.WriteAllLines(Ui.Param("STime.txt"), lines)
                   Dim clock As PelveTo.STime = OpenClock()
                   Assert.True(clock.RadioButton8.Checked)
                   Assert.True(clock.RadioButton12.Checked)
               End Sub)
    End Sub

    <Fact>
    Public Sub WindowOpensWhereItWasClosed()
        Ui.FirstStart()
        Ui.Run(Sub()
                   Ui.StartMain()
                   Dim clock As PelveTo.STime = OpenClock()
                   clock.Location = New Point(120, 90)
                   clock.Close()
                   Assert.Equal(New Point(120, 90), OpenClock().Location)
               End Sub)
    End Sub
End Class
