' Runs both jobs of the program through frmMain: the window opens, and Draw paints the bars.
Public Class FrmMainTests

    <Fact>
    Public Sub StartShowsCaptionIconButtonAndLabels()
        Using f As New frmMain()
            f.Show()
            ' Pumps pending window messages so the form finishes showing and painting before its
            ' properties and controls are checked.
            Application.DoEvents()
            Assert.Equal("Ex3.4", f.Text)
            Assert.NotNull(f.Icon)
            Assert.Equal("Draw", f.Controls("cmdDraw").Text)
            For Each name As String In {"lbl1998", "lbl1999", "lbl2000", "lbl2001", "lblRainfall", "lblCredits"}
                Assert.True(f.Controls(name).Visible, name)
            Next
        End Using
    End Sub

    <Fact>
    Public Sub DrawPaintsOneGreenBarBesideEachYear()
        Using f As New frmMain()
            f.Show()
            Application.DoEvents()
            ' PerformClick runs the Draw button's click handler, but nothing here pumps messages
            ' before the screen is captured.
            CType(f.Controls("cmdDraw"), Button).PerformClick()
            ' The capture copies real screen pixels, so the result depends on the form being
            ' visible and not covered by another window.
            Dim shot As New Bitmap(f.ClientSize.Width, f.ClientSize.Height)
            Using g As Graphics = Graphics.FromImage(shot)
                g.CopyFromScreen(f.PointToScreen(Point.Empty), Point.Empty, shot.Size)
            End Using
            Dim rows() As Integer = {18, 42, 64, 90}
            Dim widths() As Integer = {150, 175, 120, 130}
            For i As Integer = 0 To 3
                Dim y As Integer = rows(i) + 5
                ' The test expects each bar to span from x 80 to 80 plus its width. For the first
                ' year that is 80 + 150 = 230, so x 225 and 229 must be green and x 231 must not.
                Dim right As Integer = 80 + widths(i)
                Assert.Equal(Color.Green.ToArgb(), shot.GetPixel(right - 5, y).ToArgb())
                Assert.Equal(Color.Green.ToArgb(), shot.GetPixel(right - 1, y).ToArgb())
                Assert.NotEqual(Color.Green.ToArgb(), shot.GetPixel(right + 1, y).ToArgb())
            Next
        End Using
    End Sub
End Class
