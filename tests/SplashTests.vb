<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

' The splash's jobs, driven through its own event handlers as Windows Forms raises them
Public Class SplashTests

    ' Clean settings: no table saved by the tests, as at the first start, and no game played yet
    Friend Shared Sub CleanSettings()
        ' The settings are kept per user in user.config files under local application data. Only
        ' those whose path contains the test assembly's name are deleted.
        For Each saved As String In IO.Directory.GetFiles(Environment.GetFolderPath(Environment.SpecialFolder.LocalApplicationData), "user.config", IO.SearchOption.AllDirectories)
            If saved.Contains("MyInvaders.Tests") Then IO.File.Delete(saved)
        Next
        ' Reload drops the values held in memory and reads the settings again. With the file gone,
        ' the defaults come back.
        Global.MyInvaders.My.MySettings.Default.Reload()
        Module1.Score = 0
    End Sub

    ' Raises a form's or timer's event the way Windows Forms does, through its protected On... method
    Friend Shared Sub Raise(ByVal target As Object, ByVal method As String, ByVal e As EventArgs)
        ' The On... methods are protected, so they are found through NonPublic and Instance
        ' binding. Invoking one runs the handlers wired with Handles.
        target.GetType().GetMethod(method, Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(target, New Object() {e})
    End Sub

    ' Opens the game as a key on a new splash does, from clean settings; its timer is stopped so that the test drives it
    Friend Shared Function OpenGame() As Form1
        CleanSettings()
        Dim s As New Splash
        s.Show()
        ' This snapshot lets the Form1 opened by the key be told apart from any left over by other
        ' tests.
        Dim before As List(Of Form1) = Application.OpenForms.OfType(Of Form1)().ToList()
        Raise(s, "OnKeyDown", New KeyEventArgs(Keys.Space))
        Assert.True(s.IsDisposed)
        Dim game As Form1 = Application.OpenForms.OfType(Of Form1)().Except(before).Single()
        ' Form1's Load has already run by now. It reset the score to 0 and started the timer.
        game.GameTimer.Stop()
        Return game
    End Function

    ' Starts the program as its exe does, on a thread of its own, and hands "shown" the splash once it
    ' is up; True when the program has ended within 30 s
    Private Shared Function RunProgram(ByVal shown As Action(Of Splash)) As Boolean
        ' The handler is attached to the project's default Splash instance before Run starts the
        ' program's message loop on this thread.
        Dim t As New Threading.Thread(Sub()
                                          Dim s As Splash = Global.MyInvaders.My.MyProject.Forms.Splash
                                          AddHandler s.Shown, Sub() shown(s)
                                          Call New Global.MyInvaders.My.MyApplication().Run(New String() {})
                                      End Sub)
        ' As a background thread, a program that never ends cannot keep the test process alive.
        t.IsBackground = True
        t.Start()
        ' Join returns False if the thread is still running after 30 000 ms.
        Return t.Join(30000)
    End Function

    <Fact>
    Public Sub Start_ShowsTheSavedTableAndAlternatesTheInvaders()
        CleanSettings()
        ' These values are set in memory only. The splash reads them when it is shown.
        Global.MyInvaders.My.MySettings.Default.Name1 = "ACE"
        Global.MyInvaders.My.MySettings.Default.Score1 = 500
        Using s As New Splash
            s.Show()
            Assert.Equal({"ACE", "500", "-", "0"}, {s.Name1.Text, s.Score1.Text, s.Name5.Text, s.Score5.Text})
            Assert.Same(Row1Right1, s.PictureBox2.Image)
            ' The test expects the second tick to show the other frame of row 1's invader.
            Raise(s.Timer1, "OnTick", EventArgs.Empty)
            Raise(s.Timer1, "OnTick", EventArgs.Empty)
            Assert.Same(Row1Right2, s.PictureBox2.Image)
        End Using
    End Sub

    <Fact>
    Public Sub Advert_ChangesToAnotherMessageOnceItHasLeftTheScreen()
        Dim first As String = Nothing
        Dim changed As String = Nothing
        Assert.True(RunProgram(Sub(s)
                                  first = s.Banner.Text
                                  ' This puts the banner just past the left edge, so the next
                                  ' change of message is expected soon.
                                  s.Banner.Left = -s.Banner.Width
                                  AddHandler s.Banner.TextChanged, Sub()
                                                                       changed = s.Banner.Text
                                                                       ' BeginInvoke queues the Escape to run after the
                                                                       ' TextChanged handler returns, and it ends the
                                                                       ' program.
                                                                       s.BeginInvoke(New Action(Sub() Raise(s, "OnKeyDown", New KeyEventArgs(Keys.Escape))))
                                                                   End Sub
                              End Sub))
        ' "changed" stays Nothing if the program ended without the text changing.
        Assert.NotNull(changed)
        Assert.NotEqual(first, changed)
    End Sub

    <Fact>
    Public Sub Esc_EndsTheProgram()
        ' RunProgram returns True only if the program's thread has finished within 30 s.
        Assert.True(RunProgram(Sub(s) Raise(s, "OnKeyDown", New KeyEventArgs(Keys.Escape))))
    End Sub

    <Fact>
    Public Sub AnotherKey_OpensTheGameAndClosesTheSplash()
        Using game As Form1 = OpenGame()
            Assert.True(game.Visible)
        End Using
    End Sub

    <Fact>
    Public Sub HighScore_NameBoxAtItsRowAndEnterSavesTheTableInOrder()
        CleanSettings()
        ' 100 against an empty table ranks first, so the name box covers Name1.
        Module1.Score = 100
        Using s As New Splash
            s.Show()
            Assert.True(s.TextBox1.Visible)
            Assert.Equal(s.Name1.Location, s.TextBox1.Location)
            s.TextBox1.Text = "ACE"
            ' Enter enters the name into the table.
            Raise(s, "OnKeyDown", New KeyEventArgs(Keys.Enter))
            Assert.False(s.TextBox1.Visible)
            Assert.Equal("ACE", s.Name1.Text)
        End Using

        ' The table as saved, after a restart
        Global.MyInvaders.My.MySettings.Default.Reload()
        ' 50 ranks below the saved 100, so the box moves to the second row.
        Module1.Score = 50
        Using s As New Splash
            s.Show()
            Assert.Equal(s.Name2.Location, s.TextBox1.Location)
            ' The assertion below expects a blank name to be stored as "-".
            s.TextBox1.Text = " "
            Raise(s, "OnKeyDown", New KeyEventArgs(Keys.Enter))
        End Using

        With Global.MyInvaders.My.MySettings.Default
            ' Reload shows what Enter wrote to the saved settings.
            .Reload()
            Assert.Equal({"ACE", "-", "-", "-", "-"}, { .Name1, .Name2, .Name3, .Name4, .Name5})
            Assert.Equal({100, 50, 0, 0, 0}, { .Score1, .Score2, .Score3, .Score4, .Score5})
        End With
    End Sub

    <Fact>
    Public Sub NoHighScore_ForNoPointsOrBelowTheLowestEntry()
        CleanSettings()
        Using s As New Splash
            s.Show()
            ' With a score of 0, no name box is offered.
            Assert.False(s.TextBox1.Visible)
        End Using

        Global.MyInvaders.My.MySettings.Default.Score5 = 10
        Global.MyInvaders.My.MySettings.Default.Save()
        ' 9 is below the lowest entry of 10, so there is no name box, and Enter must not change
        ' the table.
        Module1.Score = 9
        Using s As New Splash
            s.Show()
            Assert.False(s.TextBox1.Visible)
            Raise(s, "OnKeyDown", New KeyEventArgs(Keys.Enter))
        End Using
        Global.MyInvaders.My.MySettings.Default.Reload()
        Assert.Equal(10, Global.MyInvaders.My.MySettings.Default.Score5)
        Assert.Equal("-", Global.MyInvaders.My.MySettings.Default.Name5)
    End Sub
End Class
