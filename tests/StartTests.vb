''' <summary>
''' Runs application startup end to end and checks that settings are saved when it ends.
''' </summary>
Public Class StartTests

    <Fact>
    Public Sub RunOpensTheMainFormAndSavesSettingsOnExit()
        Dim saved = False
        AddHandler RK_Search.My.MySettings.Default.SettingsSaving, Sub() saved = True
        ' Exits at the first idle, so Run returns without any user input.
        AddHandler System.Windows.Forms.Application.Idle, Sub() System.Windows.Forms.Application.Exit()
        RK_Search.My.MyProject.Application.Run(New String() {})
        Assert.True(saved)
    End Sub
End Class
