''' <summary>
''' Shows a level banner with a sound and a flashing colour effect for the level read from
''' Storage.Level, then closes itself after a countdown and opens the next form. Load picks the
''' countdown length and the sound, and starts CloseTimer. CloseTimer_Tick counts down and then
''' chooses between Game_Menu and Buy_Now. FlashTimer_Tick only swaps label colours and shares the
''' Tick field with nothing else.
''' </summary>
Public Class Level_Up

    Private Storage As New Storage

    ''' <summary>
    ''' Two-state flag for the flash cycle: 1 means the next tick turns the labels Aqua, and 2 means
    ''' it turns them White.
    ''' </summary>
    Dim Tick As Integer = 1
    ''' <summary>
    ''' Number of CloseTimer ticks left before the form closes. It stays 0 if Storage.Level matches
    ''' no case below, so the first CloseTimer tick closes the form at once.
    ''' </summary>
    Dim CloseTick As Integer

    Private Sub Level_Up_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        lblLevel.Text = Storage.Level

        ' Each level sets its own countdown length; levels 0 and 11 both reuse the adlib1 sound.
        Select Case Storage.Level
            Case 0
                CloseTick = 12
                My.Computer.Audio.Play(My.Resources.adlib1, AudioPlayMode.Background)
            Case 1
                CloseTick = 14
                My.Computer.Audio.Play(My.Resources.adlib2, AudioPlayMode.Background)
            Case 2
                CloseTick = 8
                My.Computer.Audio.Play(My.Resources.adlib3, AudioPlayMode.Background)
            Case 3
                CloseTick = 14
                My.Computer.Audio.Play(My.Resources.adlib4, AudioPlayMode.Background)
            Case 4
                CloseTick = 14
                My.Computer.Audio.Play(My.Resources.adlib5, AudioPlayMode.Background)
            Case 5
                CloseTick = 14
                My.Computer.Audio.Play(My.Resources.adlib6, AudioPlayMode.Background)
            Case 6
                CloseTick = 14
                My.Computer.Audio.Play(My.Resources.adlib7, AudioPlayMode.Background)
            Case 7
                CloseTick = 14
                My.Computer.Audio.Play(My.Resources.adlib8, AudioPlayMode.Background)
            Case 8
                CloseTick = 14
                My.Computer.Audio.Play(My.Resources.adlib9, AudioPlayMode.Background)
            Case 9
                CloseTick = 14
                My.Computer.Audio.Play(My.Resources.adlib10, AudioPlayMode.Background)
            Case 10
                CloseTick = 14
                My.Computer.Audio.Play(My.Resources.adlib11_gods, AudioPlayMode.Background)
            ' Level 11 hides the level labels and shows the game-complete text in their place.
            Case 11
                CloseTick = 12
                My.Computer.Audio.Play(My.Resources.adlib1, AudioPlayMode.Background)
                lblGameComplete.Visible = True
                lbl2.Visible = False
                lbl3.Visible = False
                lblLevel.Visible = False
        End Select

        ' The countdown starts only after CloseTick is set, so CloseTimer_Tick never reads it
        ' unset.
        CloseTimer.Start()

    End Sub

    Private Sub FlashTimer_Tick(sender As System.Object, e As System.EventArgs) Handles FlashTimer.Tick
        ' Alternates every tick, so one full Aqua-then-White flash takes two ticks.
        Select Case Tick
            Case 1
                lbl1.ForeColor = Color.Aqua
                lbl2.ForeColor = Color.Aqua
                lbl3.ForeColor = Color.Aqua
                lblLevel.ForeColor = Color.Aqua
                lblGameComplete.ForeColor = Color.Aqua

                Tick += 1
            Case 2
                lbl1.ForeColor = Color.White
                lbl2.ForeColor = Color.White
                lbl3.ForeColor = Color.White
                lblLevel.ForeColor = Color.White
                lblGameComplete.ForeColor = Color.White

                Tick = 1
        End Select
    End Sub

    Private Sub CloseTimer_Tick(sender As System.Object, e As System.EventArgs) Handles CloseTimer.Tick
        ' With CloseTick = 14, fourteen ticks bring it down to 0, and the fifteenth tick closes
        ' the form.
        If CloseTick <= 0 Then
            ' Only level 13 resets the level to 0 and returns to the menu; any other level opens
            ' Buy_Now.
            If Storage.Level = 13 Then
                Storage.Level = 0
                Game_Menu.Show()
                Me.Close()
            Else
                Buy_Now.Show()
                Me.Close()
            End If
            ' Leaves before the decrement, so CloseTick never goes below 0 here.
            Exit Sub
        End If

        CloseTick -= 1
    End Sub

End Class
