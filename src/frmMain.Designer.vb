Partial Public Class frmMain
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    Friend WithEvents lbl2001 As System.Windows.Forms.Label
    Friend WithEvents lbl2000 As System.Windows.Forms.Label
    Friend WithEvents lbl1999 As System.Windows.Forms.Label
    Friend WithEvents lbl1998 As System.Windows.Forms.Label
    Friend WithEvents lblRainfall As System.Windows.Forms.Label
    Friend WithEvents lblCredits As System.Windows.Forms.Label
    Friend WithEvents cmdDraw As System.Windows.Forms.Button
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(frmMain))
        Me.lbl2001 = New System.Windows.Forms.Label
        Me.lbl2000 = New System.Windows.Forms.Label
        Me.lbl1999 = New System.Windows.Forms.Label
        Me.lbl1998 = New System.Windows.Forms.Label
        Me.lblRainfall = New System.Windows.Forms.Label
        Me.lblCredits = New System.Windows.Forms.Label
        Me.cmdDraw = New System.Windows.Forms.Button
        Me.SuspendLayout()
        '
        'lbl2001
        '
        Me.lbl2001.Location = New System.Drawing.Point(8, 88)
        Me.lbl2001.Name = "lbl2001"
        Me.lbl2001.Size = New System.Drawing.Size(72, 16)
        Me.lbl2001.TabIndex = 11
        Me.lbl2001.Text = "2001  130cm"
        '
        'lbl2000
        '
        Me.lbl2000.Location = New System.Drawing.Point(8, 64)
        Me.lbl2000.Name = "lbl2000"
        Me.lbl2000.Size = New System.Drawing.Size(72, 16)
        Me.lbl2000.TabIndex = 10
        Me.lbl2000.Text = "2000  120cm"
        '
        'lbl1999
        '
        Me.lbl1999.Location = New System.Drawing.Point(8, 40)
        Me.lbl1999.Name = "lbl1999"
        Me.lbl1999.Size = New System.Drawing.Size(72, 16)
        Me.lbl1999.TabIndex = 9
        Me.lbl1999.Text = "1999  175cm"
        '
        'lbl1998
        '
        Me.lbl1998.Location = New System.Drawing.Point(8, 16)
        Me.lbl1998.Name = "lbl1998"
        Me.lbl1998.Size = New System.Drawing.Size(72, 16)
        Me.lbl1998.TabIndex = 8
        Me.lbl1998.Text = "1998  150cm"
        '
        'lblRainfall
        '
        Me.lblRainfall.ForeColor = System.Drawing.Color.MediumVioletRed
        Me.lblRainfall.Location = New System.Drawing.Point(8, 112)
        Me.lblRainfall.Name = "lblRainfall"
        Me.lblRainfall.Size = New System.Drawing.Size(272, 24)
        Me.lblRainfall.TabIndex = 7
        Me.lblRainfall.Text = "Rainfall amounts for the country of Xanadu."
        '
        'lblCredits
        '
        Me.lblCredits.Location = New System.Drawing.Point(8, 176)
        Me.lblCredits.Name = "lblCredits"
        Me.lblCredits.Size = New System.Drawing.Size(160, 16)
        Me.lblCredits.TabIndex = 12
        Me.lblCredits.Text = "Exercise 3.4 - My name"
        '
        'cmdDraw
        '
        Me.cmdDraw.Location = New System.Drawing.Point(8, 136)
        Me.cmdDraw.Name = "cmdDraw"
        Me.cmdDraw.Size = New System.Drawing.Size(64, 32)
        Me.cmdDraw.TabIndex = 13
        Me.cmdDraw.Text = "Draw"
        '
        'frmMain
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(292, 197)
        Me.Controls.Add(Me.cmdDraw)
        Me.Controls.Add(Me.lblCredits)
        Me.Controls.Add(Me.lbl2001)
        Me.Controls.Add(Me.lbl2000)
        Me.Controls.Add(Me.lbl1999)
        Me.Controls.Add(Me.lbl1998)
        Me.Controls.Add(Me.lblRainfall)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmMain"
        Me.Text = "Ex3.4"
        Me.ResumeLayout(False)

    End Sub

End Class
