Public Class Form1

#Region "Private Variables"

    ' Points for a hit on row 1 (top) to row 5, and the saucer's mystery scores
    Private RowPoints() As Integer = {50, 40, 30, 20, 10}
    Private SaucerPoints() As Integer = {50, 100, 150, 300}

    ' The two frames of each row's invader, alternated with each step of the march
    Private Frame1() As Image = {Row1Right1, Row2Right1, Row3Right1, Row4Right1, Row5Right1}
    Private Frame2() As Image = {Row1Right2, Row2Right2, Row3Right2, Row4Right2, Row5Right2}
    Private Toggle As Boolean

    ' Five rows of 11 invaders; GridPos is the top left corner of the first cell
    Private Const CellWidth As Integer = 50
    Private Const CellHeight As Integer = 40
    Friend Alive(4, 10) As Boolean
    Friend GridPos As Point
    Friend Direction As Integer
    Private Ticks As Integer

    Friend Lives As Integer
    Friend BonusGiven As Boolean

    ' The cannon, its shot (empty when none is in flight), the bombs and the saucer (empty when away)
    Friend Cannon As Rectangle
    Friend Shot As Rectangle
    Friend Bombs As New List(Of Rectangle)
    Friend Saucer As Rectangle
    Private MovingLeft As Boolean
    Private MovingRight As Boolean

#End Region

    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Module1.Score = 0
        Lives = 3
        Cannon = New Rectangle(ClientSize.Width \ 2 - 20, ClientSize.Height - 40, 40, 16)
        NewWave()
        ShowStatus()

        Randomize()
        GameTimer.Start()
    End Sub

    Private Sub Form1_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        ' The cannon moves while a key is held
        Select Case e.KeyCode
            Case Keys.X, Keys.Left
                MovingLeft = True
            Case Keys.C, Keys.Right
                MovingRight = True
            Case Keys.ControlKey
                Fire()
        End Select
    End Sub

    Private Sub Form1_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyUp
        Select Case e.KeyCode
            Case Keys.X, Keys.Left
                MovingLeft = False
            Case Keys.C, Keys.Right
                MovingRight = False
        End Select
    End Sub

    Private Sub GameTimer_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GameTimer.Tick
        ' One step of the game every 20 ms

        If MovingLeft Then Cannon.X = Math.Max(0, Cannon.X - 5)
        If MovingRight Then Cannon.X = Math.Min(ClientSize.Width - Cannon.Width, Cannon.X + 5)

        MoveShot()
        MoveSaucer()
        MoveBombs()
        If Lives = 0 Then Exit Sub ' Game over

        ' The invaders step every 400 ms
        Ticks += 1
        If Ticks Mod 20 = 0 Then March()
        If Rnd() < 0.03 Then DropBomb()

        Invalidate()
    End Sub

    Friend Function InvaderRect(ByVal row As Integer, ByVal col As Integer) As Rectangle
        Return New Rectangle(New Point(GridPos.X + col * CellWidth, GridPos.Y + row * CellHeight), Frame1(row).Size)
    End Function

    Friend Sub NewWave()
        ' A full grid back at the top, marching right
        For row As Integer = 0 To 4
            For col As Integer = 0 To 10
                Alive(row, col) = True
            Next
        Next
        GridPos = New Point(20, 60)
        Direction = 1
    End Sub

    Friend Sub March()
        ' Steps the invaders sideways; at the form's edge they drop a step and turn instead

        Dim left As Integer = ClientSize.Width
        Dim right As Integer = 0
        Dim bottom As Integer = 0
        For row As Integer = 0 To 4
            For col As Integer = 0 To 10
                If Alive(row, col) Then
                    Dim r As Rectangle = InvaderRect(row, col)
                    left = Math.Min(left, r.Left)
                    right = Math.Max(right, r.Right)
                    bottom = Math.Max(bottom, r.Bottom)
                End If
            Next
        Next

        If left + Direction * 10 < 0 Or right + Direction * 10 > ClientSize.Width Then
            GridPos.Y += 20
            bottom += 20
            Direction = -Direction
        Else
            GridPos.X += Direction * 10
        End If
        Toggle = Not Toggle

        ' Invaders that reach the cannon's row end the game
        If bottom >= Cannon.Top Then GameOver()
    End Sub

    Friend Sub Fire()
        ' One shot in flight at a time
        If Shot.IsEmpty Then Shot = New Rectangle(Cannon.X + Cannon.Width \ 2 - 1, Cannon.Top - 12, 3, 12)
    End Sub

    Friend Sub MoveShot()
        ' Moves the shot up; it scores what it hits

        If Shot.IsEmpty Then Exit Sub
        Shot.Y -= 10

        If Not Saucer.IsEmpty And Shot.IntersectsWith(Saucer) Then
            Shot = Rectangle.Empty
            Saucer = Rectangle.Empty
            AddPoints(SaucerPoints(Int(Rnd() * 4)))
            Exit Sub
        End If

        For row As Integer = 0 To 4
            For col As Integer = 0 To 10
                If Alive(row, col) AndAlso Shot.IntersectsWith(InvaderRect(row, col)) Then
                    Alive(row, col) = False
                    Shot = Rectangle.Empty
                    AddPoints(RowPoints(row))

                    ' All invaders shot: a new wave
                    For Each a As Boolean In Alive
                        If a Then Exit Sub
                    Next
                    NewWave()
                    Exit Sub
                End If
            Next
        Next

        If Shot.Bottom < 0 Then Shot = Rectangle.Empty
    End Sub

    Private Sub MoveSaucer()
        ' Now and then the saucer crosses the top from left to right
        If Saucer.IsEmpty Then
            If Rnd() < 0.002 Then Saucer = New Rectangle(New Point(-SaucerImage.Width, 30), SaucerImage.Size)
        Else
            Saucer.X += 2
            If Saucer.X > ClientSize.Width Then Saucer = Rectangle.Empty
        End If
    End Sub

    Friend Sub DropBomb()
        ' The lowest invader of a random column drops a bomb
        Dim col As Integer = Int(Rnd() * 11)
        For row As Integer = 4 To 0 Step -1
            If Alive(row, col) Then
                Dim r As Rectangle = InvaderRect(row, col)
                Bombs.Add(New Rectangle(r.X + r.Width \ 2 - 2, r.Bottom, 4, 12))
                Exit Sub
            End If
        Next
    End Sub

    Friend Sub MoveBombs()
        ' Moves the bombs down; a bomb on the cannon costs a life
        For i As Integer = Bombs.Count - 1 To 0 Step -1
            Dim b As Rectangle = Bombs(i)
            b.Y += 5
            If b.IntersectsWith(Cannon) Then
                Bombs.RemoveAt(i)
                LoseLife()
                If Lives = 0 Then Exit Sub ' Game over
            ElseIf b.Top > ClientSize.Height Then
                Bombs.RemoveAt(i)
            Else
                Bombs(i) = b
            End If
        Next
    End Sub

    Friend Sub AddPoints(ByVal points As Integer)
        Module1.Score += points

        ' One bonus life at 5000 points, once per game
        If Module1.Score >= 5000 And Not BonusGiven Then
            BonusGiven = True
            Lives += 1
        End If
        ShowStatus()
    End Sub

    Friend Sub LoseLife()
        Lives -= 1
        ShowStatus()
        If Lives = 0 Then GameOver()
    End Sub

    Private Sub GameOver()
        ' Module1.Score holds the game's score; the splash offers the name entry
        GameTimer.Stop()
        Dim s As New Splash
        s.Show()
        Me.Close()
    End Sub

    Private Sub ShowStatus()
        ScoreLbl.Text = "SCORE: " & Module1.Score
        LivesLbl.Text = "LIVES: " & Lives
    End Sub

    Private Sub Form1_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles Me.Paint
        For row As Integer = 0 To 4
            For col As Integer = 0 To 10
                If Alive(row, col) Then e.Graphics.DrawImage(If(Toggle, Frame2(row), Frame1(row)), InvaderRect(row, col))
            Next
        Next
        If Not Saucer.IsEmpty Then e.Graphics.DrawImage(SaucerImage, Saucer)

        e.Graphics.FillRectangle(Brushes.Lime, Cannon)
        e.Graphics.FillRectangle(Brushes.White, Shot)
        For Each b As Rectangle In Bombs
            e.Graphics.FillRectangle(Brushes.Red, b)
        Next
    End Sub
End Class
