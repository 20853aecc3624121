''' <summary>
''' Info window on the cross-flow plate exchanger recovery type, opened by Form4's Info button.
''' </summary>
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Public Class info_kruisstroomwisselaar
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The sole child control sits 8 px inside a 448 by 280 client area and scrolls vertically.
    ''' </summary>
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox

    Public Sub New()
        InitializeComponent()
    End Sub

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.SuspendLayout()
        '
        'TextBox1
        '
        Me.TextBox1.Location = New System.Drawing.Point(8, 8)
        Me.TextBox1.Multiline = True
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.TextBox1.Size = New System.Drawing.Size(432, 264)
        Me.TextBox1.TabIndex = 0
        Me.TextBox1.Text = "In a cross-flow plate exchanger the supply air and the exhaust air pass each other through thin plates, crossing at right angles." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
            "Only heat passes the plates; no moisture crosses over." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
            "The wtw slider is the temperature efficiency: the supply air 2b rises by that share of the difference between room air 6a and mixed air 1a, and the exhaust air falls by the same amount." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
            "Exhaust air cooled below its dew point condenses on the plates."
        '
        'info_kruisstroomwisselaar
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(448, 280)
        Me.Controls.Add(Me.TextBox1)
        Me.Name = "info_kruisstroomwisselaar"
        Me.Text = "Cross-flow plate exchanger"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
