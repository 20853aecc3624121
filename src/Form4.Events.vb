' Event handlers for Form4. Scroll bars write flow rates, outside-air conditions and efficiencies
' into shared fields, then refresh labels. The paint handler and the Info button both branch on
' Cbo_wtw_k.SelectedIndex, to draw the duct layout and to open a matching info window. Resizing
' scales panel widths from munits.Width. Printing first captures the form into memoryImage, which
' the PrintPage handler then draws.
Imports System.Drawing.Drawing2D
Imports System.Drawing
Imports System.Drawing.Imaging
Imports System.Runtime.InteropServices

Imports System.Drawing.Printing

Partial Public Class Form4
    Inherits System.Windows.Forms.Form

    
    ''' <summary>
    ''' hsb_flow is read in tenths and hsb_kleppen as a percentage. Example: flow 50 and kleppen 30
    ''' give qm_toev 5, qm_rec 30/1000*50 = 1.5 and qm_buit 70/1000*50 = 3.5, so recirculated plus
    ''' outside flow always equals qm_toev. The split is recomputed from the current hsb_kleppen
    ''' position only when this bar scrolls.
    ''' </summary>
    Private Sub hsb_flow_Scroll_1(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles hsb_flow.Scroll

        qm_toev = hsb_flow.Value / 10
        fra_qm_toev.Text = qm_toev & " kg /s"
        qm_rec = hsb_kleppen.Value / 1000 * hsb_flow.Value
        lbl_qm_rec.Text = qm_rec & " kg/s"
        qm_buit = (100 - hsb_kleppen.Value) / 1000 * hsb_flow.Value
        lbl_qm_buit.Text = qm_buit & " kg /s"

        ' The kg/s value is divided by 1.2 to give the m³/s figure, and then multiplied by 3600
        ' for m³/h. Example: 3.5 gives 2.92 m³/s and 10500 m³/h.
        lbl_qm_buit_m3.Text = Math.Round(qm_buit / 1.2, 2) & " m³/s"
        lbl_qm_buit_m3_h.Text = Math.Round(qm_buit / 1.2 * 3600, 2) & " m³/h"


        ' qm_afv uses the same formula as qm_buit, so the two always hold the same value.
        qm_afv = (100 - hsb_kleppen.Value) / 1000 * hsb_flow.Value
        lbl_qm_afv.Text = qm_afv & " kg /s"
        lbl_qm_afv_m3.Text = Math.Round(qm_afv / 1.2, 2) & " m³/s"
        lbl_qm_afv_m3_h.Text = Math.Round(qm_afv / 1.2 * 3600, 2) & " m³/h"

        qm_toev_m3 = Math.Round(qm_toev / 1.2, 2)
        qm_toev_m3_h = Math.Round(qm_toev / 1.2 * 3600, 2)

        Lbl_qm_toev_m3.Text = qm_toev_m3 & " m³/s"
        Lbl_qm_toev_m3_h.Text = qm_toev_m3_h & " m³/h"
    End Sub

    
    ''' <summary>
    ''' Each repaint redraws the ducts for the selected unit type. Indices 0, 2, 4 and 5 share the
    ''' same drawing routine. An index outside 0 to 8, such as -1 when nothing is selected, draws
    ''' nothing.
    ''' </summary>
    Private Sub Form4_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles Me.Paint

        Select Case Cbo_wtw_k.SelectedIndex

            Case 0
                teken_kanalen_wtw()
            Case 1
                teken_kanalen_kruisstroom()
            Case 2
                teken_kanalen_wtw()
            Case 3
                teken_kanalen_kantherm()
            Case 4
                teken_kanalen_wtw()
            Case 5
                teken_kanalen_wtw()
            Case 6
                teken_kanalen_warmtepomp_warmtewisselaar_hoog_rendement()
            Case 7
                teken_kanalen_warmtepomp_warmtewisselaar_adiab_koeling()
            Case 8

                teken_kanalen_evmelor_dehumidification_before_heat_cold_regain()

        End Select

    End Sub

    ''' <summary>
    ''' The bar value is stored directly as a percentage, with no scaling.
    ''' </summary>
    Private Sub Hsb_tw_v_rendement_Scroll(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles Hsb_tw_v_rendement.Scroll
        tw_v_rend = Hsb_tw_v_rendement.Value
        Lbl_tw_v_rend.Text = "tw_H2O " & tw_v_rend & "%"

    End Sub

    
    ''' <summary>
    ''' Widths are fractions of munits.Width, converted to integer pixels. Example: 660 gives 22 for
    ''' the /30 panels, 41 for /16 and 60 for /11.
    ''' </summary>
    Private Sub Form4_SizeChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.SizeChanged


        kleppen_1.Width = munits.Width / 30
        kleppen_2.Width = munits.Width / 30
        GroupBox3.Width = munits.Width / 30
        GroupBox5.Width = munits.Width / 30

        fra_unit1a.Width = munits.Width / 16
        fra_unit1a.Width = munits.Width / 16
        fra_unit2a.Width = munits.Width / 16

        fra_unit2b.Width = munits.Width / 16

        munit3.Width = munits.Width / 11
        fra_unit3.Width = munits.Width / 16
        munit4.Width = munits.Width / 11
        fra_unit4.Width = munits.Width / 16
        munit5.Width = munits.Width / 11
        munit6a.Width = munits.Width / 11
        fra_qm_toev.Width = munits.Width / 11
        fra_room.Width = munits.Width / 11


        fra_unit5.Width = munits.Width / 16
        fra_unit6b.Width = munits.Width / 16

        fra_unit6b.Width = munits.Width / 16

        fra_unit7a.Width = munits.Width / 16
        fra_unit7b.Width = munits.Width / 16

        ' Centres each picture in its panel and places it 1 pixel below that panel's combo box.
        ' Example: panel 60 wide and picture 20 wide give Left = 30 - 10 = 20.
        munit3_pic.Left = 0.5 * munit3.Width - 0.5 * munit3_pic.Width
        munit3_pic.Top = Cbo_unit3.Top + Cbo_unit3.Height + 1

        munit4_pic.Left = 0.5 * munit4.Width - 0.5 * munit4_pic.Width
        munit4_pic.Top = Cbo_unit4.Top + Cbo_unit4.Height + 1
        munit5_pic.Left = 0.5 * munit5.Width - 0.5 * munit5_pic.Width
        munit5_pic.Top = Cbo_unit5.Top + Cbo_unit5.Height + 1

    End Sub

    Private Sub hsb_mb_t_Scroll(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles hsb_mb_t.Scroll
        ' The bar is in tenths, so 215 gives 21.5. berekening then recalculates the outside-air
        ' state. Its results are copied into the luchtbuiten_ fields before tekst_bunit refreshes
        ' the text.
        obj_buiten.temp = hsb_mb_t.Value / 10
        obj_buiten.berekening(obj_buiten.luchtdruk, obj_buiten.temp, obj_buiten.rel_vocht, obj_buiten.abs_vocht, obj_buiten.ntb, obj_buiten.enthalpie)
        luchtbuiten_temperatuur = obj_buiten.temp
        luchtbuiten_luchtdruk = obj_buiten.luchtdruk
        luchtbuiten_rel_vocht = obj_buiten.rel_vocht
        luchtbuiten_abs_vocht = obj_buiten.abs_vocht
        tekst_bunit()
    End Sub


    Private Sub hsb_mb_rv_Scroll(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles hsb_mb_rv.Scroll
        ' The bar gives a percentage and this converts it to a fraction, so 65 becomes 0.65.
        obj_buiten.rel_vocht = hsb_mb_rv.Value / 100
        obj_buiten.berekening(obj_buiten.luchtdruk, obj_buiten.temp, obj_buiten.rel_vocht, obj_buiten.abs_vocht, obj_buiten.ntb, obj_buiten.enthalpie)
        tekst_bunit()
    End Sub

    Private Sub hsb_mb_ld_Scroll(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles hsb_mb_ld.Scroll
        obj_buiten.hoogte = hsb_mb_ld.Value
        ' ntb and abs_vocht are zeroed so berekening starts from the new pressure rather than the
        ' previous results.
        obj_buiten.ntb = 0
        obj_buiten.abs_vocht = 0
        ' Pressure falls 1 mBar per 9.6 of height from 1013, rounded to 0.1. Example: 480 gives
        ' 1013 - 50 = 963.0.
        obj_buiten.luchtdruk = Math.Round(1013 - obj_buiten.hoogte / 9.6, 1)
        obj_buiten.berekening(obj_buiten.luchtdruk, obj_buiten.temp, obj_buiten.rel_vocht, obj_buiten.abs_vocht, obj_buiten.ntb, obj_buiten.enthalpie)

        ' The window title shows the new height and pressure. The pump and wheel pictures are then
        ' hidden.
        Me.Text = str_versie & "Mixed_air_units         " & str_hoogte & " " & obj_buiten.hoogte & "  M        " & str_luchtdruk & obj_buiten.luchtdruk & " mBar "
        mpomp.Visible = False
        warmtepomp.Visible = False
        mwarmtewiel.Visible = False
        tekst_bunit()
    End Sub

    '''''''''''''''''''''''''''''' printen van formulier

    Private Sub Btn_print_screen_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_print_screen.Click
        ' CaptureScreen must run first, because the PrintPage handler draws whatever is in
        ' memoryImage.
        CaptureScreen()
        PrintDocument1.DefaultPageSettings.Landscape = True
        PrintDocument1.Print()
    End Sub

    ''' <summary>
    ''' Copies the form's client area into the field memoryImage, so it survives after this method
    ''' for the PrintPage handler.
    ''' </summary>
    Private Sub CaptureScreen()

        ' Create a graphics image.
        Dim myGraphics As Graphics = Me.CreateGraphics()
        ' The bitmap takes the whole form size, but only the client rectangle is copied into it,
        ' so any area beyond it stays unfilled.
        Dim s As Size = Me.Size

        ' Create an image that has the same size as the form.
        If memoryImage IsNot Nothing Then memoryImage.Dispose()
        ' The previous capture is disposed on the line above before being replaced, so repeated
        ' prints do not hold old bitmaps.
        memoryImage = New Bitmap(s.Width, s.Height, myGraphics)

        ' Create a graphics object based on memoryImage and store in
        ' memoryGraphics.
        Dim memoryGraphics As Graphics = Graphics.FromImage(memoryImage)

        ' Get the device context from the graphics object so that it
        ' is in a format that bitblt can accept.
        Dim dc1 As IntPtr = myGraphics.GetHdc()

        ' Get the device context from the memory graphics object so 
        ' that the bitblt method can copy directly into it.
        Dim dc2 As IntPtr = memoryGraphics.GetHdc()

        ' Copy the client area of the form on to memoryImage.
        BitBlt(dc2, 0, 0, Me.ClientRectangle.Width, Me.ClientRectangle.Height, dc1, 0, 0, 13369376)

        ' Release the device context that was obtained.
        myGraphics.ReleaseHdc(dc1)
        ' Both device contexts are released before their Graphics objects are disposed. A Graphics
        ' object cannot be used while its handle is held.
        memoryGraphics.ReleaseHdc(dc2)
        memoryGraphics.Dispose()
        myGraphics.Dispose()

    End Sub ' CaptureScreen

    ''' <summary>
    ''' Draws the captured image at the page origin. HasMorePages is never set, so the job prints a
    ''' single page.
    ''' </summary>
    Private Sub PrintDocument1_PrintPage(ByVal sender As System.Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles PrintDocument1.PrintPage
        e.Graphics.DrawImage(memoryImage, 0, 0)

    End Sub

    Private Sub Hsb_wtw_w_cop_Scroll(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles Hsb_wtw_w_cop.Scroll
        ' The bar is in tenths, so 35 gives a cop of 3.5.
        obj_wtw_b.cop = Hsb_wtw_w_cop.Value / 10
        lbl_wtw_w_cop.Text = "cop=" & Hsb_wtw_w_cop.Value / 10
    End Sub

    Private Sub Hsb_wtw_w_koelen_Scroll(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles Hsb_wtw_w_koelen.Scroll
        ' The value is scaled by 10 the same way as the cop bar and stored in obj_wtw_a.waarde.
        obj_wtw_a.waarde = Hsb_wtw_w_koelen.Value / 10
        lbl_wtw_w_koelen.Text = "Cool: " & Hsb_wtw_w_koelen.Value / 10
    End Sub


    ''' <summary>
    ''' The efficiency percentages are stored directly and shown on their frames.
    ''' </summary>
    Private Sub hsb_wtw_1_Scroll(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles hsb_wtw_1.Scroll
        wtw_rendement_1 = hsb_wtw_1.Value
        fra_wtw_1.Text = hsb_wtw_1.Value & "% "
    End Sub
    Private Sub hsb_wtw_2_Scroll(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles hsb_wtw_2.Scroll
        wtw_rendement_2 = hsb_wtw_2.Value
        fra_wtw_2.Text = hsb_wtw_2.Value & "% "

    End Sub
    ''' <summary>
    ''' Hides the unit-specific frames, bars, labels and pictures by setting Visible to False.
    ''' Nothing is disposed, so other code can show the controls again. Repeated entries only
    ''' reassign the same value.
    ''' </summary>
    Private Sub wis_objecten()
        fra_wtw_1.Visible = False
        fra_wtw_2.Visible = False

        fra_unit1a.Visible = False
        fra_unit1b.Visible = False
        fra_unit2a.Visible = False
        fra_unit3.Visible = False
        fra_unit4.Visible = False
        fra_unit5.Visible = False
        fra_unit6b.Visible = False
        fra_unit7a.Visible = False
        fra_unit7b.Visible = False
        fra_wtw_1.Visible = False
        fra_wtw_2.Visible = False
        fra_wtw_T.Visible = False
        fra_wtw_a.Visible = False
        GroupBox3.Visible = False
        GroupBox5.Visible = False
        Hsb_tw_v_rendement.Visible = False
        Hsb_wtw_w_cop.Visible = False
        Hsb_wtw_w_koelen.Visible = False
        hsb_kleppen.Visible = False
        Hsb_wtw_w.Visible = False
        kleppen_1.Visible = False
        kleppen_2.Visible = False
        kleppen_3.Visible = False

        lbl_UNIT7b_kw.Visible = False

        lbl_condensor.Visible = False
        lbl_conden.Visible = False
        lbl_compres.Visible = False
        lbl_e_input.Visible = False
        lbl_e_input2.Visible = False
        lbl_evapora.Visible = False
        lbl_evaporator.Visible = False
        lbl_kw_1.Visible = False
        lbl_kw_2.Visible = False

        lbl_klep_servo.Visible = False
        lbl_MBUNIT_ekj.Visible = False
        lbl_wtw_waarde.Visible = False
        lbl_wtw_w_cop.Visible = False
        lbl_wtw_w_koelen.Visible = False


        Lbl_tw_v_rend.Visible = False
        lbl_v_terug.Visible = False
        Lbl_UNIT2b_kw.Visible = False
        Lbl_UNIT2b_ld.Visible = False
        lbl_UNIT7b_kw.Visible = False
        Lbl_UNIT7b_Con.Visible = False
        Lbl_UNIT_kw.Visible = False
        Lbl_UNIT_t1.Visible = False
        Lbl_UNIT2b_ld.Visible = False

        lbl_qm_buit.Visible = False
        lbl_qm_buit_m3.Visible = False
        lbl_qm_buit_m3_h.Visible = False

        munit3.Visible = False
        munit4.Visible = False
        munit5.Visible = False
        munit6a.Visible = False
        Pbx_compressor.Visible = False
        Pbx_condensor.Visible = False
        Pbx_evaporator.Visible = False
        pbx_heatpump.Visible = False
        pbx_heatpump2.Visible = False
        pbx_k_wtw.Visible = False

        pbx_kantherm.Visible = False
        pbx_munit1_c.Visible = False
        pbx_munit7b_c.Visible = False
        Pbx_unit2b.Visible = False
        Pbx_unit7b.Visible = False

        pbx_plus.Visible = False
        pbx_min.Visible = False

    End Sub

    ''' <summary>
    ''' Uses the same index mapping as the paint handler. Cases 4 to 7 share one heat-pump window.
    ''' Each click creates and shows a new modeless window, and indices outside 0 to 8 open nothing.
    ''' </summary>
    Private Sub Info_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Info.Click
        Select Case Cbo_wtw_k.SelectedIndex
            Case 0
                Dim scherm As New info_twincoil
                scherm.Show()

            Case 1
                Dim scherm As New info_kruisstroomwisselaar
                scherm.Show()
            Case 2
                Dim scherm As New info_warmtewiel
                scherm.Show()
            Case 3
                Dim scherm As New info_kantherm
                scherm.Show()
            Case 4, 5, 6, 7
                Dim scherm As New info_warmtepomp
                scherm.Show()
            Case 8
                Dim scherm As New Info_hemmes
                scherm.Show()

        End Select

    End Sub

End Class
