<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

Public Class Form1Tests

    <Fact>
    Public Sub PaintDrawsTheMazeWalls()
        Using frm As New Form1()
            ' Showing the form first lays out its client area, so the bitmap gets the form's real
            ' size and the Paint handler draws into it.
            frm.Show()
            Using bmp As New Bitmap(frm.ClientSize.Width, frm.ClientSize.Height)
                frm.DrawToBitmap(bmp, New Rectangle(Point.Empty, bmp.Size))
                ' The middle of each line that Form1_Paint draws.
                For Each wall In {New Point(140, 30), New Point(140, 260), New Point(0, 145), New Point(280, 145),
                                  New Point(120, 70), New Point(160, 110), New Point(160, 150), New Point(40, 165), New Point(80, 205)}
                    Assert.Equal(Color.Black.ToArgb(), bmp.GetPixel(wall.X, wall.Y).ToArgb())
                Next
                ' This point lies between walls; a non-black result proves the background isn't
                ' black, which would let the wall checks pass by accident.
                Assert.NotEqual(Color.Black.ToArgb(), bmp.GetPixel(140, 90).ToArgb())
            End Using
        End Using
    End Sub

    <Fact>
    Public Sub GoMovesTheSquareRightAndUpThenBackToItsStart()
        Using frm As New Form1()
            frm.Show()
            Dim start = frm.picPlayer.Location
            Dim painted As New List(Of Point)
            ' Each repaint records the square's position, which catches the stops along the way
            ' that the final Location alone would hide.
            AddHandler frm.Paint, Sub() painted.Add(frm.picPlayer.Location)
            frm.mnuMouseGo.PerformClick()
            Assert.Contains(New Point(start.X + 50, start.Y), painted)
            Assert.Contains(New Point(start.X, start.Y - 50), painted)
            ' The square must end back at its start after moving 50 pixels.
            Assert.Equal(start, frm.picPlayer.Location)
        End Using
    End Sub

End Class
