Module Module1

    ' The last game's score, read by Splash when it opens
    Public Score As Integer

    ' Pictures shared by the splash and the game
    Public SaucerImage As Image = My.Resources.Saucer
    Public Row1Right1 As Image = My.Resources.Row1Right1
    Public Row2Right1 As Image = My.Resources.Row2Right1
    Public Row3Right1 As Image = My.Resources.Row3Right1
    Public Row4Right1 As Image = My.Resources.Row4Right1
    Public Row5Right1 As Image = My.Resources.Row5Right1
    Public Row1Right2 As Image = My.Resources.Row1Right2
    Public Row2Right2 As Image = My.Resources.Row2Right2
    Public Row3Right2 As Image = My.Resources.Row3Right2
    Public Row4Right2 As Image = My.Resources.Row4Right2
    Public Row5Right2 As Image = My.Resources.Row5Right2

End Module
