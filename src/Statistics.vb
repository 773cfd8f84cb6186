Public Class Statistics

    ''' <summary>
    ''' This run's counts are Main's own; the totals kept across runs are in My.Settings.
    ''' </summary>
    Private Sub Statistics_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        RunWins.Text = Main.tempWins.ToString
        RunLoses.Text = Main.tempLoses.ToString
        RunTies.Text = Main.tempTies.ToString
        TotalWins.Text = My.Settings.Wins.ToString
        TotalLoses.Text = My.Settings.Loses.ToString
        TotalTies.Text = My.Settings.Ties.ToString
    End Sub
End Class
