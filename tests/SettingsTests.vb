''' <summary>
''' Checks the settings' default values, that saved values survive a reload, and that MainForm
''' restores its bounds from settings and stores them back when it closes.
''' </summary>
Public Class SettingsTests
    Implements IDisposable

    ' Each test leaves the settings at their defaults for the next one.
    Public Sub Dispose() Implements IDisposable.Dispose
        My.Settings.Reset()
    End Sub

    <Fact>
    Public Sub UnsavedSettingsReadTheirDefaults()
        Assert.Equal("c:\", My.Settings.Main_DefFolder)
        Assert.Equal(900, My.Settings.Main_Width)
        Assert.True(My.Settings.QuitFlg)
    End Sub

    <Fact>
    Public Sub SavedSettingsComeBackAfterReload()
        My.Settings.Main_DefFolder = "d:\work"
        My.Settings.Main_Width = 1024
        My.Settings.QuitFlg = False
        My.Settings.Save()
        ' Reload must discard these unsaved changes, so the asserts see only the saved values.
        My.Settings.Main_DefFolder = "e:\"
        My.Settings.Main_Width = 1
        My.Settings.QuitFlg = True
        My.Settings.Reload()
        Assert.Equal("d:\work", My.Settings.Main_DefFolder)
        Assert.Equal(1024, My.Settings.Main_Width)
        Assert.False(My.Settings.QuitFlg)
    End Sub

    <Fact>
    Public Sub MainFormOpensAtSavedBoundsAndSavesThemOnExit()
        Dim opened As Rectangle
        AddHandler My.Application.Startup,
            Sub()
                ' A one-shot timer lets the form load before it is read and closed; stopping it
                ' first prevents a second tick.
                Dim closer As New Timer With {.Interval = 500}
                AddHandler closer.Tick,
                    Sub()
                        closer.Stop()
                        Dim form As MainForm = My.Application.OpenForms(0)
                        opened = form.Bounds
                        ' Closing raises FormClosing, which copies these new bounds into the
                        ' settings.
                        form.SetBounds(120, 130, 640, 480)
                        form.Close()
                    End Sub
                closer.Start()
            End Sub
        My.Application.Run(New String() {})
        ' 200, 200, 900, 600 are the bounds the load handler applies from the default settings.
        Assert.Equal(New Rectangle(200, 200, 900, 600), opened)
        My.Settings.Reload()
        Assert.Equal(New Rectangle(120, 130, 640, 480), New Rectangle(My.Settings.Main_Left, My.Settings.Main_Top, My.Settings.Main_Width, My.Settings.Main_Height))
    End Sub
End Class
