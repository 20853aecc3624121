''' <summary>
''' Info window on the heat-pump recovery type, opened by Form4's Info button.
''' </summary>
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Public Class info_warmtepomp
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' A multiline text box fills the window, leaving an 8 px margin on every side (8 + 432 + 8 =
    ''' 448).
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
        Me.TextBox1.Text = "A heat pump takes heat out of one air stream at its evaporator and gives it to another at its condenser." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
            "The evaporator cools the air to the temperature set with the Cool slider; below the dew point water condenses there." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
            "The compressor needs an electrical input of the evaporator power divided by the cop; the condenser gives off the evaporator power plus that input and heats the supply air." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
            "In the layouts with a heat exchanger, the exchanger first recovers heat with the efficiency of its wtw slider and the heat pump works on what is left."
        '
        'info_warmtepomp
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(448, 280)
        Me.Controls.Add(Me.TextBox1)
        Me.Name = "info_warmtepomp"
        Me.Text = "Heat pump"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
