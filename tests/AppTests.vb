''' <summary>
''' Tests run the application's startup entry point and check that changed settings survive a
''' reload, and that each listed image resource is 16 by 16 pixels. A timer is started before Main
''' so that the message loop can be ended from inside.
''' </summary>
Public Class AppTests

    <Fact>
    Public Sub SettingsAreSavedOnShutdown()
        Dim settings = My.MySettings.Default
        Dim loaded = settings.Day ' Mono's Reset resets only the values already loaded
        settings.Reset()
        Assert.Equal("", settings.Day)
        Assert.Equal("", settings.Month)
        Assert.Equal("", settings.Year)
        Assert.False(settings.Checked)
        settings.Day = "16"
        settings.Month = "12"
        settings.Year = "2026"
        settings.Checked = True

        Dim opened As Form = Nothing
        Dim timer As New Timer With {.Interval = 500}
        ' Main blocks in the message loop, so after 500 ms the tick records the first open form
        ' and closes it, or exits if no form opened.
        AddHandler timer.Tick, Sub()
                                   timer.Stop()
                                   If Application.OpenForms.Count > 0 Then opened = Application.OpenForms(0)
                                   If opened IsNot Nothing Then opened.Close() Else Application.Exit()
                               End Sub
        timer.Start()
        My.MyApplication.Main(New String() {})

        Assert.IsType(Of Form1)(opened)
        ' Reload reads the stored values back, so these asserts pass only if the values set above
        ' were saved during the run.
        settings.Reload()
        Assert.Equal("16", settings.Day)
        Assert.Equal("12", settings.Month)
        Assert.Equal("2026", settings.Year)
        Assert.True(settings.Checked)
    End Sub

    <Fact>
    Public Sub EveryImageLoads()
        Dim images = {My.Resources.activate, My.Resources.anti_virus, My.Resources.clés, My.Resources.HOME,
                      My.Resources.Misc_Search_Computer_icon, My.Resources.netscape, My.Resources.scan,
                      My.Resources.settings, My.Resources.Settings_Alt, My.Resources.th_icon_small_home1,
                      My.Resources.Untitled_2, My.Resources.update}
        ' The loop stops at the first image whose size differs.
        For Each image In images
            Assert.Equal(New Drawing.Size(16, 16), image.Size)
        Next
    End Sub
End Class
