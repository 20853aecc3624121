''' <summary>
''' Info window on the heat wheel recovery type, opened by Form4's Info button.
''' </summary>
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Public Class info_warmtewiel
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Shows the explanation; the blank lines between its paragraphs come from the doubled CR LF
    ''' pairs.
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
        Me.TextBox1.Text = "A heat wheel turns slowly through the exhaust air and the supply air. It takes up heat, and moisture, on the warm side and gives them off on the cold side." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
            "The wtw slider is the temperature efficiency: the supply air 2b rises by that share of the difference between room air 6a and mixed air 1a, and the exhaust air falls by the same amount." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
            "The tw_H2O slider is the moisture efficiency: that share of the moisture that the exhaust air loses is returned to the supply air."
        '
        'info_warmtewiel
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(448, 280)
        Me.Controls.Add(Me.TextBox1)
        Me.Name = "info_warmtewiel"
        Me.Text = "Heat wheel"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
