''' <summary>
''' The start of the program and the values that Form4 shares with it. The first argument picks the
''' language (nl, en or de; none gives nl); the word help also opens the help window of that
''' language beside Form4.
''' </summary>
Public Module Module1

    ' 0 Dutch, 1 English, 2 German: the order of Form4_Load's Select Case taal.
    Public taal As Integer

    Public str_versie As String = "Mollier_Demo 1.0   "
    Public str_hoogte As String
    Public str_luchtdruk As String
    Public str_buitenunit As String
    Public str_afvoerunit As String
    Public str_t1 As String

    ' Copies of the outdoor state, set by hsb_mb_t_Scroll.
    Public luchtbuiten_temperatuur As Single
    Public luchtbuiten_luchtdruk As Single
    Public luchtbuiten_rel_vocht As Single
    Public luchtbuiten_abs_vocht As Single

    ' Dew point of the state that cls_unit.berekening computed last.
    Public dp As Single

    Public obj_buiten As New cls_unit

    Sub Main(ByVal args() As String)
        Dim taalcode As String = "nl"
        If args.Length > 0 Then taalcode = args(0).ToLower()

        Select Case taalcode
            Case "en"
                taal = 1
                str_hoogte = "Altitude" : str_luchtdruk = "Air pressure: "
                str_buitenunit = "Outdoor air" : str_afvoerunit = "Exhaust air" : str_t1 = "Condenser"
            Case "de"
                taal = 2
                str_hoogte = "Höhe" : str_luchtdruk = "Luftdruck: "
                str_buitenunit = "Außenluft" : str_afvoerunit = "Fortluft" : str_t1 = "Kondensator"
            Case Else
                taal = 0
                str_hoogte = "Hoogte" : str_luchtdruk = "Luchtdruk: "
                str_buitenunit = "Buitenlucht" : str_afvoerunit = "Afvoerlucht" : str_t1 = "Condensor"
        End Select

        Application.EnableVisualStyles()
        If Array.IndexOf(args, "help") >= 0 Then
            Dim scherm As Form
            Select Case taal
                Case 1 : scherm = New Form6
                Case 2 : scherm = New Form7
                Case Else : scherm = New Form5
            End Select
            scherm.StartPosition = FormStartPosition.Manual
            scherm.Left = Screen.PrimaryScreen.WorkingArea.Right - scherm.Width
            scherm.Show()
        End If
        Application.Run(New Form4)
    End Sub

End Module
