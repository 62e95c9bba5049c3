<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form1
    Inherits Form

    Friend WithEvents ProCheckBox As CheckBox
    Friend WithEvents SpeedCheckBox As CheckBox
    Friend WithEvents AutomaticCheckBox As CheckBox
    Friend WithEvents ShutdownCheckBox As CheckBox
    Friend WithEvents RealtimeCheckBox As CheckBox

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.ProCheckBox = New CheckBox()
        Me.SpeedCheckBox = New CheckBox()
        Me.AutomaticCheckBox = New CheckBox()
        Me.ShutdownCheckBox = New CheckBox()
        Me.RealtimeCheckBox = New CheckBox()
        Me.SuspendLayout()
        '
        'ProCheckBox
        '
        Me.ProCheckBox.AutoSize = True
        Me.ProCheckBox.DataBindings.Add(New Binding("Checked", Global.My.MySettings.Default, "Pro", True, DataSourceUpdateMode.Never))
        Me.ProCheckBox.Enabled = False
        Me.ProCheckBox.Location = New Point(12, 12)
        Me.ProCheckBox.Name = "ProCheckBox"
        Me.ProCheckBox.Text = "Pro"
        '
        'SpeedCheckBox
        '
        Me.SpeedCheckBox.AutoSize = True
        Me.SpeedCheckBox.DataBindings.Add(New Binding("Checked", Global.My.MySettings.Default, "speed", True, DataSourceUpdateMode.OnPropertyChanged))
        Me.SpeedCheckBox.Location = New Point(12, 35)
        Me.SpeedCheckBox.Name = "SpeedCheckBox"
        Me.SpeedCheckBox.Text = "speed"
        '
        'AutomaticCheckBox
        '
        Me.AutomaticCheckBox.AutoSize = True
        Me.AutomaticCheckBox.DataBindings.Add(New Binding("Checked", Global.My.MySettings.Default, "automatic", True, DataSourceUpdateMode.OnPropertyChanged))
        Me.AutomaticCheckBox.Location = New Point(12, 58)
        Me.AutomaticCheckBox.Name = "AutomaticCheckBox"
        Me.AutomaticCheckBox.Text = "automatic"
        '
        'ShutdownCheckBox
        '
        Me.ShutdownCheckBox.AutoSize = True
        Me.ShutdownCheckBox.DataBindings.Add(New Binding("Checked", Global.My.MySettings.Default, "shutdown", True, DataSourceUpdateMode.OnPropertyChanged))
        Me.ShutdownCheckBox.Location = New Point(12, 81)
        Me.ShutdownCheckBox.Name = "ShutdownCheckBox"
        Me.ShutdownCheckBox.Text = "shutdown"
        '
        'RealtimeCheckBox
        '
        Me.RealtimeCheckBox.AutoSize = True
        Me.RealtimeCheckBox.DataBindings.Add(New Binding("Checked", Global.My.MySettings.Default, "realtime", True, DataSourceUpdateMode.OnPropertyChanged))
        Me.RealtimeCheckBox.Location = New Point(12, 104)
        Me.RealtimeCheckBox.Name = "RealtimeCheckBox"
        Me.RealtimeCheckBox.Text = "realtime"
        '
        'Form1
        '
        Me.ClientSize = New Size(200, 140)
        Me.Controls.Add(Me.ProCheckBox)
        Me.Controls.Add(Me.SpeedCheckBox)
        Me.Controls.Add(Me.AutomaticCheckBox)
        Me.Controls.Add(Me.ShutdownCheckBox)
        Me.Controls.Add(Me.RealtimeCheckBox)
        Me.Name = "Form1"
        Me.Text = "Security"
        Me.ResumeLayout(False)
        Me.PerformLayout()
    End Sub
End Class
