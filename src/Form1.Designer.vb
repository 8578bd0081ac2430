<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form1
    Inherits System.Windows.Forms.Form

    'Form 重写 Dispose，以清理组件列表。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Windows 窗体设计器所必需的
    Private components As System.ComponentModel.IContainer

    '注意: 以下过程是 Windows 窗体设计器所必需的
    '可以使用 Windows 窗体设计器修改它。
    '不要使用代码编辑器修改它。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.AxWindowsMediaPlayer1 = New AxWMPLib.AxWindowsMediaPlayer()
        Me.Label_DateWeek = New System.Windows.Forms.Label()
        Me.Label_Time = New System.Windows.Forms.Label()
        Me.Panel_Z = New System.Windows.Forms.Panel()
        Me.Label_Z1 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label_Z2 = New System.Windows.Forms.Label()
        Me.Label_Z3 = New System.Windows.Forms.Label()
        Me.Panel_D = New System.Windows.Forms.Panel()
        Me.Label_d1 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label_d2 = New System.Windows.Forms.Label()
        Me.Label_d3 = New System.Windows.Forms.Label()
        Me.ContextMenuStrip1 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.ToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem3 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem4 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem5 = New System.Windows.Forms.ToolStripMenuItem()
        Me.NotifyIcon1 = New System.Windows.Forms.NotifyIcon(Me.components)
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.Panel_Z.SuspendLayout()
        Me.Panel_D.SuspendLayout()
        Me.ContextMenuStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'AxWindowsMediaPlayer1
        '
        Me.AxWindowsMediaPlayer1.Location = New System.Drawing.Point(0, 0)
        Me.AxWindowsMediaPlayer1.Name = "AxWindowsMediaPlayer1"
        Me.AxWindowsMediaPlayer1.Size = New System.Drawing.Size(10, 10)
        Me.AxWindowsMediaPlayer1.Visible = False
        '
        'Label_DateWeek
        '
        Me.Label_DateWeek.ForeColor = System.Drawing.Color.Yellow
        Me.Label_DateWeek.Location = New System.Drawing.Point(0, 4)
        Me.Label_DateWeek.Name = "Label_DateWeek"
        Me.Label_DateWeek.Size = New System.Drawing.Size(136, 16)
        Me.Label_DateWeek.Text = "日期"
        Me.Label_DateWeek.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label_Time
        '
        Me.Label_Time.Font = New System.Drawing.Font("宋体", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label_Time.ForeColor = System.Drawing.Color.Lime
        Me.Label_Time.Location = New System.Drawing.Point(0, 22)
        Me.Label_Time.Name = "Label_Time"
        Me.Label_Time.Size = New System.Drawing.Size(136, 32)
        Me.Label_Time.Text = "00:00:00"
        Me.Label_Time.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel_Z
        '
        Me.Panel_Z.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Panel_Z.Controls.Add(Me.Label_Z1)
        Me.Panel_Z.Controls.Add(Me.Label1)
        Me.Panel_Z.Controls.Add(Me.Label_Z2)
        Me.Panel_Z.Controls.Add(Me.Label_Z3)
        Me.Panel_Z.Location = New System.Drawing.Point(0, 59)
        Me.Panel_Z.Name = "Panel_Z"
        Me.Panel_Z.Size = New System.Drawing.Size(136, 79)
        Me.Panel_Z.Visible = False
        '
        'Label_Z1
        '
        Me.Label_Z1.ForeColor = System.Drawing.Color.Blue
        Me.Label_Z1.Location = New System.Drawing.Point(0, 4)
        Me.Label_Z1.Name = "Label_Z1"
        Me.Label_Z1.Size = New System.Drawing.Size(136, 16)
        Me.Label_Z1.Text = "指定时间"
        Me.Label_Z1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.Blue
        Me.Label1.Location = New System.Drawing.Point(4, 22)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(128, 2)
        '
        'Label_Z2
        '
        Me.Label_Z2.ForeColor = System.Drawing.Color.Indigo
        Me.Label_Z2.Location = New System.Drawing.Point(0, 28)
        Me.Label_Z2.Name = "Label_Z2"
        Me.Label_Z2.Size = New System.Drawing.Size(136, 22)
        Me.Label_Z2.Text = "00:00:00"
        Me.Label_Z2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label_Z3
        '
        Me.Label_Z3.ForeColor = System.Drawing.Color.Navy
        Me.Label_Z3.Location = New System.Drawing.Point(0, 54)
        Me.Label_Z3.Name = "Label_Z3"
        Me.Label_Z3.Size = New System.Drawing.Size(136, 20)
        Me.Label_Z3.Text = "任务"
        Me.Label_Z3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel_D
        '
        Me.Panel_D.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Panel_D.Controls.Add(Me.Label_d1)
        Me.Panel_D.Controls.Add(Me.Label3)
        Me.Panel_D.Controls.Add(Me.Label_d2)
        Me.Panel_D.Controls.Add(Me.Label_d3)
        Me.Panel_D.Location = New System.Drawing.Point(0, 59)
        Me.Panel_D.Name = "Panel_D"
        Me.Panel_D.Size = New System.Drawing.Size(136, 79)
        Me.Panel_D.Visible = False
        '
        'Label_d1
        '
        Me.Label_d1.ForeColor = System.Drawing.Color.Blue
        Me.Label_d1.Location = New System.Drawing.Point(0, 4)
        Me.Label_d1.Name = "Label_d1"
        Me.Label_d1.Size = New System.Drawing.Size(136, 16)
        Me.Label_d1.Text = "倒计时"
        Me.Label_d1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.Blue
        Me.Label3.Location = New System.Drawing.Point(4, 22)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(128, 2)
        '
        'Label_d2
        '
        Me.Label_d2.ForeColor = System.Drawing.Color.Indigo
        Me.Label_d2.Location = New System.Drawing.Point(0, 28)
        Me.Label_d2.Name = "Label_d2"
        Me.Label_d2.Size = New System.Drawing.Size(136, 22)
        Me.Label_d2.Text = "00:00:00"
        Me.Label_d2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label_d3
        '
        Me.Label_d3.ForeColor = System.Drawing.Color.Navy
        Me.Label_d3.Location = New System.Drawing.Point(0, 54)
        Me.Label_d3.Name = "Label_d3"
        Me.Label_d3.Size = New System.Drawing.Size(136, 20)
        Me.Label_d3.Text = "任务"
        Me.Label_d3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ContextMenuStrip1
        '
        Me.ContextMenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem1, Me.ToolStripMenuItem2, Me.ToolStripMenuItem3, Me.ToolStripMenuItem4, Me.ToolStripMenuItem5})
        Me.ContextMenuStrip1.Name = "ContextMenuStrip1"
        '
        'ToolStripMenuItem1
        '
        Me.ToolStripMenuItem1.Name = "ToolStripMenuItem1"
        Me.ToolStripMenuItem1.Text = "报时选项"
        '
        'ToolStripMenuItem2
        '
        Me.ToolStripMenuItem2.Name = "ToolStripMenuItem2"
        Me.ToolStripMenuItem2.Text = "定时任务"
        '
        'ToolStripMenuItem3
        '
        Me.ToolStripMenuItem3.Name = "ToolStripMenuItem3"
        Me.ToolStripMenuItem3.Text = "时钟选项"
        '
        'ToolStripMenuItem4
        '
        Me.ToolStripMenuItem4.Name = "ToolStripMenuItem4"
        Me.ToolStripMenuItem4.Text = "复位"
        '
        'ToolStripMenuItem5
        '
        Me.ToolStripMenuItem5.Name = "ToolStripMenuItem5"
        Me.ToolStripMenuItem5.Text = "备忘录"
        '
        'NotifyIcon1
        '
        Me.NotifyIcon1.ContextMenuStrip = Me.ContextMenuStrip1
        Me.NotifyIcon1.Icon = CType(resources.GetObject("NotifyIcon1.Icon"), System.Drawing.Icon)
        Me.NotifyIcon1.Text = "乖乖de"
        '
        'Timer1
        '
        Me.Timer1.Enabled = True
        Me.Timer1.Interval = 1000
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Black
        Me.ClientSize = New System.Drawing.Size(136, 59)
        Me.ContextMenuStrip = Me.ContextMenuStrip1
        Me.Controls.Add(Me.AxWindowsMediaPlayer1)
        Me.Controls.Add(Me.Label_DateWeek)
        Me.Controls.Add(Me.Label_Time)
        Me.Controls.Add(Me.Panel_Z)
        Me.Controls.Add(Me.Panel_D)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.MaximizeBox = False
        Me.Name = "Form1"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "乖乖de语音报时"
        Me.TopMost = True
        Me.Panel_Z.ResumeLayout(False)
        Me.Panel_D.ResumeLayout(False)
        Me.ContextMenuStrip1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents AxWindowsMediaPlayer1 As AxWMPLib.AxWindowsMediaPlayer
    Friend WithEvents Label_DateWeek As System.Windows.Forms.Label
    Friend WithEvents Label_Time As System.Windows.Forms.Label
    Friend WithEvents Panel_Z As System.Windows.Forms.Panel
    Friend WithEvents Label_Z1 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label_Z2 As System.Windows.Forms.Label
    Friend WithEvents Label_Z3 As System.Windows.Forms.Label
    Friend WithEvents Panel_D As System.Windows.Forms.Panel
    Friend WithEvents Label_d1 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label_d2 As System.Windows.Forms.Label
    Friend WithEvents Label_d3 As System.Windows.Forms.Label
    Friend WithEvents ContextMenuStrip1 As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents ToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem3 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem4 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem5 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents NotifyIcon1 As System.Windows.Forms.NotifyIcon
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
End Class
