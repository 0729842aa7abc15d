''' <summary>
''' Builds a 7-by-10 grid of 70 clickable ice blocks, randomly bombs or plain, and plays the game on
''' it. Main_Load lays out the blocks and sets up music and time. Block_Click only changes per-block
''' counters, and the 60 ms Timer_Tick reads those counters to run pop or explosion frames, award
''' +10 or −5 points and re-roll the block. PlayerLevel checks the score after each scoring event
''' and can close the form for a level-up. GameTimer counts down Storage.TimeRemainingTicker to a
''' game-over, and the buttons hand off to the save/load, instructions and other forms through the
''' shared Storage flags.
''' </summary>
Public Class Main
    Dim Storage As New Storage              'Easy Access to User Variables Created in the storage Class
    Dim BlockSize As Integer = 68           'Variable will change the overall block size by lowering or raising it
    ''' <summary>
    ''' This is the highest index, not a count: the arrays below run 0..69, which holds 70 blocks
    ''' and matches BlockCols * BlockRows.
    ''' </summary>
    Dim BlockMax As Integer = 69            'The accumulate number it should ever reach
    Dim BlockCols As Integer = 7            'How many columns we should create
    Dim BlockRows As Integer = 10           'How many Rows we should Create 
    Dim Blocks((BlockMax)) As PictureBox    'The Maximim Array Size of each index
    Dim Bombs((BlockMax)) As Boolean        'Check is we have a bomb
    ''' <summary>
    ''' A value of 0 means idle, 1 to 8 means a pop animation is running, and -1 is a reset that the
    ''' next tick brings back to 0.
    ''' </summary>
    Dim PopTicker((BlockMax)) As Integer    'This ticker is either 1 or 0 if select
    ''' <summary>
    ''' A value of 0 means idle, 1 to 7 means an explosion animation is running, and -1 is a reset
    ''' that the next tick brings back to 0.
    ''' </summary>
    Dim BombTicker((BlockMax)) As Integer   'This ticket is the value if we have a bomb
    Dim Randomblock As New Random           'Random Number Generator

    Public Sub Main_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Icon = My.Resources.Bomb_Icon
        If Storage.Sound = True Then
            AxWindowsMediaPlayer1.URL = My.Application.Info.DirectoryPath & "\sound\alliance.wav"
            AxWindowsMediaPlayer1.settings.setMode("loop", True)
            AxWindowsMediaPlayer1.settings.volume = 100
        End If


        'This is to keep track of when the game is loaded if selected
        If Storage.NewGame = True Then
            Storage.NewGame = False
            Storage.TimeRemainingTicker = 500 'This will set the timer.  Game is easy.  Everyone starts with maxed time.
            GameTimer.Start() 'Begin timer. 
        Else
            lblTimeReaming.Text = Storage.TimeRemainingTicker
            lblPoints.Text = Storage.PlayerPoints
            lblLevel.Text = Storage.Level
            GameTimer.Start()
            Storage.Loading = False
        End If

        'Going through the array of blocks and preparing to appened items to the screen
        For i = 0 To BlockMax

            'We are creating a new PictureBox to be filled
            Dim pb As New PictureBox

            'to fit the block size fixed earlier
            pb.Size = New System.Drawing.Size(BlockSize, BlockSize)

            'Commands to fill in the blocks across the screen
            pb.Left = (i Mod BlockCols) * BlockSize

            'Commands to fill in the rows and there locations
            pb.Top = ((i \ BlockCols) Mod BlockRows) * BlockSize
            pb.SizeMode = PictureBoxSizeMode.StretchImage

            'Controls to show which block the cursor is on
            pb.BringToFront()
            pb.BackColor = Color.Transparent
            PopTicker(i) = 0
            BombTicker(i) = 0
            Blocks(i) = pb
            'location settings for our game rows that were adjusted
            pb.Location = New Point((i Mod BlockCols) * BlockSize + 265, ((i \ BlockCols) Mod BlockRows) * BlockSize + 27)
            Bombs(i) = RandomBlockType()
            If Bombs(i) Then pb.BackgroundImage = My.Resources.ice_bomb_block Else pb.BackgroundImage = My.Resources.ice_block
            ' Every block shares one handler, which finds the clicked block's index by its
            ' position in Blocks.
            AddHandler pb.Click, AddressOf Block_Click
            Me.Controls.Add(pb)
        Next
        ' The animation Timer is only configured here, not started. The first block click enables
        ' it.
        Timer.Interval = 60
         
    End Sub


    Public Function RandomBlockType() As Boolean
        Dim Bomb As Boolean = True
        ' Next(1, 5) returns 1 to 4, and only 1 or 2 clears the flag, so each block is a bomb
        ' about half the time.
        If Randomblock.Next(1, 5) < 3 Then Bomb = False
        Return Bomb
    End Function

    ''' <summary>
    ''' This only sets counters; Timer_Tick does the drawing and scoring. On a plain block, the
    ''' first click starts a pop. A second click before the pop finishes turns the block into a bomb
    ''' that explodes on the next tick.
    ''' </summary>
    Public Sub Block_Click(ByVal sender As Object, ByVal e As EventArgs)
        If Timer.Enabled = False Then Timer.Enabled = True
        Dim pbox As PictureBox = DirectCast(sender, PictureBox)
        Dim index As Integer = Array.IndexOf(Blocks, pbox)

        ' On a bomb, the first click arms an explosion. Clicking it again while the counter is
        ' still nonzero re-rolls the block instead, which cancels the pending explosion.
        If Bombs(index) Then
            If BombTicker(index) = 0 Then
                BombTicker(index) = 1
            Else
                Bombs(index) = RandomBlockType()
                If Bombs(index) Then
                    Blocks(index).BackgroundImage = My.Resources.ice_bomb_block
                Else
                    Blocks(index).BackgroundImage = My.Resources.ice_block
                    PopTicker(index) = 0
                End If
                BombTicker(index) = 0
            End If

        Else
            If PopTicker(index) = 0 Then
                PopTicker(index) = 1
            Else
                Bombs(index) = True
                Blocks(index).BackgroundImage = My.Resources.ice_bomb_block
                BombTicker(index) = 1
            End If

        End If
    End Sub

    ''' <summary>
    ''' Runs every 60 ms and advances each block's active counter by one. Idle blocks are pushed to
    ''' -1 and then incremented back to 0, so they never start an animation on their own.
    ''' </summary>
    Public Sub Timer_Tick(ByVal sender As Object, ByVal e As EventArgs) Handles Timer.Tick
        For index As Integer = 0 To BlockMax
            If Bombs(index) Then
                ' The ticks go 1 to 6 alternating boom frames, with the sound on tick 1. Tick 7
                ' applies the penalty, so an explosion takes about 7 × 60 ms.
                Select Case BombTicker(index)
                    Case 0
                        BombTicker(index) = -1

                    Case 1
                        Blocks(index).BackgroundImage = My.Resources.Boom_1
                        If Storage.Sound = True Then My.Computer.Audio.Play(My.Resources.bombexplosion, AudioPlayMode.Background)

                    Case 2
                        Blocks(index).BackgroundImage = My.Resources.Boom_2

                    Case 3
                        Blocks(index).BackgroundImage = My.Resources.Boom_1

                    Case 4
                        Blocks(index).BackgroundImage = My.Resources.Boom_2

                    Case 5
                        Blocks(index).BackgroundImage = My.Resources.Boom_1

                    Case 6
                        Blocks(index).BackgroundImage = My.Resources.Boom_2

                    Case 7
                        Storage.PlayerPoints -= 5
                        lblPoints.Text = Storage.PlayerPoints.ToString
                        PlayerLevel()
                        ' The block is re-rolled after the explosion. If it is a bomb again, its
                        ' counter is set to -1 so that the increment below leaves it idle at 0.
                        Bombs(index) = RandomBlockType()
                        If Bombs(index) Then
                            Blocks(index).BackgroundImage = My.Resources.ice_bomb_block
                            BombTicker(index) = -1
                        Else
                            Blocks(index).BackgroundImage = My.Resources.ice_block
                            ' PopTicker is not incremented on this pass; the non-bomb branch brings
                            ' it from -1 to 0 on the next tick.
                            PopTicker(index) = -1
                        End If
                End Select
                ' This runs after every case, including the resets to -1 above, and turns them
                ' into 0.
                BombTicker(index) += 1

            Else 'No BOMB
                ' The ticks go 1 to 7 showing Frame_1 through Frame_7, with the pop sound on tick
                ' 1. Tick 8 awards 10 points and re-rolls the block.
                Select Case PopTicker(index)
                    Case 0
                        PopTicker(index) = -1

                    Case 1
                        Blocks(index).BackgroundImage = My.Resources.Frame_1
                        If Storage.Sound = True Then My.Computer.Audio.Play(My.Resources.pop, AudioPlayMode.Background)

                    Case 2
                        Blocks(index).BackgroundImage = My.Resources.Frame_2

                    Case 3
                        Blocks(index).BackgroundImage = My.Resources.Frame_3

                    Case 4
                        Blocks(index).BackgroundImage = My.Resources.Frame_4

                    Case 5
                        Blocks(index).BackgroundImage = My.Resources.Frame_5

                    Case 6
                        Blocks(index).BackgroundImage = My.Resources.Frame_6

                    Case 7
                        Blocks(index).BackgroundImage = My.Resources.Frame_7


                    Case 8

                        Storage.PlayerPoints += 10
                        lblPoints.Text = Storage.PlayerPoints.ToString
                        PlayerLevel()
                        Bombs(index) = RandomBlockType()
                        If Bombs(index) Then
                            Blocks(index).BackgroundImage = My.Resources.ice_bomb_block
                            ' When a plain block re-rolls into a bomb, BombTicker is reset to -1,
                            ' but nothing increments it on this pass. It therefore sits at -1
                            ' until the next tick's bomb branch sets it back to -1 and then to 0.
                            BombTicker(index) = -1
                        Else
                            Blocks(index).BackgroundImage = My.Resources.ice_block
                            PopTicker(index) = -1
                        End If

                End Select
                PopTicker(index) += 1
            End If
        Next
    End Sub
    ''' <summary>
    ''' Each level has a score ceiling. Going past it raises the level, gives a larger time
    ''' allowance, shows Level_Up and closes this form. For example, at level 0 with 490 points, a
    ''' +10 pop makes 500, so the level becomes 1 and the time becomes 600. Levels above 10 match no
    ''' case, so the label is left as it was.
    ''' </summary>
    Public Sub PlayerLevel()
        Select Case Storage.Level
            Case 0
                If Storage.PlayerPoints <= 499 Then lblLevel.Text = "0" Else Storage.Level += 1 : Level_Up.Show() : Storage.TimeRemainingTicker = 600 : Me.Close()
            Case 1
                If Storage.PlayerPoints <= 999 Then lblLevel.Text = "1" Else Storage.Level += 1 : Level_Up.Show() : Storage.TimeRemainingTicker = 800 : Me.Close()
            Case 2
                If Storage.PlayerPoints <= 1999 Then lblLevel.Text = "2" Else Storage.Level += 1 : Level_Up.Show() : Storage.TimeRemainingTicker = 1000 : Me.Close()
            Case 3
                If Storage.PlayerPoints <= 4999 Then lblLevel.Text = "3" Else Storage.Level += 1 : Level_Up.Show() : Storage.TimeRemainingTicker = 1500 : Me.Close()
            Case 4
                If Storage.PlayerPoints <= 9999 Then lblLevel.Text = "4" Else Storage.Level += 1 : Level_Up.Show() : Storage.TimeRemainingTicker = 2000 : Me.Close()
            Case 5
                If Storage.PlayerPoints <= 14999 Then lblLevel.Text = "5" Else Storage.Level += 1 : Level_Up.Show() : Storage.TimeRemainingTicker = 3500 : Me.Close()
            Case 6
                If Storage.PlayerPoints <= 19999 Then lblLevel.Text = "6" Else Storage.Level += 1 : Level_Up.Show() : Storage.TimeRemainingTicker = 5000 : Me.Close()
            Case 7
                If Storage.PlayerPoints <= 24999 Then lblLevel.Text = "7" Else Storage.Level += 1 : Level_Up.Show() : Storage.TimeRemainingTicker = 7000 : Me.Close()
            Case 8
                If Storage.PlayerPoints <= 34999 Then lblLevel.Text = "8" Else Storage.Level += 1 : Level_Up.Show() : Storage.TimeRemainingTicker = 10000 : Me.Close()
            Case 9
                If Storage.PlayerPoints <= 44999 Then lblLevel.Text = "9" Else Storage.Level += 1 : Level_Up.Show() : Storage.TimeRemainingTicker = 15000 : Me.Close()
            Case 10
                If Storage.PlayerPoints <= 59999 Then lblLevel.Text = "10" Else Storage.Level += 1 : Level_Up.Show() : Storage.TimeRemainingTicker = 22000 : Me.Close()
        End Select
    End Sub

    ''' <summary>
    ''' The label shows the value before the decrement, so the last tick shows 0 and then ends the
    ''' game. The countdown advances once per GameTimer tick, at whatever interval the designer set.
    ''' </summary>
    Private Sub GameTimer_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GameTimer.Tick
        lblTimeReaming.Text = Storage.TimeRemainingTicker.ToString
        If Storage.TimeRemainingTicker = 0 Then
            GameTimer.Stop()
            Game_Over.Show()
            Me.Close()
        Else
            Storage.TimeRemainingTicker -= 1
        End If
    End Sub

    Private Sub btn_Sound_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Sound.Click
        ' This flips the shared Sound flag, which also gates the pop and explosion effects in
        ' Timer_Tick, and mutes or restores the looping background player.
        If Storage.Sound = False Then
            Storage.Sound = True
            btn_Sound.BackgroundImage = My.Resources.speaker
            AxWindowsMediaPlayer1.settings.mute = False
            AxWindowsMediaPlayer1.settings.volume = 100
            AxWindowsMediaPlayer1.settings.setMode("loop", True)
        Else
            Storage.Sound = False
            btn_Sound.BackgroundImage = My.Resources.mute
            AxWindowsMediaPlayer1.settings.mute = True
            AxWindowsMediaPlayer1.settings.volume = 0
        End If
    End Sub

    Private Sub btn_Instructions_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Instructions.Click
        Instructions.Show()
    End Sub

    Private Sub btn_Save_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Save.Click
        ' Saving leaves the game form open, so play and both timers keep running behind the menu.
        Storage.Saving = True
        Save_Load_Menu.Show()

    End Sub

    Private Sub btn_Load_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Load.Click
        ' Loading closes this form. Main_Load's non-new-game branch later restores the time,
        ' points and level from Storage and clears this flag.
        Storage.Loading = True
        Save_Load_Menu.Show()
        Me.Close()
    End Sub


    Private Sub btn_MoreGames_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_MoreGames.Click
        Process.Start("http://www.uokgames.example")
    End Sub

End Class
