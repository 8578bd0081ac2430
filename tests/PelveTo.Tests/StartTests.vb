Public Class StartTests
    <Fact>
    Public Sub FirstStartWritesDefaultsAndTheNextStartReadsThemBack()
        Dim folder As String = Ui.FirstStart()
        Ui.Run(Sub()
                   Ui.Forms.Form1.Show()
                   Assert.Equal("2", File.ReadAllLines(Path.Combine(folder, "Option.txt"))(0))
                   Assert.Equal("16", File.ReadAllLines(Path.Combine(folder, "Option.txt"))(4))
                   Assert.Equal({"0", "0", "0"}, File.ReadAllLines(Path.Combine(folder, "Location.txt")).Take(3))
                   Assert.Equal({"0", "1"}, File.ReadAllLines(Path.Combine(folder, "Timer.txt")).Take(2))
                   Assert.Equal({"", "", "0", "0"}, File.ReadAllLines(Path.Combine(folder, "LogIn.txt")))
                   Assert.True(Ui.Forms.Form3_Help.Visible)
                   Assert.EndsWith("ForStart.mp3", Ui.Forms.Form1.AxWindowsMediaPlayer1.URL)
               End Sub)
        Dim options As String() = File.ReadAllLines(Path.Combine(folder, "Option.txt"))
        options(4) = "40"
        File.WriteAllLines(Path.Combine(folder, "Option.txt"), options)
        Ui.Run(Sub()
                   Ui.Forms.Form1.Show()
                   Assert.Equal(40, MOpacity)
                   Assert.False(ForStartSign)
               End Sub)
    End Sub
End Class
