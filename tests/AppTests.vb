Imports System.Threading
Imports System.Windows.Forms
Imports Xunit

Public Class AppTests

    <Fact>
    Public Sub SettingsReadDefaultsAndKeepSavedValues()
        ' A fresh instance shows the configured defaults only while nothing has been saved for
        ' this user.
        Dim settings As New My.MySettings()
        Assert.Equal(1900, settings.birthdayYear)
        Assert.Equal(1000L, settings.DocumentReadTimer)
        Assert.True(settings.IsUnique)
        Assert.Equal("", settings.MyID)

        settings.birthdayYear = 1985
        settings.MyID = "me"
        settings.IsUnique = False
        settings.Save()

        ' A second instance reloads from storage, so these checks prove Save persisted the values
        ' rather than the first object keeping them.
        Dim reread As New My.MySettings()
        Assert.Equal(1985, reread.birthdayYear)
        Assert.Equal("me", reread.MyID)
        Assert.False(reread.IsUnique)
    End Sub

    <Fact>
    Public Sub ProgramShowsSettingsAndSavesThemOnExit()
        Dim failure As Exception = Nothing
        Dim ui As New Thread(
            Sub()
                Try
                    Dim onIdle As EventHandler = Nothing
                    ' The handler removes itself, so it runs once, on the first idle after the
                    ' startup form appears.
                    onIdle = Sub()
                                 RemoveHandler Application.Idle, onIdle
                                 My.Settings.Code = "changed"
                                 ' Closing the first open form ends the run, and the final
                                 ' assertion relies on the application saving settings as it shuts
                                 ' down.
                                 My.Application.OpenForms(0).Close()
                             End Sub
                    AddHandler Application.Idle, onIdle
                    My.Application.Run(New String() {})
                Catch ex As Exception
                    ' Exceptions on this thread would not fail the test, so they are kept and
                    ' asserted after Join.
                    failure = ex
                End Try
            End Sub)
        ' Windows Forms needs a single-threaded apartment, set before Start.
        ui.SetApartmentState(ApartmentState.STA)
        ui.Start()
        ui.Join()
        Assert.Null(failure)
        Assert.Equal("changed", New My.MySettings().Code)
    End Sub
End Class
