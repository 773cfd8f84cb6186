''' <summary>
''' Plays rock-paper-scissors between the user and a random computer move, and reports each round on
''' a separate result form with optional speech and color. A choice button stores userChoice (1
''' rock, 2 paper, 3 scissors) and closes any open result. Go then draws the computer's move and
''' calls Rock, Paper or Scissors for that move, which compares it to userChoice, fills the result
''' form and calls win, lose or tie. Those three raise both the saved totals in My.Settings and the
''' temp counters for this run. The speech voice and rate come from saved settings when the form
''' loads.
''' </summary>
Public Class Main
    ''' <summary>
    ''' Stays 0 until a choice button is pressed, and Go refuses to play while it is 0. The value is
    ''' kept between rounds, so Go can replay the same choice.
    ''' </summary>
    Public userChoice As Integer
    Private randomvalue As Integer
    ''' <summary>
    ''' Only read here: closewl and Go close the result form only when it is True.
    ''' </summary>
    Public wlshowing As Boolean
    Public Talk As New System.Speech.Synthesis.SpeechSynthesizer
    ''' <summary>
    ''' These count the current run only, unlike the saved totals in My.Settings, which win, lose
    ''' and tie raise alongside them.
    ''' </summary>
    Public tempTies = 0
    Public tempWins = 0
    Public tempLoses = 0

    Private Sub Main_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        PictureBox1.Image = My.Resources.RPS
        ToolStripStatusLabel1.Text = "Chose rock, paper, or scissors"

        'Load talk settings
        If String.IsNullOrEmpty(My.Settings.Voice) = False Then
            Talk.SelectVoice(My.Settings.Voice)
        End If
        Talk.Rate = My.Settings.Rate
    End Sub


    Private Sub SettingsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SettingsToolStripMenuItem.Click
        Voice_Settings.Show()
    End Sub

    Private Sub AboutToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AboutToolStripMenuItem.Click
        AboutBox1.Show()
    End Sub

    Private Sub StatisticsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles StatisticsToolStripMenuItem.Click
        Statistics.Show()
    End Sub

    Private Sub GetSupportToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GetSupportToolStripMenuItem.Click
        Process.Start("iexplore.exe", "http://www.codeplex.com/RPS/Thread/List.aspx")
    End Sub

    Private Sub GetLatestVersionToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GetLatestVersionToolStripMenuItem.Click
        Process.Start("iexplore.exe", "http://www.codeplex.com/Release/ProjectReleases.aspx?Projectname=RPS")
    End Sub

    Private Sub ReportABugToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ReportABugToolStripMenuItem.Click
        Process.Start("iexplore.exe", "http://www.codeplex.com/RPS/WorkItem/List.aspx")
    End Sub

    Private Sub ExitToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExitToolStripMenuItem.Click
        Me.Close()
    End Sub

    Private Sub Rockbutt_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Rockbutt.Click
        ' Closing the previous result first keeps an outdated outcome from staying on screen next
        ' to a new choice.
        closewl()
        userChoice = 1
        PictureBox1.Image = My.Resources.Rock
        Label2.Text = "Rock"
        Win_Loose.Label2.Text = "You chose rock."
        ToolStripStatusLabel1.Text = "Click Go"
    End Sub

    Private Sub Paperbutt_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Paperbutt.Click
        closewl()
        userChoice = 2
        PictureBox1.Image = My.Resources.Paper
        Label2.Text = "Paper"
        Win_Loose.Label2.Text = "You chose paper."
        ToolStripStatusLabel1.Text = "Click Go"
    End Sub

    Private Sub Scissorsbut_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Scissorsbut.Click
        closewl()
        userChoice = 3
        PictureBox1.Image = My.Resources.Scissors
        Label2.Text = "Scissors"
        Win_Loose.Label2.Text = "You chose scissors."
        ToolStripStatusLabel1.Text = "Click Go"
    End Sub

    Private Sub Gobutt_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Gobutt.Click
        If wlshowing = True Then
            Win_Loose.Close()
        End If

        If userChoice = 0 Then
            MessageBox.Show("Please chose rock, paper, or scissors.")
        Else
            ' Reseeds the generator from the system timer before each draw.
            Randomize()
            ' Rnd returns a value from 0 up to but not including 1, so 3 * Rnd() + 1 lies in [1,
            ' 4), and Int truncates it to 1, 2 or 3 with equal odds. For example, Rnd = 0.7 gives
            ' 3.1, which becomes 3 and picks Scissors.
            randomvalue = Int((3 * Rnd()) + 1)
            Select Case randomvalue
                Case 1
                    Rock()

                Case 2
                    Paper()

                Case 3
                    Scissors()
            End Select
        End If
        ToolStripStatusLabel1.Text = "Chose rock, paper, or scissors"
    End Sub
    ''' <summary>
    ''' Handles the round when the computer picked rock: the user's choice decides the outcome text
    ''' and which of win, lose or tie runs. Paper and Scissors follow the same pattern for their
    ''' moves.
    ''' </summary>
    Private Sub Rock()
        Select Case userChoice
            Case 1
                Win_Loose.Label3.Text = "Rock and rock.  It's a tie."

                tie()
            Case 2
                Win_Loose.Label3.Text = "Paper covers rock.  You win."

                win()
            Case 3
                Win_Loose.Label3.Text = "Rock crushes scissors.  You lose."

                lose()
        End Select
        ' The form is shown only after its outcome text and color are set, and then it is labelled
        ' with the computer's move.
        Win_Loose.Show()
        Win_Loose.Label1.Text = "I chose rock."
    End Sub
    Private Sub Paper()
        Select Case userChoice
            Case 1
                Win_Loose.Label3.Text = "Paper covers rock.  You lose."

                lose()
            Case 2
                Win_Loose.Label3.Text = "Paper and paper.  It's a tie."
                tie()
            Case 3
                Win_Loose.Label3.Text = "Scissers cut paper.  You win."

                win()
        End Select
        Win_Loose.Show()
        Win_Loose.Label1.Text = "I chose paper."
    End Sub
    Private Sub Scissors()
        Select Case userChoice
            Case 1
                Win_Loose.Label3.Text = "Rock cushes scissors.  You win."

                win()
            Case 2
                Win_Loose.Label3.Text = "Scissors cut paper.  You lose"

                lose()
            Case 3
                Win_Loose.Label3.Text = "Scissors and scissors.  It's a tie."

                tie()
        End Select
        Win_Loose.Show()
        Win_Loose.Label1.Text = "I chose scissors."
    End Sub

    ''' <summary>
    ''' Cancels all queued SpeakAsync announcements, including those from earlier rounds.
    ''' </summary>
    Public Sub stoptalking()
        Talk.SpeakAsyncCancelAll()
    End Sub
    Public Sub win()
        ' SpeakAsync returns at once, so the announcement plays while the result form appears, and
        ' announcements from quick rounds queue behind each other.
        Talk.SpeakAsync("You win!")
        My.Settings.Wins += 1
        tempWins += 1

        If My.Settings.ShowColor = True Then
            Win_Loose.BackColor = Color.PaleGreen
        End If
    End Sub

    Public Sub lose()
        Talk.SpeakAsync("You lose.")
        My.Settings.Loses += 1
        tempLoses += 1


        If My.Settings.ShowColor = True Then
            ' Light pink, the counterpart of PaleGreen for wins; tie sets no color at all.
            Win_Loose.BackColor = Color.FromArgb(255, 192, 192)
        End If
    End Sub

    Public Sub tie()
        Talk.SpeakAsync("It's a tie")
        My.Settings.Ties += 1
        tempTies += 1

    End Sub
    Public Sub closewl()
        If wlshowing = True Then
            Win_Loose.Close()
        End If
    End Sub
End Class
