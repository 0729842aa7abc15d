Imports Microsoft.VisualBasic.ApplicationServices

''' <summary>One test for each thing the game lets a player do; the web links need a browser and have none.</summary>
Public Class JobTests
    Inherits GameTest

    ''' <summary>
    ''' Runs the start-up that the application framework runs before it shows its main form.
    ''' ShutdownStyle, OnCreateMainForm and MainForm are non-public members of the generated
    ''' application class, so reflection reads and calls them.
    ''' </summary>
    <Fact>
    Public Sub StartOpensTheMenuWhoseItemsLightUpOnHover()
        Dim app = MyProject.Application
        Dim hidden = Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic
        ' The program must end when all forms close, not when the main form closes. The menu is
        ' disposed when New Game or Credits opens another form, and ending with the main form
        ' would end the program there.
        Assert.Equal(ShutdownMode.AfterAllFormsClose, app.GetType().GetProperty("ShutdownStyle", hidden).GetValue(app))
        app.GetType().GetMethod("OnCreateMainForm", hidden).Invoke(app, Nothing)
        Dim menu = Assert.IsType(Of Game_Menu)(app.GetType().GetProperty("MainForm", hidden).GetValue(app))
        menu.Show()
        ' Icons are compared by the one pixel at (16, 16) of each bitmap rather than as whole
        ' images.
        Assert.Equal(Art.Bomb_Icon.ToBitmap().GetPixel(16, 16), menu.Icon.ToBitmap().GetPixel(16, 16))
        For Each item In {menu.btnNewGame, menu.btnLoadGame, menu.btnCredits, menu.btnInstructions, menu.btnVisitWebsite}
            ' Raise calls the protected OnMouseEnter and OnMouseLeave, so the designer-wired hover
            ' handlers run as they would under a real pointer.
            Raise(item, "OnMouseEnter")
            Assert.Equal(Color.Aqua, item.ForeColor)
            Raise(item, "OnMouseLeave")
            Assert.Equal(Color.White, item.ForeColor)
        Next
    End Sub

    <Fact>
    Public Sub NewGameOpensAFullBoardWithTheClockAndMusic()
        Dim menu = OpenMenu()
        ' New Game disposes the menu and opens the board; OpenForm uses Single, so exactly one
        ' board must be open.
        Raise(menu.btnNewGame, "OnClick")
        Assert.True(menu.IsDisposed)
        Dim board = OpenForm(Of Main)()

        Dim blocks = BlocksOf(board)
        ' 70 blocks in 7 distinct columns and 10 distinct rows make a full 7 by 10 grid; BlocksOf
        ' leaves out the speaker button, which is also a picture box.
        Assert.Equal(70, blocks.Count)
        Assert.Equal(7, blocks.Select(Function(box) box.Left).Distinct().Count())
        Assert.Equal(10, blocks.Select(Function(box) box.Top).Distinct().Count())
        Assert.All(blocks, Sub(box) Assert.True(IsBlock(box)))
        ' At least one ice block and one bomb must be dealt, or FirstIce and FirstBomb in other
        ' tests find nothing.
        Assert.Contains(blocks, Function(box) Shows(box, Art.ice_block))
        Assert.Contains(blocks, Function(box) Shows(box, Art.ice_bomb_block))

        Assert.True(board.GameTimer.Enabled)
        ' A new game's clock starts at 500: the first tick shows 500 and each later tick one less.
        Tick(board.GameTimer)
        Assert.Equal("500", board.lblTimeReaming.Text)
        Tick(board.GameTimer)
        Assert.Equal("499", board.lblTimeReaming.Text)

        Assert.True(Storage.Sound)
        Dim player = board.AxWindowsMediaPlayer1
        ' Only the end of the address is checked, since its start depends on the folder the game
        ' runs in; loop mode and volume are read from what the player control recorded.
        Assert.EndsWith("\sound\alliance.wav", player.URL)
        Assert.True(player.settings.Modes("loop"))
        Assert.Equal(100, player.settings.volume)
    End Sub

    <Fact>
    Public Sub PoppingAnIceBlockEarnsTenPointsAfterItsFrames()
        Dim board = NewBoard()
        Dim block = FirstIce(board)
        ' Clicking starts board.Timer; ticks 1 to 7 show Frame_1 to Frame_7 and the 8th adds the
        ' 10 points, so a pop takes 8 ticks and leaves the box showing ice or a bomb again.
        Raise(block, "OnClick")
        Assert.True(board.Timer.Enabled)
        Tick(board.Timer)
        Assert.True(Shows(block, Art.Frame_1))
        Tick(board.Timer, 6)
        Assert.True(Shows(block, Art.Frame_7))
        Assert.Equal(0, Storage.PlayerPoints)
        Tick(board.Timer)
        Assert.Equal(10, Storage.PlayerPoints)
        Assert.Equal("10", board.lblPoints.Text)
        Assert.True(IsBlock(block))
    End Sub

    <Fact>
    Public Sub SettingOffABombCostsFivePointsAfterItsExplosion()
        Dim board = NewBoard()
        Dim block = FirstBomb(board)
        ' An explosion takes 7 ticks: Boom_1 and Boom_2 on the first two, then 4 ticks with no
        ' change to the points, then the 5-point loss, which can take the score below zero.
        Raise(block, "OnClick")
        Tick(board.Timer)
        Assert.True(Shows(block, Art.Boom_1))
        Tick(board.Timer)
        Assert.True(Shows(block, Art.Boom_2))
        Tick(board.Timer, 4)
        Assert.Equal(0, Storage.PlayerPoints)
        Tick(board.Timer)
        Assert.Equal(-5, Storage.PlayerPoints)
        Assert.Equal("-5", board.lblPoints.Text)
        Assert.True(IsBlock(block))
    End Sub

    <Fact>
    Public Sub PassingTheThresholdLevelsUpAndTheDemoEndsAtBuyNow()
        Dim board = NewBoard()
        ' 490 plus the pop's 10 reaches exactly 500, the level-0 threshold, so the 8 ticks of one
        ' pop are enough to reach level 1 with a 600-tick clock.
        Storage.PlayerPoints = 490
        Raise(FirstIce(board), "OnClick")
        Tick(board.Timer, 8)
        Assert.Equal(1, Storage.Level)
        Assert.Equal(600, Storage.TimeRemainingTicker)
        Assert.True(board.IsDisposed)
        Dim levelUp = OpenForm(Of Level_Up)()
        Assert.Equal("1", levelUp.lblLevel.Text)
        Assert.True(levelUp.CloseTimer.Enabled)

        ' Level_Up closes on its 15th CloseTimer tick, and only then does Buy_Now open.
        Tick(levelUp.CloseTimer, 14)
        Assert.False(IsOpen(Of Buy_Now)())
        Tick(levelUp.CloseTimer)
        Assert.True(levelUp.IsDisposed)
        Assert.True(IsOpen(Of Buy_Now)())
    End Sub

    <Fact>
    Public Sub TimeUpEndsTheGameAndGameOverReturnsToTheMenu()
        Dim board = NewBoard()
        ' With 1 tick left, the board shows 1 and stays open; the next tick shows 0, disposes the
        ' board and opens Game_Over.
        Storage.TimeRemainingTicker = 1
        Tick(board.GameTimer)
        Assert.Equal("1", board.lblTimeReaming.Text)
        Assert.False(board.IsDisposed)
        Tick(board.GameTimer)
        Assert.Equal("0", board.lblTimeReaming.Text)
        Assert.True(board.IsDisposed)

        Dim gameOver = OpenForm(Of Game_Over)()
        ' FlashTimer switches the title between Aqua and White on each tick.
        Tick(gameOver.FlashTimer)
        Assert.Equal(Color.Aqua, gameOver.lblGameOver.ForeColor)
        Tick(gameOver.FlashTimer)
        Assert.Equal(Color.White, gameOver.lblGameOver.ForeColor)
        Raise(gameOver.btn_GameMenu, "OnClick")
        Assert.True(gameOver.IsDisposed)
        Assert.True(IsOpen(Of Game_Menu)())
    End Sub

    <Fact>
    Public Sub TheSpeakerMutesAndUnmutesTheMusic()
        Dim board = NewBoard()
        Dim settings = board.AxWindowsMediaPlayer1.settings
        ' Each click toggles Storage.Sound. It sets the player either to muted at volume 0 or to
        ' unmuted at 100, and swaps the button's image between mute and speaker.
        Raise(board.btn_Sound, "OnClick")
        Assert.False(Storage.Sound)
        Assert.True(settings.mute)
        Assert.Equal(0, settings.volume)
        Assert.True(Shows(board.btn_Sound, Art.mute))
        Raise(board.btn_Sound, "OnClick")
        Assert.True(Storage.Sound)
        Assert.False(settings.mute)
        Assert.Equal(100, settings.volume)
        Assert.True(Shows(board.btn_Sound, Art.speaker))
    End Sub

    <Fact>
    Public Sub SaveWritesTheGameAndTheBoardGoesOn()
        Dim board = NewBoard()
        Storage.PlayerPoints = 120
        ' The constructor made WorkFolder the current directory, so the save file lands there. It
        ' is written on the click, before any progress tick, and records Saving as false.
        Raise(board.btn_Save, "OnClick")
        Dim saving = OpenForm(Of Save_Load_Menu)()
        Assert.Equal("Saving", saving.lblSaveLoad.Text)
        Dim saved = File.ReadAllText(Path.Combine(WorkFolder, "BlockBuster.bbs"))
        Assert.Contains("<PlayerPoints>120</PlayerPoints>", saved)
        Assert.Contains("<Saving>false</Saving>", saved)

        ' Progress rises 5 per tick, reaching 95 after 19 ticks. The 20th tick closes the menu,
        ' and the same board instance returns with its clock running, so saving keeps the board
        ' rather than disposing it.
        Tick(saving.Timer1, 19)
        Assert.Equal(95, saving.ProgressBar1.Value)
        Tick(saving.Timer1)
        Assert.True(saving.IsDisposed)
        Assert.Same(board, OpenForm(Of Main)())
        Assert.True(board.GameTimer.Enabled)
    End Sub

    <Fact>
    Public Sub LoadReopensTheBoardWithTheSavedGame()
        ' With nothing saved yet, Load reopens the board with the game as it stood.
        Raise(NewBoard().btn_Load, "OnClick")
        ' With no save file, loading still shows the menu and, after 20 ticks, a board whose clock
        ' is at 500, the state NewBoard left.
        Dim loadingNothing = OpenForm(Of Save_Load_Menu)()
        Assert.True(loadingNothing.Visible)
        Tick(loadingNothing.Timer1, 20)
        Dim board = OpenForm(Of Main)()
        Assert.Equal("500", board.lblTimeReaming.Text)
        ' These values are saved and then overwritten, so the later board can only show them if
        ' the load reads them back from the file.
        Storage.PlayerPoints = 230
        Storage.Level = 2
        Storage.TimeRemainingTicker = 345
        Raise(board.btn_Save, "OnClick")
        Tick(OpenForm(Of Save_Load_Menu)().Timer1, 20)
        Storage.PlayerPoints = 0
        Storage.Level = 0
        Storage.TimeRemainingTicker = 9

        Raise(board.btn_Load, "OnClick")
        ' Load disposes the board, so the board shown after the 20 loading ticks is a new Main
        ' built from the restored values.
        Assert.True(board.IsDisposed)
        Dim loading = OpenForm(Of Save_Load_Menu)()
        Assert.Equal("Loading", loading.lblSaveLoad.Text)
        Tick(loading.Timer1, 20)
        Assert.True(loading.IsDisposed)
        Dim loaded = OpenForm(Of Main)()
        Assert.Equal("345", loaded.lblTimeReaming.Text)
        Assert.Equal("230", loaded.lblPoints.Text)
        Assert.Equal("2", loaded.lblLevel.Text)
        Assert.True(loaded.GameTimer.Enabled)
    End Sub

    <Fact>
    Public Sub InstructionsShowTheRulesFromMenuAndBoard()
        Dim menu = OpenMenu()
        Raise(menu.btnInstructions, "OnClick")
        Dim instructions = OpenForm(Of Instructions)()
        ' Opening the rules leaves the menu open, unlike New Game and Credits.
        Assert.Contains("10 points", instructions.rtbGameInstructions.Text)
        Assert.False(menu.IsDisposed)
        Raise(instructions.lblExit, "OnClick")
        Assert.False(IsOpen(Of Instructions)())

        Raise(NewBoard().btn_Instructions, "OnClick")
        Assert.True(IsOpen(Of Instructions)())
    End Sub

    <Fact>
    Public Sub CreditsCycleEveryTickAndReturnToTheMenu()
        Dim menu = OpenMenu()
        Raise(menu.btnCredits, "OnClick")
        Assert.True(menu.IsDisposed)
        Dim credits = OpenForm(Of Credits)()
        ' Each CreditCycler tick shows the next title and name pair; the first tick shows the
        ' graphics credit and the second the creator credit.
        Assert.True(credits.CreditCycler.Enabled)
        Tick(credits.CreditCycler)
        Assert.Equal("Graphics by", credits.txtTitle.Text)
        Assert.Equal("Jordan Blake", credits.txtName.Text)
        Tick(credits.CreditCycler)
        Assert.Equal("Created by", credits.txtTitle.Text)
        Assert.Equal("ALTETRO Software", credits.txtName.Text)
        ' The menu button disposes the credits and opens a menu again.
        Raise(credits.btn_GameMenu, "OnClick")
        Assert.True(credits.IsDisposed)
        Assert.True(IsOpen(Of Game_Menu)())
    End Sub
End Class
