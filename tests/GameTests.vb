<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

Public Class GameTests

    ' The default Form2 instance that My.MyApplication opens and ClassModule paints on,
    ' made anew and shown, which runs its Load.
    Private Shared Function StartGame(Optional ByVal before As Color = Nothing) As Form2
        ' Stopping the timer before the default instance is discarded means the old form's ticks
        ' no longer fire. Setting the instance to Nothing makes the next My.Forms access build a
        ' fresh Form2.
        Global.WindowsApplication1.My.MyProject.Forms.Form2.myTimer.Stop()
        Global.WindowsApplication1.My.MyProject.Forms.Form2 = Nothing
        Dim game As Form2 = Global.WindowsApplication1.My.MyProject.Forms.Form2
        ' A Nothing colour arrives as Color.Empty, so nothing is painted by default. Painting
        ' before Show puts colour on the board before Load runs, which lets a test check that Load
        ' blanks it.
        If Not before.IsEmpty Then Paint(game, 1, 9, before)
        game.Show()
        Return game
    End Function

    ' Paints every cell of the given rows.
    Private Shared Sub Paint(ByVal game As Form2, ByVal firstRow As Integer, ByVal lastRow As Integer, ByVal colour As Color)
        ' The board is 8 columns by 9 rows of controls named PB plus column plus row. For example,
        ' PB54 is column 5, row 4, and single digits keep each name unambiguous.
        For column = 1 To 8
            For row = firstRow To lastRow
                game.Controls("PB" & column & row).BackColor = colour
            Next
        Next
    End Sub

    ' The cells whose colour differs from the form's, column by column.
    Private Shared Function FilledCells(ByVal game As Form2) As List(Of Point)
        ' Cells are collected column by column, then row by row. Sequence assertions such as the
        ' dropped list below depend on this order.
        Dim cells As New List(Of Point)
        For column = 1 To 8
            For row = 1 To 9
                If game.Controls("PB" & column & row).BackColor <> game.BackColor Then cells.Add(New Point(column, row))
            Next
        Next
        Return cells
    End Function

    <Fact>
    Public Sub LoadBlanksTheBoardSpawnsOnePieceAndStartsTheTimer()
        Dim game = StartGame(Color.Black)
        Dim cells = FilledCells(game)
        Assert.Equal(4, cells.Count)
        Assert.All(cells, Sub(c) Assert.InRange(c.Y, 1, 2))
        Dim colours = cells.Select(Function(c) game.Controls("PB" & c.X & c.Y).BackColor).Distinct().ToList()
        Assert.Single(colours)
        ' The spawned piece has one colour, chosen from these seven.
        Assert.Contains(colours(0), {Color.Red, Color.Blue, Color.Green, Color.Yellow, Color.Maroon, Color.Brown, Color.Pink})
        Assert.True(game.myTimer.Enabled)
        Assert.Equal(1000, game.myTimer.Interval)
    End Sub

    <Fact>
    Public Sub ATickDropsThePieceOneRow()
        Dim game = StartGame()
        Dim before = FilledCells(game)
        game.TimerEventProcessor(Nothing, EventArgs.Empty)
        ' Adding one to every row keeps the column-major order, so the expected and actual
        ' sequences can be compared directly.
        Assert.Equal(before.Select(Function(c) New Point(c.X, c.Y + 1)), FilledCells(game))
    End Sub

    <Fact>
    Public Sub APieceLandsOnRowNineAndTheNextSpawnsAtTheTop()
        Dim game = StartGame()
        Dim landed = FilledCells(game)
        Dim board = landed
        ' The loop exits once more than four cells are filled, meaning a second piece has spawned.
        ' At that point landed still holds the board from the tick before.
        For tick = 1 To 9
            game.TimerEventProcessor(Nothing, EventArgs.Empty)
            board = FilledCells(game)
            If board.Count > 4 Then Exit For
            landed = board
        Next
        Assert.Equal(9, landed.Max(Function(c) c.Y))
        Assert.Equal(8, board.Count)
        Assert.All(landed, Sub(c) Assert.Contains(c, board))
        Assert.All(board.Except(landed), Sub(c) Assert.InRange(c.Y, 1, 2))
    End Sub

    <Fact>
    Public Sub WhenThePieceCannotDropAndTheTopIsBlockedTheTimerStops()
        Dim game = StartGame()
        ' The live piece holds row 1; filling rows 2 and 3 leaves it no room.
        Paint(game, 2, 3, Color.Black)
        ' With rows 2 and 3 filled, generateNextPiece gives Nothing.
        Assert.Null(game.generateNextPiece())
        Dim board = FilledCells(game)
        ' The tick must stop the timer and leave every cell as it was.
        game.TimerEventProcessor(Nothing, EventArgs.Empty)
        Assert.False(game.myTimer.Enabled)
        Assert.Equal(board, FilledCells(game))
    End Sub

    <Fact>
    Public Sub APieceFallsOverItsOwnCellsButStopsAboveAFilledOne()
        Dim game = StartGame()
        game.myTimer.Stop()
        ' The timer is stopped and the whole board cleared so that only the hand-built O is
        ' present.
        Paint(game, 1, 9, game.BackColor)
        ' O stands on columns 4 and 5, rows 1 and 2: each top cell sits on one of its own.
        Dim block As New ClassModule.O(Color.Red)
        Assert.True(block.progressDown())
        Dim dropped = {New Point(4, 2), New Point(4, 3), New Point(5, 2), New Point(5, 3)}
        Assert.Equal(dropped, FilledCells(game))
        ' PB54 lies directly below the O's lower right cell, so the next drop must fail and leave
        ' the piece in place.
        game.Controls("PB54").BackColor = Color.Blue
        Assert.False(block.progressDown())
        Assert.Equal(dropped.Concat({New Point(5, 4)}), FilledCells(game))
    End Sub

    <Fact>
    Public Sub AFilledCellInRowTwoLeavesRoomForIAlone()
        Dim game = StartGame()
        game.myTimer.Stop()
        Dim shapes As New List(Of String)
        ' And binds tighter than Or. The loop ends once both outcomes have been seen, or after 300
        ' tries.
        Do Until shapes.Contains("none") And shapes.Contains("I") Or shapes.Count = 300
            Paint(game, 1, 9, game.BackColor)
            ' Filling column 1, row 2 is expected to block every shape except I.
            game.Controls("PB12").BackColor = Color.Black
            Dim spawned = game.generateNextPiece()
            shapes.Add(If(spawned Is Nothing, "none", spawned.GetType().Name))
            Threading.Thread.Sleep(20)
        Loop
        Assert.Contains("none", shapes)
        Assert.Contains("I", shapes)
        Assert.All(shapes, Sub(s) Assert.Contains(s, {"none", "I"}))
    End Sub

End Class
