Public Class Win_Loose

    ''' <summary>
    ''' Main closes a showing result window before the next round, so it is told when one shows.
    ''' </summary>
    Private Sub Win_Loose_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Main.wlshowing = True
    End Sub

    ''' <summary>
    ''' Closing the result window also stops the round's speech.
    ''' </summary>
    Private Sub Win_Loose_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        Main.wlshowing = False
        Main.stoptalking()
    End Sub
End Class
