Public Class Game_Over

    'Flash Timer Sub Routine And Accompaning Global Variable
    'As Well As Sub Form Load Set Icon
    Dim Ticker As Integer = 1
    ''' <summary>
    ''' Ticker starts at 1, so the first tick (400 ms after load) turns the labels Aqua, then they
    ''' swap between Aqua and White every 400 ms.
    ''' </summary>
    Private Sub FlashTimer_Tick(sender As System.Object, e As System.EventArgs) Handles FlashTimer.Tick
        If Ticker = 0 Then
            'Even - Flash Label White
            Ticker = 1
            lblGameOver.ForeColor = Color.White
            lblReturnToMenu.ForeColor = Color.White
            lblBlockBuster.ForeColor = Color.White
        Else
            'Odd - Flash Label Aqua
            Ticker -= 1
            lblGameOver.ForeColor = Color.Aqua
            lblReturnToMenu.ForeColor = Color.Aqua
            lblBlockBuster.ForeColor = Color.Aqua
        End If

    End Sub
    Private Sub Game_Over_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        'This Procedure Controls the icon for the form.
        'It also starts the flash timers for animations    
        Me.Icon = My.Resources.Bomb_Icon
        FlashTimer.Start()
    End Sub

    'Exit Sub Routine
    Private Sub btn_GameMenu_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_GameMenu.Click
        ' Shows the menu before closing; closing also disposes the flash timer through components.
        Game_Menu.Show()
        Me.Close()
    End Sub
End Class
