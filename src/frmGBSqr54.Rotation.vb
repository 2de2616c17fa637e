' Forwards mouse movement over piece controls 36 to 54 to PositionMover, and turns a block of
' puzzle pieces when a rotation is played. RotatePieces is the entry point: it picks the rotation
' routine from Shape, then repaints, updates the move and completion counts, plays the sound and
' sets the undo and redo buttons. Rotate4Pcs cycles four pieces through a 2×2 block, keeping the
' pc and pos arrays matched to each other. CalcDeg tracks each piece's angle.
#Region "Imports"

Imports System.Windows.Forms

#End Region

Partial Public Class frmGBSqr54
    Inherits System.Windows.Forms.Form

#Region "Declarations"
#End Region


#Region "Mouse Move"

    ''' <summary>
    ''' The handlers differ only in the number they pass, which must match the control in their
    ''' Handles clause.
    ''' </summary>
    Private Sub pc36_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles pc36.MouseMove
        PositionMover(36)
    End Sub

    Private Sub pc37_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles pc37.MouseMove
        PositionMover(37)
    End Sub

    Private Sub pc38_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles pc38.MouseMove
        PositionMover(38)
    End Sub

    Private Sub pc39_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles pc39.MouseMove
        PositionMover(39)
    End Sub

    Private Sub pc40_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles pc40.MouseMove
        PositionMover(40)
    End Sub

    Private Sub pc41_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles pc41.MouseMove
        PositionMover(41)
    End Sub

    Private Sub pc42_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles pc42.MouseMove
        PositionMover(42)
    End Sub

    Private Sub pc43_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles pc43.MouseMove
        PositionMover(43)
    End Sub

    Private Sub pc44_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles pc44.MouseMove
        PositionMover(44)
    End Sub

    Private Sub pc45_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles pc45.MouseMove
        PositionMover(45)
    End Sub

    Private Sub pc46_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles pc46.MouseMove
        PositionMover(46)
    End Sub

    Private Sub pc47_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles pc47.MouseMove
        PositionMover(47)
    End Sub

    Private Sub pc48_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles pc48.MouseMove
        PositionMover(48)
    End Sub

    Private Sub pc49_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles pc49.MouseMove
        PositionMover(49)
    End Sub

    Private Sub pc50_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles pc50.MouseMove
        PositionMover(50)
    End Sub

    Private Sub pc51_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles pc51.MouseMove
        PositionMover(51)
    End Sub

    Private Sub pc52_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles pc52.MouseMove
        PositionMover(52)
    End Sub

    Private Sub pc53_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles pc53.MouseMove
        PositionMover(53)
    End Sub

    Private Sub pc54_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles pc54.MouseMove
        PositionMover(54)
    End Sub

#End Region

#Region "Rotation Calculator"
    ''' <summary>
    ''' Returns the piece's next angle without storing it, so it must run before Deg is reassigned.
    ''' Clockwise adds degRot below 270 and wraps 270 to 0; anticlockwise subtracts degRot above 0
    ''' and wraps 0 to 270.
    ''' </summary>
    Public Function CalcDeg(ByVal Num As Integer, ByVal IsClockwise As Boolean) As Integer
        If IsClockwise = True Then
            If pc(Num).Deg < 270 Then
                CalcDeg = pc(Num).Deg + degRot
            Else
                CalcDeg = 0
            End If
        Else
            If pc(Num).Deg > 0 Then
                CalcDeg = pc(Num).Deg - degRot
            Else
                CalcDeg = 270
            End If
        End If
    End Function

#End Region

#Region "Rotations"
    ''' <summary>
    ''' Repaints the board and its pieces. .NET's Refresh reaches every control inside the form;
    ''' Mono's only the form's own, one level down, so not the pieces in pnlImage in pnlBorder.
    ''' </summary>
    Public Overrides Sub Refresh()
        MyBase.Refresh()
        pnlImage.Refresh()
    End Sub

    Private Sub RotatePieces()
        ' Outside a game nothing below runs, so no move is counted and undo is untouched.
        If SqIsPlaying = False Then Exit Sub
        ' If Shape matches none of these cases no piece moves, yet the steps after End Select
        ' still run.
        Select Case Shape
            Case Sq54Pc4
                Rotate4Pcs(PosClicked, RotationIsCW)
            Case Sq54Pc9
                Rotate9Pcs(PosClicked, RotationIsCW)
            Case Sq54Pc16
                Rotate16Pcs(PosClicked, RotationIsCW)
            Case Sq54Pc25
                Rotate25Pcs(PosClicked, RotationIsCW)
        End Select
        ' RotateFlip alters the images in place, so the pieces are repainted once all have moved.
        Refresh()
        UpdateMoves()
        UpdateCompletion()
        Sound.Play()
        ' A new move leaves nothing to redo, so redo is switched off and undo on.
        btnUndo.Enabled = True
        btnRedo.Enabled = False
    End Sub

    ''' <summary>
    ''' Positions are numbered row by row from 1, so a cell's number is (Row - 1) * nCols + Col.
    ''' </summary>
    Private Sub Rotate4Pcs(ByVal PosNo As Integer, ByVal IsClockwise As Boolean)
        Dim bRow, bCol, RowO, ColO, Pos1, Pos2, Pos3, Pos4, Pc1, Pc2, Pc3, Pc4, X, Y, PcPos, PcRow, PcCol As Integer
        bCol = pos(PosNo).Col
        ' The clicked cell is treated as the block's bottom-right, except in the first row or
        ' column, where the block starts at the edge. Clicking row 3, column 4 puts the top-left
        ' at row 2, column 3.
        If bCol = 1 Then
            ColO = 1
        Else
            ColO = bCol - 1
        End If
        bRow = pos(PosNo).Row
        If bRow = 1 Then
            RowO = 1
        Else
            RowO = bRow - 1
        End If
        ' Pos1 to Pos4 are top-left, top-right, bottom-left and bottom-right; for a corner at row
        ' 2, column 3 they are nCols + 3, nCols + 4, 2 * nCols + 3 and 2 * nCols + 4.
        Pos1 = (RowO - 1) * nCols + ColO
        Pos2 = Pos1 + 1
        Pos3 = RowO * nCols + ColO
        Pos4 = Pos3 + 1
        Pc1 = pos(Pos1).PcNo
        Pc2 = pos(Pos2).PcNo
        Pc3 = pos(Pos3).PcNo
        Pc4 = pos(Pos4).PcNo

        ' Clockwise, top-left moves to top-right, top-right to bottom-right, bottom-right to
        ' bottom-left, bottom-left to top-left. Each piece takes the spot of one not yet moved, so
        ' only Pc1's spot is saved first.
        If IsClockwise = True Then
            X = pc(Pc1).Obj.Location.X
            Y = pc(Pc1).Obj.Location.Y
            PcPos = pc(Pc1).Pos
            PcRow = pc(Pc1).Row
            PcCol = pc(Pc1).Col
            ' Reordering these blocks would copy a spot that was already overwritten.
            pc(Pc1).Obj.Location = New Point(pc(Pc2).Obj.Location.X, pc(Pc2).Obj.Location.Y)
            pc(Pc1).Pos = pc(Pc2).Pos
            pc(Pc1).Row = pc(Pc2).Row
            pc(Pc1).Col = pc(Pc2).Col
            pc(Pc1).Obj.Image.RotateFlip(RotateFlipType.Rotate90FlipNone)
            pc(Pc1).Deg = CalcDeg(Pc1, True)
            ' Every moved piece writes its number back into pos so the position-to-piece lookup
            ' matches its new Pos.
            pos(pc(Pc1).Pos).PcNo = Pc1

            pc(Pc2).Obj.Location = New Point(pc(Pc4).Obj.Location.X, pc(Pc4).Obj.Location.Y)
            pc(Pc2).Pos = pc(Pc4).Pos
            pc(Pc2).Row = pc(Pc4).Row
            pc(Pc2).Col = pc(Pc4).Col
            pc(Pc2).Obj.Image.RotateFlip(RotateFlipType.Rotate90FlipNone)
            pc(Pc2).Deg = CalcDeg(Pc2, True)
            pos(pc(Pc2).Pos).PcNo = Pc2

            pc(Pc4).Obj.Location = New Point(pc(Pc3).Obj.Location.X, pc(Pc3).Obj.Location.Y)
            pc(Pc4).Pos = pc(Pc3).Pos
            pc(Pc4).Row = pc(Pc3).Row
            pc(Pc4).Col = pc(Pc3).Col
            pc(Pc4).Obj.Image.RotateFlip(RotateFlipType.Rotate90FlipNone)
            pc(Pc4).Deg = CalcDeg(Pc4, True)
            pos(pc(Pc4).Pos).PcNo = Pc4

            ' The last piece takes the top-left spot saved at the start, since Pc1 has already
            ' left it.
            pc(Pc3).Obj.Location = New Point(X, Y)
            pc(Pc3).Pos = PcPos
            pc(Pc3).Row = PcRow
            pc(Pc3).Col = PcCol
            pc(Pc3).Obj.Image.RotateFlip(RotateFlipType.Rotate90FlipNone)
            pc(Pc3).Deg = CalcDeg(Pc3, True)
            pos(pc(Pc3).Pos).PcNo = Pc3

        Else 'ACW
            ' Anticlockwise runs the cycle the other way, top-left to bottom-left and on round,
            ' turning each image by 270 degrees.
            X = pc(Pc1).Obj.Location.X
            Y = pc(Pc1).Obj.Location.Y
            PcPos = pc(Pc1).Pos
            PcRow = pc(Pc1).Row
            PcCol = pc(Pc1).Col

            pc(Pc1).Obj.Location = New Point(pc(Pc3).Obj.Location.X, pc(Pc3).Obj.Location.Y)
            pc(Pc1).Pos = pc(Pc3).Pos
            pc(Pc1).Row = pc(Pc3).Row
            pc(Pc1).Col = pc(Pc3).Col
            pc(Pc1).Obj.Image.RotateFlip(RotateFlipType.Rotate270FlipNone)
            pc(Pc1).Deg = CalcDeg(Pc1, False)
            pos(pc(Pc1).Pos).PcNo = Pc1

            pc(Pc3).Obj.Location = New Point(pc(Pc4).Obj.Location.X, pc(Pc4).Obj.Location.Y)
            pc(Pc3).Pos = pc(Pc4).Pos
            pc(Pc3).Row = pc(Pc4).Row
            pc(Pc3).Col = pc(Pc4).Col
            pc(Pc3).Obj.Image.RotateFlip(RotateFlipType.Rotate270FlipNone)
            pc(Pc3).Deg = CalcDeg(Pc3, False)
            pos(pc(Pc3).Pos).PcNo = Pc3

            pc(Pc4).Obj.Location = New Point(pc(Pc2).Obj.Location.X, pc(Pc2).Obj.Location.Y)
            pc(Pc4).Pos = pc(Pc2).Pos
            pc(Pc4).Row = pc(Pc2).Row
            pc(Pc4).Col = pc(Pc2).Col
            pc(Pc4).Obj.Image.RotateFlip(RotateFlipType.Rotate270FlipNone)
            pc(Pc4).Deg = CalcDeg(Pc4, False)
            pos(pc(Pc4).Pos).PcNo = Pc4

            pc(Pc2).Obj.Location = New Point(X, Y)
            pc(Pc2).Pos = PcPos
            pc(Pc2).Row = PcRow
            pc(Pc2).Col = PcCol
            pc(Pc2).Obj.Image.RotateFlip(RotateFlipType.Rotate270FlipNone)
            pc(Pc2).Deg = CalcDeg(Pc2, False)
            pos(pc(Pc2).Pos).PcNo = Pc2
        End If
    End Sub

#End Region


End Class
