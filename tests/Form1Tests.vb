''' <summary>
''' Drives a Form1 tic-tac-toe game through its buttons and menu, then checks the board, labels and
''' message boxes that result. Each test calls Play with a seed, which builds the form on its own
''' thread and hands it to the test body. The helpers Click, Choose, Text and Board reach the form's
''' controls by name. A timer inside Play records and closes every other open form, so boxes holds
''' their titles in the order they opened.
''' </summary>
Public Class Form1Tests
    ' The titles of the message boxes that the game opened, in order.
    Private ReadOnly boxes As New List(Of String)

    ' Runs body against a new, shown Form1 on a thread of its own, with Rnd seeded so the
    ' computer's random squares repeat, and closes each message box as soon as it opens.
    Private Sub Play(seed As Integer, body As Action(Of Form1))
        Dim failure As Exception = Nothing
        Dim run As New Threading.Thread(
            Sub()
                Try
                    ' A negative argument to Rnd before Randomize with a fixed seed makes the
                    ' sequence repeat on each run, so the seed alone fixes where the computer
                    ' plays.
                    Rnd(-1)
                    Randomize(seed)
                    ' The timer only ticks while a message loop runs, such as the loop of a modal
                    ' box the game shows, so each tick frees the body to carry on.
                    Using game As New Form1, closer As New Timer With {.Interval = 20}
                        AddHandler closer.Tick,
                            Sub()
                                For Each box As Form In Application.OpenForms.Cast(Of Form).ToList()
                                    ' Skipping the game keeps it open, and anything else is
                                    ' recorded by its title before it is closed.
                                    If box IsNot game Then
                                        boxes.Add(box.Text)
                                        box.Close()
                                    End If
                                Next
                            End Sub
                        closer.Start()
                        game.Show()
                        body(game)
                    End Using
                Catch ex As Exception
                    ' The exception is kept here, not lost on the worker thread, and is rethrown
                    ' after Join.
                    failure = ex
                End Try
            End Sub)
        ' Windows Forms controls need a single-threaded apartment, so the thread is set before
        ' Start.
        run.SetApartmentState(Threading.ApartmentState.STA)
        run.Start()
        run.Join()
        ' Capture and Throw rethrow the same exception with its original stack trace, so a failed
        ' assert points into the body.
        If failure IsNot Nothing Then Runtime.ExceptionServices.ExceptionDispatchInfo.Capture(failure).Throw()
    End Sub

    Private Shared Function Text(game As Form1, name As String) As String
        Return game.Controls(name).Text
    End Function

    Private Shared Function Board(game As Form1) As String
        ' Squares are read from Button1 to Button9, with an empty square as a dash, so X on
        ' Button1 and O on Button4 read X--O-----.
        Return String.Join("", Enumerable.Range(1, 9).Select(Function(n) If(Text(game, "Button" & n) = "", "-", Text(game, "Button" & n))))
    End Function

    Private Shared Sub Click(game As Form1, ParamArray squares As Integer())
        For Each n In squares
            ' PerformClick raises Click as a user would, so each square goes through the game's
            ' own handler, including the computer's reply.
            CType(game.Controls("Button" & n), Button).PerformClick()
        Next
    End Sub

    Private Shared Sub Choose(game As Form1, item As String)
        Dim menu = CType(game.Controls.Find("MenuStrip1", True)(0), MenuStrip)
        ' Only the items under each top-level menu are searched, and First throws if no item has
        ' that name.
        menu.Items.Cast(Of ToolStripMenuItem).SelectMany(Function(top) top.DropDownItems.Cast(Of ToolStripItem)).First(Function(i) i.Name = item).PerformClick()
    End Sub

    <Fact>
    Public Sub StartShowsAnEmptyBoardAndNoGames()
        Play(1, Sub(game)
                    Assert.Equal("---------", Board(game))
                    Assert.Equal("0", Text(game, "Label2"))
                    Assert.Equal("You are playing an easy game", Text(game, "Label11"))
                End Sub)
    End Sub

    <Fact>
    Public Sub ClickPlacesXAndTheComputerAnswersWithOneO()
        Play(1, Sub(game)
                    Click(game, 1)
                    Assert.Equal("X--O-----", Board(game))
                    ' Square 4 already holds O, so this click leaves the board unchanged.
                    Click(game, 4)
                    Assert.Equal("X--O-----", Board(game))
                End Sub)
    End Sub

    <Fact>
    Public Sub EasyPlaysARandomEmptySquareWithoutBlocking()
        Play(3, Sub(game)
                    Choose(game, "HardToolStripMenuItem")
                    Choose(game, "EasyToolStripMenuItem")
                    Assert.Equal("You are playing an easy game", Text(game, "Label11"))
                    Click(game, 1, 9)
                    ' With seed 3, O takes 7 and 8 and leaves X's 1-5-9 diagonal open, while the
                    ' Master test with the same seed shows O on 5.
                    Assert.Equal("X-----OOX", Board(game))
                End Sub)
    End Sub

    <Fact>
    Public Sub MasterChallengeBlocksTwoXInALine()
        Play(3, Sub(game)
                    Choose(game, "HardToolStripMenuItem")
                    Assert.Equal("Difficulty is set to Master Challenge", Text(game, "Label11"))
                    Click(game, 1, 9)
                    Assert.Equal("X---O-O-X", Board(game))
                End Sub)
    End Sub

    <Fact>
    Public Sub T3ToughnessCompletesItsOwnLineBeforeBlocking()
        Play(1, Sub(game)
                    Choose(game, "T3ToughnessToolStripMenuItem")
                    Assert.Equal("Difficulty is set to T3 Toughness factor", Text(game, "Label11"))
                    Click(game, 1, 9)
                    ' After X takes 7, X threatens 7-8-9. Label6 moving to 1 while Label5 stays 0
                    ' shows that O finished 4-5-6 instead of blocking.
                    Assert.Equal("X--OO---X", Board(game))
                    Click(game, 7)
                    Assert.Equal("1", Text(game, "Label6"))
                    Assert.Equal("0", Text(game, "Label5"))
                    Assert.Equal("100 %", Text(game, "Label8"))
                End Sub)
    End Sub

    <Fact>
    Public Sub XWinIsAnnouncedCountedAndClearsTheBoard()
        Play(3, Sub(game)
                    ' X ends with 1, 5 and 9, a diagonal. Exactly one box opens and the board is
                    ' emptied for the next game.
                    Click(game, 1, 9, 5)
                    Assert.Single(boxes)
                    Assert.Equal("1", Text(game, "Label5"))
                    Assert.Equal("1", Text(game, "Label2"))
                    Assert.Equal("100 %", Text(game, "Label7"))
                    Assert.Equal("---------", Board(game))
                End Sub)
    End Sub

    <Fact>
    Public Sub FullBoardWithNoLineIsGameOverAndUndecided()
        Play(12, Sub(game)
                     ' Five X moves and four replies fill all nine squares with no line.
                     Click(game, 2, 4, 5, 3, 9)
                     Assert.Equal("1", Text(game, "Label2"))
                     Assert.Equal("0", Text(game, "Label5"))
                     Assert.Equal("0", Text(game, "Label6"))
                     Assert.Equal("100 %", Text(game, "Label10"))
                     Assert.Equal("---------", Board(game))
                 End Sub)
    End Sub

    <Fact>
    Public Sub WinOnTheLastSquareIsNotAlsoGameOver()
        Play(2, Sub(game)
                    ' The fifth X fills the board and completes a line, so only the win box opens
                    ' and Label10 stays 0 %.
                    Click(game, 1, 3, 7, 9, 5)
                    Assert.Single(boxes)
                    Assert.Equal("1", Text(game, "Label2"))
                    Assert.Equal("0 %", Text(game, "Label10"))
                End Sub)
    End Sub

    <Fact>
    Public Sub ResetGameClearsTotalsPercentagesAndBoard()
        Play(3, Sub(game)
                    Click(game, 1, 9, 5)
                    Choose(game, "ResetGameToolStripMenuItem")
                    Assert.Equal("---------", Board(game))
                    ' After a reset these labels are blank rather than zero, while Label5 shows 0.
                    Assert.Equal("", Text(game, "Label2"))
                    Assert.Equal("0", Text(game, "Label5"))
                    Assert.Equal("", Text(game, "Label7"))
                    Assert.Equal("", Text(game, "Label10"))
                End Sub)
    End Sub

    <Fact>
    Public Sub AboutT3OpensTheAboutBox()
        Play(1, Sub(game) Choose(game, "AboutT3ToolStripMenuItem"))
        ' The title is checked after Play returns, by which time the timer has recorded and closed
        ' the box.
        Assert.Equal({"About T3"}, boxes)
    End Sub
End Class
