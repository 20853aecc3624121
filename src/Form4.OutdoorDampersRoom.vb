Partial Public Class Form4
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Writes the outdoor air, obj_buiten, into mbuitenunit's labels.
    ''' </summary>
    Private Sub tekst_bunit()
        lbl_mbUNIT_TEMP.Text = Math.Round(obj_buiten.temp, 1) & " 'C"
        lbl_mbUNIT_rv.Text = Math.Round(obj_buiten.rel_vocht, 3) * 100 & " %"
        lbl_mbUNIT_abs.Text = Math.Round(obj_buiten.abs_vocht, 1) & " g/kg"
        lbl_MBUNIT_ekj.Text = Math.Round(obj_buiten.enthalpie, 2) & " kJ"
        lbl_mbUNIT_ld.Text = Math.Round(obj_buiten.luchtdruk, 0) & " mB"
        lbl_mbUNIT_hoogte.Text = str_hoogte & " " & obj_buiten.hoogte & " M"
    End Sub

    ''' <summary>
    ''' Damper control. hsb_kleppen is the recirculation share in percent: kleppen_1 and kleppen_2
    ''' are open by 100 - hsb_kleppen percent and kleppen_3 by hsb_kleppen percent. Each blade in
    ''' org turns about its own midpoint from 0 (open) to 90 degrees (shut).
    ''' </summary>
    Private Sub sturing_kleppen()
        Dim klep As GroupBox
        Dim j As Integer
        Dim pen1 As New Pen(Color.Black, 2)
        Dim teken_frame As Graphics

        ' The flows follow the new damper position as they follow the flow slider.
        hsb_flow_Scroll_1(hsb_flow, Nothing)
        lbl_klep_servo.Text = (100 - hsb_kleppen.Value) & "%"

        For Each klep In New GroupBox() {kleppen_1, kleppen_2, kleppen_3}
            teken_frame = klep.CreateGraphics
            teken_frame.Clear(Color.White)
            If klep Is kleppen_3 Then t = 0.9 * (100 - hsb_kleppen.Value) Else t = 0.9 * hsb_kleppen.Value
            alpha = t * pi / 180

            ' Rows 1 to 5 are the blades of kleppen_1 and kleppen_2, rows 6 to 11 those of kleppen_3.
            For j = 1 To 11
                If (j > 5) = (klep Is kleppen_3) Then
                    xd = (org(j, 1) + org(j, 3)) / 2
                    yd = (org(j, 2) + org(j, 4)) / 2
                    roteren(org(j, 1), org(j, 2), xd, yd, alpha, xnieuw, ynieuw)
                    X = xnieuw : Y = ynieuw
                    roteren(org(j, 3), org(j, 4), xd, yd, alpha, xnieuw, ynieuw)
                    teken_frame.DrawLine(pen1, X, Y, xnieuw, ynieuw)
                End If
            Next
            teken_frame.Dispose()
        Next
        pen1.Dispose()
    End Sub

    Private Sub hsb_kleppen_Scroll(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles hsb_kleppen.Scroll
        sturing_kleppen()
    End Sub

    ''' <summary>
    ''' Room air, unit 6a: the sliders count tenths of a degree and whole percents.
    ''' </summary>
    Private Sub hsb_unit6_Scroll(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles hsb_unit6_t.Scroll, hsb_unit6_rv.Scroll
        obj_munit6a.temp = hsb_unit6_t.Value / 10
        obj_munit6a.rel_vocht = hsb_unit6_rv.Value / 100
        obj_munit6a.abs_vocht = 0
        obj_munit6a.ntb = 0
        obj_munit6a.berekening(obj_munit6a.luchtdruk, obj_munit6a.temp, obj_munit6a.rel_vocht, obj_munit6a.abs_vocht, obj_munit6a.ntb, obj_munit6a.enthalpie)
        Lbl_UNIT6a_T.Text = obj_munit6a.temp & " 'C"
        Lbl_UNIT6a_rv.Text = Math.Round(obj_munit6a.rel_vocht, 2) * 100 & " %"
        Lbl_UNIT6a_abs.Text = Math.Round(obj_munit6a.abs_vocht, 2) & " g/kg "
        Lbl_UNIT6a_ekj.Text = Math.Round(obj_munit6a.enthalpie, 2) & " kJ"
    End Sub

End Class
