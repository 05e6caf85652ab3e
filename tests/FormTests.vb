''' <summary>
''' Checks that Form1's button captions mirror My.Settings, and that clicks switch both the caption
''' and the setting. The constructor resets the settings so that each test starts from the defaults.
''' The last test starts the timer before calling Application.Run, because Run blocks until the main
''' form closes. After 500 ms the tick clicks Button2 and closes the form, which ends Run. Reload
''' then reads back the saved settings to confirm the click was persisted.
''' </summary>
Public Class FormTests

    Public Sub New()
        My.Settings.Reset()
    End Sub

    <Fact>
    Public Sub StartShowsTheSettingsOnTheButtons()
        My.Settings.Button3 = "On"
        Using form As New Form1()
            form.Show()
            Assert.Equal("Off", form.Button1.Text)
            Assert.Equal("On", form.Button3.Text)
            Assert.Equal("1080P", form.Button7.Text)
        End Using
    End Sub

    <Fact>
    Public Sub ClicksSwitchTheButtonsAndTheirSettings()
        Using form As New Form1()
            form.Show()
            form.Button1.PerformClick()
            Assert.Equal("On", form.Button1.Text)
            Assert.Equal("On", My.Settings.Button1)
            form.Button1.PerformClick()
            Assert.Equal("Off", My.Settings.Button1)
            form.Button7.PerformClick()
            Assert.Equal("720P", My.Settings.Button7)
            form.Button7.PerformClick()
            Assert.Equal("1080P", My.Settings.Button7)
        End Using
    End Sub

    <Fact>
    Public Sub ClosingTheMainFormSavesTheSettings()
        Dim timer As New Timer With {.Interval = 500}
        AddHandler timer.Tick, Sub()
                                   timer.Stop()
                                   Dim form As Form1 = My.MyProject.Application.OpenForms(0)
                                   form.Button2.PerformClick()
                                   form.Close()
                               End Sub
        timer.Start()
        My.MyProject.Application.Run(New String() {})
        My.Settings.Reload()
        Assert.Equal("On", My.Settings.Button2)
    End Sub
End Class
