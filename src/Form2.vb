''' <summary>
''' Timer parameters: countdown or a fixed time, and the task to run when it ends.
''' </summary>
Public Class Form2

    Private Sub Form2_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' TWay 1 checks RadioButton2. Any other stored value, 0 included, checks RadioButton1, so
        ' one of the pair is always chosen.
        If TWay = 1 Then
            RadioButton2.Checked = True
        Else
            RadioButton1.Checked = True
        End If
        ' MissionWay 0 to 3 picks RadioButton3 to RadioButton6 in that order; a value outside that
        ' range checks none of the four here.
        Select Case MissionWay
            Case 0
                RadioButton3.Checked = True
            Case 1
                RadioButton4.Checked = True
            Case 2
                RadioButton5.Checked = True
            Case 3
                RadioButton6.Checked = True
        End Select
        TextBox5.Text = SelfWayAddr
        TextBox7.Text = SelfWayAddr2
        TextBox1.Text = DT_H
        TextBox2.Text = DT_M
        TextBox8.Text = DT_S
        TextBox3.Text = ZT_H
        TextBox4.Text = ZT_M
        TextBox6.Text = ZT_S
    End Sub

    Private Sub Button_Save_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Save.Click
        TPWriteTxt()
    End Sub
End Class
