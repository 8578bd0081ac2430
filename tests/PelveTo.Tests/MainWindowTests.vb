''' <summary>
''' Starts the main window after a first start and checks its menu, its reset, where it reopens, the
''' clock labels and the tray icon. Settings meant to outlive a run are checked across two Ui.Run
''' calls, with the parameter file read or edited between them.
''' </summary>
Public Class MainWindowTests
    <Fact>
    Public Sub MenuOpensEachWindow()
        Ui.FirstStart()
        Ui.Run(Sub()
                   Dim main As PelveTo.Form1 = Ui.StartMain()
                   main.ToolStripMenuItem1.PerformClick()
                   main.ToolStripMenuItem2.PerformClick()
                   main.ToolStripMenuItem3.PerformClick()
                   main.ToolStripMenuItem5.PerformClick()
                   Assert.True(Ui.Forms.Form_Option.Visible)
                   Assert.True(Ui.Forms.Form2.Visible)
                   Assert.True(Ui.Forms.STime.Visible)
                   Assert.True(Ui.Forms.Form_Remind.Visible)
                   ' One context menu serves both the tray icon and a right click on the window.
                   Assert.Same(main.ContextMenuStrip1, main.NotifyIcon1.ContextMenuStrip)
                   Assert.Same(main.ContextMenuStrip1, main.ContextMenuStrip)
               End Sub)
    End Sub

    <Fact>
    Public Sub ResetPutsTheWindowBackToItsSmallSize()
        Ui.FirstStart()
        Ui.Run(Sub()
                   Dim main As PelveTo.Form1 = Ui.StartMain()
                   ' The window is first put in its large state. Menu item 4 runs MReset, which
                   ' must bring back the 136 by 59 size, hide both panels and restore the tray
                   ' text.
                   main.ClientSize = New Size(136, 138)
                   main.Panel_Z.Visible = True
                   main.Panel_D.Visible = True
                   main.NotifyIcon1.Text = "倒计时"
                   main.ToolStripMenuItem4.PerformClick()
                   Assert.Equal(New Size(136, 59), main.ClientSize)
                   Assert.False(main.Panel_Z.Visible)
                   Assert.False(main.Panel_D.Visible)
                   Assert.Equal("乖乖de", main.NotifyIcon1.Text)
               End Sub)
    End Sub

    <Fact>
    Public Sub WindowOpensWhereItWasClosed()
        Ui.FirstStart()
        Ui.Run(Sub()
                   Dim main As PelveTo.Form1 = Ui.StartMain()
                   main.Location = New Point(210, 130)
                   main.Close()
               End Sub)
        ' Form1_FormClosing writes Left and Top as the first two lines of Location.txt. The next
        ' Form1_Load reads them back into Me.Location.
        Assert.Equal({"210", "130"}, File.ReadAllLines(Ui.Param("Location.txt")).Take(2))
        Ui.Run(Sub() Assert.Equal(New Point(210, 130), Ui.StartMain().Location))
    End Sub

    <Fact>
    Public Sub ClockShowsTheTimeAndTheDateWithItsWeekday()
        Ui.FirstStart()
        Ui.Run(Sub()
                   Dim main As PelveTo.Form1 = Ui.StartMain()
                   ' The label is emptied so that only a Timer1 tick during the pump can refill
                   ' it.
                   main.Label_Time.Text = ""
                   Ui.Pump(1200)
                   Assert.True(Math.Abs((Date.Parse(main.Label_Time.Text) - Now).TotalSeconds) < 3, main.Label_Time.Text)
                   ' DayOfWeek counts from Sunday as 0, so it indexes the weekday characters
                   ' directly; a Wednesday, 3, picks 三.
                   Assert.Equal(Format(Now, "yyyy-MM-dd") & " 星期" & "日一二三四五六".Chars(Now.DayOfWeek), main.Label_DateWeek.Text)
               End Sub)
    End Sub

    <Fact>
    Public Sub TrayIconFollowsTheStoredSetting()
        Ui.FirstStart()
        Ui.Run(Sub() Assert.True(Ui.StartMain().NotifyIcon1.Visible))
        Dim options As String() = File.ReadAllLines(Ui.Param("Option.txt"))
        ' The test treats index 8 as MyTaskbar. Form1_Load shows the tray icon only when MyTaskbar
        ' is 1, so 0 hides it.
        options(8) = "0"
        File.WriteAllLines(Ui.Param("Option.txt"), options)
        Ui.Run(Sub() Assert.False(Ui.StartMain().NotifyIcon1.Visible))
    End Sub
End Class
