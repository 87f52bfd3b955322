''' <summary>
''' Plays the target game opened from the launcher and checks the two targets, the level prompt,
''' keyboard movement, shooting and play again. OpenTargetGame sets the answer that Boxes types into
''' the level prompt. Press raises key presses on the form, and Shoot raises clicks on a target or
''' on the form itself. The answered level sets how far each key moves the targets, and the recorded
''' boxes show which player won.
''' </summary>
Public Class TargetGameTests

    ''' <summary>Opens the target game from the launcher's menu 4; the level box is answered with level.</summary>
    Private Shared Function OpenTargetGame(launcher As Form15, boxes As Boxes, level As String) As form20
        ' The level prompt appears during the menu click, so the answer must be set before that
        ' click.
        boxes.Answer = level
        launcher.Show()
        launcher.MenuItem7.PerformClick()
        Return CType(launcher.MdiChildren.Last(), form20)
    End Function

    Private Shared Sub Press(game As form20, keys As String)
        For Each key In keys
            ' Keys go to the form, not to a target, through its protected OnKeyPress.
            Boxes.Raise(game, "OnKeyPress", New KeyPressEventArgs(key))
        Next
    End Sub

    Private Shared Sub Shoot(target As Control, times As Integer)
        For shot = 1 To times
            Boxes.Raise(target, "OnClick", EventArgs.Empty)
        Next
    End Sub

    <Fact>
    Public Sub OpensWithBothTargetsInTheMiddleAndAsksTheLevel()
        Using boxes As New Boxes, launcher As New Form15
            ' With an empty level answer, a key press leaves the red target where it started.
            Dim unmoved = OpenTargetGame(launcher, boxes, "")
            Dim before = unmoved.Label1.Location
            Press(unmoved, "a")
            Assert.Equal(before, unmoved.Label1.Location)
            boxes.Seen.Clear()

            ' The second game opens cascaded, away from the container's left edge.
            Dim game = OpenTargetGame(launcher, boxes, 5)
            Assert.Equal({"Level: 5"}, boxes.Seen)
            Assert.True(game.Left > 0)
            ' The red target sits at half the form's width and the blue one 32 pixels to its left.
            ' Both sit at half the form's height minus 32.
            Assert.Equal(CInt(0.5 * game.Width), game.Label1.Left)
            Assert.Equal(game.Label1.Left - 32, game.Label2.Left)
            Assert.Equal(CInt(game.Height / 2 - 32), game.Label1.Top)
            Assert.Equal(game.Label1.Top, game.Label2.Top)
            Assert.Equal(Color.Red, game.Label1.BackColor)
            Assert.Equal(Color.Blue, game.Label2.BackColor)
            Assert.False(game.Button1.Visible)
        End Using
    End Sub

    <Fact>
    Public Sub HitsPaintTargetsBlackAndTheFifteenthShotLetsTheRunnerWin()
        Using boxes As New Boxes, launcher As New Form15
            Dim game = OpenTargetGame(launcher, boxes, 5)
            ' A click on a target paints it black without ending the round.
            Shoot(game.Label1, 1)
            Shoot(game.Label2, 1)
            Assert.Equal(Color.Black, game.Label1.BackColor)
            Assert.Equal(Color.Black, game.Label2.BackColor)
            ' Clicks on the form itself are counted: fourteen give no result, and the fifteenth
            ' shows the runner's win and the play-again button.
            Shoot(game, 14)
            Assert.Equal({"Level: 5"}, boxes.Seen)
            Shoot(game, 1)
            Assert.Equal({"Level: 5", "Winner: Running player wins!"}, boxes.Seen)
            Assert.True(game.Button1.Visible)
        End Using
    End Sub

    <Fact>
    Public Sub KeysMoveTargetsByTheLevelUntilBothAreHit()
        Using boxes As New Boxes, launcher As New Form15
            Dim game = OpenTargetGame(launcher, boxes, 7)
            Dim start = {game.Label1.Location, game.Label2.Location}
            Press(game, "a")
            ' At level 7, the a key moves red up and blue down by 7. The s key undoes that, and z
            ' moves red left and blue right by 7.
            Assert.Equal({start(0) + New Size(0, -7), start(1) + New Size(0, 7)}, {game.Label1.Location, game.Label2.Location})
            Press(game, "sz")
            Assert.Equal({start(0) + New Size(-7, 0), start(1) + New Size(7, 0)}, {game.Label1.Location, game.Label2.Location})
            ' The x key reverses z, and the net effect of these three keys brings both targets
            ' back to the start.
            Press(game, "xAS")
            Assert.Equal(start, {game.Label1.Location, game.Label2.Location})

            ' The backslash marks both targets as hit. The next movement key then declares the
            ' shooter the winner instead of moving the targets.
            Press(game, "\")
            Assert.Equal(Color.Black, game.Label1.BackColor)
            Assert.Equal(Color.Black, game.Label2.BackColor)
            Press(game, "a")
            Assert.Equal({"Level: 7", "Winner: Shooting player won!"}, boxes.Seen)
            Assert.Equal(start, {game.Label1.Location, game.Label2.Location})
            Assert.True(game.Button1.Visible)
        End Using
    End Sub

    <Fact>
    Public Sub EachKeyLetsTheRunnerWinPastItsOwnEdge()
        Using boxes As New Boxes, launcher As New Form15
            Dim game = OpenTargetGame(launcher, boxes, 20)
            ' Each entry holds a key, the target it pushes out, and the coordinate of that
            ' target's edge. With steps of 20, the win comes on the first step at or beyond the
            ' edge, so the final position lies between the edge minus 19 and the edge.
            For Each edge In {("a", game.Label1, -32), ("s", game.Label2, -32), ("z", game.Label1, -42), ("x", game.Label2, -46)}
                boxes.Seen.Clear()
                For attempt = 1 To 100
                    ' Presses stop once a box has been seen, so the outer count only caps the
                    ' number of attempts.
                    If boxes.Seen.Count = 0 Then Press(game, edge.Item1)
                Next
                Assert.Equal({"Winner: Running player wins!"}, boxes.Seen)
                Assert.InRange(Math.Min(edge.Item2.Top, edge.Item2.Left), edge.Item3 - 19, edge.Item3)
                ' Play again puts both targets back at the start before the next edge is tried.
                game.Button1.PerformClick()
            Next
        End Using
    End Sub

    <Fact>
    Public Sub PlayAgainRestoresTheStartAndAsksTheLevelAgain()
        Using boxes As New Boxes, launcher As New Form15
            Dim game = OpenTargetGame(launcher, boxes, 5)
            Dim start = {game.Label1.Location, game.Label2.Location}
            Press(game, "za\")
            Shoot(game, 15)
            boxes.Answer = "9"
            ' Moving the window shows that the restored positions do not depend on where the form
            ' sits.
            game.Left += 60
            game.Button1.PerformClick()
            ' Play again asks for the level again, and the new answer of 9 becomes the step size.
            Assert.Equal("Level: 9", boxes.Seen.Last())
            Assert.False(game.Button1.Visible)
            Assert.Equal(start, {game.Label1.Location, game.Label2.Location})
            Assert.Equal(Color.Red, game.Label1.BackColor)
            Assert.Equal(Color.Blue, game.Label2.BackColor)
            Press(game, "x")
            Assert.Equal(start(0).X + 9, game.Label1.Left)
            boxes.Seen.Clear()
            ' The shot count restarts too: fourteen clicks after play again raise no box.
            Shoot(game, 14)
            Assert.Empty(boxes.Seen)

            Shoot(game, 1)
            ' With a non-numeric level answer, the x key moves neither target.
            boxes.Answer = "none"
            game.Button1.PerformClick()
            Press(game, "x")
            Assert.Equal(start, {game.Label1.Location, game.Label2.Location})
        End Using
    End Sub

End Class
