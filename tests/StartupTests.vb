Imports System.Windows.Forms
Imports Xunit

Public Class StartupTests
    <Fact>
    Public Sub StartsIntoForm1AndSavesMySettingsAtShutdown()
        Dim saved As Boolean
        AddHandler My.Settings.SettingsSaving, Sub() saved = True
        Dim shown As Form = Nothing
        ' Declared before assignment so the lambda can refer to itself when it unsubscribes.
        Dim closeWhenIdle As EventHandler = Nothing
        ' Runs once on the first idle, when the startup form is open, captures it as OpenForms(0)
        ' and closes it to end the message loop.
        closeWhenIdle = Sub()
                            RemoveHandler Application.Idle, closeWhenIdle
                            shown = My.Application.OpenForms(0)
                            shown.Close()
                        End Sub
        AddHandler Application.Idle, closeWhenIdle
        ' Blocks until shutdown, and the test expects shutdown to save My.Settings, which raises
        ' SettingsSaving.
        My.Application.Run(New String() {})
        Assert.IsType(Of Form1)(shown)
        Assert.NotNull(shown.BackgroundImage)
        Assert.True(saved)
    End Sub
End Class
