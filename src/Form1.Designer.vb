<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form1
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.Button6 = New System.Windows.Forms.Button()
        Me.Button7 = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'Button1
        '
        Me.Button1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Global.My.MySettings.Default, "Button1", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.Button1.Location = New System.Drawing.Point(12, 12)
        '
        'Button2
        '
        Me.Button2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Global.My.MySettings.Default, "Button2", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.Button2.Location = New System.Drawing.Point(12, 41)
        '
        'Button3
        '
        Me.Button3.DataBindings.Add(New System.Windows.Forms.Binding("Text", Global.My.MySettings.Default, "Button3", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.Button3.Location = New System.Drawing.Point(12, 70)
        '
        'Button4
        '
        Me.Button4.DataBindings.Add(New System.Windows.Forms.Binding("Text", Global.My.MySettings.Default, "Button4", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.Button4.Location = New System.Drawing.Point(12, 99)
        '
        'Button5
        '
        Me.Button5.DataBindings.Add(New System.Windows.Forms.Binding("Text", Global.My.MySettings.Default, "Button5", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.Button5.Location = New System.Drawing.Point(12, 128)
        '
        'Button6
        '
        Me.Button6.DataBindings.Add(New System.Windows.Forms.Binding("Text", Global.My.MySettings.Default, "Button6", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.Button6.Location = New System.Drawing.Point(12, 157)
        '
        'Button7
        '
        Me.Button7.DataBindings.Add(New System.Windows.Forms.Binding("Text", Global.My.MySettings.Default, "Button7", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.Button7.Location = New System.Drawing.Point(12, 186)
        '
        'Form1
        '
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.Button4)
        Me.Controls.Add(Me.Button5)
        Me.Controls.Add(Me.Button6)
        Me.Controls.Add(Me.Button7)
        Me.Text = "Form1"
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents Button6 As System.Windows.Forms.Button
    Friend WithEvents Button7 As System.Windows.Forms.Button
End Class
