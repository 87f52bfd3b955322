Partial Public Class Form2
    Inherits System.Windows.Forms.Form

    Friend WithEvents Timer1 As System.Windows.Forms.Timer

    'this form is the conclusion screen of game!

    Private Sub Button31_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button31.Click

        'the game ends here once you click the end game button!

        End

    End Sub

    ''' <summary>
    ''' The timer turns itself off before the box shows, because the box keeps messages running and
    ''' further ticks would stack more copies of the warning.
    ''' </summary>
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        'when the user sees this error message in form 2, it turns off so as not to interfere with the rest of the game
        Timer1.Enabled = False
        MessageBox.Show("DO NOT USE NUMBERS OR SYMBOLS!", "ONLY USE LETTERS")
    End Sub

    Private Sub Form2_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub
End Class
