''' <summary>
''' Runs the application from start to end. The splash form shows first with a 490 by 300 background
''' image. The main form then appears and is closed from its Shown handler, which ends Run.
''' </summary>
Public Class StartTests

    <Fact>
    Sub SplashThenMainWindowThenClosingItEnds()
        Dim splash As ssTitle = NET_SWITCH.My.MyProject.Forms.ssTitle
        Dim main As frmMain = NET_SWITCH.My.MyProject.Forms.frmMain
        Dim splashImage As Drawing.Size, mainShown As Boolean
        AddHandler splash.Shown, Sub() splashImage = splash.BackgroundImage.Size
        AddHandler main.Shown, Sub()
                                   mainShown = True
                                   main.Close()
                               End Sub

        NET_SWITCH.My.MySettings.Default.UserID = "user1"
        NET_SWITCH.My.MyProject.Application.Run(New String() {})

        Assert.Equal(New Drawing.Size(490, 300), splashImage)
        Assert.True(mainShown)
        Assert.Equal(ComboBoxStyle.DropDownList, main.cbConfigName.DropDownStyle)

        ' 終了時に保存された設定
        NET_SWITCH.My.MySettings.Default.Reload()
        Assert.Equal("user1", NET_SWITCH.My.MySettings.Default.UserID)
    End Sub

End Class
