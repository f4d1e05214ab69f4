''' <summary>
''' Models falling four-cell pieces on a grid of controls on Form2, where a cell's BackColor shows
''' whether it is occupied. Each subclass constructor places its four cells near the top and paints
''' them at once. progressDown checks the cells below the piece and, if they are free, erases the
''' piece, shifts it one row and repaints it. The form's colours are the only shared state, so
''' painting and collision checks must agree on the "PB" &amp; column &amp; row naming.
''' </summary>
Module ClassModule

    ''' <summary>
    ''' Paints exactly four cells, so the array must hold at least four. Column 3 row 1 maps to
    ''' control "PB31", which must exist on Form2.
    ''' </summary>
    Public Sub SetCellsForLivePiece(ByVal Cells() As cell,ByVal pieceColor As System.Drawing.Color)
        Dim cellName As String
        For i = 0 To 3
            cellName = "PB" + Cells(i).column.ToString + Cells(i).row.ToString
            Form2.Controls(cellName).BackColor = pieceColor
        Next
    End Sub
    Public Class cell
        Public column As Integer
        Public row As Integer
        Public Sub New(ByVal cellCol As Integer, ByVal cellRow As Integer)
            column = cellCol
            row = cellRow
        End Sub
        ''' <summary>
        ''' Compares by coordinates, not by reference. A Nothing operand throws when its fields are
        ''' read.
        ''' </summary>
        Public Shared Operator =(ByVal cellOne As cell, ByVal cellTwo As cell) As Boolean
            If cellOne.column = cellTwo.column And cellOne.row = cellTwo.row Then
                Return True
            Else
                Return False
            End If
        End Operator
        ''' <summary>
        ''' Defined as the negation of = because VB requires the two operators in pairs.
        ''' </summary>
        Public Shared Operator <>(ByVal cellOne As cell, ByVal cellTwo As cell) As Boolean
            Return Not (cellOne = cellTwo)
        End Operator
    End Class
    Public Class piece
        Protected pieceName As String
        Protected pieceColour As System.Drawing.Color
        ''' <summary>
        ''' Holds four cells, set by a subclass constructor and moved in place by progressDown.
        ''' </summary>
        Public pieceOccupation() As cell
        Public Function returnColour()
            Return pieceColour
        End Function
        Public Sub New(ByVal theColour As System.Drawing.Color)
            pieceColour = theColour
        End Sub
        Public Function progressDown() As Boolean
            ' Row 9 is treated as the bottom row, so any cell there stops the piece before the
            ' board is checked.
            For i = 0 To 3
                If pieceOccupation(i).row = 9 Then Return False
            Next
            ' The cell below may belong to this same piece. It is painted in the piece colour and
            ' would look blocked, so it is skipped.
            For i = 0 To 3
                Dim taken As Boolean = False
                For x = 0 To 3
                    If x = i Then
                    Else
                        If pieceOccupation(i).column = pieceOccupation(x).column And pieceOccupation(i).row + 1 = pieceOccupation(x).row Then
                            taken = True
                            Exit For
                        End If
                    End If
                Next
                If taken = False Then
                    ' For example, cell (5,1) checks control "PB52".
                    Dim cellName As String = "PB" & pieceOccupation(i).column & (pieceOccupation(i).row + 1)
                    ' Any colour other than the form background counts as occupied, so the move is
                    ' refused before anything is repainted.
                    If Form2.Controls(cellName).BackColor <> Form2.BackColor Then Return False
                End If
            Next
            ' The order is erase, then shift, then repaint. A cell that is both left and
            ' re-entered ends in the piece colour.
            SetCellsForLivePiece(pieceOccupation, Form2.BackColor)
            For i = 0 To 3
                pieceOccupation(i).row += 1
            Next
            SetCellsForLivePiece(pieceOccupation, pieceColour)
            Return True
        End Function

    End Class
    Public Class I
        Inherits piece
        Public Sub New(ByVal theColour As System.Drawing.Color)
            MyBase.New(theColour)
            pieceName = "I"
            ' A horizontal line in columns 3 to 6 of row 1, painted immediately. Form2 must
            ' already hold its controls.
            pieceOccupation = New cell() {New cell(3, 1), New cell(4, 1), New cell(5, 1), New cell(6, 1)}
            SetCellsForLivePiece(pieceOccupation, pieceColour)
        End Sub
    End Class

    Public Class J
        Inherits piece
        Public Sub New(ByVal theColour As System.Drawing.Color)
            MyBase.New(theColour)
            pieceName = "J"
            pieceOccupation = New cell() {New cell(4, 1), New cell(5, 1), New cell(6, 1), New cell(6, 2)}
            SetCellsForLivePiece(pieceOccupation, pieceColour)
        End Sub
    End Class
    Public Class L
        Inherits piece
        Public Sub New(ByVal theColour As System.Drawing.Color)
            MyBase.New(theColour)
            pieceName = "L"
            pieceOccupation = New cell() {New cell(4, 2), New cell(5, 2), New cell(6, 2), New cell(6, 1)}
            SetCellsForLivePiece(pieceOccupation, pieceColour)
        End Sub
    End Class
    Public Class O
        Inherits piece
        Public Sub New(ByVal theColour As System.Drawing.Color)
            MyBase.New(theColour)
            pieceName = "O"
            pieceOccupation = New cell() {New cell(4, 1), New cell(5, 1), New cell(4, 2), New cell(5, 2)}
            SetCellsForLivePiece(pieceOccupation, pieceColour)
        End Sub
    End Class
    Public Class S
        Inherits piece
        Public Sub New(ByVal theColour As System.Drawing.Color)
            MyBase.New(theColour)
            pieceName = "S"
            ' Spans columns 5 to 7 over rows 1 and 2, with the top pair shifted one column right
            ' of the bottom pair.
            pieceOccupation = New cell() {New cell(6, 1), New cell(7, 1), New cell(5, 2), New cell(6, 2)}
            SetCellsForLivePiece(pieceOccupation, pieceColour)
        End Sub
    End Class
    Public Class T
        Inherits piece
        Public Sub New(ByVal theColour As System.Drawing.Color)
            MyBase.New(theColour)
            pieceName = "T"
            pieceOccupation = New cell() {New cell(4, 1), New cell(5, 1), New cell(6, 1), New cell(5, 2)}
            SetCellsForLivePiece(pieceOccupation, pieceColour)
        End Sub
    End Class
    Public Class Z
        Inherits piece
        Public Sub New(ByVal theColour As System.Drawing.Color)
            MyBase.New(theColour)
            pieceName = "Z"
            pieceOccupation = New cell() {New cell(5, 1), New cell(6, 1), New cell(6, 2), New cell(7, 2)}
            SetCellsForLivePiece(pieceOccupation, pieceColour)
        End Sub
    End Class

End Module
