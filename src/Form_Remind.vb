''' <summary>
''' Memo options: reminders on or off, and whether they come as a message box.
''' </summary>
Public Class Form_Remind

    Private Sub Form_Remind_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        CheckBox1.Checked = RemindOpen
        CheckBox2.Checked = MsgBoxOpen
    End Sub

    Private Sub Button_Save_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Save.Click
        RemindLogInWriteTxt()
    End Sub
End Class
