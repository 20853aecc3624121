' Reconfigures the form whenever a different entry is picked in Cbo_wtw_k, with one Select Case
' branch for each index from 0 to 8. The handler first calls wis_frame and wis_objecten, refreshes
' lbl_v_terug and pins Btn_print_screen near the lower-right corner of munits. The chosen branch
' then switches on the frames, labels, picture boxes and scroll bars it uses, loads starting
' values into the scroll bars and copies them into shared fields such as wtw_rendement, tw_v_rend
' and obj_wtw_a.waarde. Branches 5 to 8 also set obj_buiten's temp from Hsb_mb_t, run its
' berekening method and call tekst_bunit. Every branch ends by calling a teken_model_ routine, so
' each value that routine reads is written before it runs. Indices outside 0 to 8, including -1
' when the selection is cleared, run only the shared steps at the top.
Partial Public Class Form4
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Runs on every change of Cbo_wtw_k's index, including changes made from code, so it can be
    ''' reached with any index; values outside 0 to 8 fall past the Select Case with no branch
    ''' taken.
    ''' </summary>
    Private Sub Cbo_wtw_k_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cbo_wtw_k.SelectedIndexChanged
        ' wis_frame and wis_objecten run before anything else, so the Visible flags and values set
        ' by the chosen branch below are the ones that remain; a branch writes only the controls
        ' it names and leaves the others as they were.
        Call wis_frame()
        Call wis_objecten()

        ' v_terug is read after the two calls above, rounded to two decimals and formatted with
        ' the current culture; e.g. 7.456 becomes "7.46 g/kg", or "7,46 g/kg" where the comma is
        ' the decimal separator.
        lbl_v_terug.Text = Math.Round(v_terug, 2) & " g/kg"

        ' Keeps the print button 20 pixels in from the lower-right corner of munits, whatever size
        ' munits has; e.g. munits 800 wide and a 100-wide button give Left = 680.
        Btn_print_screen.Left = munits.Width - Btn_print_screen.Width - 20
        Btn_print_screen.Top = munits.Height - Btn_print_screen.Height - 20

        ' Each index is a separate layout. The branches repeat much code but differ in which
        ' controls they show, the starting scroll bar values and the teken_model_ routine they
        ' call last, so a change made to one branch does not carry over to the others.
        Select Case Cbo_wtw_k.SelectedIndex
            Case 0

                ' Cases 0 to 2 and 4 to 7 set mbuitenunit to 260 high and later copy its width
                ' into fra_unit8, so the two stay the same width.
                mbuitenunit.Height = 260
                lbl_MBUNIT_ekj.Visible = True
                lbl_qm_buit.Visible = True
                lbl_qm_buit_m3.Visible = True
                lbl_qm_buit_m3_h.Visible = True
                kleppen_1.Visible = True
                GroupBox3.Visible = True
                fra_unit1a.Visible = True
                fra_wtw_T.Visible = True
                fra_unit2b.Visible = True

                Lbl_UNIT2b_ld.Visible = True
                pbx_munit2.Visible = True
                munit3.Visible = True
                fra_unit3.Visible = True
                munit4.Visible = True
                fra_unit4.Visible = True
                munit5.Visible = True
                fra_unit5.Visible = True
                kleppen_2.Visible = True
                kleppen_3.Visible = True
                GroupBox5.Visible = True

                hsb_kleppen.Visible = True
                lbl_klep_servo.Visible = True
                fra_unit7b.Visible = True
                pbx_munit7.Visible = True
                fra_wtw_a.Visible = True

                munit6a.Visible = True

                fra_unit8.Width = mbuitenunit.Width
                ' Chooses the two images from the current temperatures of obj_munit2b and
                ' obj_munit6a. With 2b at 5 and 6a at 21, the Else branch puts mkoelen on
                ' pbx_munit2 and mverwarmen on pbx_munit7. Equal temperatures take the first
                ' branch.
                If obj_munit2b.temp >= obj_munit6a.temp Then
                    pbx_munit2.Image = mverwarmen.Image
                    pbx_munit7.Image = mkoelen.Image
                Else
                    pbx_munit2.Image = mkoelen.Image
                    pbx_munit7.Image = mverwarmen.Image
                End If

                pbx_k_wtw.Image = mpomp.Image

                ' Hsb_tw_v_rendement is hidden and zeroed in this case, and tw_v_rend is copied
                ' from it, so the shared field is 0 and the label reads "tw_H2O 0%" before the
                ' model routine runs.
                With Hsb_tw_v_rendement
                    .Visible = False
                    .Value = 0
                    tw_v_rend = Hsb_tw_v_rendement.Value
                    Lbl_tw_v_rend.Text = "tw_H2O " & tw_v_rend & "%"
                End With

                With lbl_wtw_waarde
                    .Visible = True

                End With

                ' Maximum is set before Value because a ScrollBar throws
                ' ArgumentOutOfRangeException for a Value outside Minimum to Maximum. With 40,
                ' wtw_rendement becomes 40 and the label reads "wtw: 40%".
                With Hsb_wtw_w
                    .Visible = True
                    .Maximum = 100
                    .Value = 40
                    wtw_rendement = Hsb_wtw_w.Value
                    lbl_wtw_waarde.Text = "wtw: " & wtw_rendement & "%"

                End With
                ' Called last, so it sees wtw_rendement and tw_v_rend as set above; cases 2 and 4
                ' call the same routine with other values.
                Call teken_model_wtw()

            ' Follows the same pattern as case 0, but also shows fra_qm_toev and fra_room, makes
            ' no temperature-based image choice, starts wtw at 50 and ends with
            ' teken_model_kruisstroom.
            Case 1

                mbuitenunit.Height = 260
                lbl_MBUNIT_ekj.Visible = True
                lbl_qm_buit.Visible = True
                lbl_qm_buit_m3.Visible = True
                lbl_qm_buit_m3_h.Visible = True
                Lbl_UNIT2b_ld.Visible = True
                kleppen_1.Visible = True
                GroupBox3.Visible = True
                fra_unit1a.Visible = True
                munit6a.Visible = True
                fra_qm_toev.Visible = True
                fra_room.Visible = True
                kleppen_2.Visible = True
                kleppen_3.Visible = True
                hsb_kleppen.Visible = True
                lbl_klep_servo.Visible = True
                GroupBox5.Visible = True
                fra_unit7b.Visible = True
                fra_unit2b.Visible = True

                munit3.Visible = True
                fra_unit3.Visible = True
                munit4.Visible = True
                fra_unit4.Visible = True
                munit5.Visible = True
                fra_unit5.Visible = True

                fra_unit8.Width = mbuitenunit.Width

                With Hsb_tw_v_rendement
                    .Visible = False
                    .Value = 0
                    tw_v_rend = Hsb_tw_v_rendement.Value
                    Lbl_tw_v_rend.Text = "tw_H2O " & tw_v_rend & "%"
                End With

                With lbl_wtw_waarde
                    .Visible = True

                End With

                With Hsb_wtw_w

                    .Visible = True
                    .Maximum = 100
                    .Visible = True
                    .Value = 50
                    wtw_rendement = Hsb_wtw_w.Value
                    lbl_wtw_waarde.Text = "wtw: " & wtw_rendement & "%"

                End With

                Call teken_model_kruisstroom()

            ' Unlike cases 0 and 1, this case shows Hsb_tw_v_rendement and starts it at 50, so
            ' tw_v_rend is 50 rather than 0 when teken_model_wtw runs.
            Case 2

                mbuitenunit.Height = 260
                Lbl_tw_v_rend.Visible = True
                lbl_MBUNIT_ekj.Visible = True
                lbl_qm_buit.Visible = True
                lbl_qm_buit_m3.Visible = True
                lbl_qm_buit_m3_h.Visible = True
                kleppen_1.Visible = True
                GroupBox3.Visible = True
                fra_unit1a.Visible = True
                fra_wtw_T.Visible = True

                fra_unit2b.Visible = True

                Lbl_UNIT2b_ld.Visible = True

                munit3.Visible = True
                fra_unit3.Visible = True
                munit4.Visible = True
                fra_unit4.Visible = True
                munit5.Visible = True
                fra_unit5.Visible = True
                kleppen_2.Visible = True
                kleppen_3.Visible = True

                hsb_kleppen.Visible = True
                lbl_klep_servo.Visible = True
                GroupBox5.Visible = True

                fra_unit7b.Visible = True
                fra_wtw_a.Visible = True

                munit6a.Visible = True
                fra_qm_toev.Visible = True
                fra_room.Visible = True
                fra_unit8.Width = mbuitenunit.Width


                lbl_v_terug.Visible = True
                ' The images are fixed here rather than chosen by comparing temperatures as in
                ' case 0, and pbx_k_wtw gets mwarmtewiel.
                pbx_munit2.Image = mverwarmen.Image
                pbx_munit7.Image = mkoelen.Image
                pbx_k_wtw.Image = mwarmtewiel.Image

                pbx_munit2.Visible = True
                pbx_munit7.Visible = True

                ' These three labels are switched off explicitly, so this layout does not depend
                ' on how an earlier selection left them.
                lbl_e_input2.Visible = False
                lbl_evaporator.Visible = False
                lbl_condensor.Visible = False

                Lbl_UNIT7a_Con.Visible = True
                pbx_munit7a_c.Visible = True

                With Hsb_wtw_w
                    .Visible = True
                    .Maximum = 100
                    .Value = 80
                    wtw_rendement = Hsb_wtw_w.Value
                    lbl_wtw_waarde.Visible = True
                    lbl_wtw_waarde.Text = "wtw: " & wtw_rendement & "%"
                End With

                With Hsb_tw_v_rendement
                    .Visible = True
                    .Value = 50
                    tw_v_rend = Hsb_tw_v_rendement.Value
                    Lbl_tw_v_rend.Text = "tw_H2O " & tw_v_rend & "%"
                End With
                Call teken_model_wtw()

            ' This case neither sets mbuitenunit.Height nor copies its width; fra_unit8 gets a
            ' fixed width of 68 further down.
            Case 3

                Lbl_tw_v_rend.Visible = True
                lbl_MBUNIT_ekj.Visible = True
                lbl_qm_buit.Visible = True
                lbl_qm_buit_m3.Visible = True
                lbl_qm_buit_m3_h.Visible = True

                munit3.Visible = True
                fra_unit3.Visible = True
                munit4.Visible = True
                fra_unit4.Visible = True
                munit5.Visible = True
                fra_unit5.Visible = True

                munit6a.Visible = True
                fra_qm_toev.Visible = True
                fra_room.Visible = True
                Lbl_UNIT2b_ld.Visible = True


                lbl_v_terug.Visible = True
                Lbl_tw_v_rend.Visible = True
                lbl_wtw_waarde.Visible = True

                fra_unit8.Width = 68

                pbx_kantherm.Visible = True

                pbx_kantherm.Visible = True

                ' hsb_kleppen is set to 0 before sturing_kleppen runs, so that routine starts from
                ' the zero position; cases 4 to 8 do the same.
                With hsb_kleppen
                    .Value = 0
                    Call sturing_kleppen()
                End With

                ' The starting wtw of 90 is the highest of all the cases, and tw_v_rend is 50 as
                ' in case 2.
                With Hsb_wtw_w
                    .Visible = True
                    .Maximum = 100
                    .Value = 90
                    wtw_rendement = Hsb_wtw_w.Value
                    lbl_wtw_waarde.Text = "wtw: " & wtw_rendement & "%"
                End With

                With Hsb_tw_v_rendement
                    .Visible = True
                    .Value = 50
                    tw_v_rend = Hsb_tw_v_rendement.Value
                    Lbl_tw_v_rend.Text = "tw_H2O " & tw_v_rend & "%"
                End With
                Call teken_model_kantherm()
                Call teken_model_kantherm()

            ' This case hides Hsb_wtw_w and forces wtw_rendement to 0. It uses Hsb_wtw_w_cop and
            ' Hsb_wtw_w_koelen instead, and the value of Hsb_wtw_w_koelen feeds obj_wtw_a.waarde.
            Case 4

                mbuitenunit.Height = 260
                lbl_MBUNIT_ekj.Visible = True
                lbl_qm_buit.Visible = True
                lbl_qm_buit_m3.Visible = True
                lbl_qm_buit_m3_h.Visible = True
                kleppen_1.Visible = True
                GroupBox3.Visible = True
                fra_unit1a.Visible = True
                fra_wtw_T.Visible = True
                fra_unit2b.Visible = True

                munit3.Visible = True
                fra_unit3.Visible = True
                munit4.Visible = True
                fra_unit4.Visible = True
                munit5.Visible = True
                fra_unit5.Visible = True
                kleppen_2.Visible = True
                kleppen_3.Visible = True
                hsb_kleppen.Visible = True
                lbl_klep_servo.Visible = True
                GroupBox5.Visible = True
                fra_unit7b.Visible = True
                fra_wtw_a.Visible = True

                munit6a.Visible = True
                fra_qm_toev.Visible = True
                fra_room.Visible = True

                Hsb_wtw_w_cop.Visible = True
                Lbl_UNIT2b_ld.Visible = True
                lbl_wtw_w_cop.Visible = True
                lbl_wtw_w_koelen.Visible = True

                lbl_e_input.Visible = True
                lbl_evaporator.Visible = True
                lbl_condensor.Visible = True

                Hsb_wtw_w_koelen.Visible = True

                fra_unit8.Width = mbuitenunit.Width

                lbl_compres.Visible = True
                lbl_conden.Visible = True
                lbl_evapora.Visible = True
                lbl_e_input.Visible = True
                lbl_kw_1.Visible = True
                lbl_kw_2.Visible = True
                ' Puts lbl_e_input to the right of pbx_k_wtw, level with its vertical middle; e.g.
                ' Left 100 and Width 60 give 160, and Top 40 and Height 80 give 80. The Double
                ' from 0.5 * Height is converted back to Integer with banker's rounding, so Top 40
                ' with Height 81 gives 80.5, which is stored as 80.
                lbl_e_input.Left = pbx_k_wtw.Left + pbx_k_wtw.Width
                lbl_e_input.Top = pbx_k_wtw.Top + 0.5 * pbx_k_wtw.Height

                pbx_munit2.Visible = True
                pbx_munit7.Visible = True
                pbx_munit2.Visible = True
                pbx_munit7.Visible = True
                Pbx_compressor.Visible = True
                Pbx_condensor.Visible = True
                Pbx_evaporator.Visible = True

                pbx_munit2.Image = mverwarmen.Image
                pbx_munit7.Image = mkoelen.Image
                pbx_k_wtw.Image = warmtepomp_2.Image

                With hsb_kleppen
                    .Value = 0
                    Call sturing_kleppen()
                End With

                With Hsb_tw_v_rendement
                    .Visible = False
                    .Value = 0
                    tw_v_rend = Hsb_tw_v_rendement.Value
                    Lbl_tw_v_rend.Text = "tw_H2O " & tw_v_rend & "%"
                End With

                ' Hsb_wtw_w_cop's Value is not set here, so the label shows whatever the bar
                ' already holds, divided by 10; a value of 35 shows "cop=3.5".
                With Hsb_wtw_w_cop
                    .Visible = True
                    lbl_wtw_w_cop.Visible = True
                    lbl_wtw_w_cop.Text = "cop=" & Hsb_wtw_w_cop.Value / 10
                End With

                With Hsb_wtw_w
                    .Visible = False
                    .Value = 0

                    wtw_rendement = 0
                    ' Division binds tighter than &, so this is (0 / 10) & "'C", which gives
                    ' "0'C". wtw_rendement is zeroed directly above rather than read from the bar.
                    lbl_wtw_waarde.Text = Hsb_wtw_w.Value / 10 & "'C"
                End With


                ' Minimum and Maximum are set before Value so that 50 lies within range. The bar
                ' works in tenths: 50 gives obj_wtw_a.waarde = 5 and the label "Cool: 5", and the
                ' range 50 to 300 allows values from 5 to 30.
                With Hsb_wtw_w_koelen
                    .Minimum = 50
                    .Maximum = 300
                    .Value = 50
                    obj_wtw_a.waarde = Hsb_wtw_w_koelen.Value / 10
                    lbl_wtw_w_koelen.Text = "Cool: " & Hsb_wtw_w_koelen.Value / 10

                End With

                ' The same routine as cases 0 and 2, reached here with wtw_rendement at 0 and
                ' obj_wtw_a.waarde at 5.
                Call teken_model_wtw()


            ' Case 5 shows Pbx_unit2b, Pbx_unit7b and pbx_heatpump, sets all three Cbo_unit boxes
            ' and sets obj_buiten up before calling its own model routine.
            Case 5

                mbuitenunit.Height = 260
                lbl_MBUNIT_ekj.Visible = True
                lbl_qm_buit.Visible = True
                lbl_qm_buit_m3.Visible = True
                lbl_qm_buit_m3_h.Visible = True
                kleppen_1.Visible = True
                GroupBox3.Visible = True
                fra_unit1a.Visible = True
                fra_wtw_T.Visible = True
                fra_unit2a.Visible = True
                fra_unit2b.Visible = True
                munit3.Visible = True
                fra_unit3.Visible = True
                munit4.Visible = True
                fra_unit4.Visible = True
                munit5.Visible = True
                fra_unit5.Visible = True
                fra_unit8.Visible = True
                kleppen_2.Visible = True
                kleppen_3.Visible = True
                lbl_klep_servo.Visible = True
                hsb_kleppen.Visible = True
                GroupBox5.Visible = True
                fra_unit7b.Visible = True

                fra_unit7a.Visible = True
                fra_wtw_a.Visible = True
                fra_unit6b.Visible = True
                munit6a.Visible = True
                fra_qm_toev.Visible = True
                fra_room.Visible = True

                Lbl_UNIT2b_kw.Visible = True
                lbl_UNIT7b_kw.Visible = True
                ' Setting SelectedIndex raises each box's SelectedIndexChanged when the index
                ' actually changes, so any handlers of those boxes run here, before the scroll
                ' bars below are set. Index 6 must exist in each list, or the setter throws
                ' ArgumentOutOfRangeException.
                Cbo_unit3.SelectedIndex = 6
                Cbo_unit4.SelectedIndex = 6
                Cbo_unit5.SelectedIndex = 6
                fra_unit8.Width = mbuitenunit.Width


                Lbl_UNIT2b_kw.Visible = True
                lbl_UNIT7b_kw.Visible = True
                lbl_compres.Visible = True
                lbl_conden.Visible = True
                lbl_evapora.Visible = True
                Pbx_unit2b.Visible = True

                pbx_munit7a_c.Visible = True
                Pbx_unit7b.Visible = True
                Pbx_compressor.Visible = True
                Pbx_condensor.Visible = True
                Pbx_evaporator.Visible = True

                ' Both images are assigned again further down with plus and minus swapped. The
                ' later assignment is the one that stays: pbx_plus on Pbx_unit2b and pbx_min on
                ' Pbx_unit7b.
                Pbx_unit2b.Image = pbx_min.Image
                Pbx_unit7b.Image = pbx_plus.Image

                Lbl_UNIT7a_Con.Visible = True
                lbl_e_input.Visible = True
                lbl_compres.Visible = True
                lbl_conden.Visible = True
                lbl_evapora.Visible = True
                ' Uses the same centring as case 4, but measured against pbx_heatpump instead of
                ' pbx_k_wtw.
                lbl_e_input.Left = pbx_heatpump.Left + pbx_heatpump.Width
                lbl_e_input.Top = pbx_heatpump.Top + 0.5 * pbx_heatpump.Height
                pbx_kantherm.Visible = False
                pbx_heatpump.Visible = True
                pbx_munit2.Visible = True
                pbx_munit7.Visible = True
                Pbx_unit2b.Visible = True
                Pbx_unit7b.Visible = True
                Pbx_compressor.Visible = True
                Pbx_condensor.Visible = True
                Pbx_evaporator.Visible = True

                pbx_munit2.Image = mverwarmen.Image
                pbx_munit7.Image = mkoelen.Image


                Pbx_unit2b.Visible = True
                Pbx_unit7b.Visible = True

                Pbx_unit2b.Image = pbx_plus.Image
                Pbx_unit7b.Image = pbx_min.Image

                pbx_k_wtw.Visible = True
                pbx_k_wtw.Image = heatexchange.Image

                With hsb_kleppen
                    .Value = 0
                    Call sturing_kleppen()
                End With

                With Hsb_tw_v_rendement
                    .Visible = False
                    .Value = 0
                    tw_v_rend = Hsb_tw_v_rendement.Value
                    Lbl_tw_v_rend.Text = "tw_H2O " & tw_v_rend & "%"

                End With

                With lbl_wtw_waarde
                    .Visible = True

                End With

                With Hsb_wtw_w
                    .Visible = True
                    .Maximum = 100
                    .Value = 40
                    wtw_rendement = Hsb_wtw_w.Value
                    lbl_wtw_waarde.Text = "wtw: " & wtw_rendement & "%"

                End With

                With Hsb_wtw_w_cop
                    .Visible = True
                    lbl_wtw_w_cop.Visible = True
                    lbl_wtw_w_cop.Text = "cop=" & Hsb_wtw_w_cop.Value / 10

                End With


                ' Unlike cases 4 and 6 to 8, Minimum and Maximum are not set here, so 50 must
                ' already lie inside the bar's range. With it, obj_wtw_a.waarde becomes 5.
                With Hsb_wtw_w_koelen
                    .Visible = True
                    .Value = 50
                    obj_wtw_a.waarde = Hsb_wtw_w_koelen.Value / 10
                    lbl_wtw_w_koelen.Visible = True
                    lbl_wtw_w_koelen.Text = "Cool: " & Hsb_wtw_w_koelen.Value / 10
                End With

                ' Hsb_mb_t is in tenths, so 140 gives obj_buiten.temp = 14. temp is assigned
                ' before berekening is called because the call receives obj_buiten.temp as an
                ' argument.
                Hsb_mb_t.Value = 140
                obj_buiten.temp = Hsb_mb_t.Value / 10
                obj_buiten.berekening(obj_buiten.luchtdruk, obj_buiten.temp, obj_buiten.rel_vocht, obj_buiten.abs_vocht, obj_buiten.ntb, obj_buiten.enthalpie)
                ' Here obj_wtw_a.waarde goes to obj_munit7b, whereas cases 6 to 8 copy it to
                ' obj_munit2b.
                obj_munit7b.temp = obj_wtw_a.waarde

                ' tekst_bunit runs after obj_buiten has been recalculated and before the model
                ' routine, as in cases 6 to 8.
                tekst_bunit()
                teken_model_warmtepomp_warmtewisselaar()

            ' Case 6 is close to case 5, but it shows pbx_heatpump2, sets only Cbo_unit3, starts
            ' wtw at 50 and ends with the hoog_rendement model routine.
            Case 6

                mbuitenunit.Height = 260
                lbl_MBUNIT_ekj.Visible = True
                lbl_qm_buit.Visible = True
                lbl_qm_buit_m3.Visible = True
                lbl_qm_buit_m3_h.Visible = True
                kleppen_1.Visible = True
                GroupBox3.Visible = True
                fra_unit1a.Visible = True

                fra_unit2a.Visible = True
                fra_unit2b.Visible = True

                munit3.Visible = True
                fra_unit3.Visible = True

                fra_qm_toev.Visible = True

                fra_unit6b.Visible = True
                fra_unit7a.Visible = True
                fra_unit7b.Visible = True
                GroupBox5.Visible = True
                hsb_kleppen.Visible = True
                kleppen_2.Visible = True
                kleppen_3.Visible = True
                lbl_klep_servo.Visible = True

                lbl_evaporator.Visible = True
                lbl_condensor.Visible = True
                lbl_e_input2.Visible = True

                Pbx_compressor.Visible = True
                Pbx_condensor.Visible = True
                Pbx_evaporator.Visible = True

                lbl_compres.Visible = True
                lbl_conden.Visible = True
                lbl_evapora.Visible = True

                pbx_heatpump2.Visible = True
                Lbl_UNIT2b_kw.Visible = True
                lbl_UNIT7b_kw.Visible = True

                ' As in case 5, this raises Cbo_unit3's SelectedIndexChanged if the index changes,
                ' before the scroll bars below are reset.
                Cbo_unit3.SelectedIndex = 6

                With hsb_kleppen
                    .Value = 0
                    Call sturing_kleppen()
                End With

                With Hsb_tw_v_rendement
                    .Visible = False
                    .Value = 0
                    tw_v_rend = Hsb_tw_v_rendement.Value
                    Lbl_tw_v_rend.Text = "tw_H2O " & tw_v_rend & "%"

                End With

                With lbl_wtw_waarde
                    .Visible = True

                End With

                With Hsb_wtw_w
                    .Visible = True
                    .Maximum = 100
                    .Visible = True
                    .Value = 50
                    wtw_rendement = Hsb_wtw_w.Value
                    lbl_wtw_waarde.Text = "wtw: " & wtw_rendement & "%"

                End With

                With Hsb_wtw_w_cop
                    .Visible = True
                    lbl_wtw_w_cop.Visible = True
                    lbl_wtw_w_cop.Text = "cop=" & Hsb_wtw_w_cop.Value / 10

                End With


                ' The range is set before Value as in case 4, so 50 tenths gives obj_wtw_a.waarde
                ' = 5.
                With Hsb_wtw_w_koelen
                    .Visible = True
                    .Minimum = 50
                    .Maximum = 300
                    .Value = 50
                    obj_wtw_a.waarde = Hsb_wtw_w_koelen.Value / 10
                    lbl_wtw_w_koelen.Visible = True
                    lbl_wtw_w_koelen.Text = "Cool: " & Hsb_wtw_w_koelen.Value / 10
                End With

                Hsb_mb_t.Value = 140
                obj_buiten.temp = Hsb_mb_t.Value / 10
                obj_buiten.berekening(obj_buiten.luchtdruk, obj_buiten.temp, obj_buiten.rel_vocht, obj_buiten.abs_vocht, obj_buiten.ntb, obj_buiten.enthalpie)


                ' obj_munit2b takes obj_wtw_a.waarde, which is 5 with the bar at its start value;
                ' case 5 writes it to obj_munit7b instead.
                obj_munit2b.temp = obj_wtw_a.waarde

                tekst_bunit()
                teken_model_warmtepomp_warmtewisselaar_hoog_rendement()

            ' Case 7 hides fra_wtw_T, fra_wtw_a, fra_unit5, munit5 and fra_unit6b explicitly,
            ' chooses indices 1 and 3 for Cbo_unit3 and Cbo_unit4, and ends with the adiab_koeling
            ' model routine.
            Case 7
                mbuitenunit.Height = 260
                lbl_MBUNIT_ekj.Visible = True
                lbl_qm_buit.Visible = True
                lbl_qm_buit_m3.Visible = True
                lbl_qm_buit_m3_h.Visible = True
                fra_unit8.Width = mbuitenunit.Width

                fra_wtw_T.Visible = False
                fra_wtw_a.Visible = False

                fra_unit5.Visible = False
                munit5.Visible = False
                fra_unit6b.Visible = False

                hsb_kleppen.Visible = True
                kleppen_1.Visible = True
                GroupBox3.Visible = True
                fra_unit1a.Visible = True
                fra_unit2a.Visible = True
                fra_unit2b.Visible = True
                munit3.Visible = True
                fra_unit3.Visible = True
                fra_room.Visible = True
                fra_qm_toev.Visible = True
                munit6a.Visible = True

                munit4.Visible = True
                fra_unit4.Visible = True

                fra_unit7a.Visible = True
                fra_unit7b.Visible = True
                GroupBox5.Visible = True
                kleppen_2.Visible = True
                kleppen_3.Visible = True
                lbl_klep_servo.Visible = True

                lbl_evaporator.Visible = True
                lbl_condensor.Visible = True
                lbl_e_input2.Visible = True

                Lbl_UNIT2b_kw.Visible = True
                lbl_UNIT7b_kw.Visible = True
                lbl_compres.Visible = True
                lbl_conden.Visible = True
                lbl_evapora.Visible = True

                pbx_heatpump2.Visible = True



                Pbx_unit2b.Visible = True
                pbx_munit7a_c.Visible = True
                Pbx_unit7b.Visible = True
                Pbx_compressor.Visible = True
                Pbx_condensor.Visible = True
                Pbx_evaporator.Visible = True

                Pbx_unit2b.Image = pbx_min.Image
                Pbx_unit7b.Image = pbx_plus.Image


                ' Both assignments can raise their boxes' SelectedIndexChanged handlers, in this
                ' order, before hsb_kleppen and the scroll bars are reset below.
                Cbo_unit3.SelectedIndex = 1
                Cbo_unit4.SelectedIndex = 3

                With hsb_kleppen
                    .Value = 0
                    Call sturing_kleppen()
                End With

                With Hsb_tw_v_rendement
                    .Visible = False
                    .Value = 0
                    tw_v_rend = Hsb_tw_v_rendement.Value
                    Lbl_tw_v_rend.Text = "tw_H2O " & tw_v_rend & "%"

                End With

                With lbl_wtw_waarde
                    .Visible = True

                End With

                With Hsb_wtw_w
                    .Visible = True
                    .Maximum = 100
                    .Visible = True
                    .Value = 50
                    wtw_rendement = Hsb_wtw_w.Value
                    lbl_wtw_waarde.Text = "wtw: " & wtw_rendement & "%"

                End With

                With Hsb_wtw_w_cop
                    .Visible = True
                    lbl_wtw_w_cop.Visible = True
                    lbl_wtw_w_cop.Text = "cop=" & Hsb_wtw_w_cop.Value / 10

                End With


                With Hsb_wtw_w_koelen
                    .Visible = True
                    .Minimum = 50
                    .Maximum = 300
                    .Value = 50
                    obj_wtw_a.waarde = Hsb_wtw_w_koelen.Value / 10
                    lbl_wtw_w_koelen.Visible = True
                    lbl_wtw_w_koelen.Text = "Cool: " & Hsb_wtw_w_koelen.Value / 10
                End With

                ' Sets obj_buiten up as cases 5, 6 and 8 do: 140 tenths gives temp 14 before
                ' berekening runs.
                Hsb_mb_t.Value = 140
                obj_buiten.temp = Hsb_mb_t.Value / 10
                obj_buiten.berekening(obj_buiten.luchtdruk, obj_buiten.temp, obj_buiten.rel_vocht, obj_buiten.abs_vocht, obj_buiten.ntb, obj_buiten.enthalpie)


                obj_munit2b.temp = obj_wtw_a.waarde

                tekst_bunit()
                teken_model_warmtepomp_warmtewisselaar_adiab_koeling()

            ' Case 8 shrinks mbuitenunit and fra_unit8 to 150 by 80, shows fra_wtw_1 and
            ' fra_wtw_2, and sets obj_munit6a and obj_munit5b before calling the evmelor model
            ' routine.
            Case 8
                mbuitenunit.Height = 150
                ' Only this case writes mbuitenunit.Width. Cases 0 to 2 and 4 to 7 copy its
                ' current width into fra_unit8.Width, so they pick up whatever width it holds when
                ' they run.
                mbuitenunit.Width = 80
                fra_unit8.Height = 150
                fra_unit8.Width = 80
                fra_unit2a.Visible = True
                fra_unit2b.Visible = True
                fra_unit3.Visible = True
                fra_unit4.Visible = True
                fra_unit5.Visible = True
                fra_wtw_1.Visible = True
                fra_wtw_2.Visible = True

                fra_qm_toev.Visible = True
                fra_room.Visible = True
                munit5.Visible = True
                munit6a.Visible = True
                pbx_heatpump.Visible = True

                Pbx_unit2b.Image = pbx_min.Image

                Pbx_unit2b.Visible = True
                pbx_plus.Visible = True
                Lbl_UNIT2b_kw.Visible = True
                lbl_e_input2.Visible = True
                Lbl_UNIT_kw.Visible = True
                Lbl_UNIT_t1.Visible = True


                Pbx_compressor.Visible = True
                Pbx_condensor.Visible = True
                Pbx_evaporator.Visible = True

                lbl_compres.Visible = True
                lbl_conden.Visible = True
                lbl_evapora.Visible = True

                lbl_MBUNIT_ekj.Visible = True

                With hsb_kleppen
                    .Value = 0
                    Call sturing_kleppen()
                End With

                With Hsb_tw_v_rendement
                    .Visible = False
                    .Value = 0
                    tw_v_rend = Hsb_tw_v_rendement.Value
                    Lbl_tw_v_rend.Text = "tw_H2O " & tw_v_rend & "%"
                End With

                With Hsb_wtw_w_cop
                    .Visible = True
                    lbl_wtw_w_cop.Visible = True
                    lbl_wtw_w_cop.Text = "cop=" & Hsb_wtw_w_cop.Value / 10
                End With

                With Hsb_wtw_w_koelen
                    .Visible = True
                    .Minimum = 50
                    .Maximum = 300
                    .Value = 50
                    obj_wtw_a.waarde = Hsb_wtw_w_koelen.Value / 10
                    lbl_wtw_w_koelen.Visible = True
                    lbl_wtw_w_koelen.Text = "Cool: " & Hsb_wtw_w_koelen.Value / 10
                End With

                Hsb_mb_t.Value = 140
                obj_buiten.temp = Hsb_mb_t.Value / 10
                obj_buiten.berekening(obj_buiten.luchtdruk, obj_buiten.temp, obj_buiten.rel_vocht, obj_buiten.abs_vocht, obj_buiten.ntb, obj_buiten.enthalpie)


                ' hsb_unit6_t is in tenths and hsb_unit6_rv in hundredths, so 210 gives temp 21
                ' and 50 gives rel_vocht 0.5. Both are assigned before berekening so that the call
                ' receives them.
                With obj_munit6a
                    hsb_unit6_t.Value = 210
                    .temp = hsb_unit6_t.Value / 10
                    hsb_unit6_rv.Value = 50
                    .rel_vocht = hsb_unit6_rv.Value / 100
                    .berekening(obj_munit6a.luchtdruk, .temp, .rel_vocht, .abs_vocht, .ntb, .enthalpie)
                End With
                ' hsb_unit5_w is in tenths, so 10 gives obj_munit5b.waarde = 1 and the label "1
                ' g/Kg".
                With obj_munit5b
                    hsb_unit5_w.Value = 10
                    obj_munit5b.waarde = hsb_unit5_w.Value / 10
                    Lbl_mUNIT_5_WAARDE.Text = obj_munit5b.waarde & " g/Kg"

                End With


                ' hsb_wtw_1 and hsb_wtw_2 are not reset here, so wtw_rendement_1 and
                ' wtw_rendement_2 take the bars' current values; a bar at 60 gives the frame
                ' caption "60% ".
                wtw_rendement_1 = hsb_wtw_1.Value
                fra_wtw_1.Text = hsb_wtw_1.Value & "% "
                wtw_rendement_2 = hsb_wtw_2.Value
                fra_wtw_2.Text = hsb_wtw_2.Value & "% "
                ' Raises Cbo_unit5's SelectedIndexChanged if the index changes, which happens only
                ' after obj_munit6a and obj_munit5b have been set above.
                Cbo_unit5.SelectedIndex = 3

                ' As in cases 6 and 7, obj_munit2b.temp takes obj_wtw_a.waarde, which is 5 with
                ' Hsb_wtw_w_koelen at 50.
                obj_munit2b.temp = obj_wtw_a.waarde

                tekst_bunit()
                ' Called last, after every value in this case is in place.
                teken_model_evmelor_dehumidification_before_heat_cold_regain()

        End Select


    End Sub




End Class
