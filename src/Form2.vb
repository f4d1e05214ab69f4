Public Class Form2


    Private objCurrentPiece As Object = New Object()
    Public WithEvents myTimer As New Timer()
    Public intInterval As Integer

    Private Sub Form2_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim strSlot As String
        Dim intRow As Integer
        Dim intCol As Integer
        intInterval = 1
        For intCol = 1 To 8
            For intRow = 1 To 9
                ' inline code does not work yet, so we'll set the .tag to blank at form-load. 
                returnSlot(intCol, intRow).Tag = " "
                ' next, we set the back color to invisible:
                strSlot = "PB" & intCol.ToString & intRow.ToString
                Me.Controls.Item(strSlot).BackColor = Me.BackColor
            Next intRow
        Next intCol

        objCurrentPiece = generateNextPiece()
        If objCurrentPiece Is Nothing Then
            Me.Close()
        Else
            ' Interval is in seconds; 1 becomes 1000 ms.
            myTimer.Interval = intInterval * 1000
            myTimer.Start()

        End If

    End Sub

    Sub TimerEventProcessor(ByVal myObject As Object, ByVal myEventArgs As EventArgs) Handles myTimer.Tick
        'run a check of what is currently on the screen

        Dim blnCanMove As Boolean
        ' Late-bound call; False ends this piece and spawns the next.
        blnCanMove = objCurrentPiece.progressDown()
        'if none of the current objects are on level 1, then proceed:
        If blnCanMove = True Then
            Me.Refresh()
        Else
            'reset the block
            objCurrentPiece = generateNextPiece()
            ' Stopping here keeps later ticks from calling progressDown on Nothing.
            If objCurrentPiece Is Nothing Then
                myTimer.Stop()
            End If
        End If
    End Sub

    Public Function returnSlot(ByVal x, ByVal y) As PictureBox
        For Each objControl As Object In Me.Controls
            ' Names are built from single digits, so indices must stay within 1 to 9.
            If objControl.Name = "PB" & x & y Then
                Return objControl
            End If
        Next
        ' With no match, PB11 is returned rather than Nothing.
        Return Me.Controls("PB11")
    End Function

    Public Function generateNextPiece()
        ' this function will generate a random new piece
        '1) pick a random shape 
        '2) pick a random color
        '3) check if we can place that piece
        '4) if yes, make that code actually happen
        '5) if no, return that there is no point to play on (end of the game)

        Dim arrColors(6) As Color
        Dim intRndColor As Integer
        Dim intRndBrick As Integer
        Dim strSlotname As String

        'first, set all the colors:
        arrColors(0) = Color.Red
        arrColors(1) = Color.Blue
        arrColors(2) = Color.Green
        arrColors(3) = Color.Yellow
        arrColors(4) = Color.Maroon
        arrColors(5) = Color.Brown
        arrColors(6) = Color.Pink


        '1 and 2)
        Call Randomize()
        ' Rnd is 0 up to below 1, so this gives 0 to 6; e.g. Rnd 0.5 gives Int(3.5) = 3.
        intRndBrick = Int(Rnd() * 7)
        intRndColor = Int(Rnd() * 7)

        ' In a cell name the first digit is the column (1 to 8) and the second the row (1 to 9,
        ' top first); this scans the top row.
        For x As Integer = 1 To 8
            strSlotname = "PB" & x.ToString & "1"
            ' A cell counts as filled whenever its BackColor differs from the form's, so
            ' Form2_Load must blank every cell before the first call here.
            If Me.Controls.Item(strSlotname).BackColor <> Me.BackColor Then
                'this is a hold-up
                Return Nothing ' nothing more to do; game is over.
            End If
        Next
        If intRndBrick > 0 Then
            For x As Integer = 1 To 8
                strSlotname = "PB" & x.ToString & "2"
                If Me.Controls.Item(strSlotname).BackColor <> Me.BackColor Then
                    'this is a hold-up
                    Return Nothing
                    ' nothing more to do; game is over.
                End If
            Next
        End If


        'if we made it this far, we know that we can start dropping this piece on the board:
        Dim startPiece As Object
        ' A value outside 0 to 6 returns Nothing, which callers treat as game over.
        startPiece = Nothing
        Select Case intRndBrick
            Case 0
                startPiece = New ClassModule.I(arrColors(intRndColor))
            Case 1
                startPiece = New ClassModule.J(arrColors(intRndColor))
            Case 2
                startPiece = New ClassModule.L(arrColors(intRndColor))
            Case 3
                startPiece = New ClassModule.O(arrColors(intRndColor))
            Case 4
                startPiece = New ClassModule.T(arrColors(intRndColor))
            Case 5
                startPiece = New ClassModule.S(arrColors(intRndColor))
            Case 6
                startPiece = New ClassModule.Z(arrColors(intRndColor))
        End Select

        Return startPiece


    End Function


End Class
