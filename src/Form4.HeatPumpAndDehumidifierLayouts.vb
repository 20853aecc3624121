' Positions the form's panels, picture boxes and labels for three alternative layouts, and keeps a
' value and its readout in step with a scroll bar. Each teken_model_ routine sets Left and Top in
' a fixed order, because most controls are placed relative to controls moved a few lines earlier.
' Each routine then calls its matching teken_kanalen_ routine last, so that routine sees the
' finished positions. Connector pictures sit directly under their frames, and caption labels sit 3
' pixels under those pictures, so each caption follows its frame. The scroll handler writes shared
' state, wtw_rendement and obj_wtw_a.waarde, and the Cbo_wtw_k selection decides which of them it
' sets.
Partial Public Class Form4
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Lays out a single top row that chains left to right from fra_room, with a second row of
    ''' frames and connector captions beneath it. Moving any frame early in the chain shifts every
    ''' frame after it.
    ''' </summary>
    Private Sub teken_model_warmtepomp_warmtewisselaar_hoog_rendement()
        'warmtepomp + warmtewisselaar hoog rendement

        mbuitenunit.Top = 0
        mbuitenunit.Left = 4

        fra_unit8.Left = 4
        ' fra_wtw_a is never moved here, so its designer Top is the common row height that every
        ' frame in the top row copies.
        fra_unit8.Top = fra_wtw_a.Top

        ' The chain starts 10 pixels right of GroupBox3. fra_unit7b, fra_unit7a, fra_unit2a,
        ' fra_unit2b, munit3 and fra_unit3 all follow from this Left.
        fra_room.Left = GroupBox3.Left + GroupBox3.Width + 10
        fra_room.Top = kleppen_2.Top


        fra_unit7b.Left = fra_room.Left + fra_room.Width + 10
        fra_unit7b.Top = fra_wtw_a.Top

        fra_unit7a.Left = fra_unit7b.Left + fra_unit7b.Width + 20
        fra_unit7a.Top = fra_wtw_a.Top

        ' This leaves a gap two widths wide after fra_unit7a. For example, a Left of 300 and a
        ' Width of 80 put fra_unit2a at 540, and pbx_heatpump2 below is placed in that gap at 390.
        fra_unit2a.Left = fra_unit7a.Left + 3 * fra_unit7a.Width
        fra_unit2a.Top = fra_wtw_a.Top

        ' This leaves a gap one fra_unit2a width wide between fra_unit2a and fra_unit2b.
        fra_unit2b.Left = fra_unit2a.Left + 2 * fra_unit2a.Width
        fra_unit2b.Top = fra_wtw_a.Top

        munit3.Left = fra_unit2b.Left + fra_unit2b.Width + 4
        munit3.Top = fra_wtw_a.Top


        fra_unit3.Left = munit3.Left + munit3.Width + 4
        fra_unit3.Top = fra_wtw_a.Top


        ''''''''''''onder ''''''''''''

        fra_unit1a.Left = fra_unit7a.Left
        ' Centres the frame vertically on mbuitenunit. A height of 200 and a frame height of 60
        ' give 100 - 30 = 70. The Double result is converted to the Integer property, so a .5
        ' fraction is rounded to the nearest even value.
        fra_unit1a.Top = 0.5 * mbuitenunit.Height - 0.5 * fra_unit1a.Height

        fra_unit6b.Left = fra_unit2a.Left
        fra_unit6b.Top = fra_wtw_T.Top


        ' Centres fra_qm_toev on fra_wtw_T's vertical midpoint, using the same halving and
        ' rounding as above.
        fra_qm_toev.Top = fra_wtw_T.Top + 0.5 * fra_wtw_T.Height - 0.5 * fra_qm_toev.Height
        fra_qm_toev.Left = fra_unit2b.Left


        pbx_heatpump2.Left = fra_unit7a.Left + fra_unit7a.Width + 10
        ' The -10 lets the picture overlap the bottom 10 pixels of fra_unit2a instead of starting
        ' just below it.
        pbx_heatpump2.Top = fra_unit2a.Top + fra_unit2a.Height - 10

        lbl_e_input2.Left = pbx_heatpump2.Left
        lbl_e_input2.Top = pbx_heatpump2.Top + pbx_heatpump2.Height



        ' The connector picture sits directly under its frame, shifted 10 pixels left of it.
        pbx_munit1_c.Left = fra_unit1a.Left - 10
        pbx_munit1_c.Top = fra_unit1a.Top + fra_unit1a.Height

        pbx_munit2a_c.Left = fra_unit2a.Left
        pbx_munit2a_c.Top = fra_unit2a.Top + fra_unit2a.Height

        pbx_munit2b_c.Left = fra_unit2b.Left
        pbx_munit2b_c.Top = fra_unit2b.Top + fra_unit2b.Height


        pbx_munit3_c.Left = munit3.Left
        pbx_munit3_c.Top = munit3.Top + munit3.Height

        ' munit4 and munit5 are not moved in this routine, so their connector pictures, kW frames
        ' and captions follow wherever those controls already stand.
        pbx_munit4_c.Left = munit4.Left
        pbx_munit4_c.Top = munit4.Top + munit4.Height

        pbx_munit5_c.Left = munit5.Left
        pbx_munit5_c.Top = munit5.Top + munit5.Height

        pbx_munit7a_c.Left = fra_unit7a.Left
        pbx_munit7a_c.Top = fra_unit7a.Top + fra_unit7a.Height

        pbx_munit7b_c.Left = fra_unit7b.Left
        pbx_munit7b_c.Top = fra_unit7b.Top + fra_unit7b.Height


        ' Each kW frame sits directly above its unit, because its own Height is subtracted from
        ' the unit's Top.
        fra_unit3_kw.Left = munit3.Left
        fra_unit3_kw.Top = munit3.Top - fra_unit3_kw.Height
        fra_unit4_kw.Left = munit4.Left
        fra_unit4_kw.Top = munit4.Top - fra_unit4_kw.Height
        fra_unit5_kw.Left = munit5.Left
        fra_unit5_kw.Top = munit5.Top - fra_unit5_kw.Height

        ' Captions go 3 pixels below their connector pictures. This one is also nudged 1 pixel
        ' right, matching the 10 pixel left offset of pbx_munit1_c.
        Lbl_UNIT1_Con.Left = pbx_munit1_c.Left + 1
        Lbl_UNIT1_Con.Top = pbx_munit1_c.Top + pbx_munit1_c.Height + 3

        Lbl_UNIT2a_Con.Left = pbx_munit2a_c.Left
        Lbl_UNIT2a_Con.Top = pbx_munit2a_c.Top + pbx_munit2a_c.Height + 3

        Lbl_UNIT2b_Con.Left = pbx_munit2b_c.Left
        Lbl_UNIT2b_Con.Top = pbx_munit2b_c.Top + pbx_munit2b_c.Height + 3


        Lbl_UNIT3_Con.Left = pbx_munit3_c.Left
        Lbl_UNIT3_Con.Top = pbx_munit3_c.Top + pbx_munit3_c.Height + 3

        Lbl_UNIT4_Con.Left = pbx_munit4_c.Left
        Lbl_UNIT4_Con.Top = pbx_munit4_c.Top + pbx_munit4_c.Height + 3

        Lbl_UNIT5_Con.Left = pbx_munit5_c.Left
        Lbl_UNIT5_Con.Top = pbx_munit5_c.Top + pbx_munit5_c.Height + 3

        Lbl_UNIT7a_Con.Left = pbx_munit7a_c.Left
        Lbl_UNIT7a_Con.Top = pbx_munit7a_c.Top + pbx_munit7a_c.Height + 3
        Lbl_UNIT7b_Con.Left = pbx_munit7b_c.Left
        Lbl_UNIT7b_Con.Top = pbx_munit7b_c.Top + pbx_munit7b_c.Height + 3

        Lbl_UNITs_Con.Left = fra_unit5.Left
        Lbl_UNITs_Con.Top = GroupBox2.Top
        ' Called last, so the routine it calls reads the positions set above.
        teken_kanalen_warmtepomp_warmtewisselaar_hoog_rendement()
    End Sub
    ''' <summary>
    ''' Uses the same two-row scheme, but the chain starts after GroupBox5 with fixed 10 and 22
    ''' pixel gaps. fra_room moves to the end of the row instead of the start.
    ''' </summary>
    Private Sub teken_model_warmtepomp_warmtewisselaar_adiab_koeling()
        mbuitenunit.Top = 0
        mbuitenunit.Left = 4

        fra_unit8.Left = 4
        fra_unit8.Top = fra_wtw_a.Top

        fra_unit7b.Left = GroupBox5.Left + GroupBox5.Width + 4
        fra_unit7b.Top = fra_wtw_a.Top

        fra_unit7a.Left = fra_unit7b.Left + fra_unit7b.Width + 10
        fra_unit7a.Top = fra_wtw_a.Top


        ' Keeps the gap two fra_unit7a widths wide, so pbx_heatpump2 again fits between fra_unit7a
        ' and fra_unit2a.
        fra_unit2a.Left = fra_unit7a.Left + 3 * fra_unit7a.Width
        fra_unit2a.Top = fra_wtw_a.Top

        fra_unit2b.Left = fra_unit2a.Left + fra_unit2a.Width + 22
        fra_unit2b.Top = fra_wtw_a.Top


        munit3.Left = fra_unit2b.Left + fra_unit2b.Width + 22
        munit3.Top = fra_wtw_a.Top

        fra_unit3.Left = munit3.Left + munit3.Width + 4
        fra_unit3.Top = fra_wtw_a.Top


        fra_room.Left = fra_unit3.Left + fra_unit3.Width + 20
        ' Centres fra_room on fra_unit3. A fra_unit3 at Top 40 and Height 100 with a room Height
        ' of 60 gives 40 + 50 - 30 = 60.
        fra_room.Top = fra_unit3.Top + 0.5 * fra_unit3.Height - 0.5 * fra_room.Height


        ''''''''''''onder ''''''''''''

        fra_unit1a.Left = fra_unit7b.Left
        fra_unit1a.Top = 0.5 * mbuitenunit.Height - 0.5 * fra_unit1a.Height

        ' In this layout munit4 is moved onto fra_unit1a's row under munit3, so its connector and
        ' caption below land there too.
        munit4.Left = munit3.Left
        munit4.Top = fra_unit1a.Top

        fra_unit4.Left = fra_unit2b.Left
        fra_unit4.Top = munit4.Top

        ' munit6a is raised 10 pixels above that row, and fra_qm_toev is then placed 10 pixels to
        ' its right.
        munit6a.Left = munit3.Left + munit3.Width + 10
        munit6a.Top = fra_unit1a.Top - 10

        fra_qm_toev.Left = munit6a.Left + munit6a.Width + 10
        fra_qm_toev.Top = fra_wtw_T.Top + 0.5 * fra_wtw_T.Height - 0.5 * fra_qm_toev.Height

        pbx_heatpump2.Left = fra_unit7a.Left + fra_unit7a.Width + 10
        pbx_heatpump2.Top = fra_unit2a.Top + fra_unit2a.Height - 10

        lbl_e_input2.Left = pbx_heatpump2.Left
        lbl_e_input2.Top = pbx_heatpump2.Top + pbx_heatpump2.Height


        pbx_munit1_c.Left = fra_unit1a.Left - 10
        pbx_munit1_c.Top = fra_unit1a.Top + fra_unit1a.Height

        pbx_munit2a_c.Left = fra_unit2a.Left
        pbx_munit2a_c.Top = fra_unit2a.Top + fra_unit2a.Height

        pbx_munit2b_c.Left = fra_unit2b.Left
        pbx_munit2b_c.Top = fra_unit2b.Top + fra_unit2b.Height


        pbx_munit3_c.Left = munit3.Left
        pbx_munit3_c.Top = munit3.Top + munit3.Height

        pbx_munit4_c.Left = munit4.Left
        pbx_munit4_c.Top = munit4.Top + munit4.Height

        pbx_munit5_c.Left = munit5.Left
        pbx_munit5_c.Top = munit5.Top + munit5.Height

        pbx_munit7a_c.Left = fra_unit7a.Left
        pbx_munit7a_c.Top = fra_unit7a.Top + fra_unit7a.Height

        pbx_munit7b_c.Left = fra_unit7b.Left
        pbx_munit7b_c.Top = fra_unit7b.Top + fra_unit7b.Height


        fra_unit3_kw.Left = munit3.Left
        fra_unit3_kw.Top = munit3.Top - fra_unit3_kw.Height
        fra_unit4_kw.Left = munit4.Left
        fra_unit4_kw.Top = munit4.Top - fra_unit4_kw.Height
        fra_unit5_kw.Left = munit5.Left
        fra_unit5_kw.Top = munit5.Top - fra_unit5_kw.Height

        Lbl_UNIT1_Con.Left = pbx_munit1_c.Left + 1
        Lbl_UNIT1_Con.Top = pbx_munit1_c.Top + pbx_munit1_c.Height + 3

        Lbl_UNIT2a_Con.Left = pbx_munit2a_c.Left
        Lbl_UNIT2a_Con.Top = pbx_munit2a_c.Top + pbx_munit2a_c.Height + 3

        Lbl_UNIT2b_Con.Left = pbx_munit2b_c.Left
        Lbl_UNIT2b_Con.Top = pbx_munit2b_c.Top + pbx_munit2b_c.Height + 3


        Lbl_UNIT3_Con.Left = pbx_munit3_c.Left
        Lbl_UNIT3_Con.Top = pbx_munit3_c.Top + pbx_munit3_c.Height + 3

        Lbl_UNIT4_Con.Left = pbx_munit4_c.Left
        Lbl_UNIT4_Con.Top = pbx_munit4_c.Top + pbx_munit4_c.Height + 3

        Lbl_UNIT5_Con.Left = pbx_munit5_c.Left
        Lbl_UNIT5_Con.Top = pbx_munit5_c.Top + pbx_munit5_c.Height + 3

        Lbl_UNIT7a_Con.Left = pbx_munit7a_c.Left
        Lbl_UNIT7a_Con.Top = pbx_munit7a_c.Top + pbx_munit7a_c.Height + 3
        Lbl_UNIT7b_Con.Left = pbx_munit7b_c.Left
        Lbl_UNIT7b_Con.Top = pbx_munit7b_c.Top + pbx_munit7b_c.Height + 3

        Lbl_UNITs_Con.Left = fra_unit5.Left
        Lbl_UNITs_Con.Top = GroupBox2.Top

        ' Called after all positions are set, as in the first layout.
        teken_kanalen_warmtepomp_warmtewisselaar_adiab_koeling()
    End Sub
    ''' <summary>
    ''' Places controls at fixed fractions of munits.Width instead of chaining them from a group
    ''' box, so the layout scales with the container's width.
    ''' </summary>
    Private Sub teken_model_evmelor_dehumidification_before_heat_cold_regain()


        mbuitenunit.Top = 0
        ' With a munits.Width of 1000, this gives mbuitenunit 400, fra_unit8 550, fra_unit1a 300,
        ' fra_unit2a and fra_unit2b 150, fra_unit3 400 and fra_unit4 700.
        mbuitenunit.Left = 0.4 * munits.Width


        fra_unit8.Top = 0
        fra_unit8.Left = 0.55 * munits.Width

        fra_unit1a.Top = 110
        fra_unit1a.Left = 0.3 * munits.Width


        fra_unit2b.Top = 110
        ' Stacks fra_unit2a below fra_unit2b with room for 2b's connector and caption. Heights of
        ' 60, 20 and 15 give 110 + 60 + 20 + 15 + 10 = 215. Only heights are read, so the
        ' caption's own position does not need to be set yet.
        fra_unit2a.Top = fra_unit2b.Top + fra_unit2b.Height + pbx_munit2b_c.Height + Lbl_UNIT2b_Con.Height + 10
        fra_unit2a.Left = 0.15 * munits.Width
        fra_unit2b.Left = fra_unit2a.Left


        fra_unit3.Top = fra_unit2a.Top
        fra_unit3.Left = 0.4 * munits.Width

        fra_unit4.Top = 110
        fra_unit4.Left = 0.7 * munits.Width

        ' Centres fra_room vertically on fra_unit4, then puts it 10 pixels to the right.
        fra_room.Top = fra_unit4.Top + 0.5 * fra_unit4.Height - 0.5 * fra_room.Height
        fra_room.Left = fra_unit4.Left + fra_unit4.Width + 10


        fra_qm_toev.Top = fra_room.Top
        fra_qm_toev.Left = fra_room.Left + fra_room.Width + 10


        fra_wtw_1.Top = fra_unit1a.Top + fra_unit1a.Height + 5
        fra_wtw_1.Left = fra_unit1a.Left - 30
        fra_wtw_2.Top = fra_wtw_1.Top
        fra_wtw_2.Left = fra_unit8.Left

        ' munit6a's Left comes from fra_qm_toev, which comes from fra_room, which comes from
        ' fra_unit4, so these lines must stay after those placements.
        munit6a.Top = fra_unit2a.Top - 10
        munit6a.Left = fra_qm_toev.Left

        munit5.Top = fra_unit2a.Top
        ' munit5 and fra_unit5 are laid out right to left from munit6a, each ending 10 pixels
        ' before the control to its right.
        munit5.Left = munit6a.Left - munit5.Width - 10
        fra_unit5.Top = fra_unit2a.Top
        fra_unit5.Left = munit5.Left - fra_unit5.Width - 10

        pbx_munit2a_c.Left = fra_unit2a.Left
        pbx_munit2a_c.Top = fra_unit2a.Top + fra_unit2a.Height
        pbx_munit2b_c.Left = fra_unit2b.Left
        pbx_munit2b_c.Top = fra_unit2b.Top + fra_unit2b.Height

        pbx_munit4_c.Left = fra_unit4.Left
        pbx_munit4_c.Top = fra_unit4.Top + fra_unit4.Height

        pbx_munit5_c.Left = fra_unit5.Left
        pbx_munit5_c.Top = fra_unit5.Top + fra_unit5.Height

        pbx_munit8_c.Left = fra_unit8.Left
        pbx_munit8_c.Top = fra_unit8.Top + fra_unit8.Height


        ' A stack that builds upward from fra_unit2b: pbx_heatpump sits just above it, pbx_plus is
        ' centred horizontally 30 pixels higher, then Lbl_UNIT_kw and Lbl_UNIT_t1 sit above that.
        pbx_heatpump.Left = fra_unit2b.Left - 60
        pbx_heatpump.Top = fra_unit2b.Top - pbx_heatpump.Height
        pbx_plus.Left = pbx_heatpump.Left + 0.5 * pbx_heatpump.Width - 0.5 * pbx_plus.Width
        pbx_plus.Top = pbx_heatpump.Top - 30

        Lbl_UNIT2a_Con.Left = pbx_munit2a_c.Left
        Lbl_UNIT2a_Con.Top = pbx_munit2a_c.Top + pbx_munit2a_c.Height + 3

        Lbl_UNIT2b_Con.Left = pbx_munit2b_c.Left
        Lbl_UNIT2b_Con.Top = pbx_munit2b_c.Top + pbx_munit2b_c.Height + 3

        Lbl_UNIT4_Con.Left = pbx_munit4_c.Left
        Lbl_UNIT4_Con.Top = pbx_munit4_c.Top + pbx_munit4_c.Height + 3

        Lbl_UNIT5_Con.Left = pbx_munit5_c.Left
        Lbl_UNIT5_Con.Top = pbx_munit5_c.Top + pbx_munit5_c.Height + 3

        Lbl_UNIT8_Con.Left = pbx_munit8_c.Left
        Lbl_UNIT8_Con.Top = pbx_munit8_c.Top + pbx_munit8_c.Height + 3

        Lbl_UNITs_Con.Left = munit6a.Left
        ' Puts the caption under munit6a, reusing pbx_munit2a_c's height as the spacing, less 10
        ' pixels.
        Lbl_UNITs_Con.Top = munit6a.Top + munit6a.Height + pbx_munit2a_c.Height - 10

        lbl_e_input2.Left = pbx_heatpump.Left + pbx_heatpump.Width
        lbl_e_input2.Top = pbx_heatpump.Top + 0.5 * pbx_heatpump.Height

        Lbl_UNIT_kw.Left = pbx_plus.Left - 10
        Lbl_UNIT_kw.Top = pbx_plus.Top - pbx_plus.Height
        Lbl_UNIT_t1.Left = Lbl_UNIT_kw.Left - 30
        Lbl_UNIT_t1.Top = Lbl_UNIT_kw.Top - Lbl_UNIT_kw.Height


        ' Called last so it reads the final positions.
        teken_kanalen_evmelor_dehumidification_before_heat_cold_regain()
    End Sub


    ''' <summary>
    ''' Reacts to the scroll bar according to the Cbo_wtw_k selection. Any index not listed, such as
    ''' 8, or -1 when nothing is selected, changes nothing.
    ''' </summary>
    Private Sub Hsb_wtw_w_Scroll(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles Hsb_wtw_w.Scroll
        Select Case Cbo_wtw_k.SelectedIndex
            Case 0, 1, 2, 3, 5, 6, 7
                ' For these indexes the scroll value is used directly as the percentage, and the
                ' label shows it with a % sign.
                wtw_rendement = Hsb_wtw_w.Value
                lbl_wtw_waarde.Text = "wtw: " & wtw_rendement & "%"
            Case 4, 9
                ' For indexes 4 and 9 the percentage is forced to 0, and the value comes from
                ' Hsb_wtw_w_koelen instead.
                wtw_rendement = 0
                ' The / operator is floating-point division, so a scroll value of 235 gives 23.5.
                ' Joining it with & formats it in the current culture, which may use a comma as
                ' the decimal separator.
                obj_wtw_a.waarde = Hsb_wtw_w_koelen.Value / 10
                lbl_wtw_waarde.Text = Hsb_wtw_w_koelen.Value / 10 & " 'C"

        End Select
    End Sub
End Class
