''' <summary>
''' Draws a fixed line figure on the form and, from a menu command, animates the picPlayer picture
''' box along a short path that ends where it started. Paint redraws the lines on every repaint, so
''' the animation's Refresh calls keep them visible.
''' </summary>
Public Class Form1

    Private Sub Form1_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles Me.Paint
        ' The first four lines form the border rectangle, 280 wide by 230 tall, with its top at y
        ' = 30.
        e.Graphics.DrawLine(Pens.Black, 0, 30, 280, 30)
        e.Graphics.DrawLine(Pens.Black, 0, 260, 280, 260)
        e.Graphics.DrawLine(Pens.Black, 0, 30, 0, 260)
        e.Graphics.DrawLine(Pens.Black, 280, 30, 280, 260)
        ' The remaining segments are interior lines inside that border.
        e.Graphics.DrawLine(Pens.Black, 0, 70, 240, 70)
        e.Graphics.DrawLine(Pens.Black, 40, 110, 280, 110)
        e.Graphics.DrawLine(Pens.Black, 80, 150, 240, 150)
        e.Graphics.DrawLine(Pens.Black, 40, 110, 40, 220)
        e.Graphics.DrawLine(Pens.Black, 80, 150, 80, 260)
    End Sub

    Private Sub mnuMouseGo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuMouseGo.Click
        Dim intRight As Integer
        Dim intLeft As Integer
        Dim intUp As Integer
        Dim intDown As Integer

        ' Each loop makes 5 steps of 10 pixels. Sleep blocks the UI thread, so Refresh forces each
        ' repaint to show.
        For intRight = 1 To 5
            picPlayer.Left += 10
            Refresh()
            System.Threading.Thread.Sleep(50)
        Next intRight

        For intLeft = 1 To 5
            picPlayer.Left -= 10
            Refresh()
            System.Threading.Thread.Sleep(50)
        Next intLeft

        ' Up 50 pixels, then down 50, so the box returns to its starting position.
        For intUp = 1 To 5
            picPlayer.Top -= 10
            Refresh()
            System.Threading.Thread.Sleep(50)
        Next intUp

        For intDown = 1 To 5
            picPlayer.Top += 10
            Refresh()
            System.Threading.Thread.Sleep(50)
        Next intDown
    End Sub

    Private Sub mnuFileExit_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles mnuFileExit.Click
        Application.Exit()
    End Sub
End Class
