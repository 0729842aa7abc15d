''' <summary>
''' Shows a looping credits screen in which a timer steps through title and name pairs. On load the
''' form sets its icon, starts the timer and loops the background music. The Cycle field carries the
''' current position from one tick to the next. The menu button shows the game menu and then closes
''' this form.
''' </summary>
Public Class Credits

    'Import Variables
    Dim Cycle As Integer = 15

    ''' <summary>
    ''' Each tick shows the entry matching Cycle, then moves Cycle on so the next tick shows the
    ''' following entry.
    ''' </summary>
    Private Sub CreditCycler_Tick(sender As System.Object, e As System.EventArgs) Handles CreditCycler.Tick

        'Cycle to credit titles and names while in 2 second intervals
        Select Case Cycle
            Case 1
                txtTitle.Text = "Created by"
                txtName.Text = "ALTETRO Software"
                Cycle += 1
            Case 2
                txtTitle.Text = "Programming by"
                txtName.Text = "Alex Carter"
                Cycle += 1
            Case 3
                txtTitle.Text = "Images by"
                txtName.Text = "Jordan Blake"
                Cycle += 1
            Case 4
                txtTitle.Text = "Art by"
                txtName.Text = "Jordan Blake"
                Cycle += 1
            Case 5
                txtTitle.Text = "Sound Effects by"
                txtName.Text = "sfxmaker01"
                Cycle += 1
            Case 6
                txtTitle.Text = "Sound Effects by"
                txtName.Text = "noisecrafter"
                Cycle += 1
            Case 7
                txtTitle.Text = "Music by"
                txtName.Text = "tunesmith"
                Cycle += 1
            Case 8
                txtTitle.Text = "Sound from"
                txtName.Text = "www.freesound.org"
                Cycle += 1
            Case 9
                txtTitle.Text = "Concept Art by"
                txtName.Text = "sketchartist"
                Cycle += 1
            Case 10
                txtTitle.Text = "Special Thanks to"
                txtName.Text = "www.opengameart.org"
                Cycle += 1
            Case 11
                txtTitle.Text = "Produced by"
                txtName.Text = "Alex Carter"
                Cycle += 1
            Case 12
                txtTitle.Text = "Co-Produced by"
                txtName.Text = "Jordan Blake"
                Cycle += 1
            Case 13
                txtTitle.Text = "Edited by"
                txtName.Text = "Alex Carter"
                Cycle += 1
            Case 14
                txtTitle.Text = "Art Director"
                txtName.Text = "Jordan Blake"
                Cycle += 1
            ' Cycle starts at 15, so the first tick shows this entry before the sequence restarts
            ' at 1.
            Case 15
                txtTitle.Text = "Graphics by"
                txtName.Text = "Jordan Blake"
                ' Resetting to 1 instead of incrementing keeps Cycle within 1 to 15; a value
                ' outside that range would match no case, and the text would stop changing.
                Cycle = 1
        End Select

        'Align Buttons
        txtTitle.TextAlign = ContentAlignment.MiddleCenter
        ' Alignment is reapplied on every tick, whichever entry was shown.
        txtName.TextAlign = ContentAlignment.MiddleCenter
    End Sub

    ''' <summary>
    ''' The timer starts before the music begins, so the credits begin cycling whether or not the
    ''' sound plays.
    ''' </summary>
    Private Sub Credits_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load

        'Icon Load
        Me.Icon = My.Resources.Bomb_Icon

        'Credit Cycler
        CreditCycler.Start()

        'Sounds
        My.Computer.Audio.Play(My.Resources.Credits_Background, AudioPlayMode.BackgroundLoop)

    End Sub

    Private Sub btn_GameMenu_Click(sender As System.Object, e As System.EventArgs) Handles btn_GameMenu.Click

        'Send back to game menu
        Game_Menu.Show()
        ' The game menu is shown before this form closes, so one of the two windows is always
        ' visible.
        Me.Close()

    End Sub
End Class
