''' <summary>
''' Checks that the memo window's two check boxes, once saved, rename the main menu's memo item from
''' 已关闭 to 已开启. It also checks that after a restart both boxes and the new name are read back.
''' </summary>
Public Class RemindWindowTests
    <Fact>
    Public Sub SavedCheckBoxesRenameTheMenuAndComeBackAfterARestart()
        Ui.FirstStart()
        Ui.Run(Sub()
                   Dim main As PelveTo.Form1 = Ui.StartMain()
                   Assert.Equal("备忘录(已关闭)", main.ToolStripMenuItem5.Text)
                   main.ToolStripMenuItem5.PerformClick()
                   Ui.Forms.Form_Remind.CheckBox1.Checked = True
                   Ui.Forms.Form_Remind.CheckBox2.Checked = True
                   Ui.Forms.Form_Remind.Button_Save.PerformClick()
                   ' The rename happens on Save itself, while the main window stays open.
                   Assert.Equal("备忘录(已开启)", main.ToolStripMenuItem5.Text)
               End Sub)
        Ui.Run(Sub()
                   Dim main As PelveTo.Form1 = Ui.StartMain()
                   Assert.Equal("备忘录(已开启)", main.ToolStripMenuItem5.Text)
                   main.ToolStripMenuItem5.PerformClick()
                   Assert.True(Ui.Forms.Form_Remind.CheckBox1.Checked)
                   Assert.True(Ui.Forms.Form_Remind.CheckBox2.Checked)
               End Sub)
    End Sub
End Class
