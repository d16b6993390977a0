''' <summary>
''' Starts the application, closes its first open form once idle, then checks that the form was a
''' MainForm titled from resources and that settings were saved.
''' </summary>
Public Class StartTest

    <Fact>
    Public Sub MainFormOpensAndSettingsAreSavedOnShutdown()
        Dim saved = False
        AddHandler My.Settings.SettingsSaving, Sub() saved = True
        Dim opened As Form = Nothing
        Dim closeMainForm As EventHandler =
            Sub()
                ' Unhooked first so the form is closed on only one idle event.
                RemoveHandler Application.Idle, closeMainForm
                opened = Application.OpenForms(0)
                opened.Close()
            End Sub
        AddHandler Application.Idle, closeMainForm
        My.Application.Run(New String() {})
        Assert.IsType(Of MainForm)(opened)
        Assert.Equal("Go! ExtractIcons", opened.Text)
        Assert.True(saved)
    End Sub
End Class
