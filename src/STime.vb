''' <summary>
''' Clock options: swatch colours, style, digits, check boxes and centre text, kept by M1 with
''' the window's own place.
''' </summary>
Public Class STime

    Private Sub STime_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        LocationStimeReadTxt()
        Me.Location = New Point(STime_X, STime_Y)
        STimeReadTxt()
    End Sub

    Private Sub STime_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        STime_X = Me.Left
        STime_Y = Me.Top
        LocationStimeWriteTxt()
    End Sub

    Private Sub Swatch_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click, Button4.Click, Button5.Click, Button6.Click, Button7.Click, Button8.Click, Button9.Click, Button10.Click, Button11.Click, Button12.Click
        Me.ColorDialog1.Color = sender.BackColor
        If ColorDialog1.ShowDialog() = Windows.Forms.DialogResult.OK Then
            sender.BackColor = Me.ColorDialog1.Color
        End If
    End Sub

    ''' <summary>
    ''' RadioButton1 to RadioButton10 give the style 1 to 10, the number after "RadioButton".
    ''' </summary>
    Private Sub Style_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton1.CheckedChanged, RadioButton2.CheckedChanged, RadioButton3.CheckedChanged, RadioButton4.CheckedChanged, RadioButton5.CheckedChanged, RadioButton6.CheckedChanged, RadioButton7.CheckedChanged, RadioButton8.CheckedChanged, RadioButton9.CheckedChanged, RadioButton10.CheckedChanged
        If sender.Checked Then
            Label_Now.Text = Mid(sender.Name, 12)
        End If
    End Sub

    ''' <summary>
    ''' RadioButton11 to RadioButton13 give the digits 1 to 3.
    ''' </summary>
    Private Sub Digits_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton11.CheckedChanged, RadioButton12.CheckedChanged, RadioButton13.CheckedChanged
        If sender.Checked Then
            Label_c.Text = Val(Mid(sender.Name, 12)) - 10
        End If
    End Sub

    Private Sub Button_Save_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Save.Click
        STimeWriteTxt()
    End Sub
End Class
