Public Class Game_Menu
    ''' <summary>
    ''' Instance of Storage that the buttons below write flags into before they open the next form.
    ''' </summary>
    Dim Storage As New Storage
    Private Sub btnVisitWebsite_Click(sender As System.Object, e As System.EventArgs) Handles btnVisitWebsite.Click
        ' Background mode returns at once, so the sound doesn't delay opening the website.
        My.Computer.Audio.Play(My.Resources.bombexplosion, AudioPlayMode.Background)
        ' Opens the address with the system's default handler and leaves the menu open.
        Process.Start("http://www.uokgames.com/")
    End Sub

    Private Sub btnCredits_Click(sender As System.Object, e As System.EventArgs) Handles btnCredits.Click
        My.Computer.Audio.Play(My.Resources.bombexplosion, AudioPlayMode.Background)
        ' The next form is shown before this menu closes, and the same order is used for the load
        ' and new-game buttons.
        Credits.Show()
        Me.Close()
    End Sub

    Private Sub btnLoadGame_Click(sender As System.Object, e As System.EventArgs) Handles btnLoadGame.Click
        My.Computer.Audio.Play(My.Resources.bombexplosion, AudioPlayMode.Background)
        ' Loading is set to True before Save_Load_Menu is shown, so the flag is already set when
        ' that form opens.
        Storage.Loading = True
        Save_Load_Menu.Show()
        Me.Close()
    End Sub

    Private Sub btnInstructions_Click(sender As System.Object, e As System.EventArgs) Handles btnInstructions.Click
        My.Computer.Audio.Play(My.Resources.bombexplosion, AudioPlayMode.Background)
        ' Unlike the other navigation buttons, this one leaves the menu open alongside
        ' Instructions.
        Instructions.Show()
    End Sub

    Private Sub btnNewGame_Click(sender As System.Object, e As System.EventArgs) Handles btnNewGame.Click
        My.Computer.Audio.Play(My.Resources.bombexplosion, AudioPlayMode.Background)
        Storage.Sound = True ' Turns sound on by default.
        ' NewGame, like Sound above it, is set before Main opens.
        Storage.NewGame = True
        Main.Show()
        Me.Close()
    End Sub

    Private Sub btnVisitWebsite_MouseEnter(sender As Object, e As System.EventArgs) Handles btnVisitWebsite.MouseEnter
        ' Each hover plays the pop sound and turns the text aqua, and the matching MouseLeave
        ' handler sets it back to white, so a colour change here must be matched there.
        My.Computer.Audio.Play(My.Resources.pop, AudioPlayMode.Background)
        btnVisitWebsite.ForeColor = Color.Aqua
    End Sub
    Private Sub btnCredits_MouseEnter(sender As Object, e As System.EventArgs) Handles btnCredits.MouseEnter
        My.Computer.Audio.Play(My.Resources.pop, AudioPlayMode.Background)
        btnCredits.ForeColor = Color.Aqua
    End Sub
    Private Sub btnLoadGame_MouseEnter(sender As Object, e As System.EventArgs) Handles btnLoadGame.MouseEnter
        My.Computer.Audio.Play(My.Resources.pop, AudioPlayMode.Background)
        btnLoadGame.ForeColor = Color.Aqua
    End Sub
    Private Sub btnInstructions_MouseEnter(sender As Object, e As System.EventArgs) Handles btnInstructions.MouseEnter
        My.Computer.Audio.Play(My.Resources.pop, AudioPlayMode.Background)
        btnInstructions.ForeColor = Color.Aqua
    End Sub

    Private Sub btnNewGame_MouseEnter(sender As Object, e As System.EventArgs) Handles btnNewGame.MouseEnter
        My.Computer.Audio.Play(My.Resources.pop, AudioPlayMode.Background)
        btnNewGame.ForeColor = Color.Aqua
    End Sub

    Private Sub btnVisitWebsite_MouseLeave(sender As Object, e As System.EventArgs) Handles btnVisitWebsite.MouseLeave
        ' Undoes the aqua set by btnVisitWebsite_MouseEnter; the other four leave handlers do the
        ' same for their own buttons.
        btnVisitWebsite.ForeColor = Color.White
    End Sub
    Private Sub btnCredits_MouseLeave(sender As Object, e As System.EventArgs) Handles btnCredits.MouseLeave
        btnCredits.ForeColor = Color.White
    End Sub
    Private Sub btnLoadGame_MouseLeave(sender As Object, e As System.EventArgs) Handles btnLoadGame.MouseLeave
        btnLoadGame.ForeColor = Color.White
    End Sub
    Private Sub btnInstructions_MouseLeave(sender As Object, e As System.EventArgs) Handles btnInstructions.MouseLeave
        btnInstructions.ForeColor = Color.White
    End Sub

    Private Sub btnNewGame_MouseLeave(sender As Object, e As System.EventArgs) Handles btnNewGame.MouseLeave
        btnNewGame.ForeColor = Color.White
    End Sub

    Private Sub Game_Menu_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        ' The window icon comes from an embedded resource and is set when the form loads.
        Icon = My.Resources.Bomb_Icon
    End Sub
End Class
