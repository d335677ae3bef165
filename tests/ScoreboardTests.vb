Imports System.Windows.Forms
Imports Xunit

Public Class ScoreboardTests
    <Fact>
    Public Sub ProgramOpensTheScoreboardAsItsMainFormWithEveryLabel()
        ' Run starts the program through its Main, hands the first open form to this check once
        ' the program goes idle, then closes the form.
        TheProgram.Run(
            Sub(form)
                Dim board = Assert.IsType(Of Global._500_Rummy.Scoreboard)(form)
                Assert.True(board.Visible)
                Assert.Equal("Scoreboard", board.Text)
                Assert.Equal(FormStartPosition.CenterScreen, board.StartPosition)
                Assert.NotNull(board.Icon)
                Assert.Equal("Current Scores", board.GroupBox1.Text)
                Dim labels = board.GroupBox1.Controls.OfType(Of Label)().ToList()
                Dim texts = labels.Select(Function(label) label.Text).ToList()
                ' Each heading only has to appear at least once among the group box's label texts.
                For Each heading In {"Player", "North", "Rnd 1", "Rnd 2", "Rnd 3", "Rnd 4", "Rnd 5", "Rnd 6",
                                     "Game Scores Player:-", "Game Scores North:-"}
                    Assert.Contains(heading, texts)
                Next
                For Each row In {"Meld Scores :", "Points Hand :", "Net Score :"}
                    ' Each row label must appear exactly twelve times, so a missing or extra copy
                    ' fails.
                    Assert.Equal(12, texts.Where(Function(text) text = row).Count())
                Next
                ' Mono paints the text of the Fixed3D labels only with compatible text rendering.
                Assert.All(labels, Sub(label) Assert.True(label.UseCompatibleTextRendering, label.Name))
                Assert.Equal("&Finished", board.Button1.Text)
            End Sub)
    End Sub

    <Fact>
    Public Sub FinishedHidesTheScoreboardSoThatTheSameOneShowsAgain()
        TheProgram.Run(
            Sub(form)
                Dim board = DirectCast(form, Global._500_Rummy.Scoreboard)
                board.LblGameScoreP.Text = "Game Scores Player:- 320"
                ' PerformClick raises Click at once on this thread, so the hidden state can be
                ' checked on the next line.
                board.Button1.PerformClick()
                Assert.False(board.Visible)
                Assert.False(board.IsDisposed)
                ' The My.Forms default instance comes back as the same object because the form was
                ' hidden, not closed or disposed.
                Dim again = Global._500_Rummy.My.MyProject.Forms.Scoreboard
                Assert.Same(board, again)
                again.Show()
                Assert.True(board.Visible)
                ' The text set before the click survives because the form kept its state while
                ' hidden.
                Assert.Equal("Game Scores Player:- 320", board.LblGameScoreP.Text)
            End Sub)
    End Sub
End Class
