''' <summary>
''' Info window on the dehumidification with cold regain recovery type, opened by Form4's Info button.
''' </summary>
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Public Class Info_hemmes
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The only control on this window; InitializeComponent fills it with fixed text.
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
        Me.TextBox1.Text = "All supply air is outdoor air. It first passes a heat exchanger whose other side carries the air that has just been cooled and dried, so that this cold is regained." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
            "A heat pump evaporator then cools the air below its dew point to dry it; the condensed water drains away." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
            "The dried air goes back through the exchanger and is warmed again, by the first exchanger and by the heat pump condenser, before it reaches the room." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
            "The two % sliders are the efficiencies of the two heat exchangers."
        '
        'Info_hemmes
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(448, 280)
        Me.Controls.Add(Me.TextBox1)
        Me.Name = "Info_hemmes"
        Me.Text = "Dehumidification before heating with cold regain"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
