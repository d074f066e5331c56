''' <summary>
''' Plays tic-tac-toe between a person clicking nine buttons as X and the computer as O, and keeps
''' running totals of wins, games and percentages on labels. The board lives in nine string fields,
''' and every change is drawn through shows, which copies them to the buttons and then runs
''' checkopen and wins. A win or a full board calls reset, which counts the game, clears the squares
''' and redraws, so any check that follows finds an empty board. After each X click the form calls
''' myturn, which places O according to the difficulty field: at random, through diff (block X), or
''' through diff3 (block X, but prefer completing an O line). The menu handlers set the difficulty,
''' zero the totals or end the program.
''' </summary>
Public Class Form1
    ''' <summary>
    ''' Board squares hold "" for empty, "X" or "O". The eight lines tested in wins treat them as a
    ''' 3×3 grid numbered row by row: 1-2-3 is a row, 1-4-7 is a column, and 1-5-9 and 3-5-7 are the
    ''' diagonals.
    ''' </summary>
    Dim p1, p2, p3, p4, p5, p6, p7, p8, p9 As String
    ''' <summary>
    ''' Scratch state shared between methods. plc is a random square from 1 to 9. mdv is a flag that
    ''' checkopen, myturn and myturndiff each overwrite. mv is the square diff and diff3 pick for O.
    ''' The rest hold winperc's results.
    ''' </summary>
    Dim plc, mdv, mv, xwp, owp, undec, undecp As Integer
    ''' <summary>
    ''' xw and ow count wins. gp counts finished games, both wins and full boards. difficulty
    ''' selects the computer's play in myturn: 0 is random, 1 uses diff and 2 uses diff3.
    ''' </summary>
    Dim xw As Integer = 0, ow As Integer = 0, gp As Integer = 0, difficulty As Integer = 0
    Dim sound1 As New System.Media.SoundPlayer
    ''' <summary>
    ''' Starts with an empty board and draws it; the checks that shows runs find nothing on an empty
    ''' board.
    ''' </summary>
    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        p1 = ""
        p2 = ""
        p3 = ""
        p4 = ""
        p5 = ""
        p6 = ""
        p7 = ""
        p8 = ""
        p9 = ""
        shows()
    End Sub
    ''' <summary>
    ''' Copies the nine fields onto the buttons and then runs the end-of-game checks. reset calls
    ''' this again, which nests calls through checkopen and wins. The nesting stops because the
    ''' board is then empty and neither check fires.
    ''' </summary>
    Public Sub shows()
        Button1.Text = p1
        Button2.Text = p2
        Button3.Text = p3
        Button4.Text = p4
        Button5.Text = p5
        Button6.Text = p6
        Button7.Text = p7
        Button8.Text = p8
        Button9.Text = p9
        ' The buttons are updated first, so the winning or last mark is already visible when the
        ' message box appears.
        checkopen()
        wins()
    End Sub
    ''' <summary>
    ''' Tests the eight lines for three X, then the same eight lines for three O. A hit calls xwin
    ''' or owin, whose reset empties the board. Every later test in the same call therefore fails,
    ''' so one call scores at most one win.
    ''' </summary>
    Public Sub wins()
        If p1 = "X" Then
            If p2 = "X" Then
                If p3 = "X" Then
                    xwin()
                End If
            End If
        End If
        If p4 = "X" Then
            If p5 = "X" Then
                If p6 = "X" Then
                    xwin()
                End If
            End If
        End If
        If p7 = "X" Then
            If p8 = "X" Then
                If p9 = "X" Then
                    xwin()
                End If
            End If
        End If
        If p1 = "X" Then
            If p4 = "X" Then
                If p7 = "X" Then
                    xwin()
                End If
            End If
        End If
        If p2 = "X" Then
            If p5 = "X" Then
                If p8 = "X" Then
                    xwin()
                End If
            End If
        End If
        If p3 = "X" Then
            If p6 = "X" Then
                If p9 = "X" Then
                    xwin()
                End If
            End If
        End If
        If p1 = "X" Then
            If p5 = "X" Then
                If p9 = "X" Then
                    xwin()
                End If
            End If
        End If
        If p3 = "X" Then
            If p5 = "X" Then
                If p7 = "X" Then
                    xwin()
                End If
            End If
        End If
        If p1 = "O" Then
            If p2 = "O" Then
                If p3 = "O" Then
                    owin()
                End If
            End If
        End If
        If p4 = "O" Then
            If p5 = "O" Then
                If p6 = "O" Then
                    owin()
                End If
            End If
        End If
        If p7 = "O" Then
            If p8 = "O" Then
                If p9 = "O" Then
                    owin()
                End If
            End If
        End If
        If p1 = "O" Then
            If p4 = "O" Then
                If p7 = "O" Then
                    owin()
                End If
            End If
        End If
        If p2 = "O" Then
            If p5 = "O" Then
                If p8 = "O" Then
                    owin()
                End If
            End If
        End If
        If p3 = "O" Then
            If p6 = "O" Then
                If p9 = "O" Then
                    owin()
                End If
            End If
        End If
        If p1 = "O" Then
            If p5 = "O" Then
                If p9 = "O" Then
                    owin()
                End If
            End If
        End If
        If p3 = "O" Then
            If p5 = "O" Then
                If p7 = "O" Then
                    owin()
                End If
            End If
        End If
    End Sub
    ''' <summary>
    ''' Scores a game for X. Audio.Play given only a path plays in the background, so the sound runs
    ''' while the message box waits. reset runs before winperc, so the percentages already include
    ''' this game in gp.
    ''' </summary>
    Public Sub xwin()
        My.Computer.Audio.Play("q8.dll")
        xw = xw + 1
        MessageBox.Show("X wins")
        reset()
        winperc()
        Label5.Text = xw
    End Sub
    ''' <summary>
    ''' Works like xwin but for O, with its own sound file and Label6.
    ''' </summary>
    Public Sub owin()
        My.Computer.Audio.Play("q7.dll")
        ow = ow + 1
        MessageBox.Show("O wins")
        reset()
        winperc()
        Label6.Text = ow
    End Sub
    ''' <summary>
    ''' Turns the totals into whole percentages, rounding half up by adding 0.5 before Int. Example:
    ''' xw = 1, ow = 2 and gp = 3 give 33.33 + 0.5 → 33 and 66.67 + 0.5 → 67. Each figure is rounded
    ''' on its own, so the three need not sum to 100: one X win, one O win and one draw in three
    ''' games shows 33, 33 and 33.
    ''' </summary>
    Public Sub winperc()
        ' Skipped until a game has finished, which keeps the divisions off zero and leaves the
        ' labels unchanged.
        If gp > 0 Then
            xwp = Int((xw / gp) * 100 + 0.5)
            owp = Int((ow / gp) * 100 + 0.5)
            Label7.Text = xwp & " %"
            Label8.Text = owp & " %"
            ' Games counted in gp but in neither win total, which are the ones reset ended on a
            ' full board.
            undec = gp - xw - ow
            undecp = Int((undec / gp) * 100 + 0.5)
            Label10.Text = undecp & " %"
        End If
    End Sub
    ''' <summary>
    ''' Ends the current game: it counts the game, shows the count, clears all nine squares and
    ''' redraws. Wins and full boards both come through here, so gp exceeds xw + ow by the number of
    ''' draws.
    ''' </summary>
    Public Sub reset()
        gp = gp + 1
        Label2.Text = gp
        p1 = ""
        p2 = ""
        p3 = ""
        p4 = ""
        p5 = ""
        p6 = ""
        p7 = ""
        p8 = ""
        p9 = ""
        shows()
        winperc()
    End Sub
    ''' <summary>
    ''' Ends the game as a draw when no square is empty. wins runs first, so a line completed with
    ''' the ninth mark is scored as a win. That win's reset leaves empty squares, so the same board
    ''' is not also reported as Game Over.
    ''' </summary>
    Public Sub checkopen()
        wins()
        ' mdv becomes 1 if any square is still empty, and stays 0 only when all nine are filled.
        mdv = 0
        If p1 = "" Then
            mdv = 1
        End If
        If p2 = "" Then
            mdv = 1
        End If
        If p3 = "" Then
            mdv = 1
        End If
        If p4 = "" Then
            mdv = 1
        End If
        If p5 = "" Then
            mdv = 1
        End If
        If p6 = "" Then
            mdv = 1
        End If
        If p7 = "" Then
            mdv = 1
        End If
        If p8 = "" Then
            mdv = 1
        End If
        If p9 = "" Then
            mdv = 1
        End If
        If mdv = 0 Then
            MessageBox.Show("Game Over")
            ' When this is reached from myturn, the board is now empty, so the computer makes the
            ' first move of the new game.
            reset()
        End If
    End Sub
    ''' <summary>
    ''' Makes the computer's move as O, choosing by difficulty. Only one branch runs, because none
    ''' of the three changes difficulty. The random branch writes the field but does not redraw it;
    ''' the button handler's later shows puts it on screen.
    ''' </summary>
    Public Sub myturn()
        ' If the board were full this clears it first, so the random searches below always have an
        ' empty square to land on and their retries end.
        checkopen()
        If difficulty = 1 Then
            diff()
        End If
        If difficulty = 2 Then
            diff3()
        End If
        If difficulty = 0 Then
            ' Cleared here because checkopen leaves mdv at 1 whenever a square is empty; from now
            ' on it means an O was placed.
            mdv = 0
            ' Rnd lies in [0, 1), so Rnd * 9 + 1 lies in [1, 10) and Int gives 1 to 9. For
            ' example, Rnd = 0.5 gives 5.5 and square 5.
            plc = Int((Rnd() * 9) + 1)
            If plc = 1 Then
                If p1 = "" Then
                    p1 = "O"
                    mdv = 1
                End If
            End If
            If plc = 2 Then
                If p2 = "" Then
                    p2 = "O"
                    mdv = 1
                End If
            End If
            If plc = 3 Then
                If p3 = "" Then
                    p3 = "O"
                    mdv = 1
                End If
            End If
            If plc = 4 Then
                If p4 = "" Then
                    p4 = "O"
                    mdv = 1
                End If
            End If
            If plc = 5 Then
                If p5 = "" Then
                    p5 = "O"
                    mdv = 1
                End If
            End If
            If plc = 6 Then
                If p6 = "" Then
                    p6 = "O"
                    mdv = 1
                End If
            End If
            If plc = 7 Then
                If p7 = "" Then
                    p7 = "O"
                    mdv = 1
                End If
            End If
            If plc = 8 Then
                If p8 = "" Then
                    p8 = "O"
                    mdv = 1
                End If
            End If
            If plc = 9 Then
                If p9 = "" Then
                    p9 = "O"
                    mdv = 1
                End If
            End If
            ' The picked square was taken, so the method tries again. Each retry is a nested call
            ' that also reruns checkopen. With k empty squares, each attempt succeeds with chance
            ' k/9.
            If mdv = 0 Then
                myturn()
            End If
        End If
    End Sub
    Private Sub ExitToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExitToolStripMenuItem.Click
        End
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' A click on a filled square is ignored. An empty square gets X, the board is redrawn and
        ' checked, and then, unless that ended the game and cleared the board, the computer
        ' answers and the board is checked again.
        If p1 = "" Then
            p1 = "X"
            shows()
            wins()
            If p1 = "X" Then myturn()
            ' Draws the O placed by myturn's random branch, which does not redraw itself, and
            ' checks whether it won.
            shows()
            wins()
        End If
    End Sub

    ''' <summary>
    ''' Same flow as Button1_Click, using p2; the other square handlers below differ only in their
    ''' square.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        If p2 = "" Then
            p2 = "X"
            shows()
            wins()
            If p2 = "X" Then myturn()
            shows()
            wins()
        End If
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        If p3 = "" Then
            p3 = "X"
            shows()
            wins()
            If p3 = "X" Then myturn()
            shows()
            wins()
        End If
    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        If p4 = "" Then
            p4 = "X"
            shows()
            wins()
            If p4 = "X" Then myturn()
            shows()
            wins()
        End If
    End Sub

    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        If p5 = "" Then
            p5 = "X"
            shows()
            wins()
            If p5 = "X" Then myturn()
            shows()
            wins()
        End If
    End Sub

    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        If p6 = "" Then
            p6 = "X"
            shows()
            wins()
            If p6 = "X" Then myturn()
            shows()
            wins()
        End If
    End Sub

    Private Sub Button7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button7.Click
        If p7 = "" Then
            p7 = "X"
            shows()
            wins()
            If p7 = "X" Then myturn()
            shows()
            wins()
        End If
    End Sub

    Private Sub Button8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button8.Click
        If p8 = "" Then
            p8 = "X"
            shows()
            wins()
            If p8 = "X" Then myturn()
            shows()
            wins()
        End If
    End Sub

    Private Sub Button9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button9.Click
        If p9 = "" Then
            p9 = "X"
            shows()
            wins()
            If p9 = "X" Then myturn()
            shows()
            wins()
        End If
    End Sub

    ''' <summary>
    ''' Easy: myturn places O on a random empty square. The change applies from the next computer
    ''' move; the board and totals are kept.
    ''' </summary>
    Private Sub EasyToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EasyToolStripMenuItem.Click
        difficulty = 0
        MessageBox.Show("set to easy")
        Label11.Text = "You are playing an easy game"
    End Sub

    ''' <summary>
    ''' difficulty 1 makes myturn call diff, which blocks X but never looks for an O line to
    ''' complete.
    ''' </summary>
    Private Sub HardToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HardToolStripMenuItem.Click
        difficulty = 1
        MessageBox.Show("Set to Master Challenge!!!")
        Label11.Text = "Difficulty is set to Master Challenge"
    End Sub
    ''' <summary>
    ''' Picks O's square by blocking. Each of the 24 tests looks at one line with two X and an empty
    ''' third square, and stores that square in mv. Later tests overwrite earlier ones, so when
    ''' several lines threaten, the last one in this order is blocked. Example: X on 1, 2 and 5 with
    ''' 3 and 9 empty sets mv = 3 from the top row, then mv = 9 from the 1-5-9 diagonal, so O goes
    ''' to 9.
    ''' </summary>
    Public Sub diff()
        ' 0 means no block found yet; real squares are 1 to 9.
        mv = 0
        If p1 = "X" Then
            If p2 = "X" Then
                If p3 = "" Then
                    mv = 3
                End If
            End If
        End If
        If p2 = "X" Then
            If p3 = "X" Then
                If p1 = "" Then
                    mv = 1
                End If
            End If
        End If
        If p1 = "X" Then
            If p3 = "X" Then
                If p2 = "" Then
                    mv = 2
                End If
            End If
        End If
        If p4 = "X" Then
            If p5 = "X" Then
                If p6 = "" Then
                    mv = 6
                End If
            End If
        End If
        If p5 = "X" Then
            If p6 = "X" Then
                If p4 = "" Then
                    mv = 4
                End If
            End If
        End If
        If p4 = "X" Then
            If p6 = "X" Then
                If p5 = "" Then
                    mv = 5
                End If
            End If
        End If
        If p7 = "X" Then
            If p8 = "X" Then
                If p9 = "" Then
                    mv = 9
                End If
            End If
        End If
        If p8 = "X" Then
            If p9 = "X" Then
                If p7 = "" Then
                    mv = 7
                End If
            End If
        End If
        If p7 = "X" Then
            If p9 = "X" Then
                If p8 = "" Then
                    mv = 8
                End If
            End If
        End If
        If p1 = "X" Then
            If p4 = "X" Then
                If p7 = "" Then
                    mv = 7
                End If
            End If
        End If
        If p1 = "X" Then
            If p7 = "X" Then
                If p4 = "" Then
                    mv = 4
                End If
            End If
        End If
        If p4 = "X" Then
            If p7 = "X" Then
                If p1 = "" Then
                    mv = 1
                End If
            End If
        End If
        If p2 = "X" Then
            If p5 = "X" Then
                If p8 = "" Then
                    mv = 8
                End If
            End If
        End If
        If p2 = "X" Then
            If p8 = "X" Then
                If p5 = "" Then
                    mv = 5
                End If
            End If
        End If
        If p5 = "X" Then
            If p8 = "X" Then
                If p2 = "" Then
                    mv = 2
                End If
            End If
        End If
        If p3 = "X" Then
            If p6 = "X" Then
                If p9 = "" Then
                    mv = 9
                End If
            End If
        End If
        If p3 = "X" Then
            If p9 = "X" Then
                If p6 = "" Then
                    mv = 6
                End If
            End If
        End If
        If p6 = "X" Then
            If p9 = "X" Then
                If p3 = "" Then
                    mv = 3
                End If
            End If
        End If
        If p1 = "X" Then
            If p5 = "X" Then
                If p9 = "" Then
                    mv = 9
                End If
            End If
        End If
        If p1 = "X" Then
            If p9 = "X" Then
                If p5 = "" Then
                    mv = 5
                End If
            End If
        End If
        If p5 = "X" Then
            If p9 = "X" Then
                If p1 = "" Then
                    mv = 1
                End If
            End If
        End If
        If p3 = "X" Then
            If p5 = "X" Then
                If p7 = "" Then
                    mv = 7
                End If
            End If
        End If
        If p5 = "X" Then
            If p7 = "X" Then
                If p3 = "" Then
                    mv = 3
                End If
            End If
        End If
        If p3 = "X" Then
            If p7 = "X" Then
                If p5 = "" Then
                    mv = 5
                End If
            End If
        End If
        ' No threat: myturndiff leaves a random empty square in mv, so one of the assignments
        ' below always runs.
        If mv = 0 Then
            myturndiff()
        End If
        If mv = 1 Then
            p1 = "O"
        End If
        If mv = 2 Then
            p2 = "O"
        End If
        If mv = 3 Then
            p3 = "O"
        End If
        If mv = 4 Then
            p4 = "O"
        End If
        If mv = 5 Then
            p5 = "O"
        End If
        If mv = 6 Then
            p6 = "O"
        End If
        If mv = 7 Then
            p7 = "O"
        End If
        If mv = 8 Then
            p8 = "O"
        End If
        If mv = 9 Then
            p9 = "O"
        End If
        ' Unlike the easy branch, this draws the new O and checks for its win at once. The button
        ' handler's later shows and wins then find either the same board or an empty one.
        shows()
        wins()
    End Sub
    ''' <summary>
    ''' Runs the same blocking tests as diff, then 24 matching tests for two O and an empty third
    ''' square. The O tests run later and overwrite mv, so finishing an O line takes priority over
    ''' blocking X. Example: X on 4 and 5 with 6 empty, and O on 1 and 2 with 3 empty, first sets mv
    ''' = 6, then mv = 3, so O completes the top row.
    ''' </summary>
    Public Sub diff3()
        mv = 0
        If p1 = "X" Then
            If p2 = "X" Then
                If p3 = "" Then
                    mv = 3
                End If
            End If
        End If
        If p2 = "X" Then
            If p3 = "X" Then
                If p1 = "" Then
                    mv = 1
                End If
            End If
        End If
        If p1 = "X" Then
            If p3 = "X" Then
                If p2 = "" Then
                    mv = 2
                End If
            End If
        End If
        If p4 = "X" Then
            If p5 = "X" Then
                If p6 = "" Then
                    mv = 6
                End If
            End If
        End If
        If p5 = "X" Then
            If p6 = "X" Then
                If p4 = "" Then
                    mv = 4
                End If
            End If
        End If
        If p4 = "X" Then
            If p6 = "X" Then
                If p5 = "" Then
                    mv = 5
                End If
            End If
        End If
        If p7 = "X" Then
            If p8 = "X" Then
                If p9 = "" Then
                    mv = 9
                End If
            End If
        End If
        If p8 = "X" Then
            If p9 = "X" Then
                If p7 = "" Then
                    mv = 7
                End If
            End If
        End If
        If p7 = "X" Then
            If p9 = "X" Then
                If p8 = "" Then
                    mv = 8
                End If
            End If
        End If
        If p1 = "X" Then
            If p4 = "X" Then
                If p7 = "" Then
                    mv = 7
                End If
            End If
        End If
        If p1 = "X" Then
            If p7 = "X" Then
                If p4 = "" Then
                    mv = 4
                End If
            End If
        End If
        If p4 = "X" Then
            If p7 = "X" Then
                If p1 = "" Then
                    mv = 1
                End If
            End If
        End If
        If p2 = "X" Then
            If p5 = "X" Then
                If p8 = "" Then
                    mv = 8
                End If
            End If
        End If
        If p2 = "X" Then
            If p8 = "X" Then
                If p5 = "" Then
                    mv = 5
                End If
            End If
        End If
        If p5 = "X" Then
            If p8 = "X" Then
                If p2 = "" Then
                    mv = 2
                End If
            End If
        End If
        If p3 = "X" Then
            If p6 = "X" Then
                If p9 = "" Then
                    mv = 9
                End If
            End If
        End If
        If p3 = "X" Then
            If p9 = "X" Then
                If p6 = "" Then
                    mv = 6
                End If
            End If
        End If
        If p6 = "X" Then
            If p9 = "X" Then
                If p3 = "" Then
                    mv = 3
                End If
            End If
        End If
        If p1 = "X" Then
            If p5 = "X" Then
                If p9 = "" Then
                    mv = 9
                End If
            End If
        End If
        If p1 = "X" Then
            If p9 = "X" Then
                If p5 = "" Then
                    mv = 5
                End If
            End If
        End If
        If p5 = "X" Then
            If p9 = "X" Then
                If p1 = "" Then
                    mv = 1
                End If
            End If
        End If
        If p3 = "X" Then
            If p5 = "X" Then
                If p7 = "" Then
                    mv = 7
                End If
            End If
        End If
        If p5 = "X" Then
            If p7 = "X" Then
                If p3 = "" Then
                    mv = 3
                End If
            End If
        End If
        If p3 = "X" Then
            If p7 = "X" Then
                If p5 = "" Then
                    mv = 5
                End If
            End If
        End If
        ' The O tests start here; any match replaces a block chosen above.
        If p1 = "O" Then
            If p2 = "O" Then
                If p3 = "" Then
                    mv = 3
                End If
            End If
        End If
        If p2 = "O" Then
            If p3 = "O" Then
                If p1 = "" Then
                    mv = 1
                End If
            End If
        End If
        If p1 = "O" Then
            If p3 = "O" Then
                If p2 = "" Then
                    mv = 2
                End If
            End If
        End If
        If p4 = "O" Then
            If p5 = "O" Then
                If p6 = "" Then
                    mv = 6
                End If
            End If
        End If
        If p5 = "O" Then
            If p6 = "O" Then
                If p4 = "" Then
                    mv = 4
                End If
            End If
        End If
        If p4 = "O" Then
            If p6 = "O" Then
                If p5 = "" Then
                    mv = 5
                End If
            End If
        End If
        If p7 = "O" Then
            If p8 = "O" Then
                If p9 = "" Then
                    mv = 9
                End If
            End If
        End If
        If p8 = "O" Then
            If p9 = "O" Then
                If p7 = "" Then
                    mv = 7
                End If
            End If
        End If
        If p7 = "O" Then
            If p9 = "O" Then
                If p8 = "" Then
                    mv = 8
                End If
            End If
        End If
        If p1 = "O" Then
            If p4 = "O" Then
                If p7 = "" Then
                    mv = 7
                End If
            End If
        End If
        If p1 = "O" Then
            If p7 = "O" Then
                If p4 = "" Then
                    mv = 4
                End If
            End If
        End If
        If p4 = "O" Then
            If p7 = "O" Then
                If p1 = "" Then
                    mv = 1
                End If
            End If
        End If
        If p2 = "O" Then
            If p5 = "O" Then
                If p8 = "" Then
                    mv = 8
                End If
            End If
        End If
        If p2 = "O" Then
            If p8 = "O" Then
                If p5 = "" Then
                    mv = 5
                End If
            End If
        End If
        If p5 = "O" Then
            If p8 = "O" Then
                If p2 = "" Then
                    mv = 2
                End If
            End If
        End If
        If p3 = "O" Then
            If p6 = "O" Then
                If p9 = "" Then
                    mv = 9
                End If
            End If
        End If
        If p3 = "O" Then
            If p9 = "O" Then
                If p6 = "" Then
                    mv = 6
                End If
            End If
        End If
        If p6 = "O" Then
            If p9 = "O" Then
                If p3 = "" Then
                    mv = 3
                End If
            End If
        End If
        If p1 = "O" Then
            If p5 = "O" Then
                If p9 = "" Then
                    mv = 9
                End If
            End If
        End If
        If p1 = "O" Then
            If p9 = "O" Then
                If p5 = "" Then
                    mv = 5
                End If
            End If
        End If
        If p5 = "O" Then
            If p9 = "O" Then
                If p1 = "" Then
                    mv = 1
                End If
            End If
        End If
        If p3 = "O" Then
            If p5 = "O" Then
                If p7 = "" Then
                    mv = 7
                End If
            End If
        End If
        If p5 = "O" Then
            If p7 = "O" Then
                If p3 = "" Then
                    mv = 3
                End If
            End If
        End If
        If p3 = "O" Then
            If p7 = "O" Then
                If p5 = "" Then
                    mv = 5
                End If
            End If
        End If
        ' As in diff, the random fallback fills mv only when neither side has two in an open line.
        If mv = 0 Then
            myturndiff()
        End If
        If mv = 1 Then
            p1 = "O"
        End If
        If mv = 2 Then
            p2 = "O"
        End If
        If mv = 3 Then
            p3 = "O"
        End If
        If mv = 4 Then
            p4 = "O"
        End If
        If mv = 5 Then
            p5 = "O"
        End If
        If mv = 6 Then
            p6 = "O"
        End If
        If mv = 7 Then
            p7 = "O"
        End If
        If mv = 8 Then
            p8 = "O"
        End If
        If mv = 9 Then
            p9 = "O"
        End If
        shows()
        wins()
    End Sub
    ''' <summary>
    ''' Chooses a random empty square for diff and diff3 and leaves it in mv; it places nothing
    ''' itself. mdv takes the square's number rather than 1, but is only tested against 0. The
    ''' caller must leave at least one empty square, which myturn's checkopen ensures; otherwise the
    ''' retries could not end.
    ''' </summary>
    Public Sub myturndiff()
        mdv = 0
        plc = Int((Rnd() * 9) + 1)
        If plc = 1 Then
            If p1 = "" Then
                mv = 1
                mdv = 1
            End If
        End If
        If plc = 2 Then
            If p2 = "" Then
                mv = 2
                mdv = 2
            End If
        End If
        If plc = 3 Then
            If p3 = "" Then
                mv = 3
                mdv = 3
            End If
        End If
        If plc = 4 Then
            If p4 = "" Then
                mv = 4
                mdv = 4
            End If
        End If
        If plc = 5 Then
            If p5 = "" Then
                mv = 5
                mdv = 5
            End If
        End If
        If plc = 6 Then
            If p6 = "" Then
                mv = 6
                mdv = 6
            End If
        End If
        If plc = 7 Then
            If p7 = "" Then
                mv = 7
                mdv = 7
            End If
        End If
        If plc = 8 Then
            If p8 = "" Then
                mv = 8
                mdv = 8
            End If
        End If

        If plc = 9 Then
            If p9 = "" Then
                mv = 9
                mdv = 9
            End If
        End If
        ' The square was taken, so the method retries with a fresh draw through a nested call.
        If mdv = 0 Then
            myturndiff()
        End If
    End Sub
    Private Sub AboutT3ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AboutT3ToolStripMenuItem.Click
        MessageBox.Show("T3, Tic Tac Toe by SyvoTo", "About T3")
    End Sub

    ''' <summary>
    ''' Starts the statistics over. It zeros all three counters and clears the board without
    ''' counting a game, which calling reset would do. difficulty is left as it is. Label2 and the
    ''' percentage labels are blanked, while the two win labels show 0.
    ''' </summary>
    Private Sub ResetGameToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ResetGameToolStripMenuItem.Click
        xw = 0
        ow = 0
        gp = 0
        p1 = ""
        p2 = ""
        p3 = ""
        p4 = ""
        p5 = ""
        p6 = ""
        p7 = ""
        p8 = ""
        p9 = ""
        Label2.Text = ""
        Label5.Text = "0"
        Label7.Text = ""
        Label6.Text = "0"
        Label8.Text = ""
        Label10.Text = ""
        ' Redraws the empty buttons; the checks it runs find nothing on an empty board.
        shows()
    End Sub

    Private Sub SoundPlayer1_LoadCompleted(ByVal sender As System.Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs) Handles SoundPlayer1.LoadCompleted

    End Sub

    ''' <summary>
    ''' difficulty 2 makes myturn call diff3. The value is set before the message box, and a box
    ''' with only text and caption offers just OK, so the setting holds whatever the user does with
    ''' it.
    ''' </summary>
    Private Sub T3ToughnessToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles T3ToughnessToolStripMenuItem.Click
        difficulty = 2
        MessageBox.Show("Are you sure?", "Set to T3 Toughness, good luck!!!")
        Label11.Text = "Difficulty is set to T3 Toughness factor"
    End Sub
End Class
