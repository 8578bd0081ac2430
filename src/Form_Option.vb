''' <summary>
''' Lets the user edit the clock's options (voice choice, reminder interval, hiding and opacity,
''' transparency, custom colours, volume, voice folder, a date and a text) and previews most changes
''' live on Form1 before they are saved. Load copies the shared settings variables into the
''' controls. Each change handler enables Button_Save, and the visual ones also write straight to
''' Form1. Button_Save persists the settings through OftenParameterWriteTxt. Button_Exit rebuilds
''' Form1's colours, transparency, volume and folder from the shared variables, which drops unsaved
''' previews, then fades the window out through the same Timer1 that fades it in, with CloseSign
''' choosing the direction.
''' </summary>
Public Class Form_Option

    ''' <summary>
    ''' Chooses what Timer1 does: False fades in, True fades out and closes. Only Exit sets it, and
    ''' the tick clears it just before Me.Close.
    ''' </summary>
    Dim CloseSign As Boolean = False

    ''' <summary>The player's volume and the voice folder as last stored. Exit puts them back.</summary>
    Dim StoredVolume As Integer
    Dim StoredAddress As String

    ''' <summary>
    ''' A user's close request is refused while the window is still mostly opaque. The title-bar
    ''' close button is ignored once the window is shown, and only the fade-out's own Me.Close() at
    ''' below 0.2 gets through. An application exit or a system shutdown is never refused.
    ''' </summary>
    Private Sub Form_Option_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        If Me.Opacity > 0.2 And e.CloseReason = CloseReason.UserClosing Then
            e.Cancel = True
        End If
    End Sub

    Private Sub Form_Option_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Setting these controls fires their CheckedChanged and TextChanged handlers, which enable
        ' Save and may preview on Form1. The end of the fade-in in Timer1_Tick disables Save
        ' again, so the window opens with nothing pending. Any Vchoice outside 1 to 5 shows as
        ' Radio2_Me.
        Select Case Vchoice
            Case 1
                Radio1_Man.Checked = True
            Case 2
                Radio2_Me.Checked = True
            Case 3
                Radio3_girl.Checked = True
            Case 4
                Radio4_Muc.Checked = True
            Case 5
                Radio5_BySefl.Checked = True
            Case Else
                Radio2_Me.Checked = True
        End Select
        Txt_BySelfAddress.Text = SVAddress
        StoredAddress = SVAddress

        ' Any JG other than 2 shows as Radio_half.
        Select Case JG
            Case 1
                Radio_half.Checked = True
            Case 2
                Radio_Hour.Checked = True
            Case Else
                Radio_half.Checked = True
        End Select

        If MHide = 1 Then
            CheckBox_MHide.Checked = True
        Else
            CheckBox_MHide.Checked = False
        End If
        ' If the text actually changes, Txt_MOpacity_TextChanged runs and sets Form1.Opacity from
        ' it, overriding the 0 that the MHide check above may just have set.
        Txt_MOpacity.Text = MOpacity.ToString
        TrackBar1.Value = Form1.AxWindowsMediaPlayer1.settings.volume
        StoredVolume = TrackBar1.Value

        If TransparentOpen = 1 Then
            CheckBox1.Checked = True
        Else
            CheckBox1.Checked = False
        End If
        If SelfColor = 1 Then
            CheckBox2.Checked = True
        Else
            CheckBox2.Checked = False
        End If
        If MyTaskbar = 1 Then
            CheckBox3.Checked = True
        Else
            CheckBox3.Checked = False
        End If
        ' Stored colours are ARGB integers. The buttons double as swatches, and the colour
        ' handlers open the dialog on each button's current colour.
        Button3.BackColor = Color.FromArgb(b3)
        Button4.BackColor = Color.FromArgb(b4)
        Button5.BackColor = Color.FromArgb(b5)
        Button6.BackColor = Color.FromArgb(b6)
        Button7.BackColor = Color.FromArgb(b7)
        Button8.BackColor = Color.FromArgb(b8)
        Button9.BackColor = Color.FromArgb(b9)
        Button10.BackColor = Color.FromArgb(b10)
        If MyWin7 = 1 Then
            CheckBox4.Checked = True
        Else
            CheckBox4.Checked = False
        End If
        If MyCD = 1 Then
            CheckBoxDate.Checked = True
        Else
            CheckBoxDate.Checked = False
        End If
        ' A DateTime1 that CDate cannot parse is ignored, and the picker keeps its current value.
        Try
            DateTimePicker1.Value = CDate(DateTime1)
        Catch ex As Exception
        End Try
        TextBox1.Text = Txt_diy
        ' The fade-in starts here, not when the window is made: a first start makes it, hidden,
        ' only to write the default options.
        Timer1.Start()
    End Sub

    ''' <summary>
    ''' Puts the transparency and custom-colour checkboxes back to the stored TransparentOpen and
    ''' SelfColor, then the stored colours, volume and voice folder, which undoes any unsaved
    ''' preview on Form1.
    ''' </summary>
    Private Sub Button_Exit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Exit.Click
        ' Assigning Checked fires CheckBox1_CheckedChanged, which already calls SetTransparent,
        ' enables Save and enlarges Form1, so the explicit call repeats that work. Only one of the
        ' two tests can match, since each needs the opposite checkbox state.
        If CheckBox1.Checked = True And TransparentOpen = 0 Then
            CheckBox1.Checked = False
            SetTransparent()
        End If
        If CheckBox1.Checked = False And TransparentOpen = 1 Then
            CheckBox1.Checked = True
            SetTransparent()
        End If

        If CheckBox2.Checked = True And SelfColor = 0 Then
            CheckBox2.Checked = False
            SetColor()
        End If
        If CheckBox2.Checked = False And SelfColor = 1 Then
            CheckBox2.Checked = True
            SetColor()
        End If
        ' Runs even when the checkbox already matched. SetColor reads the stored b3 to b10 (or the
        ' defaults), not the swatch buttons, so any colour picked here but not saved is dropped
        ' from Form1.
        SetColor()
        Form1.AxWindowsMediaPlayer1.settings.volume = StoredVolume
        SVAddress = StoredAddress
        ' The checkbox handlers enlarge Form1 to 136×138 with Panel_Z visible. When DTSign is
        ' False, this puts Form1 back to 136×59 with both panels hidden.
        If DTSign = False Then
            Form1.ClientSize = New Size(136, 59)
            Form1.Panel_D.Visible = False
            Form1.Panel_Z.Visible = False
        End If
        ' Timer1 may still be running the fade-in. Setting CloseSign turns the same ticks into a
        ' fade-out.
        Timer1.Start()
        CloseSign = True
        Form1Control = 2
        MHideEN = True
        ' Drops any preview left by the opacity box or the MHide checkbox.
        Form1.Opacity = 1
    End Sub

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        If CloseSign Then
            ' From 0.98, the window loses 0.05 per tick and closes once it is below 0.2, after
            ' about sixteen ticks. At that opacity, FormClosing no longer cancels the close.
            If Me.Opacity >= 0.2 Then
                Me.Opacity = Me.Opacity - 0.05
            Else
                CloseSign = False
                Timer1.Stop()
                Me.Close()
            End If
        Else
            If Me.Opacity < 0.9 Then
                Me.Opacity = Me.Opacity + 0.05
                ' The first step that passes 0.6 jumps straight to 0.98, so only a few small steps
                ' are visible. The next tick then takes the else branch.
                If Me.Opacity > 0.6 Then
                    Me.Opacity = 0.98
                End If
            Else
                ' Besides ending the fade-in, this clears the Save enabling caused by Load's own
                ' control assignments.
                Me.Button_Save.Enabled = False
                Me.Timer1.Stop()
            End If
        End If
    End Sub

    Private Sub Button_Save_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Save.Click
        ' Save stays disabled until a change handler runs again.
        Button_Save.Enabled = False
        OftenParameterWriteTxt()
        ' Makes the just-saved volume and folder the values that Exit restores.
        StoredVolume = TrackBar1.Value
        StoredAddress = SVAddress
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' The old text is kept so that Save is enabled only when the folder really changed.
        Dim SAddress As String = Txt_BySelfAddress.Text
        FolderBrowserDialog1.SelectedPath = Txt_BySelfAddress.Text
        FolderBrowserDialog1.Description = "指定自定义语音文件夹" & vbNewLine & "备注：语音文件仅支持 .wav 、.wma、.mp3 三种音乐文件格式！"
        ' The result is not checked. On Cancel, the dialog keeps the SelectedPath set above, so
        ' the text and SVAddress end up with that same value.
        FolderBrowserDialog1.ShowDialog()
        Txt_BySelfAddress.Text = FolderBrowserDialog1.SelectedPath
        ' SVAddress changes at once, before Save is pressed. Exit puts it back.
        SVAddress = FolderBrowserDialog1.SelectedPath
        If Not SAddress = SVAddress Then
            Button_Save.Enabled = True
        End If
        ' Picking a folder always selects Radio5_BySefl, whose handler enables Save if the
        ' selection moves.
        Radio5_BySefl.Checked = True
    End Sub
    ''' <summary>
    ''' CheckedChanged fires on both the radio that gains the check and the one that loses it, so
    ''' this handler runs for either direction.
    ''' </summary>
    Private Sub Radio_half_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Radio_half.CheckedChanged
        Button_Save.Enabled = True
    End Sub

    Private Sub Radio_Hour_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Radio_Hour.CheckedChanged
        Button_Save.Enabled = True
    End Sub

    Private Sub Radio1_Man_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Radio1_Man.CheckedChanged
        Button_Save.Enabled = True
    End Sub

    Private Sub Radio2_Me_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Radio2_Me.CheckedChanged
        Button_Save.Enabled = True
    End Sub

    Private Sub Radio3_girl_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Radio3_girl.CheckedChanged
        Button_Save.Enabled = True
    End Sub

    Private Sub Radio4_Muc_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Radio4_Muc.CheckedChanged
        Button_Save.Enabled = True
    End Sub

    Private Sub Radio5_BySefl_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Radio5_BySefl.CheckedChanged
        Button_Save.Enabled = True
    End Sub

    ''' <summary>
    ''' Checking hides Form1 completely and locks the opacity box. Unchecking shows Form1 at full
    ''' opacity rather than at the typed percentage.
    ''' </summary>
    Private Sub CheckBox_MHide_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox_MHide.CheckedChanged
        Button_Save.Enabled = True
        If CheckBox_MHide.Checked Then
            Txt_MOpacity.Enabled = False
            Form1.Opacity = 0
        Else
            Txt_MOpacity.Enabled = True
            Form1.Opacity = 1
        End If
    End Sub

    Private Sub Txt_MOpacity_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Txt_MOpacity.KeyPress
        ' Enter then reaches the filter below and is swallowed too, since it is neither a digit
        ' nor Backspace.
        If e.KeyChar = vbCr Then
            Txt_MOpacity.Focus()
        End If
        ' Only digits and Backspace can be typed. Pasted text bypasses this filter, so TextChanged
        ' clamps the value as well.
        If (e.KeyChar < "0" Or e.KeyChar > "9") And e.KeyChar <> vbBack Then
            e.Handled = True
        End If
    End Sub

    Private Sub Txt_MOpacity_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Txt_MOpacity.TextChanged
        Button_Save.Enabled = True
        ' Clamps the value to 1..100. Assigning Text inside its own TextChanged runs this handler
        ' once more with the clamped value. For example, "250" becomes "100" and Form1.Opacity
        ' 1.0, and "0050" has length 4 and also becomes "100". "0", or text with no leading
        ' digits, gives Val 0 and becomes "1".
        If Val(Txt_MOpacity.Text) > 100 Or Txt_MOpacity.Text.Length > 3 Then
            Txt_MOpacity.Text = 100
        End If
        If Val(Txt_MOpacity.Text) < 1 Then
            Txt_MOpacity.Text = 1
        End If
        ' Maps the percentage to opacity: 45 gives 0.45.
        Form1.Opacity = Val(Txt_MOpacity.Text) * 0.01
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Form3_Help.Show()
    End Sub

    Private Sub CheckBox2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox2.CheckedChanged
        Button_Save.Enabled = True
        ' Grows Form1 and shows Panel_Z so the previewed colours are visible. Exit may shrink it
        ' back.
        Form1.ClientSize = New Size(136, 138)
        Form1.Panel_Z.Visible = True
        SetColor()
    End Sub
    ''' <summary>
    ''' Applies one of two colour schemes to Form1. When CheckBox2 is checked it uses the stored
    ''' custom colours and enables the swatch group, otherwise it uses fixed named colours and
    ''' disables it. CheckBox2's handler and Exit both call it.
    ''' </summary>
    Public Sub SetColor()
        If CheckBox2.Checked Then
            GroupBox4.Enabled = True
            Form1.BackColor = Color.FromArgb(b3)
            Form1.Label_DateWeek.ForeColor = Color.FromArgb(b4)
            Form1.Label_Time.ForeColor = Color.FromArgb(b5)
            Form1.Label_Z1.ForeColor = Color.FromArgb(b6)
            Form1.Label_d1.ForeColor = Color.FromArgb(b6)
            Form1.Label_Z2.ForeColor = Color.FromArgb(b7)
            Form1.Label_d2.ForeColor = Color.FromArgb(b7)
            Form1.Label_Z3.ForeColor = Color.FromArgb(b8)
            Form1.Label_d3.ForeColor = Color.FromArgb(b8)
            Form1.Label3.BackColor = Color.FromArgb(b9)
            Form1.Label1.BackColor = Color.FromArgb(b9)
            Form1.Panel_Z.BackColor = Color.FromArgb(b10)
            Form1.Panel_D.BackColor = Color.FromArgb(b10)
        Else
            GroupBox4.Enabled = False
            Form1.BackColor = Color.FromName("Black")
            Form1.Label_DateWeek.ForeColor = Color.FromName("Yellow")
            Form1.Label_Time.ForeColor = Color.FromName("Lime")
            Form1.Label_Z1.ForeColor = Color.FromName("Blue")
            Form1.Label_d1.ForeColor = Color.FromName("Blue")
            Form1.Label_Z2.ForeColor = Color.FromName("Indigo")
            Form1.Label_d2.ForeColor = Color.FromName("Indigo")
            Form1.Label_Z3.ForeColor = Color.FromName("Navy")
            Form1.Label_d3.ForeColor = Color.FromName("Navy")
            Form1.Label3.BackColor = Color.FromName("Blue")
            Form1.Label1.BackColor = Color.FromName("Blue")
            Form1.Panel_Z.BackColor = Color.FromName("WhiteSmoke")
            Form1.Panel_D.BackColor = Color.FromName("WhiteSmoke")
        End If
        ' The background colours have just changed, so the transparency keying is applied again
        ' afterwards.
        If CheckBox1.Checked Then Form1.KeyOutBackground()
    End Sub

    Private Sub Button3_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        Button_Save.Enabled = True
        Me.ColorDialog1.Color = Button3.BackColor
        If ColorDialog1.ShowDialog() = Windows.Forms.DialogResult.OK Then
            Button3.BackColor = Me.ColorDialog1.Color
            Form1.BackColor = Me.ColorDialog1.Color
            ' With transparency on, the key follows the new background colour, so the background
            ' stays see-through.
            If CheckBox1.Checked Then Form1.TransparencyKey = Form1.BackColor
        End If
    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        Me.ColorDialog1.Color = Button4.BackColor
        If ColorDialog1.ShowDialog() = Windows.Forms.DialogResult.OK Then
            Button4.BackColor = Me.ColorDialog1.Color
            Form1.Label_DateWeek.ForeColor = Me.ColorDialog1.Color
        End If
        ' Save is enabled even if the dialog was cancelled.
        Button_Save.Enabled = True
    End Sub

    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        Me.ColorDialog1.Color = Button5.BackColor
        If ColorDialog1.ShowDialog() = Windows.Forms.DialogResult.OK Then
            Button5.BackColor = Me.ColorDialog1.Color
            Form1.Label_Time.ForeColor = Me.ColorDialog1.Color
        End If
        Button_Save.Enabled = True
    End Sub

    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        Me.ColorDialog1.Color = Button6.BackColor
        If ColorDialog1.ShowDialog() = Windows.Forms.DialogResult.OK Then
            Button6.BackColor = Me.ColorDialog1.Color
            Form1.Label_Z1.ForeColor = Me.ColorDialog1.Color
            Form1.Label_d1.ForeColor = Me.ColorDialog1.Color
        End If
        Button_Save.Enabled = True
    End Sub

    Private Sub Button7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button7.Click
        Me.ColorDialog1.Color = Button7.BackColor
        If ColorDialog1.ShowDialog() = Windows.Forms.DialogResult.OK Then
            Button7.BackColor = Me.ColorDialog1.Color
            Form1.Label_Z2.ForeColor = Me.ColorDialog1.Color
            Form1.Label_d2.ForeColor = Me.ColorDialog1.Color
        End If
        Button_Save.Enabled = True
    End Sub

    Private Sub Button8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button8.Click
        Me.ColorDialog1.Color = Button8.BackColor
        If ColorDialog1.ShowDialog() = Windows.Forms.DialogResult.OK Then
            Button8.BackColor = Me.ColorDialog1.Color
            Form1.Label_Z3.ForeColor = Me.ColorDialog1.Color
            Form1.Label_d3.ForeColor = Me.ColorDialog1.Color
        End If
        Button_Save.Enabled = True
    End Sub

    Private Sub Button9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button9.Click
        Me.ColorDialog1.Color = Button9.BackColor
        If ColorDialog1.ShowDialog() = Windows.Forms.DialogResult.OK Then
            Button9.BackColor = Me.ColorDialog1.Color
            Form1.Label1.BackColor = Me.ColorDialog1.Color
            Form1.Label3.BackColor = Me.ColorDialog1.Color
        End If
        Button_Save.Enabled = True
    End Sub

    Private Sub Button10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button10.Click
        Me.ColorDialog1.Color = Button10.BackColor
        If ColorDialog1.ShowDialog() = Windows.Forms.DialogResult.OK Then
            Button10.BackColor = Me.ColorDialog1.Color
            Form1.Panel_D.BackColor = Me.ColorDialog1.Color
            Form1.Panel_Z.BackColor = Me.ColorDialog1.Color
        End If
        Button_Save.Enabled = True
    End Sub

    Private Sub CheckBox3_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox3.CheckedChanged
        Button_Save.Enabled = True
    End Sub

    Private Sub CheckBox1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox1.CheckedChanged
        Button_Save.Enabled = True
        Form1.ClientSize = New Size(136, 138)
        Form1.Panel_Z.Visible = True
        SetTransparent()
    End Sub
    ''' <summary>
    ''' Switches Form1's colour-key transparency. When on, it delegates to Form1.KeyOutBackground.
    ''' When off, it clears the key and restores the label and panel backgrounds from the same
    ''' stored custom or default colours that SetColor uses.
    ''' </summary>
    Public Sub SetTransparent()
        If CheckBox1.Checked Then
            Form1.KeyOutBackground()
        Else
            ' An empty TransparencyKey turns colour keying off.
            Form1.TransparencyKey = Color.Empty
            If CheckBox2.Checked Then
                Form1.Label3.BackColor = Color.FromArgb(b9)
                Form1.Label1.BackColor = Color.FromArgb(b9)
                Form1.Panel_Z.BackColor = Color.FromArgb(b10)
                Form1.Panel_D.BackColor = Color.FromArgb(b10)
            Else
                Form1.Label3.BackColor = Color.FromName("Blue")
                Form1.Label1.BackColor = Color.FromName("Blue")
                Form1.Panel_Z.BackColor = Color.FromName("WhiteSmoke")
                Form1.Panel_D.BackColor = Color.FromName("WhiteSmoke")
            End If
        End If
    End Sub

    Private Sub TrackBar1_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles TrackBar1.MouseDown
        ' Each press on the slider loads the reminder sample into the player, so dragging can be
        ' heard at the new volume. GroupBox1_MouseLeave stops it.
        Form1.AxWindowsMediaPlayer1.URL = Application.StartupPath & "\VoiceF\RemindMusic.mp3"
    End Sub

    Private Sub TrackBar1_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TrackBar1.Scroll
        Button_Save.Enabled = True
        ' The tooltip shows the raw slider value, and the same value is written to the player as
        ' its live volume.
        ToolTip1.SetToolTip(TrackBar1, TrackBar1.Value)
        Form1.AxWindowsMediaPlayer1.settings.volume = TrackBar1.Value
    End Sub

    Private Sub GroupBox1_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles GroupBox1.MouseLeave
        ' Stops the sample started by TrackBar1_MouseDown once the pointer leaves the group.
        If Form1.AxWindowsMediaPlayer1.playState <> WMPLib.WMPPlayState.wmppsStopped Then
            Form1.AxWindowsMediaPlayer1.Ctlcontrols.stop()
        End If
    End Sub

    Private Sub CheckBox4_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox4.CheckedChanged
        Button_Save.Enabled = True
    End Sub

    Private Sub CheckBoxDate_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBoxDate.CheckedChanged
        Button_Save.Enabled = True
    End Sub
    Private Sub TextBox1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox1.TextChanged
        Button_Save.Enabled = True
    End Sub
    Private Sub DateTimePicker1_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DateTimePicker1.ValueChanged
        Try
            ' The Format and CDate round trip keeps only the date part, so DateDiff counts whole
            ' calendar days from Today. A date five days ahead shows 5 with its suffix, and past
            ' dates give negative counts. If parsing fails, the label keeps its previous text and
            ' only Save is enabled.
            Dim x1 As Date = CDate(Format(DateTimePicker1.Value, "yyyy年MM月dd日"))
            Label14.Text = DateDiff(DateInterval.Day, Today, x1) & "天"
        Catch ex As Exception
        End Try
        Button_Save.Enabled = True
    End Sub
End Class
