Partial Public Class Form4
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Each segment starts where the last ended, by copying x2, y2 into x1, y1. Steps cannot be
    ''' reordered or skipped without breaking the path. Arrows are drawn straight to the screen and
    ''' vanish when munits next repaints.
    ''' </summary>
    Private Sub teken_kanalen_warmtepomp_warmtewisselaar_hoog_rendement()

        ' teken kanalen 
        x1 = mbuitenunit.Left + mbuitenunit.Width
        ' This is half the height with no Top added, so it is the panel's mid-line only while
        ' mbuitenunit sits at the top of munits' client area.
        y1 = 0.5 * mbuitenunit.Height
        x2 = kleppen_1.Left
        y2 = y1
        teken_pijl_blauw(munits, x1, y1, x2, y2)
        x1 = x2
        ' klep links-boven in
        x2 = fra_unit1a.Left - 10
        teken_pijl_blauw(munits, x1, y1, x2, y2)

        x1 = x2
        y1 = 0.5 * mbuitenunit.Height
        x2 = fra_unit2a.Left + fra_unit2a.Width + 10
        ' munit3's centre height is the level of the lower duct run, and the next segments reuse
        ' it as y1.
        y2 = munit3.Top + 0.5 * munit3.Height
        teken_pijl_blauw(munits, x1, y1, x2, y2)

        x1 = x2
        y1 = y2
        x2 = fra_unit3.Left + fra_unit3.Width + 10
        teken_pijl_blauw(munits, x1, y1, x2, y2)

        x1 = x2
        y1 = y2
        ' x2 is kept, so this segment rises straight back to the duct line.
        y2 = 0.5 * mbuitenunit.Height
        teken_pijl_blauw(munits, x1, y1, x2, y2)

        x1 = x2
        y1 = y2
        x2 = fra_unit6b.Left + fra_unit6b.Width + 10
        teken_pijl_blauw(munits, x1, y1, x2, y2)

        ' teken meting t&p
        x1 = x2
        y1 = y2
        teken_pijl_blauw(munits, x1, y1, x2, y2)

        x1 = x2
        y1 = y2
        x2 = fra_unit7a.Left - 10
        y2 = fra_unit8.Top + 0.5 * fra_unit8.Height
        teken_pijl_blauw(munits, x1, y1, x2, y2)

        x1 = x2
        y1 = y2
        x2 = fra_unit8.Left + fra_unit8.Width
        teken_pijl_blauw(munits, x1, y1, x2, y2)

        ' teken T en P meting kanalen
        xs = fra_unit7a.Left + 0.5 * (fra_unit2a.Left - fra_unit7a.Left + fra_unit7a.Width)
        ' The point lies midway between the duct line and munit3's centre. With mbuitenunit.Height
        ' 100, munit3.Top 200 and Height 80 this is 0.5 * (50 + 240) = 145.
        ys = 0.5 * (0.5 * mbuitenunit.Height + munit3.Top + 0.5 * munit3.Height)
        x1 = xs
        x2 = xs + 40
        y1 = ys - 40
        y2 = ys
        ' DrawRectangle takes width and height, so this 80 by 80 square spans xs - 40 to xs + 40
        ' and ys - 40 to ys + 40, centred on the measuring point.
        teken_vierkant_zwart(munits, x1 - 40, y1, 80, 80)

    End Sub

    Private Sub teken_kanalen_warmtepomp_warmtewisselaar_adiab_koeling()

        ' teken kanalen 
        x1 = mbuitenunit.Left + mbuitenunit.Width
        y1 = 0.5 * mbuitenunit.Height
        x2 = kleppen_1.Left
        y2 = y1
        teken_pijl_blauw(munits, x1, y1, x2, y2)
        x1 = x2
        ' klep links-boven in
        x2 = fra_unit1a.Left + fra_unit1a.Width + 10
        teken_pijl_blauw(munits, x1, y1, x2, y2)

        x1 = x2
        y1 = 0.5 * mbuitenunit.Height
        x2 = fra_unit2a.Left + fra_unit2a.Width + 10
        y2 = munit3.Top + 0.5 * munit3.Height
        teken_pijl_blauw(munits, x1, y1, x2, y2)

        x1 = x2
        y1 = y2
        x2 = fra_qm_toev.Left + fra_qm_toev.Width + 20
        teken_pijl_blauw(munits, x1, y1, x2, y2)

        x1 = x2
        y1 = y2
        ' x2 is kept, so this segment rises straight back to the duct line.
        y2 = 0.5 * mbuitenunit.Height
        teken_pijl_blauw(munits, x1, y1, x2, y2)

        x1 = x2
        y1 = y2
        x2 = fra_unit4.Left - 20
        teken_pijl_blauw(munits, x1, y1, x2, y2)

        ' pijlen verbergen onder unit 5
        x1 = x2
        y1 = y2
        teken_pijl_blauw(munits, x1, y1, x2, y2)

        x1 = x2
        y1 = y2
        x2 = fra_unit7a.Left - 10
        y2 = fra_unit8.Top + 0.5 * fra_unit8.Height
        teken_pijl_blauw(munits, x1, y1, x2, y2)

        x1 = x2
        y1 = y2
        x2 = fra_unit8.Left + fra_unit8.Width
        teken_pijl_blauw(munits, x1, y1, x2, y2)

        ' teken T en P meting kanalen
        xs = fra_unit7a.Left + 0.5 * (fra_unit2a.Left - fra_unit7a.Left + fra_unit7a.Width)
        ys = 0.5 * (0.5 * mbuitenunit.Height + munit3.Top + 0.5 * munit3.Height)
        x1 = xs
        x2 = xs + 40
        y1 = ys - 40
        y2 = ys
        teken_vierkant_zwart(munits, x1 - 40, y1, 80, 80)

    End Sub

    ''' <summary>
    ''' Unlike the other two layouts, this path starts at the bottom centre of mbuitenunit and runs
    ''' down before turning along the units.
    ''' </summary>
    Sub teken_kanalen_evmelor_dehumidification_before_heat_cold_regain()

        ' teken kanalen 
        ' teken voorwarmer naar unit6a
        x1 = mbuitenunit.Left + 0.5 * mbuitenunit.Width
        y1 = mbuitenunit.Top + mbuitenunit.Height
        x2 = x1
        y2 = fra_unit1a.Top + 0.5 * fra_unit1a.Height
        teken_pijl_blauw(munits, x1, y1, x2, y2)

        ' teken unit1a naar unit2a
        x2 = fra_unit1a.Left - 10
        y1 = y2
        teken_pijl_blauw(munits, x1, y1, x2, y2)


        ' teken unit2a naar unit2b
        x1 = x2
        x2 = fra_unit2a.Left + fra_unit2a.Width + 10
        y2 = fra_unit2a.Top + 0.5 * fra_unit1a.Height
        teken_pijl_blauw(munits, x1, y1, x2, y2)

        ' teken unit2b naar unit1a
        y1 = y2
        x1 = x2
        x2 = fra_unit2b.Left - 10
        teken_pijl_blauw(munits, x1, y1, x2, y2)


        ' teken unit1a naar unit3
        x1 = x2
        y2 = fra_unit1a.Top + 0.5 * fra_unit1a.Height
        teken_pijl_blauw(munits, x1, y1, x2, y2)

        ' teken unit3 naar unit2a
        y1 = y2
        x2 = fra_unit2a.Left + fra_unit2a.Width + 10
        teken_pijl_blauw(munits, x1, y1, x2, y2)


        ' teken unit2a naar unit4
        x1 = x2
        x2 = fra_unit1a.Left - 10
        y2 = fra_unit3.Top + 0.5 * fra_unit3.Height
        teken_pijl_blauw(munits, x1, y1, x2, y2)

        ' teken unit4 perspex
        y1 = y2
        x1 = x2
        x2 = fra_unit8.Left + 0.5 * fra_unit8.Width
        teken_pijl_blauw(munits, x1, y1, x2, y2)

        ' teken unit4 naar kou teruggewonnen
        x1 = x2
        y2 = fra_unit4.Top + 0.5 * fra_unit4.Height
        x2 = fra_unit4.Left - 10
        teken_pijl_blauw(munits, x1, y1, x2, y2)

        ' teken kou terugwinning naar unit6a
        y1 = y2
        x1 = x2
        x2 = fra_qm_toev.Left + fra_qm_toev.Width + 10
        teken_pijl_blauw(munits, x1, y1, x2, y2)
        ' teken qm toev naar unit6a
        x1 = x2
        y2 = munit6a.Top + 0.5 * munit6a.Height
        teken_pijl_blauw(munits, x1, y1, x2, y2)
        ' teken unit6a naar unit5
        y1 = y2
        x2 = fra_unit5.Left - 10
        teken_pijl_blauw(munits, x1, y1, x2, y2)

        ' teken unit5 naar perspex 
        x1 = x2
        x2 = fra_unit8.Left + 0.5 * fra_unit8.Width
        y2 = fra_unit4.Top + 0.5 * fra_unit4.Height
        teken_pijl_blauw(munits, x1, y1, x2, y2)
        ' teken unit5 naar constructie stoom-regel
        x1 = x2
        y1 = y2
        y2 = fra_unit8.Top + fra_unit8.Height
        teken_pijl_blauw(munits, x1, y1, x2, y2)

    End Sub

    ''' <summary>
    ''' Layouts of teken_model_wtw: outdoor air along the upper row to the supply, room air back
    ''' along the lower row to the exhaust, and the recirculation up through kleppen_3.
    ''' </summary>
    Private Sub teken_kanalen_wtw()

        ' teken buitenlucht door klep 1 en unit1a naar de wtw en 2b
        x1 = mbuitenunit.Left + mbuitenunit.Width
        y1 = mbuitenunit.Top + 0.5 * mbuitenunit.Height
        x2 = kleppen_1.Left
        y2 = y1
        teken_pijl_blauw(munits, x1, y1, x2, y2)
        x1 = x2
        x2 = fra_unit1a.Left
        teken_pijl_blauw(munits, x1, y1, x2, y2)
        x1 = x2
        x2 = fra_wtw_T.Left
        teken_pijl_blauw(munits, x1, y1, x2, y2)
        x1 = x2
        x2 = fra_unit2b.Left
        teken_pijl_blauw(munits, x1, y1, x2, y2)

        teken_kanalen_units_ruimte()

        ' teken de afvoerzijde van de wtw naar 7b
        x1 = x2
        x2 = fra_wtw_a.Left + fra_wtw_a.Width
        teken_pijl_blauw(munits, x1, y1, x2, y2)
        x1 = x2
        x2 = fra_unit7b.Left + fra_unit7b.Width
        teken_pijl_blauw(munits, x1, y1, x2, y2)

        teken_kanalen_kleppen()
    End Sub

    ''' <summary>
    ''' Layout of teken_model_kruisstroom: the outdoor air crosses down through the exchanger to 2b
    ''' and the units in the lower row; the room air crosses back from 6a in the upper row to 7b.
    ''' </summary>
    Private Sub teken_kanalen_kruisstroom()

        ' teken buitenlucht door klep 1 en unit1a schuin door de kruisstroomwisselaar naar 2b
        x1 = mbuitenunit.Left + mbuitenunit.Width
        y1 = mbuitenunit.Top + 0.5 * mbuitenunit.Height
        x2 = kleppen_1.Left
        y2 = y1
        teken_pijl_blauw(munits, x1, y1, x2, y2)
        x1 = x2
        x2 = fra_unit1a.Left
        teken_pijl_blauw(munits, x1, y1, x2, y2)
        x1 = x2
        x2 = fra_unit2b.Left
        y2 = fra_unit2b.Top + 0.5 * fra_unit2b.Height
        teken_pijl_blauw(munits, x1, y1, x2, y2)

        teken_kanalen_units_ruimte()

        ' teken unit6a schuin door de kruisstroomwisselaar naar 7b
        x1 = x2
        x2 = fra_unit7b.Left + fra_unit7b.Width
        y2 = fra_unit7b.Top + 0.5 * fra_unit7b.Height
        teken_pijl_blauw(munits, x1, y1, x2, y2)
        y1 = y2

        teken_kanalen_kleppen()
    End Sub

    ''' <summary>
    ''' Layout of teken_model_kantherm, without dampers: outdoor air through the supply side of
    ''' pbx_kantherm to 2b and the units, room air from 6a back through its exhaust side to unit8.
    ''' </summary>
    Private Sub teken_kanalen_kantherm()

        ' teken buitenlucht door de kantherm omhoog naar 2b
        x1 = mbuitenunit.Left + mbuitenunit.Width
        y1 = pbx_kantherm.Top + 0.5 * pbx_kantherm.Height
        x2 = pbx_kantherm.Left + 0.5 * pbx_kantherm.Width
        y2 = y1
        teken_pijl_blauw(munits, x1, y1, x2, y2)
        x1 = x2
        y2 = munit3.Top + 0.5 * munit3.Height
        teken_pijl_blauw(munits, x1, y1, x2, y2)
        y1 = y2
        x2 = fra_unit2b.Left
        teken_pijl_blauw(munits, x1, y1, x2, y2)

        teken_kanalen_units_ruimte()

        ' teken terug door de kantherm naar unit8
        x1 = x2
        x2 = pbx_kantherm.Left + pbx_kantherm.Width + 5
        teken_pijl_blauw(munits, x1, y1, x2, y2)
        x1 = x2
        y2 = fra_unit8.Top + 0.5 * fra_unit8.Height
        teken_pijl_blauw(munits, x1, y1, x2, y2)
        y1 = y2
        x2 = fra_unit8.Left
        teken_pijl_blauw(munits, x1, y1, x2, y2)

    End Sub

    ''' <summary>
    ''' The run that the three layouts above share. It starts at 2b, where the last segment ended,
    ''' goes through units 3, 4 and 5, turns to the supply and the room, and comes back through
    ''' unit 6a, where it ends.
    ''' </summary>
    Private Sub teken_kanalen_units_ruimte()

        ' teken 2b door units 3, 4 en 5
        x1 = x2
        y1 = y2
        x2 = munit3.Left
        teken_pijl_blauw(munits, x1, y1, x2, y2)
        x1 = x2
        x2 = munit4.Left
        teken_pijl_blauw(munits, x1, y1, x2, y2)
        x1 = x2
        x2 = munit5.Left
        teken_pijl_blauw(munits, x1, y1, x2, y2)
        x1 = x2
        x2 = fra_unit5.Left + fra_unit5.Width + 20
        teken_pijl_blauw(munits, x1, y1, x2, y2)

        ' teken toevoer naar de ruimte en terug door unit6a
        x1 = x2
        y2 = fra_qm_toev.Top + 0.5 * fra_qm_toev.Height
        teken_pijl_blauw(munits, x1, y1, x2, y2)
        y1 = y2
        x2 = fra_room.Left + fra_room.Width
        teken_pijl_blauw(munits, x1, y1, x2, y2)
        x1 = x2
        x2 = fra_qm_toev.Left + fra_qm_toev.Width
        teken_pijl_blauw(munits, x1, y1, x2, y2)
        x1 = x2
        x2 = munit6a.Left + munit6a.Width
        teken_pijl_blauw(munits, x1, y1, x2, y2)

    End Sub

    ''' <summary>
    ''' From 7b, where the last segment ended: the recirculation up through kleppen_3 to the outdoor
    ''' air, and the exhaust through kleppen_2 to unit8.
    ''' </summary>
    Private Sub teken_kanalen_kleppen()

        ' teken recirculatie door klep 3 naar boven
        x1 = x2
        x2 = kleppen_3.Left + 0.5 * kleppen_3.Width
        teken_pijl_blauw(munits, x1, y1, x2, y2)
        x1 = x2
        y2 = mbuitenunit.Top + 0.5 * mbuitenunit.Height
        teken_pijl_blauw(munits, x1, y1, x2, y2)

        ' teken afvoer door klep 2 naar unit8
        y2 = y1
        x2 = kleppen_2.Left + kleppen_2.Width
        teken_pijl_blauw(munits, x1, y1, x2, y2)
        x1 = x2
        x2 = fra_unit8.Left + fra_unit8.Width
        teken_pijl_blauw(munits, x1, y1, x2, y2)

    End Sub

    Sub wis_frame()

        Dim pen1 As New Pen(Color.Black, 2)
        Dim teken_frame As Graphics = munits.CreateGraphics

        ' This fills the whole client area of munits white, including the group box's own border
        ' and caption, until the control next repaints.
        teken_frame.Clear(Color.White)

        teken_frame.Dispose()
        pen1.Dispose()

    End Sub

    ''' <summary>
    ''' The untyped parameters are Object and shadow the shared x1 to y2 fields. These line routines
    ''' leave the fields unchanged and resolve DrawLine late-bound.
    ''' </summary>
    Public Sub teken_lijn_zwart(ByVal x1, _
                          ByVal y1, _
                          ByVal x2, _
                          ByVal y2)

        Dim pen1 As New Pen(Color.Black, 2)
        Dim teken_frame As Graphics = munits.CreateGraphics

        teken_frame.DrawLine(pen1, x1, y1, x2, y2)

        teken_frame.Dispose()
        pen1.Dispose()

    End Sub
    Public Sub teken_lijn_wit(ByVal x1, _
                        ByVal y1, _
                        ByVal x2, _
                        ByVal y2)

        Dim pen1 As New Pen(Color.White, 2)
        Dim teken_frame As Graphics = munits.CreateGraphics

        teken_frame.DrawLine(pen1, x1, y1, x2, y2)

        teken_frame.Dispose()
        pen1.Dispose()

    End Sub

    Public Sub teken_lijn_blauw(ByVal x1, _
                        ByVal y1, _
                        ByVal x2, _
                        ByVal y2)

        Dim pen1 As New Pen(Color.Blue, 2)
        Dim teken_frame As Graphics = munits.CreateGraphics

        teken_frame.DrawLine(pen1, x1, y1, x2, y2)

        teken_frame.Dispose()
        pen1.Dispose()

    End Sub

    Public Sub teken_lijn_rood(ByVal x1, _
                        ByVal y1, _
                        ByVal x2, _
                        ByVal y2)

        Dim pen1 As New Pen(Color.Red, 3)
        Dim teken_frame As Graphics = munits.CreateGraphics

        teken_frame.DrawLine(pen1, x1, y1, x2, y2)

        teken_frame.Dispose()
        pen1.Dispose()

    End Sub
    Public Sub teken_lijn_grijs(ByVal x1, _
                        ByVal y1, _
                        ByVal x2, _
                        ByVal y2)

        Dim pen1 As New Pen(Color.LightGray, 2)
        Dim teken_frame As Graphics = munits.CreateGraphics

        teken_frame.DrawLine(pen1, x1, y1, x2, y2)

        teken_frame.Dispose()
        pen1.Dispose()

    End Sub

    ''' <summary>
    ''' teken_frame is late-bound, so any control works, but an object without CreateGraphics fails
    ''' at run time. The arrowhead sits at x2, y2 and grows with the 5 px pen width.
    ''' </summary>
    Public Sub teken_pijl_blauw(ByVal teken_frame, _
                        ByVal x1, _
                        ByVal y1, _
                        ByVal x2, _
                        ByVal y2)

        Dim pen1 As New Pen(Color.BlueViolet, 5)

        pen1.EndCap = Drawing2D.LineCap.ArrowAnchor

        Dim tekening As Graphics = teken_frame.CreateGraphics

        tekening.DrawLine(pen1, x1, y1, x2, y2)

        tekening.Dispose()
        pen1.Dispose()

    End Sub
    Public Sub teken_pijl_rood(ByVal teken_frame, _
                        ByVal x1, _
                        ByVal y1, _
                        ByVal x2, _
                        ByVal y2)

        Dim pen1 As New Pen(Color.Red, 3)

        pen1.EndCap = Drawing2D.LineCap.ArrowAnchor

        Dim tekening As Graphics = teken_frame.CreateGraphics

        tekening.DrawLine(pen1, x1, y1, x2, y2)

        tekening.Dispose()
        pen1.Dispose()

    End Sub
    ''' <summary>
    ''' x2 and y2 are width and height here, not a second corner.
    ''' </summary>
    Public Sub teken_vierkant(ByVal teken_frame, _
                        ByVal x1, _
                        ByVal y1, _
                        ByVal x2, _
                        ByVal y2)

        Dim pen1 As New Pen(Color.BlueViolet, 5)

        Dim tekening As Graphics = teken_frame.CreateGraphics

        tekening.DrawRectangle(pen1, x1, y1, x2, y2)

        tekening.Dispose()
        pen1.Dispose()

    End Sub

    Public Sub teken_vierkant_zwart(ByVal teken_frame, _
                    ByVal x1, _
                    ByVal y1, _
                    ByVal x2, _
                    ByVal y2)

        Dim pen1 As New Pen(Color.Black, 2)

        Dim tekening As Graphics = teken_frame.CreateGraphics

        tekening.DrawRectangle(pen1, x1, y1, x2, y2)

        tekening.Dispose()
        pen1.Dispose()

    End Sub
    ''' <summary>
    ''' x1, y1 is the top-left of the bounding box and x2, y2 its width and height.
    ''' </summary>
    Public Sub teken_cirkel_zwart(ByVal teken_frame, _
                    ByVal x1, _
                    ByVal y1, _
                    ByVal x2, _
                    ByVal y2)

        Dim pen1 As New Pen(Color.Black, 5)
        Dim tekening As Graphics = teken_frame.CreateGraphics

        tekening.DrawEllipse(pen1, x1, y1, x2, y2)

        tekening.Dispose()
        pen1.Dispose()

    End Sub

End Class
