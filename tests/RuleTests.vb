''' <summary>The rules that the game rests on: clicks during an animation, thresholds, level-up endings,
''' the saved values and the credits' cycle.</summary>
Public Class RuleTests
    Inherits GameTest

    ''' <summary>
    ''' Clicking a popping block again after 2 ticks turns it into a bomb at once. Its explosion
    ''' then runs the full 7 ticks and costs 5, and the pop's 10 points are never paid.
    ''' </summary>
    <Fact>
    Public Sub ASecondClickDuringAPopSetsOffABombInstead()
        Dim board = NewBoard()
        Dim block = FirstIce(board)
        Raise(block, "OnClick")
        Tick(board.Timer, 2)
        Raise(block, "OnClick")
        Assert.True(Shows(block, Art.ice_bomb_block))
        Tick(board.Timer)
        Assert.True(Shows(block, Art.Boom_1))
        Tick(board.Timer, 6)
        Assert.Equal(-5, Storage.PlayerPoints)
    End Sub

    ''' <summary>
    ''' Clicking an exploding bomb again after 2 ticks shows a block at once, and the 5-point loss
    ''' never comes, even after 10 more ticks.
    ''' </summary>
    <Fact>
    Public Sub ASecondClickDuringAnExplosionReplacesTheBombAtNoCost()
        Dim board = NewBoard()
        Dim block = FirstBomb(board)
        Raise(block, "OnClick")
        Tick(board.Timer, 2)
        Raise(block, "OnClick")
        Assert.True(IsBlock(block))
        Tick(board.Timer, 10)
        Assert.Equal(0, Storage.PlayerPoints)
        Assert.True(IsBlock(block))

        ' A bomb made from a popping block and rerolled into ice stays idle until clicked, then pops.
        Dim popping = FirstIce(board)
        Raise(popping, "OnClick")
        Tick(board.Timer, 2)
        ' Each pair of clicks turns the block into a bomb and then back into a block. The loop
        ' repeats until that block shows ice, since the image can differ from one pass to the
        ' next.
        Do
            Raise(popping, "OnClick")
            Raise(popping, "OnClick")
        Loop Until Shows(popping, Art.ice_block)
        ' Ten ticks with no click change nothing, so this block waits like a fresh one, and the
        ' next click starts a normal pop.
        Tick(board.Timer, 10)
        Assert.Equal(0, Storage.PlayerPoints)
        Raise(popping, "OnClick")
        Tick(board.Timer)
        Assert.True(Shows(popping, Art.Frame_1))
    End Sub

    <Fact>
    Public Sub TheLevelRisesOnlyPastItsThreshold()
        Dim board = NewBoard()
        ' PlayerLevel is called directly, with no pop. At 499 the level stays 0 and the 500-tick
        ' clock is untouched, while 500 meets the threshold.
        Storage.PlayerPoints = 499
        board.PlayerLevel()
        Assert.Equal(0, Storage.Level)
        Assert.Equal(500, Storage.TimeRemainingTicker)
        Assert.False(board.IsDisposed)
        Assert.False(IsOpen(Of Level_Up)())

        Storage.PlayerPoints = 500
        board.PlayerLevel()
        Assert.Equal(1, Storage.Level)
        Assert.Equal(600, Storage.TimeRemainingTicker)
        Assert.True(board.IsDisposed)
        Assert.Equal("1", OpenForm(Of Level_Up)().lblLevel.Text)
    End Sub

    <Fact>
    Public Sub LevelUpAfterTheLastLevelShowsGameCompleteAndEndsAtBuyNow()
        ' At level 11, Level_Up shows the game-complete label in place of the level number. It
        ' closes on its 13th tick instead of the 15th and leaves the level at 11.
        Storage.Level = 11
        MyProject.Forms.Level_Up.Show()
        Dim levelUp = OpenForm(Of Level_Up)()
        Assert.True(levelUp.lblGameComplete.Visible)
        Assert.False(levelUp.lblLevel.Visible)
        Assert.False(levelUp.lbl2.Visible)
        Tick(levelUp.CloseTimer, 12)
        Assert.False(levelUp.IsDisposed)
        Tick(levelUp.CloseTimer)
        Assert.True(levelUp.IsDisposed)
        Assert.True(IsOpen(Of Buy_Now)())
        Assert.Equal(11, Storage.Level)
    End Sub

    <Fact>
    Public Sub LevelUpAtLevelThirteenReturnsToTheMenuAtLevelZero()
        ' At level 13, the first CloseTimer tick resets the level to 0 and returns to the menu
        ' rather than to Buy_Now.
        Storage.Level = 13
        MyProject.Forms.Level_Up.Show()
        Tick(OpenForm(Of Level_Up)().CloseTimer)
        Assert.Equal(0, Storage.Level)
        Assert.True(IsOpen(Of Game_Menu)())
        Assert.False(IsOpen(Of Buy_Now)())
    End Sub

    <Fact>
    Public Sub LoadGameFromTheMenuRestoresEverySavedValue()
        Dim board = NewBoard()
        Storage.Sound = False
        Storage.PlayerPoints = 4321
        Storage.Level = 7
        Storage.TimeRemainingTicker = 1234
        Raise(board.btn_Save, "OnClick")
        Tick(OpenForm(Of Save_Load_Menu)().Timer1, 20)
        board.Close()
        Storage.Sound = True
        Storage.NewGame = True
        Storage.PlayerPoints = 1
        Storage.Level = 1
        Storage.TimeRemainingTicker = 1

        ' Load Game from the menu must bring back every value saved above and clear NewGame, with
        ' Loading set before any progress tick.
        Dim menu = OpenMenu()
        Raise(menu.btnLoadGame, "OnClick")
        Assert.True(menu.IsDisposed)
        Assert.Equal("Loading", OpenForm(Of Save_Load_Menu)().lblSaveLoad.Text)
        Assert.False(Storage.Sound)
        Assert.False(Storage.NewGame)
        Assert.Equal(4321, Storage.PlayerPoints)
        Assert.Equal(7, Storage.Level)
        Assert.Equal(1234, Storage.TimeRemainingTicker)
        Assert.True(Storage.Loading)
        Assert.False(Storage.Saving)
    End Sub

    <Fact>
    Public Sub CreditsShowFifteenPairsThenStartOver()
        MyProject.Forms.Credits.Show()
        Dim credits = OpenForm(Of Credits)()
        Dim shown As New List(Of String)
        ' Over sixteen ticks, the first 15 pairs all differ and the 16th repeats the first, so the
        ' cycle is 15 pairs long.
        For i = 1 To 16
            Tick(credits.CreditCycler)
            shown.Add(credits.txtTitle.Text & " / " & credits.txtName.Text)
        Next
        Assert.Equal(15, shown.Take(15).Distinct().Count())
        Assert.Equal(shown(0), shown(15))
    End Sub
End Class
