' Turns a square block of board pieces a quarter turn, clockwise or anticlockwise, moving each
' piece to its new square and turning its picture to match. Each entry method takes a board
' position and fixes a block of three, four or five squares around it that stays inside the board,
' then works from the block's top left row and column. Rotate9Pcs moves the pieces of a
' three-by-three block itself, while Rotate16Pcs and Rotate25Pcs hand the corner and size to
' RotateBlock. All of them share the pos and pc arrays, which must agree: pos(n).PcNo names the
' piece on square n, and pc(k).Pos, Row and Col give where piece k sits. Squares are numbered row
' by row from 1, so row R and column C is square (R - 1) * nCols + C.
Partial Public Class frmGBSqr54
    Inherits Form

#Region " Class Module Level Variables "


#End Region


#Region " Class Methods "

    ''' <summary>
    ''' Turns the three-by-three block around PosNo a quarter turn by walking its outer ring of
    ''' eight pieces, two steps at a time, while the centre piece stays on its square and only
    ''' turns.
    ''' </summary>
    Private Sub Rotate9Pcs(ByVal PosNo As Integer, ByVal IsClockwise As Boolean)
        Dim ColNo As Integer
        Dim RowNo As Integer
        Dim MyPos(8) As Integer
        Dim MyPcNo(8) As Integer

        ' Picks the block's left column so that it fits on the board: columns 1 and 2 give 1, the
        ' last column gives nCols - 2, and any other column is the block's middle. With nCols = 5,
        ' column 1 gives columns 1 to 3, column 3 gives 2 to 4, and column 5 gives 3 to 5.
        Select Case pos(PosNo).Col
            Case 1
                ColNo = 1

            Case 2
                ColNo = 1

            Case nCols
                ColNo = nCols - 2

            Case Else
                ColNo = pos(PosNo).Col - 1
        End Select

        ' Rows follow the same rule as columns, with nRows in place of nCols.
        Select Case pos(PosNo).Row
            Case 1
                RowNo = 1

            Case 2
                RowNo = 1

            Case nRows
                RowNo = nRows - 2

            Case Else
                RowNo = pos(PosNo).Row - 1
        End Select

        ' Fills the nine square numbers in reading order. With nCols = 5 and a top left corner at
        ' row 1, column 1, they are 1, 2, 3, 6, 7, 8, 11, 12 and 13.
        MyPos(0) = (RowNo - 1) * nCols + ColNo
        MyPos(1) = MyPos(0) + 1
        MyPos(2) = MyPos(1) + 1

        MyPos(3) = RowNo * nCols + ColNo
        MyPos(4) = MyPos(3) + 1
        MyPos(5) = MyPos(4) + 1

        MyPos(6) = (RowNo + 1) * nCols + ColNo
        MyPos(7) = MyPos(6) + 1
        MyPos(8) = MyPos(7) + 1

        ' Piece numbers are read in ring order, not reading order: 0 to 7 run clockwise from the
        ' top left corner (top row, right middle, bottom right, bottom middle, bottom left, left
        ' middle), and 8 is the centre. Moving two ring places is then a quarter turn, so even
        ' slots are corners and odd slots are edges.
        MyPcNo(0) = pos(MyPos(0)).PcNo
        MyPcNo(1) = pos(MyPos(1)).PcNo
        MyPcNo(2) = pos(MyPos(2)).PcNo
        MyPcNo(3) = pos(MyPos(5)).PcNo
        MyPcNo(4) = pos(MyPos(8)).PcNo
        MyPcNo(5) = pos(MyPos(7)).PcNo
        MyPcNo(6) = pos(MyPos(6)).PcNo
        MyPcNo(7) = pos(MyPos(3)).PcNo
        MyPcNo(8) = pos(MyPos(4)).PcNo

        ' Clockwise, each corner takes the place of the next corner clockwise (top left to top
        ' right, top right to bottom right, and so on). The first piece's location, square, row
        ' and column are saved because its place is overwritten before the last piece in the cycle
        ' needs it.
        If IsClockwise Then
            Dim X As Integer
            Dim Y As Integer
            Dim PcPos As Integer
            Dim PcRow As Integer
            Dim PcCol As Integer
            X = pc(MyPcNo(0)).Obj.Location.X
            Y = pc(MyPcNo(0)).Obj.Location.Y
            PcPos = pc(MyPcNo(0)).Pos
            PcRow = pc(MyPcNo(0)).Row
            PcCol = pc(MyPcNo(0)).Col

            ' Each piece copies the next piece's place before that piece moves on, so the order
            ' within each cycle matters. pos(...).PcNo is rewritten at each step, so every square
            ' of the ring ends up naming its new piece.
            pc(MyPcNo(0)).Obj.Location = New Point(pc(MyPcNo(2)).Obj.Location.X, pc(MyPcNo(2)).Obj.Location.Y)
            pc(MyPcNo(0)).Pos = pc(MyPcNo(2)).Pos
            pc(MyPcNo(0)).Row = pc(MyPcNo(2)).Row
            pc(MyPcNo(0)).Col = pc(MyPcNo(2)).Col
            pc(MyPcNo(0)).Obj.Image.RotateFlip(Drawing.RotateFlipType.Rotate90FlipNone)
            pc(MyPcNo(0)).Deg = CalcDeg(MyPcNo(0), True)
            pos(pc(MyPcNo(0)).Pos).PcNo = MyPcNo(0)

            pc(MyPcNo(2)).Obj.Location = New Point(pc(MyPcNo(4)).Obj.Location.X, pc(MyPcNo(4)).Obj.Location.Y)
            pc(MyPcNo(2)).Pos = pc(MyPcNo(4)).Pos
            pc(MyPcNo(2)).Row = pc(MyPcNo(4)).Row
            pc(MyPcNo(2)).Col = pc(MyPcNo(4)).Col
            pc(MyPcNo(2)).Obj.Image.RotateFlip(Drawing.RotateFlipType.Rotate90FlipNone)
            pc(MyPcNo(2)).Deg = CalcDeg(MyPcNo(2), True)
            pos(pc(MyPcNo(2)).Pos).PcNo = MyPcNo(2)

            pc(MyPcNo(4)).Obj.Location = New Point(pc(MyPcNo(6)).Obj.Location.X, pc(MyPcNo(6)).Obj.Location.Y)
            pc(MyPcNo(4)).Pos = pc(MyPcNo(6)).Pos
            pc(MyPcNo(4)).Row = pc(MyPcNo(6)).Row
            pc(MyPcNo(4)).Col = pc(MyPcNo(6)).Col
            pc(MyPcNo(4)).Obj.Image.RotateFlip(Drawing.RotateFlipType.Rotate90FlipNone)
            pc(MyPcNo(4)).Deg = CalcDeg(MyPcNo(4), True)
            pos(pc(MyPcNo(4)).Pos).PcNo = MyPcNo(4)

            ' The last corner of the cycle takes the saved place of the first.
            pc(MyPcNo(6)).Obj.Location = New Point(X, Y)
            pc(MyPcNo(6)).Pos = PcPos
            pc(MyPcNo(6)).Row = PcRow
            pc(MyPcNo(6)).Col = PcCol
            pc(MyPcNo(6)).Obj.Image.RotateFlip(Drawing.RotateFlipType.Rotate90FlipNone)
            pc(MyPcNo(6)).Deg = CalcDeg(MyPcNo(6), True)
            pos(pc(MyPcNo(6)).Pos).PcNo = MyPcNo(6)


            ' The same cycle is run for the four edge pieces, reusing the saved variables: top
            ' middle goes to right middle, then to bottom middle, then to left middle, and back to
            ' top middle.
            X = pc(MyPcNo(1)).Obj.Location.X
            Y = pc(MyPcNo(1)).Obj.Location.Y
            PcPos = pc(MyPcNo(1)).Pos
            PcRow = pc(MyPcNo(1)).Row
            PcCol = pc(MyPcNo(1)).Col

            pc(MyPcNo(1)).Obj.Location = New Point(pc(MyPcNo(3)).Obj.Location.X, pc(MyPcNo(3)).Obj.Location.Y)
            pc(MyPcNo(1)).Pos = pc(MyPcNo(3)).Pos
            pc(MyPcNo(1)).Row = pc(MyPcNo(3)).Row
            pc(MyPcNo(1)).Col = pc(MyPcNo(3)).Col
            pc(MyPcNo(1)).Obj.Image.RotateFlip(Drawing.RotateFlipType.Rotate90FlipNone)
            pc(MyPcNo(1)).Deg = CalcDeg(MyPcNo(1), True)
            pos(pc(MyPcNo(1)).Pos).PcNo = MyPcNo(1)

            pc(MyPcNo(3)).Obj.Location = New Point(pc(MyPcNo(5)).Obj.Location.X, pc(MyPcNo(5)).Obj.Location.Y)
            pc(MyPcNo(3)).Pos = pc(MyPcNo(5)).Pos
            pc(MyPcNo(3)).Row = pc(MyPcNo(5)).Row
            pc(MyPcNo(3)).Col = pc(MyPcNo(5)).Col
            pc(MyPcNo(3)).Obj.Image.RotateFlip(Drawing.RotateFlipType.Rotate90FlipNone)
            pc(MyPcNo(3)).Deg = CalcDeg(MyPcNo(3), True)
            pos(pc(MyPcNo(3)).Pos).PcNo = MyPcNo(3)

            pc(MyPcNo(5)).Obj.Location = New Point(pc(MyPcNo(7)).Obj.Location.X, pc(MyPcNo(7)).Obj.Location.Y)
            pc(MyPcNo(5)).Pos = pc(MyPcNo(7)).Pos
            pc(MyPcNo(5)).Row = pc(MyPcNo(7)).Row
            pc(MyPcNo(5)).Col = pc(MyPcNo(7)).Col
            pc(MyPcNo(5)).Obj.Image.RotateFlip(Drawing.RotateFlipType.Rotate90FlipNone)
            pc(MyPcNo(5)).Deg = CalcDeg(MyPcNo(5), True)
            pos(pc(MyPcNo(5)).Pos).PcNo = MyPcNo(5)

            pc(MyPcNo(7)).Obj.Location = New Point(X, Y)
            pc(MyPcNo(7)).Pos = PcPos
            pc(MyPcNo(7)).Row = PcRow
            pc(MyPcNo(7)).Col = PcCol
            pc(MyPcNo(7)).Obj.Image.RotateFlip(Drawing.RotateFlipType.Rotate90FlipNone)
            pc(MyPcNo(7)).Deg = CalcDeg(MyPcNo(7), True)
            pos(pc(MyPcNo(7)).Pos).PcNo = MyPcNo(7)

            ' The centre keeps its square, location and pos entry and only has its picture and
            ' angle turned.
            pc(MyPcNo(8)).Obj.Image.RotateFlip(Drawing.RotateFlipType.Rotate90FlipNone)
            pc(MyPcNo(8)).Deg = CalcDeg(MyPcNo(8), True)
        Else
            Dim X As Integer
            Dim Y As Integer
            Dim PcPos As Integer
            Dim PcRow As Integer
            Dim PcCol As Integer
            ' Anticlockwise runs the same two cycles in reverse. Top left takes bottom left's
            ' place, bottom left takes bottom right's, bottom right takes top right's, and top
            ' right takes the saved top left place. Pictures turn by 270 degrees.
            X = pc(MyPcNo(0)).Obj.Location.X
            Y = pc(MyPcNo(0)).Obj.Location.Y
            PcPos = pc(MyPcNo(0)).Pos
            PcRow = pc(MyPcNo(0)).Row
            PcCol = pc(MyPcNo(0)).Col

            pc(MyPcNo(0)).Obj.Location = New Point(pc(MyPcNo(6)).Obj.Location.X, pc(MyPcNo(6)).Obj.Location.Y)
            pc(MyPcNo(0)).Pos = pc(MyPcNo(6)).Pos
            pc(MyPcNo(0)).Row = pc(MyPcNo(6)).Row
            pc(MyPcNo(0)).Col = pc(MyPcNo(6)).Col
            pc(MyPcNo(0)).Obj.Image.RotateFlip(Drawing.RotateFlipType.Rotate270FlipNone)
            pc(MyPcNo(0)).Deg = CalcDeg(MyPcNo(0), False)
            pos(pc(MyPcNo(0)).Pos).PcNo = MyPcNo(0)

            pc(MyPcNo(6)).Obj.Location = New Point(pc(MyPcNo(4)).Obj.Location.X, pc(MyPcNo(4)).Obj.Location.Y)
            pc(MyPcNo(6)).Pos = pc(MyPcNo(4)).Pos
            pc(MyPcNo(6)).Row = pc(MyPcNo(4)).Row
            pc(MyPcNo(6)).Col = pc(MyPcNo(4)).Col
            pc(MyPcNo(6)).Obj.Image.RotateFlip(Drawing.RotateFlipType.Rotate270FlipNone)
            pc(MyPcNo(6)).Deg = CalcDeg(MyPcNo(6), False)
            pos(pc(MyPcNo(6)).Pos).PcNo = MyPcNo(6)

            pc(MyPcNo(4)).Obj.Location = New Point(pc(MyPcNo(2)).Obj.Location.X, pc(MyPcNo(2)).Obj.Location.Y)
            pc(MyPcNo(4)).Pos = pc(MyPcNo(2)).Pos
            pc(MyPcNo(4)).Row = pc(MyPcNo(2)).Row
            pc(MyPcNo(4)).Col = pc(MyPcNo(2)).Col
            pc(MyPcNo(4)).Obj.Image.RotateFlip(Drawing.RotateFlipType.Rotate270FlipNone)
            pc(MyPcNo(4)).Deg = CalcDeg(MyPcNo(4), False)
            pos(pc(MyPcNo(4)).Pos).PcNo = MyPcNo(4)

            pc(MyPcNo(2)).Obj.Location = New Point(X, Y)
            pc(MyPcNo(2)).Pos = PcPos
            pc(MyPcNo(2)).Row = PcRow
            pc(MyPcNo(2)).Col = PcCol
            pc(MyPcNo(2)).Obj.Image.RotateFlip(Drawing.RotateFlipType.Rotate270FlipNone)
            pc(MyPcNo(2)).Deg = CalcDeg(MyPcNo(2), False)
            pos(pc(MyPcNo(2)).Pos).PcNo = MyPcNo(2)

            ' Edge cycle in reverse: top middle goes to left middle, then to bottom middle, then
            ' to right middle, and back to top middle.
            X = pc(MyPcNo(1)).Obj.Location.X
            Y = pc(MyPcNo(1)).Obj.Location.Y
            PcPos = pc(MyPcNo(1)).Pos
            PcRow = pc(MyPcNo(1)).Row
            PcCol = pc(MyPcNo(1)).Col

            pc(MyPcNo(1)).Obj.Location = New Point(pc(MyPcNo(7)).Obj.Location.X, pc(MyPcNo(7)).Obj.Location.Y)
            pc(MyPcNo(1)).Pos = pc(MyPcNo(7)).Pos
            pc(MyPcNo(1)).Row = pc(MyPcNo(7)).Row
            pc(MyPcNo(1)).Col = pc(MyPcNo(7)).Col
            pc(MyPcNo(1)).Obj.Image.RotateFlip(Drawing.RotateFlipType.Rotate270FlipNone)
            pc(MyPcNo(1)).Deg = CalcDeg(MyPcNo(1), False)
            pos(pc(MyPcNo(1)).Pos).PcNo = MyPcNo(1)

            pc(MyPcNo(7)).Obj.Location = New Point(pc(MyPcNo(5)).Obj.Location.X, pc(MyPcNo(5)).Obj.Location.Y)
            pc(MyPcNo(7)).Pos = pc(MyPcNo(5)).Pos
            pc(MyPcNo(7)).Row = pc(MyPcNo(5)).Row
            pc(MyPcNo(7)).Col = pc(MyPcNo(5)).Col
            pc(MyPcNo(7)).Obj.Image.RotateFlip(Drawing.RotateFlipType.Rotate270FlipNone)
            pc(MyPcNo(7)).Deg = CalcDeg(MyPcNo(7), False)
            pos(pc(MyPcNo(7)).Pos).PcNo = MyPcNo(7)

            pc(MyPcNo(5)).Obj.Location = New Point(pc(MyPcNo(3)).Obj.Location.X, pc(MyPcNo(3)).Obj.Location.Y)
            pc(MyPcNo(5)).Pos = pc(MyPcNo(3)).Pos
            pc(MyPcNo(5)).Row = pc(MyPcNo(3)).Row
            pc(MyPcNo(5)).Col = pc(MyPcNo(3)).Col
            pc(MyPcNo(5)).Obj.Image.RotateFlip(Drawing.RotateFlipType.Rotate270FlipNone)
            pc(MyPcNo(5)).Deg = CalcDeg(MyPcNo(5), False)
            pos(pc(MyPcNo(5)).Pos).PcNo = MyPcNo(5)

            pc(MyPcNo(3)).Obj.Location = New Point(X, Y)
            pc(MyPcNo(3)).Pos = PcPos
            pc(MyPcNo(3)).Row = PcRow
            pc(MyPcNo(3)).Col = PcCol
            pc(MyPcNo(3)).Obj.Image.RotateFlip(Drawing.RotateFlipType.Rotate270FlipNone)
            pc(MyPcNo(3)).Deg = CalcDeg(MyPcNo(3), False)
            pos(pc(MyPcNo(3)).Pos).PcNo = MyPcNo(3)

            ' The centre piece only turns, as in the clockwise branch.
            pc(MyPcNo(8)).Obj.Image.RotateFlip(Drawing.RotateFlipType.Rotate270FlipNone)
            pc(MyPcNo(8)).Deg = CalcDeg(MyPcNo(8), False)
        End If

    End Sub

    ''' <summary>
    ''' Turns the four-by-four block that PositionMover16Pc frames for PosNo a quarter turn.
    ''' </summary>
    Private Sub Rotate16Pcs(ByVal PosNo As Integer, ByVal IsClockwise As Boolean)
        Dim ColNo As Integer
        Dim RowNo As Integer

        ' The block's left column: columns 1 and 2 pin it to the edge, the last column takes the
        ' last four, and any other column has two columns to its left.
        Select Case pos(PosNo).Col
            Case 1, 2
                ColNo = 1
            Case nCols
                ColNo = nCols - 3
            Case Else
                ColNo = pos(PosNo).Col - 2
        End Select

        Select Case pos(PosNo).Row
            Case 1, 2
                RowNo = 1
            Case nRows
                RowNo = nRows - 3
            Case Else
                RowNo = pos(PosNo).Row - 2
        End Select

        ' For example, with nCols = 6, column 4 gives a left column of 2, so the block covers
        ' columns 2 to 5. Columns 5 and 6 both give 3, so the block covers 3 to 6 and never runs
        ' past the edge.
        RotateBlock(RowNo, ColNo, 4, IsClockwise)
    End Sub

    ''' <summary>
    ''' Turns the five-by-five block that PositionMover25Pc frames for PosNo a quarter turn. The
    ''' centre piece keeps its square and only turns.
    ''' </summary>
    Private Sub Rotate25Pcs(ByVal PosNo As Integer, ByVal IsClockwise As Boolean)
        Dim ColNo As Integer
        Dim RowNo As Integer

        ' Columns 1 to 3 pin the block to the edge, the last column takes the last five, and any
        ' other column has three columns to its left.
        Select Case pos(PosNo).Col
            Case 1, 2, 3
                ColNo = 1
            Case nCols
                ColNo = nCols - 4
            Case Else
                ColNo = pos(PosNo).Col - 3
        End Select

        Select Case pos(PosNo).Row
            Case 1, 2, 3
                RowNo = 1
            Case nRows
                RowNo = nRows - 4
            Case Else
                RowNo = pos(PosNo).Row - 3
        End Select

        ' For example, with nCols = 8, column 6 gives a left column of 3, so the block covers
        ' columns 3 to 7. Columns 7 and 8 both give 4, so the block covers 4 to 8.
        RotateBlock(RowNo, ColNo, 5, IsClockwise)
    End Sub

    ''' <summary>
    ''' Turns the Size-by-Size block whose top left square is at RowNo and ColNo a quarter turn.
    ''' </summary>
    Private Sub RotateBlock(ByVal RowNo As Integer, ByVal ColNo As Integer, ByVal Size As Integer, ByVal IsClockwise As Boolean)
        ' Both arrays hold one entry per square, Size * Size in all, indexed as r * Size + c with
        ' r and c counted from 0 within the block.
        Dim MyPos(Size * Size - 1) As Integer
        Dim MyPcNo(Size * Size - 1) As Integer
        Dim r, c, n As Integer
        Dim last As Integer = Size - 1

        ' Squares are taken in row order, and every piece number is read before anything moves.
        For r = 0 To last
            For c = 0 To last
                ' With nCols = 6, RowNo = 2, ColNo = 3 and Size = 4, the square at r = 1, c = 2 is
                ' (2 - 1 + 1) * 6 + 3 + 2 = 17.
                MyPos(r * Size + c) = (RowNo - 1 + r) * nCols + ColNo + c
                ' Every piece number is collected before any piece moves, because the second loop
                ' rewrites pos(...).PcNo. Reading while moving would pick up pieces that had
                ' already been placed.
                MyPcNo(r * Size + c) = pos(MyPos(r * Size + c)).PcNo
            Next
        Next

        ' Clockwise, the piece at row r and column c goes to row c and column last - r;
        ' anticlockwise, to row last - c and column r. Each piece turns its picture and angle the
        ' same way.
        For r = 0 To last
            For c = 0 To last
                ' The mapping is a one-to-one shuffle of the block's squares. Every square
                ' therefore gets exactly one piece, and every pos entry in the block is written
                ' once.
                n = MyPcNo(r * Size + c)
                If IsClockwise Then
                    ' With Size = 4 (last = 3), the piece at r = 0, c = 0 goes to index 0 * 4 + 3,
                    ' the top right square. The piece at r = 0, c = 3 goes to index 3 * 4 + 3, the
                    ' bottom right square.
                    pc(n).Pos = MyPos(c * Size + last - r)
                    pc(n).Obj.Image.RotateFlip(Drawing.RotateFlipType.Rotate90FlipNone)
                Else
                    ' With Size = 4, the piece at r = 0, c = 0 goes to index 3 * 4 + 0, the bottom
                    ' left square. For Size = 5 the centre, r = c = 2, maps to itself in both
                    ' directions.
                    pc(n).Pos = MyPos((last - c) * Size + r)
                    pc(n).Obj.Image.RotateFlip(Drawing.RotateFlipType.Rotate270FlipNone)
                End If
                ' Unlike Rotate9Pcs, which copies another piece's control location, the screen
                ' location, row and column come from the destination square's entry in pos.
                pc(n).Obj.Location = New Point(pos(pc(n).Pos).X, pos(pc(n).Pos).Y)
                pc(n).Row = pos(pc(n).Pos).Row
                pc(n).Col = pos(pc(n).Pos).Col
                ' The piece's new square, row and column are all set before its angle is worked
                ' out.
                pc(n).Deg = CalcDeg(n, IsClockwise)
                pos(pc(n).Pos).PcNo = n
            Next
        Next
    End Sub

#End Region

End Class
