''' <summary>
''' A launcher form whose buttons and menu items each start one game executable from a games
''' subfolder, or show an about box or a help document. Every game has two handlers, a KryptonButton
''' and a ToolStripMenuItem, that call Shell with the same relative path and never wait for the game
''' to finish. The handlers share no state and can run in any order, so launching one game several
''' times starts several independent processes. Renaming or moving an executable means editing both
''' handlers that name it.
''' </summary>
Public Class Main

    ''' <summary>
    ''' Closes only this form. Whether that also ends the application depends on project settings
    ''' that this class does not set.
    ''' </summary>
    Private Sub Chiudi_Click(sender As Object, e As System.EventArgs) Handles Chiudi.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Each launch handler follows this pattern: Shell starts the executable without waiting for
    ''' it. The process ID that Shell returns is discarded by Call, so this form keeps no handle to
    ''' the game afterward.
    ''' </summary>
    Private Sub KryptonButton1_Click(sender As Object, e As System.EventArgs) Handles KryptonButton1.Click
        ' The path is relative, so it is resolved against the process's current directory rather
        ' than the launcher's own folder. If the file is not there, Shell throws and the exception
        ' is not caught here.
        Call Shell("games\air1.exe", AppWinStyle.NormalFocus)
    End Sub

    ''' <summary>
    ''' The button numbers do not follow the game order. For example, KryptonButton10 starts
    ''' butterflight and KryptonButton11 starts viper_rally, so match a button to its game by the
    ''' path, not by its number.
    ''' </summary>
    Private Sub KryptonButton2_Click(sender As Object, e As System.EventArgs) Handles KryptonButton2.Click
        Call Shell("games\air3.exe", AppWinStyle.NormalFocus)
    End Sub

    Private Sub KryptonButton3_Click(sender As Object, e As System.EventArgs) Handles KryptonButton3.Click
        Call Shell("games\air_double.exe", AppWinStyle.NormalFocus)
    End Sub
    Private Sub KryptonButton4_Click(sender As Object, e As System.EventArgs) Handles KryptonButton4.Click
        Call Shell("games\ball_harpoons.exe", AppWinStyle.NormalFocus)
    End Sub

    Private Sub KryptonButton5_Click(sender As Object, e As System.EventArgs) Handles KryptonButton5.Click
        Call Shell("games\ball_guns.exe", AppWinStyle.NormalFocus)
    End Sub

    Private Sub KryptonButton6_Click(sender As Object, e As System.EventArgs) Handles KryptonButton6.Click
        Call Shell("games\beetle_race.exe", AppWinStyle.NormalFocus)
    End Sub

    ''' <summary>
    ''' This handler sits between buttons 6 and 7, but button 10 starts butterflight, the game that
    ''' comes after beetle_race.
    ''' </summary>
    Private Sub KryptonButton10_Click(sender As Object, e As System.EventArgs) Handles KryptonButton10.Click
        Call Shell("games\butterflight.exe", AppWinStyle.NormalFocus)
    End Sub

    Private Sub KryptonButton7_Click(sender As Object, e As System.EventArgs) Handles KryptonButton7.Click
        Call Shell("games\death.exe", AppWinStyle.NormalFocus)
    End Sub

    Private Sub KryptonButton8_Click(sender As Object, e As System.EventArgs) Handles KryptonButton8.Click
        Call Shell("games\funny.exe", AppWinStyle.NormalFocus)
    End Sub

    Private Sub KryptonButton9_Click(sender As Object, e As System.EventArgs) Handles KryptonButton9.Click
        Call Shell("games\jball.exe", AppWinStyle.NormalFocus)
    End Sub

    Private Sub KryptonButton12_Click(sender As Object, e As System.EventArgs) Handles KryptonButton12.Click
        Call Shell("games\labirintum.exe", AppWinStyle.NormalFocus)
    End Sub

    Private Sub KryptonButton13_Click(sender As Object, e As System.EventArgs) Handles KryptonButton13.Click
        Call Shell("games\night_dash.exe", AppWinStyle.NormalFocus)
    End Sub

    Private Sub KryptonButton14_Click(sender As Object, e As System.EventArgs) Handles KryptonButton14.Click
        Call Shell("games\pacfantasy.exe", AppWinStyle.NormalFocus)
    End Sub

    Private Sub KryptonButton15_Click(sender As Object, e As System.EventArgs) Handles KryptonButton15.Click
        Call Shell("games\schlange.exe", AppWinStyle.NormalFocus)
    End Sub

    Private Sub KryptonButton16_Click(sender As Object, e As System.EventArgs) Handles KryptonButton16.Click
        Call Shell("games\stars_mission.exe", AppWinStyle.NormalFocus)
    End Sub

    Private Sub KryptonButton17_Click(sender As Object, e As System.EventArgs) Handles KryptonButton17.Click
        Call Shell("games\tank_war.exe", AppWinStyle.NormalFocus)
    End Sub

    ''' <summary>
    ''' KryptonButton11 is the last button in this group even though its number is lower than 12 to
    ''' 17. It starts viper_rally, the same executable as ViperRallyToolStripMenuItem_Click.
    ''' </summary>
    Private Sub KryptonButton11_Click(sender As Object, e As System.EventArgs) Handles KryptonButton11.Click
        Call Shell("games\viper_rally.exe", AppWinStyle.NormalFocus)
    End Sub

    ''' <summary>
    ''' The menu handlers from here on repeat the button launches one for one. If the path in either
    ''' copy changes, the matching twin has to be changed too, or the menu and the button will start
    ''' different programs.
    ''' </summary>
    Private Sub Air1ToolStripMenuItem_Click(sender As Object, e As System.EventArgs) Handles Air1ToolStripMenuItem.Click
        Call Shell("games\air1.exe", AppWinStyle.NormalFocus)
    End Sub

    Private Sub Air3ToolStripMenuItem_Click(sender As Object, e As System.EventArgs) Handles Air3ToolStripMenuItem.Click
        Call Shell("games\air3.exe", AppWinStyle.NormalFocus)
    End Sub

    Private Sub AirDoubleToolStripMenuItem_Click(sender As Object, e As System.EventArgs) Handles AirDoubleToolStripMenuItem.Click
        Call Shell("games\air_double.exe", AppWinStyle.NormalFocus)
    End Sub

    Private Sub BallHarpoonsToolStripMenuItem_Click(sender As Object, e As System.EventArgs) Handles BallHarpoonsToolStripMenuItem.Click
        Call Shell("games\ball_harpoons.exe", AppWinStyle.NormalFocus)
    End Sub

    Private Sub BallGunsToolStripMenuItem_Click(sender As Object, e As System.EventArgs) Handles BallGunsToolStripMenuItem.Click
        Call Shell("games\ball_guns.exe", AppWinStyle.NormalFocus)
    End Sub

    Private Sub BeetleRaceToolStripMenuItem_Click(sender As Object, e As System.EventArgs) Handles BeetleRaceToolStripMenuItem.Click
        Call Shell("games\beetle_race.exe", AppWinStyle.NormalFocus)
    End Sub

    Private Sub ButterflightToolStripMenuItem_Click(sender As Object, e As System.EventArgs) Handles ButterflightToolStripMenuItem.Click
        Call Shell("games\butterflight.exe", AppWinStyle.NormalFocus)
    End Sub

    Private Sub DeathToolStripMenuItem_Click(sender As Object, e As System.EventArgs) Handles DeathToolStripMenuItem.Click
        Call Shell("games\death.exe", AppWinStyle.NormalFocus)
    End Sub

    Private Sub FunnyToolStripMenuItem_Click(sender As Object, e As System.EventArgs) Handles FunnyToolStripMenuItem.Click
        Call Shell("games\funny.exe", AppWinStyle.NormalFocus)
    End Sub

    Private Sub JballToolStripMenuItem_Click(sender As Object, e As System.EventArgs) Handles JballToolStripMenuItem.Click
        Call Shell("games\jball.exe", AppWinStyle.NormalFocus)
    End Sub

    Private Sub LabirintumToolStripMenuItem_Click(sender As Object, e As System.EventArgs) Handles LabirintumToolStripMenuItem.Click
        Call Shell("games\labirintum.exe", AppWinStyle.NormalFocus)
    End Sub

    Private Sub NightDashToolStripMenuItem_Click(sender As Object, e As System.EventArgs) Handles NightDashToolStripMenuItem.Click
        Call Shell("games\night_dash.exe", AppWinStyle.NormalFocus)
    End Sub

    Private Sub PacfantasyToolStripMenuItem_Click(sender As Object, e As System.EventArgs) Handles PacfantasyToolStripMenuItem.Click
        Call Shell("games\pacfantasy.exe", AppWinStyle.NormalFocus)
    End Sub

    Private Sub SchlangeToolStripMenuItem_Click(sender As Object, e As System.EventArgs) Handles SchlangeToolStripMenuItem.Click
        Call Shell("games\schlange.exe", AppWinStyle.NormalFocus)
    End Sub

    Private Sub StarsMissionToolStripMenuItem_Click(sender As Object, e As System.EventArgs) Handles StarsMissionToolStripMenuItem.Click
        Call Shell("games\stars_mission.exe", AppWinStyle.NormalFocus)
    End Sub

    Private Sub TankWarToolStripMenuItem_Click(sender As Object, e As System.EventArgs) Handles TankWarToolStripMenuItem.Click
        Call Shell("games\tank_war.exe", AppWinStyle.NormalFocus)
    End Sub

    Private Sub ViperRallyToolStripMenuItem_Click(sender As Object, e As System.EventArgs) Handles ViperRallyToolStripMenuItem.Click
        Call Shell("games\viper_rally.exe", AppWinStyle.NormalFocus)
    End Sub

    ''' <summary>
    ''' Info and InformazioniSulSoftwareToolStripMenuItem open the same about box. Both go through
    ''' the Visual Basic default instance of AboutBox1, so they share a single form object.
    ''' </summary>
    Private Sub Info_Click(sender As Object, e As System.EventArgs) Handles Info.Click
        ' Show is non-modal, so the main form stays usable and this handler returns at once.
        ' Clicking again while the box is open reuses the same instance rather than opening a
        ' second one.
        AboutBox1.Show()
    End Sub

    Private Sub InformazioniSulSoftwareToolStripMenuItem_Click(sender As Object, e As System.EventArgs) Handles InformazioniSulSoftwareToolStripMenuItem.Click
        AboutBox1.Show()
    End Sub

    ''' <summary>
    ''' GuidaInLineaToolStripMenuItem and Guida both pass the same relative path to Help.ShowHelp.
    ''' Like the game paths, that path depends on the current directory, so a launch from another
    ''' working directory will not find the document.
    ''' </summary>
    Private Sub GuidaInLineaToolStripMenuItem_Click(sender As Object, e As System.EventArgs) Handles GuidaInLineaToolStripMenuItem.Click
        ' Me is passed as the parent control for the help request. The result is not checked, so a
        ' failure to open the document is not reported back to the user by this code.
        Call Help.ShowHelp(Me, "help\help.pdf")
    End Sub

    Private Sub Guida_Click(sender As Object, e As System.EventArgs) Handles Guida.Click
        Call Help.ShowHelp(Me, "help\help.pdf")
    End Sub


    ''' <summary>
    ''' Golfer follows the same button-plus-menu pairing as the other games. Its handlers use the
    ''' explicit System.Object parameter type, which is equivalent to Object.
    ''' </summary>
    Private Sub KryptonButton18_Click(sender As System.Object, e As System.EventArgs) Handles KryptonButton18.Click
        Call Shell("games\golfer.exe", AppWinStyle.NormalFocus)
    End Sub

    ''' <summary>
    ''' This is the menu twin of KryptonButton18_Click. Both must keep naming games\golfer.exe so
    ''' the two controls stay in agreement.
    ''' </summary>
    Private Sub GolferToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles GolferToolStripMenuItem.Click
        Call Shell("games\golfer.exe", AppWinStyle.NormalFocus)
    End Sub

End Class
