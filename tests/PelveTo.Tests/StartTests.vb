''' <summary>
''' Checks a first start and the start after it. With the parameter folder emptied, the first run
''' must write default parameter files and show the help window. A second run must read an edit made
''' on disk back into the shared values.
''' </summary>
Public Class StartTests
    <Fact>
    Public Sub FirstStartWritesDefaultsAndTheNextStartReadsThemBack()
        Ui.FirstStart()
        Ui.Run(Sub()
                   Dim main As PelveTo.Form1 = Ui.StartMain()
                   Dim options As String() = File.ReadAllLines(Ui.Param("Option.txt"))
                   Assert.Equal({"2", "C:\", "1", "0", "16", "100"}, options.Take(6))
                   Assert.Equal({"0", "0", "0"}, File.ReadAllLines(Ui.Param("Location.txt")).Take(3))
                   Assert.Equal({"0", "1"}, File.ReadAllLines(Ui.Param("Timer.txt")).Take(2))
                   Assert.Equal({"", "", "0", "0"}, File.ReadAllLines(Ui.Param("LogIn.txt")))
                   Assert.True(Ui.Forms.Form3_Help.Visible)
                   Assert.EndsWith("ForStart.mp3", main.AxWindowsMediaPlayer1.URL)
               End Sub)
        Dim changed As String() = File.ReadAllLines(Ui.Param("Option.txt"))
        ' Index 4 is the fifth line of Option.txt, which the first start writes as "16". Setting
        ' it to "40" must show up as MOpacity = 40 in the next run, because Run resets the shared
        ' values before that run starts.
        changed(4) = "40"
        File.WriteAllLines(Ui.Param("Option.txt"), changed)
        Ui.Run(Sub()
                   Ui.StartMain()
                   Assert.Equal(40, MOpacity)
                   Assert.False(ForStartSign)
               End Sub)
    End Sub
End Class
