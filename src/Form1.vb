''' <summary>
''' Flips button captions on click: Button1 through Button6 share one handler, so any caption other
''' than "Off" becomes "Off" and "Off" becomes "On", while Button7 alternates between "1080P" and
''' "720P".
''' </summary>
Public Class Form1

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click, Button2.Click, Button3.Click, Button4.Click, Button5.Click, Button6.Click
        Dim button As Button = sender
        button.Text = If(button.Text = "Off", "On", "Off")
    End Sub

    Private Sub Button7_Click(sender As Object, e As EventArgs) Handles Button7.Click
        Button7.Text = If(Button7.Text = "1080P", "720P", "1080P")
    End Sub
End Class
