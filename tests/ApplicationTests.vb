''' <summary>
''' Runs the application framework once and checks that the main form shows a bitmap background and
''' that settings saving was raised by the time Run returns.
''' </summary>
Public Class ApplicationTests

    <Fact>
    Public Sub MainWindowShowsBackgroundAndSettingsSaveAtShutdown()
        Dim saved = False
        Dim background As Drawing.Image = Nothing
        AddHandler My.Settings.SettingsSaving, Sub() saved = True
        Dim closeWhenShown As EventHandler = Nothing
        closeWhenShown = Sub()
                             ' Idle fires repeatedly, so unhooking first keeps the capture and
                             ' close to a single pass.
                             RemoveHandler Application.Idle, closeWhenShown
                             background = Application.OpenForms(0).BackgroundImage
                             Application.OpenForms(0).Close()
                         End Sub
        AddHandler Application.Idle, closeWhenShown
        My.Application.Run(New String() {})
        Assert.IsType(Of Drawing.Bitmap)(background)
        Assert.True(saved)
    End Sub
End Class
