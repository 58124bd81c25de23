' Draws a fixed green bar beside each year label when Draw is clicked, forming a rainfall bar
' chart.
Partial Public Class frmMain

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call

    End Sub

    Private Sub cmdDraw_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdDraw.Click

        Dim g As Graphics
        g = Me.CreateGraphics()
        Dim p As New SolidBrush(Color.Green)
        ' Bars start at x 80, where the labels end; each width is that label's rainfall at one
        ' pixel per centimetre, e.g. 150 for 1998.
        g.FillRectangle(p, 80, 18, 150, 10)
        g.FillRectangle(p, 80, 42, 175, 10)
        g.FillRectangle(p, 80, 64, 120, 10)
        g.FillRectangle(p, 80, 90, 130, 10)
        p.Dispose()
        g.Dispose()

    End Sub
End Class
