' The game's rules, driven through Form1's own steps with its timer stopped
Public Class Form1Tests

    ''' <summary>
    ''' Showing the form raises Load, which sets the score to 0 and lives to 3, places the cannon,
    ''' fills the grid and starts GameTimer. Stopping the timer straight after means only the test's
    ''' own calls move the game.
    ''' </summary>
    Private Shared Function NewGame() As Form1
        Dim game As New Form1
        game.Show()
        game.GameTimer.Stop()
        Return game
    End Function

    ' Moves the cannon under an invader and shoots until the shot is gone
    Private Shared Sub ShootAt(ByVal game As Form1, ByVal row As Integer, ByVal col As Integer)
        ' The cannon is 40 wide, so X becomes the target's centre minus 20. Fire then puts the 3
        ' px shot at the cannon's centre, under the invader.
        Dim target As Rectangle = game.InvaderRect(row, col)
        game.Cannon.X = target.X + target.Width \ 2 - game.Cannon.Width \ 2
        game.Fire()
        ' MoveShot empties the shot when it hits something or once its bottom passes the top of
        ' the form, so the loop always ends.
        Do Until game.Shot.IsEmpty
            game.MoveShot()
        Loop
    End Sub

    ' The splashes that a game over opened since the list "before" was taken
    Private Shared Function NewSplashes(ByVal before As List(Of Splash)) As List(Of Splash)
        ' Except drops the splashes that were already open, leaving only those opened since.
        Return Application.OpenForms.OfType(Of Splash)().Except(before).ToList()
    End Function

    <Fact>
    Public Sub Game_HitsScoreByRowAndTheLastLifeEndsIt()
        ' OpenGame starts from clean settings, so the high score table is empty and the score is
        ' 0.
        Dim game As Form1 = SplashTests.OpenGame()
        Dim points() As Integer = {50, 40, 30, 20, 10}
        ' Shots up one column hit row 5 first, then each row above it
        For row As Integer = 4 To 0 Step -1
            Dim before As Integer = Module1.Score
            ' Row 4 is shot first because the shot rises from the cannon and meets the lowest
            ' living cell of column 5 first.
            ShootAt(game, row, 5)
            Assert.False(game.Alive(row, 5))
            Assert.Equal(points(row), Module1.Score - before)
        Next

        Dim splashes As List(Of Splash) = Application.OpenForms.OfType(Of Splash)().ToList()
        ' Lives go from 3 to 1 here. The third LoseLife calls GameOver, which stops the timer,
        ' opens a Splash and closes the form. Closing a form shown with Show disposes it.
        game.LoseLife()
        game.LoseLife()
        Assert.False(game.IsDisposed)
        game.LoseLife()
        Assert.True(game.IsDisposed)
        ' 10 + 20 + 30 + 40 + 50 = 150. A game over leaves this score for the splash to read.
        Assert.Equal(150, Module1.Score)
        Dim s As Splash = NewSplashes(splashes).Single()
        ' 150 beats the empty table, so the splash shows the name box.
        Assert.True(s.TextBox1.Visible)
        s.Close()
    End Sub

    <Fact>
    Public Sub March_StepsSidewaysThenDropsAndTurnsAtTheEdge()
        ' The loop ends on the step that turns Direction to -1. The X check is only a guard
        ' against looping forever. "before" holds the position from just before that step, which
        ' adds 20 to Y and nothing to X.
        Using game As Form1 = NewGame()
            Dim before As Point
            Do
                before = game.GridPos
                game.March()
            Loop While game.Direction = 1 And game.GridPos.X < game.ClientSize.Width
            Assert.Equal(New Point(before.X, before.Y + 20), game.GridPos)
            ' The turn came because one more 10 px step would have passed the right edge.
            Assert.InRange(game.InvaderRect(0, 10).Right, game.ClientSize.Width - 10, game.ClientSize.Width)

            game.March()
            ' After the turn, the grid steps 10 px left without dropping.
            Assert.Equal(New Point(before.X - 10, before.Y + 20), game.GridPos)
        End Using
    End Sub

    <Fact>
    Public Sub Bomb_OnTheCannonCostsALife()
        Using game As Form1 = NewGame()
            ' One bomb falls past the form's bottom, one onto the cannon
            game.Bombs.Add(New Rectangle(0, game.ClientSize.Height, 4, 12))
            ' This bomb's bottom is level with the cannon's top, so a 5 px fall makes it overlap.
            ' The other bomb's top moves below the form and it is removed. Neither bomb is kept.
            game.Bombs.Add(New Rectangle(game.Cannon.X, game.Cannon.Top - 12, 4, 12))
            game.MoveBombs()
            Assert.Equal(2, game.Lives)
            Assert.Empty(game.Bombs)

            ' With a full grid, every column has a living row 4 invader, so whichever column comes
            ' up, exactly one bomb is added.
            game.DropBomb()
            Assert.Equal(1, game.Bombs.Count)
            ' The new bomb falls 5 px from just below row 4, far above the cannon.
            game.MoveBombs()
            Assert.Equal(2, game.Lives)
        End Using
    End Sub

    <Fact>
    Public Sub BonusLife_ComesAt5000AndOnlyOnce()
        Using game As Form1 = NewGame()
            ' 4990 is below 5000, so no bonus yet. The next 10 reaches 5000 and adds one life.
            ' BonusGiven then blocks a second one.
            game.AddPoints(4990)
            Assert.Equal(3, game.Lives)
            game.AddPoints(10)
            Assert.Equal(4, game.Lives)
            game.AddPoints(5000)
            Assert.Equal(4, game.Lives)
        End Using
    End Sub

    <Fact>
    Public Sub ClearedWave_BringsANewOne()
        Using game As Form1 = NewGame()
            For row As Integer = 0 To 4
                For col As Integer = 0 To 10
                    ' Only the top left invader is left alive.
                    game.Alive(row, col) = (row = 0 And col = 0)
                Next
            Next
            ' One invader at X 20 has room, so the grid steps right to X 30.
            game.March()
            Dim start As Point = game.GridPos
            ' Hitting the last invader calls NewWave, which resets GridPos to (20, 60) and
            ' Direction to 1. That gives start.X − 10.
            ShootAt(game, 0, 0)
            ' Cast flattens the 5 × 11 array into 55 values.
            Assert.Equal(Enumerable.Repeat(True, 55), game.Alive.Cast(Of Boolean)())
            Assert.Equal(start.X - 10, game.GridPos.X)
            Assert.Equal(1, game.Direction)
        End Using
    End Sub

    <Fact>
    Public Sub Invaders_ReachingTheCannonsRowEndTheGame()
        ' No Using here, because GameOver closes and disposes the form itself.
        Dim game As Form1 = NewGame()
        game.AddPoints(30)
        Dim splashes As List(Of Splash) = Application.OpenForms.OfType(Of Splash)().ToList()

        ' A sideways step just above the cannon goes on; the drop at the edge ends the game
        game.GridPos = New Point(100, game.Cannon.Top - 1 - game.InvaderRect(4, 0).Bottom + game.GridPos.Y)
        ' Row 4's bottom is one pixel above the cannon's top, so a sideways step keeps the game
        ' going.
        game.March()
        Assert.False(game.IsDisposed)
        game.Direction = -1
        game.GridPos.X = 0
        ' At X 0 heading left, the step would go below 0. The grid drops 20 instead, and its
        ' bottom reaches the cannon's row.
        game.March()
        Assert.True(game.IsDisposed)
        Assert.Equal(30, Module1.Score)
        NewSplashes(splashes).Single().Close()
    End Sub
End Class
