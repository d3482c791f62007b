''' <summary>
''' Starting the program and showing its help window, through its own classes as Flash.exe joins them.
''' </summary>
Public Class FlashTests

    <Fact>
    Public Sub StartsOnHelpWindowAndSavesSettingsWhenItCloses()
        ' The VB application framework object; Run shows the configured startup form and blocks
        ' until the application shuts down.
        Dim app = Global.天傲Flash播放器.My.MyProject.Application
        Dim saved = False
        AddHandler Global.天傲Flash播放器.My.MySettings.Default.SettingsSaving, Sub() saved = True
        Dim mainForm As System.Windows.Forms.Form = Nothing
        ' Runs once the message loop goes idle, when the startup form is open; closing it lets Run
        ' return, so the test cannot hang.
        Dim closeOnIdle As EventHandler = Sub()
                                              mainForm = app.OpenForms(0)
                                              mainForm.Close()
                                          End Sub
        AddHandler System.Windows.Forms.Application.Idle, closeOnIdle
        Try
            app.Run(New String() {})
        Finally
            ' Application.Idle is shared static state, so this handler must be removed even if Run
            ' throws, or it would fire in later tests.
            RemoveHandler System.Windows.Forms.Application.Idle, closeOnIdle
        End Try
        Assert.IsType(Of help)(mainForm)
        Assert.True(saved)
    End Sub

    <Fact>
    Public Sub HelpWindowShowsItsThreeTabsAndIcon()
        ' The plain form supplies the default icon, so the NotSame check shows the help window
        ' sets its own.
        Using window As New help(), plain As New System.Windows.Forms.Form()
            Dim titles = window.TabControl1.TabPages.Cast(Of System.Windows.Forms.TabPage)().Select(Function(page) page.Text.Trim())
            Assert.Equal(New String() {"使用说明", "帮助所有", "天傲系列软件介绍"}, titles)
            Assert.StartsWith("天傲系列软件介绍", window.Label3.Text)
            Assert.Contains("team@mail.example", window.Label3.Text)
            Assert.NotSame(plain.Icon, window.Icon)
        End Using
    End Sub
End Class
