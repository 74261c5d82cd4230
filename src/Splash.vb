''' <summary>
''' Shows a title screen with animated invaders, a scrolling promotional banner and a five-row high
''' score table kept in My.Settings, then starts Form1 on a key press. On load the table is read
''' into the parallel Names and Scores arrays, where index 0 holds the lowest entry (the fifth row)
''' and index 4 the highest. If Module1.Score qualifies, it replaces the lowest entry, the arrays
''' are re-sorted and a TextBox is placed over the new row for a name. While HighScore is set, only
''' Enter or Escape does anything: Enter stores the name, writes the arrays back to settings and
''' redraws the table, and the next key starts the game. Two timers run independently, one swapping
''' invader frames and one moving the banner.
''' </summary>
Public Class Splash

#Region "Private Variables"

    ' Used by Timer1 to alternate the invader images
    Private Toggle As Boolean

    ' Used to store the high scores
    Private Names(4) As String
    ''' <summary>
    ''' Scores runs parallel to Names: the same index is one table row, with index 0 the lowest
    ''' (fifth place) and index 4 the highest.
    ''' </summary>
    Private Scores(4) As Integer
    ''' <summary>
    ''' Array position of the newly inserted score after sorting; it picks which name label the
    ''' TextBox covers and where GetUsername stores the typed name.
    ''' </summary>
    Private IndexNo As Integer
    Private OldLoc As Point
    ''' <summary>
    ''' Set from load until Enter is pressed; while it is set, keys other than Enter and Escape are
    ''' ignored.
    ''' </summary>
    Private HighScore As Boolean
    Private EnterString As String
    ''' <summary>
    ''' Highest index of Message, so the array holds 22 entries and the random pick ranges over 0 to
    ''' 21.
    ''' </summary>
    Private Messages As Integer = 21
    Private Message(Messages) As String
    ''' <summary>
    ''' Index of the banner text shown last, so the next pick can differ from it.
    ''' </summary>
    Private LastMessage As Integer

#End Region

    Private Sub Splash_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        If e.KeyCode = Keys.Escape Then Application.Exit()

        ' With no pending name entry, any key starts the game, and Form1 is shown before this form
        ' closes.
        If Not HighScore Then
            Dim f As New Form1
            Me.Hide()
            f.Show()

            Me.Close()
        Else
            ' Want user to hit the <Enter> key with a high score
            If e.KeyCode = Keys.Enter And HighScore Then
                ' Cleared first so the next key press falls through to starting the game.
                HighScore = False
                GetUsername()
                SetScores()
                DisplayScores()
            End If
        End If

    End Sub
    Private Sub GetUsername()
        ' Remove the TextBox1 and save name entered

        If TextBox1.Text.Trim = "" Then
            ' An empty or all-blank entry is saved as "-" so the row still shows a name.
            Names(IndexNo) = "-"
        Else
            Names(IndexNo) = TextBox1.Text
        End If

        TextBox1.Visible = False
        ' Returns the hidden box to OldLoc.
        TextBox1.Location = OldLoc

    End Sub
    Private Sub SetScores()
        ' Index 0 is the lowest score and goes to the fifth row; GetScores and DisplayScores use
        ' the same mirrored mapping, so all three must change together.
        My.Settings.Name5 = Names(0)
        My.Settings.Score5 = Scores(0)
        My.Settings.Name4 = Names(1)
        My.Settings.Score4 = Scores(1)
        My.Settings.Name3 = Names(2)
        My.Settings.Score3 = Scores(2)
        My.Settings.Name2 = Names(3)
        My.Settings.Score2 = Scores(3)
        My.Settings.Name1 = Names(4)
        My.Settings.Score1 = Scores(4)


        ' Save persists the settings so the table survives a restart.
        My.Settings.Save()

    End Sub
    Private Sub GetScores()
        Names(0) = My.Settings.Name5
        Scores(0) = My.Settings.Score5
        Names(1) = My.Settings.Name4
        Scores(1) = My.Settings.Score4
        Names(2) = My.Settings.Name3
        Scores(2) = My.Settings.Score3
        Names(3) = My.Settings.Name2
        Scores(3) = My.Settings.Score2
        Names(4) = My.Settings.Name1
        Scores(4) = My.Settings.Score1


    End Sub
    Private Sub DisplayScores()
        Name5.Text = Names(0)
        Score5.Text = Scores(0)
        Name4.Text = Names(1)
        Score4.Text = Scores(1)
        Name3.Text = Names(2)
        Score3.Text = Scores(2)
        Name2.Text = Names(3)
        Score2.Text = Scores(3)
        Name1.Text = Names(4)
        Score1.Text = Scores(4)

    End Sub

    Private Sub Splash_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Message(0) = "HomeSec costs around the same price as a beer ..."
        Message(1) = "We all need to store related data - HomeSec makes it easy!"
        Message(2) = "With HomeSec you don't need to rely on scraps of paper or your memory ..."
        Message(3) = "HomeSec is the simple to use utility to record all your important data ..."
        Message(4) = "If your PC can't tell you when you last paid a bill, something is wrong!"
        Message(5) = "HomeSec brings all your contact data together in one place for ease of use ..."
        Message(6) = "HomeSec records details of all the events you need to remember ..."
        Message(7) = "Instantly produce a list of all your dealings with any organisation or contact ..."
        Message(8) = "Send emails or write letters and have an event automatically created to show that you did it!"
        Message(9) = "Date stamped entries may be permissible in court if required ..."
        Message(10) = "Equally useful at home and in the office ..."
        Message(11) = "HomeSec is multi-user and data can be Public or Private ..."
        Message(12) = "HomeSec - the Personal Information Manager"
        Message(13) = "Store details of Who did What, to Whom and When. Store notes, outcomes and links to related files ..."
        Message(14) = "Works on Windows XP and Vista ..."
        Message(15) = "HomeSec - your data management made easy ..."
        Message(16) = "Record important events, minutes of meetings, keep a diary ..."
        Message(17) = "Record bill payments, manage disputes with large organisations, store your sports results ..."
        Message(18) = "Plan sales visits, record details of sessions with clients, track your correspondence, set yourself reminders ..."
        Message(19) = "Back up your HomeSec data in seconds or take it with you when you go out ..."
        Message(20) = "HomeSec is simple to use with a minimum of buttons, taskbars,icons and menus to confuse you!"
        Message(21) = "Click me to check out the HomeSec website for full details ..."

        MessageTimer.Enabled = True
        MessageTimer.Start()


        ' Starts the banner just past the right edge so it scrolls in.
        Banner.Location = New Point(Me.Width, Banner.Location.Y)

        ' KeyPreview lets the form see keys even while TextBox1 has focus, which is how Enter ends
        ' name entry.
        Me.KeyPreview = True

        GetScores()

        ' The score qualifies when it is positive and at least the lowest stored score, so a tie
        ' with fifth place also displaces that entry.
        If Module1.Score > 0 And Module1.Score >= Scores(0) Then
            HighScore = True

            ' Sort Names and Scores arrays here (Names kept in step with Scores)

            Scores(0) = Module1.Score
            Names(0) = EnterString

            ' Sorts Scores ascending and reorders Names the same way. For example, stored scores
            ' 10, 20, 30, 40, 50 with a new score of 35 replacing 10 give 20, 30, 35, 40, 50, so
            ' IndexNo becomes 2 and the box goes over Name3.
            Array.Sort(Scores, Names)

            For i As Integer = 0 To 4 ' No of high scores
                ' The first row whose name equals EnterString is taken as the new entry.
                If Names(i) = EnterString Then
                    ' The current score matches 1 high score
                    IndexNo = i
                    Exit For
                End If
            Next

            Dim cPoint As Point
            Select Case IndexNo
                Case 0
                    cPoint = Name5.Location
                Case 1
                    cPoint = Name4.Location
                Case 2
                    cPoint = Name3.Location
                Case 3
                    cPoint = Name2.Location
                Case 4
                    cPoint = Name1.Location
            End Select

            DisplayScores()

            ' The box is laid over the name label of the new row, with its text preselected so
            ' typing replaces it.
            TextBox1.Location = cPoint
            TextBox1.Visible = True
            TextBox1.Text = EnterString
            TextBox1.SelectAll()
            TextBox1.Focus()

        Else

            ' Remove any default, unused entries
            If My.Settings.Name1 = EnterString Then My.Settings.Name1 = ""
            If My.Settings.Name2 = EnterString Then My.Settings.Name2 = ""
            If My.Settings.Name3 = EnterString Then My.Settings.Name3 = ""
            If My.Settings.Name4 = EnterString Then My.Settings.Name4 = ""
            If My.Settings.Name5 = EnterString Then My.Settings.Name5 = ""

            ' Persists the blanked names before GetScores reads them back.
            My.Settings.Save()
            ' Reloads the table so the blanked entries are shown blank too
            GetScores()

            DisplayScores()
        End If


        SetImage1()

        PictureBox1.Image = SaucerImage ' Top left
        ' Centres PictureBox1 over PictureBox2. With PictureBox2 at X 100 and width 60 and
        ' PictureBox1 width 40, X is 100 + 30 - 20 = 110.
        PictureBox1.Location = New Point(PictureBox2.Location.X + PictureBox2.Width / 2 - PictureBox1.Width / 2, PictureBox1.Location.Y)
        Timer1.Enabled = True
        Timer1.Start()

    End Sub

    Private Sub SetImage1()
        ' Show the first frame of each invader row

        PictureBox2.Image = Row1Right1
        PictureBox3.Image = Row2Right1
        PictureBox4.Image = Row3Right1
        PictureBox5.Image = Row4Right1
        PictureBox6.Image = Row5Right1

    End Sub
    Private Sub SetImage2()

        ' Show the second frame of each invader row

        PictureBox2.Image = Row1Right2
        PictureBox3.Image = Row2Right2
        PictureBox4.Image = Row3Right2
        PictureBox5.Image = Row4Right2
        PictureBox6.Image = Row5Right2

    End Sub
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick

        ' Each tick shows the other frame, so the rows flip between two images at the timer's
        ' rate.
        If Toggle Then
            SetImage2()
        Else
            SetImage1()
        End If
        Toggle = Not Toggle
    End Sub

    Private Sub MessageTimer_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MessageTimer.Tick
        ' Scroll bottom message across screen

        Dim index As Integer

        ' Moves the banner 3 pixels left per tick.
        Banner.Location = New Point(Banner.Location.X - 3, Banner.Location.Y)

        ' True only once the banner's right edge has passed the form's left edge, meaning it is
        ' fully off screen.
        If Banner.Location.X + Banner.Width < 0 Then
            ' Rnd returns a value less than 1
            ' Int returns the integer part of a number x. If x is negative, returns the first negative integer less than or equal to x.

            Randomize()

            ' Pick a random message ...
            Do
                ' Rnd is below 1, so times 22 it stays under 22 and Int yields 0 to 21, a valid
                ' Message index; the loop repeats until the pick differs from LastMessage.
                index = Int(Rnd() * (Messages + 1))
                If index > 18 Then Console.WriteLine(index.ToString)
            Loop Until index <> LastMessage ' Don't want to repeat the same message next time!

            LastMessage = index

            Banner.Text = Message(index)
            ' Restarts the banner at the right edge with the new text.
            Banner.Location = New Point(Me.Width, Banner.Location.Y)
            Banner.Refresh()

        End If
    End Sub

    Private Sub WebClickLbl_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles WebClickLbl.Click, PictureBox7.Click, Banner.Click, WebLbl1.Click
        ' Clicking the banner, either web label or PictureBox7 opens a fixed web address through
        ' the shell.
        System.Diagnostics.Process.Start("http://www.pim-product.example")
    End Sub
End Class
